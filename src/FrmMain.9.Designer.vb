Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0009 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0008 As System.Windows.Forms.RadioButton
    Friend WithEvents Label825 As System.Windows.Forms.Label
    Friend WithEvents Label824 As System.Windows.Forms.Label
    Friend WithEvents Label823 As System.Windows.Forms.Label
    Friend WithEvents Label822 As System.Windows.Forms.Label
    Friend WithEvents Label821 As System.Windows.Forms.Label
    Friend WithEvents Label820 As System.Windows.Forms.Label
    Friend WithEvents Label819 As System.Windows.Forms.Label
    Friend WithEvents Label818 As System.Windows.Forms.Label
    Friend WithEvents Label817 As System.Windows.Forms.Label
    Friend WithEvents Bt_Help0003 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Gpb_gm0013 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents Label698 As System.Windows.Forms.Label
    Friend WithEvents Label699 As System.Windows.Forms.Label
    Friend WithEvents Label700 As System.Windows.Forms.Label
    Friend WithEvents Label701 As System.Windows.Forms.Label
    Friend WithEvents Label702 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label703 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Opt_gm0007 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0006 As System.Windows.Forms.RadioButton
    Friend WithEvents Tab_C005 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Chk_gm0010 As System.Windows.Forms.CheckBox
    Friend WithEvents Gpb_gm0015 As System.Windows.Forms.GroupBox
    Friend WithEvents Chk_gm0003 As System.Windows.Forms.CheckBox
End Class
