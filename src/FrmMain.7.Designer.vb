Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Txt_BKS034 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS033 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS035 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS036 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS037 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS038 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox62 As System.Windows.Forms.GroupBox
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Txt_BKS028 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS027 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS029 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS030 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS031 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS032 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox66 As System.Windows.Forms.GroupBox
    Friend WithEvents Label706 As System.Windows.Forms.Label
    Friend WithEvents Label707 As System.Windows.Forms.Label
    Friend WithEvents Label708 As System.Windows.Forms.Label
    Friend WithEvents Label709 As System.Windows.Forms.Label
    Friend WithEvents Label710 As System.Windows.Forms.Label
    Friend WithEvents Txt_BKS046 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS045 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS047 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS048 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS049 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS050 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox70 As System.Windows.Forms.GroupBox
    Friend WithEvents Label711 As System.Windows.Forms.Label
    Friend WithEvents Label712 As System.Windows.Forms.Label
    Friend WithEvents Label713 As System.Windows.Forms.Label
    Friend WithEvents Label714 As System.Windows.Forms.Label
    Friend WithEvents Label715 As System.Windows.Forms.Label
    Friend WithEvents Txt_BKS040 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS039 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS041 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS042 As System.Windows.Forms.TextBox
End Class
