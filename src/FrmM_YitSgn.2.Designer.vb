Partial Class FrmM_YitSgn
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tab_C002 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_P020 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents Label741 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm0210 As System.Windows.Forms.Panel
    Friend WithEvents Label738 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0203 As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label742 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm0208 As System.Windows.Forms.Panel
    Friend WithEvents Label739 As System.Windows.Forms.Label
    Friend WithEvents Label555 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0200 As System.Windows.Forms.TextBox
    Friend WithEvents Label737 As System.Windows.Forms.Label
    Friend WithEvents Label554 As System.Windows.Forms.Label
    Friend WithEvents Label552 As System.Windows.Forms.Label
    Friend WithEvents Label549 As System.Windows.Forms.Label
    Friend WithEvents Label551 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0201 As System.Windows.Forms.TextBox
    Friend WithEvents Pnl_gm0209 As System.Windows.Forms.Panel
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label736 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0202 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox41 As System.Windows.Forms.GroupBox
    Friend WithEvents Gpb_gm0203 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0226 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0225 As System.Windows.Forms.RadioButton
    Friend WithEvents Gpb_gm0202 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0224 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0223 As System.Windows.Forms.RadioButton
    Friend WithEvents Gpb_gm0204 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0222 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0221 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0220 As System.Windows.Forms.RadioButton
    Friend WithEvents Pic_gm0200 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents Gpb_gm0201 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0212 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0211 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0210 As System.Windows.Forms.RadioButton
    Friend WithEvents Gpb_gm0200 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0204 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0203 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0202 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0201 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0200 As System.Windows.Forms.RadioButton
    Friend WithEvents Bt_Help0200 As System.Windows.Forms.Button

End Class
