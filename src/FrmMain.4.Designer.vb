Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents Gpb_gm0005 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0013 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Gpb_gm0007 As System.Windows.Forms.GroupBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Txt_gm0008 As System.Windows.Forms.TextBox
    Friend WithEvents Gpb_gm0006 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0012 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0011 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0010 As System.Windows.Forms.RadioButton
    Friend WithEvents Gpb_gm0801 As System.Windows.Forms.GroupBox
    Friend WithEvents Gpb_gm0813 As System.Windows.Forms.GroupBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Txt_SAF002 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_SAF001 As System.Windows.Forms.TextBox
    Friend WithEvents Gpb_gm0811 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Txt_SAF000 As System.Windows.Forms.TextBox
    Friend WithEvents Opt_SAF001 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_SAF000 As System.Windows.Forms.RadioButton
    Friend WithEvents Txt_gm0002 As System.Windows.Forms.TextBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Txt_SAF005 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_SAF003 As System.Windows.Forms.TextBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Tab_P002 As System.Windows.Forms.TabPage
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents GroupBox55 As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_BKS014 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS013 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS011 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS012 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS009 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS010 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS008 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BKS007 As System.Windows.Forms.TextBox
End Class
