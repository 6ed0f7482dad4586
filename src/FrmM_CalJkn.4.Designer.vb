Partial Class FrmM_CalJkn
    Inherits System.Windows.Forms.Form

    Friend WithEvents Gpb_gm0855 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0863 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0861 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0862 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0860 As System.Windows.Forms.RadioButton
    Friend WithEvents Gpb_gm0850 As System.Windows.Forms.GroupBox
    Friend WithEvents Gpb_gm0852 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0853 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0852 As System.Windows.Forms.RadioButton
    Friend WithEvents Gpb_gm0851 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0851 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0850 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_gm0840 As System.Windows.Forms.TextBox
    Friend WithEvents Tab_P082 As System.Windows.Forms.TabPage
    Friend WithEvents Pic_gm0801 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox83 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox98 As System.Windows.Forms.GroupBox
    Friend WithEvents Pnl_gm0801 As System.Windows.Forms.Panel
    Friend WithEvents Label586 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0853 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0854 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0855 As System.Windows.Forms.TextBox
    Friend WithEvents Pnl_gm0800 As System.Windows.Forms.Panel
    Friend WithEvents Label582 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0850 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0851 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0852 As System.Windows.Forms.TextBox
    Friend WithEvents Label580 As System.Windows.Forms.Label
    Friend WithEvents Label579 As System.Windows.Forms.Label
    Friend WithEvents Label577 As System.Windows.Forms.Label
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0881 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0880 As System.Windows.Forms.RadioButton
    Friend WithEvents Gpb_gm0880 As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_gm0801 As System.Windows.Forms.Button
    Friend WithEvents Lbl_gm0801 As System.Windows.Forms.Label
    Friend WithEvents Btn_gm0800 As System.Windows.Forms.Button
    Friend WithEvents Lbl_gm0800 As System.Windows.Forms.Label
    Friend WithEvents Label588 As System.Windows.Forms.Label
    Friend WithEvents Label587 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0859 As System.Windows.Forms.TextBox
    Friend WithEvents Label585 As System.Windows.Forms.Label
    Friend WithEvents Label578 As System.Windows.Forms.Label
End Class
