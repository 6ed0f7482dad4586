<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmM_TziSgn
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Tab_C003 = New System.Windows.Forms.TabControl()
        Me.Tab_P030 = New System.Windows.Forms.TabPage()
        Me.Gpb_gm0310 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0317 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0316 = New System.Windows.Forms.RadioButton()
        Me.Pnl_gm0308 = New System.Windows.Forms.Panel()
        Me.GroupBox77 = New System.Windows.Forms.GroupBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Opt_gm0315 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0314 = New System.Windows.Forms.RadioButton()
        Me.Label810 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Opt_gm0313 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0312 = New System.Windows.Forms.RadioButton()
        Me.Label809 = New System.Windows.Forms.Label()
        Me.Pnl_gm0307 = New System.Windows.Forms.Panel()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.Gpb_gm0309 = New System.Windows.Forms.GroupBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label807 = New System.Windows.Forms.Label()
        Me.Label808 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label806 = New System.Windows.Forms.Label()
        Me.Txt_gm0313 = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label761 = New System.Windows.Forms.Label()
        Me.Txt_gm0312 = New System.Windows.Forms.TextBox()
        Me.Gpb_gm0308 = New System.Windows.Forms.GroupBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label803 = New System.Windows.Forms.Label()
        Me.Label804 = New System.Windows.Forms.Label()
        Me.Label764 = New System.Windows.Forms.Label()
        Me.Label796 = New System.Windows.Forms.Label()
        Me.Txt_gm0310 = New System.Windows.Forms.TextBox()
        Me.Label797 = New System.Windows.Forms.Label()
        Me.Label799 = New System.Windows.Forms.Label()
        Me.Label800 = New System.Windows.Forms.Label()
        Me.Label802 = New System.Windows.Forms.Label()
        Me.Txt_gm0311 = New System.Windows.Forms.TextBox()
        Me.Label787 = New System.Windows.Forms.Label()
        Me.Label788 = New System.Windows.Forms.Label()
        Me.Txt_gm0308 = New System.Windows.Forms.TextBox()
        Me.Label789 = New System.Windows.Forms.Label()
        Me.Label791 = New System.Windows.Forms.Label()
        Me.Label792 = New System.Windows.Forms.Label()
        Me.Label794 = New System.Windows.Forms.Label()
        Me.Txt_gm0309 = New System.Windows.Forms.TextBox()
        Me.Label795 = New System.Windows.Forms.Label()
        Me.Pnl_gm0306 = New System.Windows.Forms.Panel()
        Me.Gpb_gm0305 = New System.Windows.Forms.GroupBox()
        Me.Gpb_gm0307 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0303 = New System.Windows.Forms.Panel()
        Me.Label765 = New System.Windows.Forms.Label()
        Me.Label767 = New System.Windows.Forms.Label()
        Me.Txt_gm0304 = New System.Windows.Forms.TextBox()
        Me.Gpb_gm0306 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0302 = New System.Windows.Forms.Panel()
        Me.Label755 = New System.Windows.Forms.Label()
        Me.Label756 = New System.Windows.Forms.Label()
        Me.Txt_gm0302 = New System.Windows.Forms.TextBox()
        Me.Label757 = New System.Windows.Forms.Label()
        Me.Label759 = New System.Windows.Forms.Label()
        Me.Label760 = New System.Windows.Forms.Label()
        Me.Label763 = New System.Windows.Forms.Label()
        Me.Txt_gm0303 = New System.Windows.Forms.TextBox()
        Me.Label750 = New System.Windows.Forms.Label()
        Me.Gpb_gm0300 = New System.Windows.Forms.GroupBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0300 = New System.Windows.Forms.Panel()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Txt_gm0300 = New System.Windows.Forms.TextBox()
        Me.Pnl_gm0301 = New System.Windows.Forms.Panel()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Txt_gm0301 = New System.Windows.Forms.TextBox()
        Me.Opt_gm0311 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0310 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0303 = New System.Windows.Forms.GroupBox()
        Me.Lbl_gm0300 = New System.Windows.Forms.Label()
        Me.ChkLst_gm02D = New System.Windows.Forms.CheckedListBox()
        Me.ChkLst_gm02C = New System.Windows.Forms.CheckedListBox()
        Me.ChkLst_gm02B = New System.Windows.Forms.CheckedListBox()
        Me.ChkLst_gm02A = New System.Windows.Forms.CheckedListBox()
        Me.Gpb_gm0302 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0309 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0308 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0307 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0306 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0305 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0304 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0301 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0303 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0302 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0301 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0300 = New System.Windows.Forms.RadioButton()
        Me.Bt_Help0300 = New System.Windows.Forms.Button()
        Me.Tab_P031 = New System.Windows.Forms.TabPage()
        Me.Label777 = New System.Windows.Forms.Label()
        Me.GroupBox74 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0304 = New System.Windows.Forms.Panel()
        Me.Label751 = New System.Windows.Forms.Label()
        Me.Label752 = New System.Windows.Forms.Label()
        Me.Txt_gm0305 = New System.Windows.Forms.TextBox()
        Me.Label753 = New System.Windows.Forms.Label()
        Me.Label768 = New System.Windows.Forms.Label()
        Me.Label769 = New System.Windows.Forms.Label()
        Me.Label770 = New System.Windows.Forms.Label()
        Me.Label772 = New System.Windows.Forms.Label()
        Me.Txt_gm0306 = New System.Windows.Forms.TextBox()
        Me.Pnl_gm0305 = New System.Windows.Forms.Panel()
        Me.Label773 = New System.Windows.Forms.Label()
        Me.Label774 = New System.Windows.Forms.Label()
        Me.Label776 = New System.Windows.Forms.Label()
        Me.Txt_gm0307 = New System.Windows.Forms.TextBox()
        Me.Bt_Help0301 = New System.Windows.Forms.Button()
        Me.Label668 = New System.Windows.Forms.Label()
        Me.Gpb_gm0304 = New System.Windows.Forms.GroupBox()
        Me.Label642 = New System.Windows.Forms.Label()
        Me.ChkLst_gm02H = New System.Windows.Forms.CheckedListBox()
        Me.Tab_C003.SuspendLayout()
        Me.Tab_P030.SuspendLayout()
        Me.Gpb_gm0310.SuspendLayout()
        Me.Pnl_gm0308.SuspendLayout()
        Me.GroupBox77.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Pnl_gm0307.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.Gpb_gm0309.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Gpb_gm0308.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Pnl_gm0306.SuspendLayout()
        Me.Gpb_gm0305.SuspendLayout()
        Me.Gpb_gm0307.SuspendLayout()
        Me.Pnl_gm0303.SuspendLayout()
        Me.Gpb_gm0306.SuspendLayout()
        Me.Pnl_gm0302.SuspendLayout()
        Me.Gpb_gm0300.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.Pnl_gm0300.SuspendLayout()
        Me.Pnl_gm0301.SuspendLayout()
        Me.Gpb_gm0303.SuspendLayout()
        Me.Gpb_gm0302.SuspendLayout()
        Me.Gpb_gm0301.SuspendLayout()
        Me.Tab_P031.SuspendLayout()
        Me.GroupBox74.SuspendLayout()
        Me.Pnl_gm0304.SuspendLayout()
        Me.Pnl_gm0305.SuspendLayout()
        Me.Gpb_gm0304.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tab_C003
        '
        Me.Tab_C003.Controls.Add(Me.Tab_P030)
        Me.Tab_C003.Controls.Add(Me.Tab_P031)
        Me.Tab_C003.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C003.Location = New System.Drawing.Point(63, 70)
        Me.Tab_C003.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C003.Name = "Tab_C003"
        Me.Tab_C003.SelectedIndex = 0
        Me.Tab_C003.Size = New System.Drawing.Size(944, 566)
        Me.Tab_C003.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C003.TabIndex = 28
        '
        'Tab_P030
        '
        Me.Tab_P030.Controls.Add(Me.Gpb_gm0310)
        Me.Tab_P030.Controls.Add(Me.Pnl_gm0306)
        Me.Tab_P030.Controls.Add(Me.Pnl_gm0308)
        Me.Tab_P030.Controls.Add(Me.Pnl_gm0307)
        Me.Tab_P030.Controls.Add(Me.Gpb_gm0300)
        Me.Tab_P030.Controls.Add(Me.Bt_Help0300)
        Me.Tab_P030.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P030.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P030.Name = "Tab_P030"
        Me.Tab_P030.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P030.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P030.TabIndex = 0
        Me.Tab_P030.Text = "タイ材"
        Me.Tab_P030.UseVisualStyleBackColor = True
        '
        'Gpb_gm0310
        '
        Me.Gpb_gm0310.Controls.Add(Me.Opt_gm0317)
        Me.Gpb_gm0310.Controls.Add(Me.Opt_gm0316)
        Me.Gpb_gm0310.Location = New System.Drawing.Point(499, 327)
        Me.Gpb_gm0310.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0310.Name = "Gpb_gm0310"
        Me.Gpb_gm0310.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0310.Size = New System.Drawing.Size(390, 81)
        Me.Gpb_gm0310.TabIndex = 68
        Me.Gpb_gm0310.TabStop = False
        Me.Gpb_gm0310.Text = "照査用特性値"
        '
        'Opt_gm0317
        '
        Me.Opt_gm0317.AutoSize = True
        Me.Opt_gm0317.Location = New System.Drawing.Point(19, 48)
        Me.Opt_gm0317.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0317.Name = "Opt_gm0317"
        Me.Opt_gm0317.Size = New System.Drawing.Size(258, 19)
        Me.Opt_gm0317.TabIndex = 1
        Me.Opt_gm0317.TabStop = True
        Me.Opt_gm0317.Text = "みなし降伏点荷重 Tyk（2022年以前）"
        Me.Opt_gm0317.UseVisualStyleBackColor = True
        '
        'Opt_gm0316
        '
        Me.Opt_gm0316.AutoSize = True
        Me.Opt_gm0316.Location = New System.Drawing.Point(19, 20)
        Me.Opt_gm0316.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0316.Name = "Opt_gm0316"
        Me.Opt_gm0316.Size = New System.Drawing.Size(128, 19)
        Me.Opt_gm0316.TabIndex = 0
        Me.Opt_gm0316.TabStop = True
        Me.Opt_gm0316.Text = "降伏点荷重 Tys"
        Me.Opt_gm0316.UseVisualStyleBackColor = True
        '
        'Pnl_gm0308
        '
        Me.Pnl_gm0308.Controls.Add(Me.GroupBox77)
        Me.Pnl_gm0308.Location = New System.Drawing.Point(494, 436)
        Me.Pnl_gm0308.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0308.Name = "Pnl_gm0308"
        Me.Pnl_gm0308.Size = New System.Drawing.Size(436, 91)
        Me.Pnl_gm0308.TabIndex = 67
        '
        'GroupBox77
        '
        Me.GroupBox77.Controls.Add(Me.Panel5)
        Me.GroupBox77.Controls.Add(Me.Panel2)
        Me.GroupBox77.Location = New System.Drawing.Point(7, 4)
        Me.GroupBox77.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox77.Name = "GroupBox77"
        Me.GroupBox77.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox77.Size = New System.Drawing.Size(420, 84)
        Me.GroupBox77.TabIndex = 0
        Me.GroupBox77.TabStop = False
        Me.GroupBox77.Text = "許容引張荷重の取り扱い"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Opt_gm0315)
        Me.Panel5.Controls.Add(Me.Opt_gm0314)
        Me.Panel5.Controls.Add(Me.Label810)
        Me.Panel5.Location = New System.Drawing.Point(7, 49)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(405, 29)
        Me.Panel5.TabIndex = 1
        '
        'Opt_gm0315
        '
        Me.Opt_gm0315.AutoSize = True
        Me.Opt_gm0315.Location = New System.Drawing.Point(292, 4)
        Me.Opt_gm0315.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0315.Name = "Opt_gm0315"
        Me.Opt_gm0315.Size = New System.Drawing.Size(97, 19)
        Me.Opt_gm0315.TabIndex = 2
        Me.Opt_gm0315.TabStop = True
        Me.Opt_gm0315.Text = "異常時扱い"
        Me.Opt_gm0315.UseVisualStyleBackColor = True
        '
        'Opt_gm0314
        '
        Me.Opt_gm0314.AutoSize = True
        Me.Opt_gm0314.Location = New System.Drawing.Point(133, 5)
        Me.Opt_gm0314.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0314.Name = "Opt_gm0314"
        Me.Opt_gm0314.Size = New System.Drawing.Size(82, 19)
        Me.Opt_gm0314.TabIndex = 1
        Me.Opt_gm0314.TabStop = True
        Me.Opt_gm0314.Text = "常時扱い"
        Me.Opt_gm0314.UseVisualStyleBackColor = True
        '
        'Label810
        '
        Me.Label810.AutoSize = True
        Me.Label810.Location = New System.Drawing.Point(9, 8)
        Me.Label810.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label810.Name = "Label810"
        Me.Label810.Size = New System.Drawing.Size(52, 15)
        Me.Label810.TabIndex = 0
        Me.Label810.Text = "地震時"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Opt_gm0313)
        Me.Panel2.Controls.Add(Me.Opt_gm0312)
        Me.Panel2.Controls.Add(Me.Label809)
        Me.Panel2.Location = New System.Drawing.Point(7, 20)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(405, 29)
        Me.Panel2.TabIndex = 0
        '
        'Opt_gm0313
        '
        Me.Opt_gm0313.AutoSize = True
        Me.Opt_gm0313.Location = New System.Drawing.Point(292, 4)
        Me.Opt_gm0313.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0313.Name = "Opt_gm0313"
        Me.Opt_gm0313.Size = New System.Drawing.Size(97, 19)
        Me.Opt_gm0313.TabIndex = 2
        Me.Opt_gm0313.TabStop = True
        Me.Opt_gm0313.Text = "異常時扱い"
        Me.Opt_gm0313.UseVisualStyleBackColor = True
        '
        'Opt_gm0312
        '
        Me.Opt_gm0312.AutoSize = True
        Me.Opt_gm0312.Location = New System.Drawing.Point(133, 5)
        Me.Opt_gm0312.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0312.Name = "Opt_gm0312"
        Me.Opt_gm0312.Size = New System.Drawing.Size(82, 19)
        Me.Opt_gm0312.TabIndex = 1
        Me.Opt_gm0312.TabStop = True
        Me.Opt_gm0312.Text = "常時扱い"
        Me.Opt_gm0312.UseVisualStyleBackColor = True
        '
        'Label809
        '
        Me.Label809.AutoSize = True
        Me.Label809.Location = New System.Drawing.Point(9, 8)
        Me.Label809.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label809.Name = "Label809"
        Me.Label809.Size = New System.Drawing.Size(37, 15)
        Me.Label809.TabIndex = 0
        Me.Label809.Text = "常時"
        '
        'Pnl_gm0307
        '
        Me.Pnl_gm0307.Controls.Add(Me.GroupBox32)
        Me.Pnl_gm0307.Controls.Add(Me.Label795)
        Me.Pnl_gm0307.Location = New System.Drawing.Point(495, 35)
        Me.Pnl_gm0307.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0307.Name = "Pnl_gm0307"
        Me.Pnl_gm0307.Size = New System.Drawing.Size(418, 267)
        Me.Pnl_gm0307.TabIndex = 31
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.Gpb_gm0309)
        Me.GroupBox32.Controls.Add(Me.Gpb_gm0308)
        Me.GroupBox32.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox32.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox32.Size = New System.Drawing.Size(390, 241)
        Me.GroupBox32.TabIndex = 1
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "タイロッド諸元"
        '
        'Gpb_gm0309
        '
        Me.Gpb_gm0309.Controls.Add(Me.Panel3)
        Me.Gpb_gm0309.Location = New System.Drawing.Point(9, 156)
        Me.Gpb_gm0309.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0309.Name = "Gpb_gm0309"
        Me.Gpb_gm0309.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0309.Size = New System.Drawing.Size(373, 79)
        Me.Gpb_gm0309.TabIndex = 1
        Me.Gpb_gm0309.TabStop = False
        Me.Gpb_gm0309.Text = "降伏応力度"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label807)
        Me.Panel3.Controls.Add(Me.Label808)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label806)
        Me.Panel3.Controls.Add(Me.Txt_gm0313)
        Me.Panel3.Controls.Add(Me.Label87)
        Me.Panel3.Controls.Add(Me.Label761)
        Me.Panel3.Controls.Add(Me.Txt_gm0312)
        Me.Panel3.Location = New System.Drawing.Point(11, 18)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(355, 52)
        Me.Panel3.TabIndex = 0
        '
        'Label807
        '
        Me.Label807.AutoSize = True
        Me.Label807.Location = New System.Drawing.Point(80, 32)
        Me.Label807.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label807.Name = "Label807"
        Me.Label807.Size = New System.Drawing.Size(75, 15)
        Me.Label807.TabIndex = 46
        Me.Label807.Text = "Φ＞40mm"
        '
        'Label808
        '
        Me.Label808.AutoSize = True
        Me.Label808.Location = New System.Drawing.Point(80, 8)
        Me.Label808.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label808.Name = "Label808"
        Me.Label808.Size = New System.Drawing.Size(75, 15)
        Me.Label808.TabIndex = 45
        Me.Label808.Text = "Φ≦40mm"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(329, 32)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(22, 15)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "※"
        '
        'Label806
        '
        Me.Label806.AutoSize = True
        Me.Label806.Location = New System.Drawing.Point(168, 34)
        Me.Label806.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label806.Name = "Label806"
        Me.Label806.Size = New System.Drawing.Size(61, 15)
        Me.Label806.TabIndex = 30
        Me.Label806.Text = "(N/mm²)"
        '
        'Txt_gm0313
        '
        Me.Txt_gm0313.Location = New System.Drawing.Point(245, 28)
        Me.Txt_gm0313.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0313.Name = "Txt_gm0313"
        Me.Txt_gm0313.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0313.TabIndex = 1
        Me.Txt_gm0313.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.ForeColor = System.Drawing.Color.Red
        Me.Label87.Location = New System.Drawing.Point(329, 6)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(22, 15)
        Me.Label87.TabIndex = 28
        Me.Label87.Text = "※"
        '
        'Label761
        '
        Me.Label761.AutoSize = True
        Me.Label761.Location = New System.Drawing.Point(168, 8)
        Me.Label761.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label761.Name = "Label761"
        Me.Label761.Size = New System.Drawing.Size(61, 15)
        Me.Label761.TabIndex = 5
        Me.Label761.Text = "(N/mm²)"
        '
        'Txt_gm0312
        '
        Me.Txt_gm0312.Location = New System.Drawing.Point(245, 1)
        Me.Txt_gm0312.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0312.Name = "Txt_gm0312"
        Me.Txt_gm0312.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0312.TabIndex = 0
        Me.Txt_gm0312.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gpb_gm0308
        '
        Me.Gpb_gm0308.Controls.Add(Me.Panel4)
        Me.Gpb_gm0308.Location = New System.Drawing.Point(9, 20)
        Me.Gpb_gm0308.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0308.Name = "Gpb_gm0308"
        Me.Gpb_gm0308.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0308.Size = New System.Drawing.Size(373, 131)
        Me.Gpb_gm0308.TabIndex = 0
        Me.Gpb_gm0308.TabStop = False
        Me.Gpb_gm0308.Text = "許容応力度"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label803)
        Me.Panel4.Controls.Add(Me.Label804)
        Me.Panel4.Controls.Add(Me.Label764)
        Me.Panel4.Controls.Add(Me.Label796)
        Me.Panel4.Controls.Add(Me.Txt_gm0310)
        Me.Panel4.Controls.Add(Me.Label797)
        Me.Panel4.Controls.Add(Me.Label799)
        Me.Panel4.Controls.Add(Me.Label800)
        Me.Panel4.Controls.Add(Me.Label802)
        Me.Panel4.Controls.Add(Me.Txt_gm0311)
        Me.Panel4.Controls.Add(Me.Label787)
        Me.Panel4.Controls.Add(Me.Label788)
        Me.Panel4.Controls.Add(Me.Txt_gm0308)
        Me.Panel4.Controls.Add(Me.Label789)
        Me.Panel4.Controls.Add(Me.Label791)
        Me.Panel4.Controls.Add(Me.Label792)
        Me.Panel4.Controls.Add(Me.Label794)
        Me.Panel4.Controls.Add(Me.Txt_gm0309)
        Me.Panel4.Location = New System.Drawing.Point(11, 18)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(355, 105)
        Me.Panel4.TabIndex = 1
        '
        'Label803
        '
        Me.Label803.AutoSize = True
        Me.Label803.Location = New System.Drawing.Point(81, 84)
        Me.Label803.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label803.Name = "Label803"
        Me.Label803.Size = New System.Drawing.Size(75, 15)
        Me.Label803.TabIndex = 46
        Me.Label803.Text = "Φ＞40mm"
        '
        'Label804
        '
        Me.Label804.AutoSize = True
        Me.Label804.Location = New System.Drawing.Point(81, 59)
        Me.Label804.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label804.Name = "Label804"
        Me.Label804.Size = New System.Drawing.Size(75, 15)
        Me.Label804.TabIndex = 45
        Me.Label804.Text = "Φ≦40mm"
        '
        'Label764
        '
        Me.Label764.AutoSize = True
        Me.Label764.ForeColor = System.Drawing.Color.Red
        Me.Label764.Location = New System.Drawing.Point(329, 84)
        Me.Label764.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label764.Name = "Label764"
        Me.Label764.Size = New System.Drawing.Size(22, 15)
        Me.Label764.TabIndex = 40
        Me.Label764.Text = "※"
        '
        'Label796
        '
        Me.Label796.AutoSize = True
        Me.Label796.Location = New System.Drawing.Point(81, 34)
        Me.Label796.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label796.Name = "Label796"
        Me.Label796.Size = New System.Drawing.Size(75, 15)
        Me.Label796.TabIndex = 44
        Me.Label796.Text = "Φ＞40mm"
        '
        'Txt_gm0310
        '
        Me.Txt_gm0310.Location = New System.Drawing.Point(245, 54)
        Me.Txt_gm0310.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0310.Name = "Txt_gm0310"
        Me.Txt_gm0310.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0310.TabIndex = 2
        Me.Txt_gm0310.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label797
        '
        Me.Label797.AutoSize = True
        Me.Label797.ForeColor = System.Drawing.Color.Red
        Me.Label797.Location = New System.Drawing.Point(329, 58)
        Me.Label797.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label797.Name = "Label797"
        Me.Label797.Size = New System.Drawing.Size(22, 15)
        Me.Label797.TabIndex = 38
        Me.Label797.Text = "※"
        '
        'Label799
        '
        Me.Label799.AutoSize = True
        Me.Label799.Location = New System.Drawing.Point(168, 88)
        Me.Label799.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label799.Name = "Label799"
        Me.Label799.Size = New System.Drawing.Size(61, 15)
        Me.Label799.TabIndex = 42
        Me.Label799.Text = "(N/mm²)"
        '
        'Label800
        '
        Me.Label800.AutoSize = True
        Me.Label800.Location = New System.Drawing.Point(81, 9)
        Me.Label800.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label800.Name = "Label800"
        Me.Label800.Size = New System.Drawing.Size(75, 15)
        Me.Label800.TabIndex = 41
        Me.Label800.Text = "Φ≦40mm"
        '
        'Label802
        '
        Me.Label802.AutoSize = True
        Me.Label802.Location = New System.Drawing.Point(168, 61)
        Me.Label802.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label802.Name = "Label802"
        Me.Label802.Size = New System.Drawing.Size(61, 15)
        Me.Label802.TabIndex = 37
        Me.Label802.Text = "(N/mm²)"
        '
        'Txt_gm0311
        '
        Me.Txt_gm0311.Location = New System.Drawing.Point(245, 80)
        Me.Txt_gm0311.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0311.Name = "Txt_gm0311"
        Me.Txt_gm0311.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0311.TabIndex = 3
        Me.Txt_gm0311.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label787
        '
        Me.Label787.AutoSize = True
        Me.Label787.ForeColor = System.Drawing.Color.Red
        Me.Label787.Location = New System.Drawing.Point(329, 31)
        Me.Label787.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label787.Name = "Label787"
        Me.Label787.Size = New System.Drawing.Size(22, 15)
        Me.Label787.TabIndex = 30
        Me.Label787.Text = "※"
        '
        'Label788
        '
        Me.Label788.AutoSize = True
        Me.Label788.Location = New System.Drawing.Point(5, 60)
        Me.Label788.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label788.Name = "Label788"
        Me.Label788.Size = New System.Drawing.Size(52, 15)
        Me.Label788.TabIndex = 34
        Me.Label788.Text = "地震時"
        '
        'Txt_gm0308
        '
        Me.Txt_gm0308.Location = New System.Drawing.Point(245, 1)
        Me.Txt_gm0308.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0308.Name = "Txt_gm0308"
        Me.Txt_gm0308.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0308.TabIndex = 0
        Me.Txt_gm0308.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label789
        '
        Me.Label789.AutoSize = True
        Me.Label789.ForeColor = System.Drawing.Color.Red
        Me.Label789.Location = New System.Drawing.Point(329, 5)
        Me.Label789.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label789.Name = "Label789"
        Me.Label789.Size = New System.Drawing.Size(22, 15)
        Me.Label789.TabIndex = 27
        Me.Label789.Text = "※"
        '
        'Label791
        '
        Me.Label791.AutoSize = True
        Me.Label791.Location = New System.Drawing.Point(168, 35)
        Me.Label791.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label791.Name = "Label791"
        Me.Label791.Size = New System.Drawing.Size(61, 15)
        Me.Label791.TabIndex = 32
        Me.Label791.Text = "(N/mm²)"
        '
        'Label792
        '
        Me.Label792.AutoSize = True
        Me.Label792.Location = New System.Drawing.Point(12, 8)
        Me.Label792.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label792.Name = "Label792"
        Me.Label792.Size = New System.Drawing.Size(37, 15)
        Me.Label792.TabIndex = 31
        Me.Label792.Text = "常時"
        '
        'Label794
        '
        Me.Label794.AutoSize = True
        Me.Label794.Location = New System.Drawing.Point(168, 9)
        Me.Label794.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label794.Name = "Label794"
        Me.Label794.Size = New System.Drawing.Size(61, 15)
        Me.Label794.TabIndex = 5
        Me.Label794.Text = "(N/mm²)"
        '
        'Txt_gm0309
        '
        Me.Txt_gm0309.Location = New System.Drawing.Point(245, 28)
        Me.Txt_gm0309.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0309.Name = "Txt_gm0309"
        Me.Txt_gm0309.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0309.TabIndex = 1
        Me.Txt_gm0309.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label795
        '
        Me.Label795.AutoSize = True
        Me.Label795.ForeColor = System.Drawing.Color.Red
        Me.Label795.Location = New System.Drawing.Point(4, 247)
        Me.Label795.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label795.Name = "Label795"
        Me.Label795.Size = New System.Drawing.Size(403, 15)
        Me.Label795.TabIndex = 29
        Me.Label795.Text = "※「0.0」を設定した場合、タイロッドの材質によって値が設定されます"
        '
        'Pnl_gm0306
        '
        Me.Pnl_gm0306.Controls.Add(Me.Gpb_gm0305)
        Me.Pnl_gm0306.Controls.Add(Me.Label750)
        Me.Pnl_gm0306.Location = New System.Drawing.Point(666, 314)
        Me.Pnl_gm0306.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0306.Name = "Pnl_gm0306"
        Me.Pnl_gm0306.Size = New System.Drawing.Size(418, 187)
        Me.Pnl_gm0306.TabIndex = 30
        '
        'Gpb_gm0305
        '
        Me.Gpb_gm0305.Controls.Add(Me.Gpb_gm0307)
        Me.Gpb_gm0305.Controls.Add(Me.Gpb_gm0306)
        Me.Gpb_gm0305.Location = New System.Drawing.Point(4, 4)
        Me.Gpb_gm0305.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0305.Name = "Gpb_gm0305"
        Me.Gpb_gm0305.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0305.Size = New System.Drawing.Size(390, 162)
        Me.Gpb_gm0305.TabIndex = 2
        Me.Gpb_gm0305.TabStop = False
        Me.Gpb_gm0305.Text = "タイロッド諸元"
        '
        'Gpb_gm0307
        '
        Me.Gpb_gm0307.Controls.Add(Me.Pnl_gm0303)
        Me.Gpb_gm0307.Location = New System.Drawing.Point(9, 104)
        Me.Gpb_gm0307.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0307.Name = "Gpb_gm0307"
        Me.Gpb_gm0307.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0307.Size = New System.Drawing.Size(373, 51)
        Me.Gpb_gm0307.TabIndex = 1
        Me.Gpb_gm0307.TabStop = False
        Me.Gpb_gm0307.Text = "降伏応力度"
        '
        'Pnl_gm0303
        '
        Me.Pnl_gm0303.Controls.Add(Me.Label765)
        Me.Pnl_gm0303.Controls.Add(Me.Label767)
        Me.Pnl_gm0303.Controls.Add(Me.Txt_gm0304)
        Me.Pnl_gm0303.Location = New System.Drawing.Point(11, 18)
        Me.Pnl_gm0303.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0303.Name = "Pnl_gm0303"
        Me.Pnl_gm0303.Size = New System.Drawing.Size(355, 26)
        Me.Pnl_gm0303.TabIndex = 0
        '
        'Label765
        '
        Me.Label765.AutoSize = True
        Me.Label765.ForeColor = System.Drawing.Color.Red
        Me.Label765.Location = New System.Drawing.Point(329, 6)
        Me.Label765.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label765.Name = "Label765"
        Me.Label765.Size = New System.Drawing.Size(22, 15)
        Me.Label765.TabIndex = 28
        Me.Label765.Text = "※"
        '
        'Label767
        '
        Me.Label767.AutoSize = True
        Me.Label767.Location = New System.Drawing.Point(168, 8)
        Me.Label767.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label767.Name = "Label767"
        Me.Label767.Size = New System.Drawing.Size(61, 15)
        Me.Label767.TabIndex = 5
        Me.Label767.Text = "(N/mm²)"
        '
        'Txt_gm0304
        '
        Me.Txt_gm0304.Location = New System.Drawing.Point(245, 1)
        Me.Txt_gm0304.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0304.Name = "Txt_gm0304"
        Me.Txt_gm0304.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0304.TabIndex = 1
        Me.Txt_gm0304.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gpb_gm0306
        '
        Me.Gpb_gm0306.Controls.Add(Me.Pnl_gm0302)
        Me.Gpb_gm0306.Location = New System.Drawing.Point(9, 20)
        Me.Gpb_gm0306.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0306.Name = "Gpb_gm0306"
        Me.Gpb_gm0306.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0306.Size = New System.Drawing.Size(373, 79)
        Me.Gpb_gm0306.TabIndex = 0
        Me.Gpb_gm0306.TabStop = False
        Me.Gpb_gm0306.Text = "許容応力度"
        '
        'Pnl_gm0302
        '
        Me.Pnl_gm0302.Controls.Add(Me.Label755)
        Me.Pnl_gm0302.Controls.Add(Me.Label756)
        Me.Pnl_gm0302.Controls.Add(Me.Txt_gm0302)
        Me.Pnl_gm0302.Controls.Add(Me.Label757)
        Me.Pnl_gm0302.Controls.Add(Me.Label759)
        Me.Pnl_gm0302.Controls.Add(Me.Label760)
        Me.Pnl_gm0302.Controls.Add(Me.Label763)
        Me.Pnl_gm0302.Controls.Add(Me.Txt_gm0303)
        Me.Pnl_gm0302.Location = New System.Drawing.Point(11, 18)
        Me.Pnl_gm0302.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0302.Name = "Pnl_gm0302"
        Me.Pnl_gm0302.Size = New System.Drawing.Size(355, 52)
        Me.Pnl_gm0302.TabIndex = 1
        '
        'Label755
        '
        Me.Label755.AutoSize = True
        Me.Label755.ForeColor = System.Drawing.Color.Red
        Me.Label755.Location = New System.Drawing.Point(329, 31)
        Me.Label755.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label755.Name = "Label755"
        Me.Label755.Size = New System.Drawing.Size(22, 15)
        Me.Label755.TabIndex = 30
        Me.Label755.Text = "※"
        '
        'Label756
        '
        Me.Label756.AutoSize = True
        Me.Label756.Location = New System.Drawing.Point(5, 35)
        Me.Label756.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label756.Name = "Label756"
        Me.Label756.Size = New System.Drawing.Size(52, 15)
        Me.Label756.TabIndex = 34
        Me.Label756.Text = "地震時"
        '
        'Txt_gm0302
        '
        Me.Txt_gm0302.Location = New System.Drawing.Point(245, 1)
        Me.Txt_gm0302.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0302.Name = "Txt_gm0302"
        Me.Txt_gm0302.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0302.TabIndex = 0
        Me.Txt_gm0302.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label757
        '
        Me.Label757.AutoSize = True
        Me.Label757.ForeColor = System.Drawing.Color.Red
        Me.Label757.Location = New System.Drawing.Point(329, 5)
        Me.Label757.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label757.Name = "Label757"
        Me.Label757.Size = New System.Drawing.Size(22, 15)
        Me.Label757.TabIndex = 27
        Me.Label757.Text = "※"
        '
        'Label759
        '
        Me.Label759.AutoSize = True
        Me.Label759.Location = New System.Drawing.Point(168, 35)
        Me.Label759.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label759.Name = "Label759"
        Me.Label759.Size = New System.Drawing.Size(61, 15)
        Me.Label759.TabIndex = 32
        Me.Label759.Text = "(N/mm²)"
        '
        'Label760
        '
        Me.Label760.AutoSize = True
        Me.Label760.Location = New System.Drawing.Point(12, 8)
        Me.Label760.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label760.Name = "Label760"
        Me.Label760.Size = New System.Drawing.Size(37, 15)
        Me.Label760.TabIndex = 31
        Me.Label760.Text = "常時"
        '
        'Label763
        '
        Me.Label763.AutoSize = True
        Me.Label763.Location = New System.Drawing.Point(168, 9)
        Me.Label763.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label763.Name = "Label763"
        Me.Label763.Size = New System.Drawing.Size(61, 15)
        Me.Label763.TabIndex = 5
        Me.Label763.Text = "(N/mm²)"
        '
        'Txt_gm0303
        '
        Me.Txt_gm0303.Location = New System.Drawing.Point(245, 28)
        Me.Txt_gm0303.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0303.Name = "Txt_gm0303"
        Me.Txt_gm0303.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0303.TabIndex = 1
        Me.Txt_gm0303.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label750
        '
        Me.Label750.AutoSize = True
        Me.Label750.ForeColor = System.Drawing.Color.Red
        Me.Label750.Location = New System.Drawing.Point(4, 166)
        Me.Label750.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label750.Name = "Label750"
        Me.Label750.Size = New System.Drawing.Size(403, 15)
        Me.Label750.TabIndex = 29
        Me.Label750.Text = "※「0.0」を設定した場合、タイロッドの材質によって値が設定されます"
        '
        'Gpb_gm0300
        '
        Me.Gpb_gm0300.Controls.Add(Me.GroupBox12)
        Me.Gpb_gm0300.Controls.Add(Me.Gpb_gm0303)
        Me.Gpb_gm0300.Controls.Add(Me.Gpb_gm0302)
        Me.Gpb_gm0300.Controls.Add(Me.Gpb_gm0301)
        Me.Gpb_gm0300.Location = New System.Drawing.Point(49, 40)
        Me.Gpb_gm0300.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0300.Name = "Gpb_gm0300"
        Me.Gpb_gm0300.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0300.Size = New System.Drawing.Size(440, 466)
        Me.Gpb_gm0300.TabIndex = 0
        Me.Gpb_gm0300.TabStop = False
        Me.Gpb_gm0300.Text = "タイ材"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Pnl_gm0300)
        Me.GroupBox12.Controls.Add(Me.Pnl_gm0301)
        Me.GroupBox12.Controls.Add(Me.Opt_gm0311)
        Me.GroupBox12.Controls.Add(Me.Opt_gm0310)
        Me.GroupBox12.Location = New System.Drawing.Point(13, 22)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox12.Size = New System.Drawing.Size(257, 88)
        Me.GroupBox12.TabIndex = 0
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "負担幅"
        '
        'Pnl_gm0300
        '
        Me.Pnl_gm0300.Controls.Add(Me.Label104)
        Me.Pnl_gm0300.Controls.Add(Me.Txt_gm0300)
        Me.Pnl_gm0300.Location = New System.Drawing.Point(110, 16)
        Me.Pnl_gm0300.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0300.Name = "Pnl_gm0300"
        Me.Pnl_gm0300.Size = New System.Drawing.Size(136, 26)
        Me.Pnl_gm0300.TabIndex = 2
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(21, 5)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(28, 15)
        Me.Label104.TabIndex = 34
        Me.Label104.Text = "(m)"
        '
        'Txt_gm0300
        '
        Me.Txt_gm0300.Location = New System.Drawing.Point(50, 1)
        Me.Txt_gm0300.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0300.Name = "Txt_gm0300"
        Me.Txt_gm0300.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0300.TabIndex = 0
        Me.Txt_gm0300.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pnl_gm0301
        '
        Me.Pnl_gm0301.Controls.Add(Me.Label103)
        Me.Pnl_gm0301.Controls.Add(Me.Txt_gm0301)
        Me.Pnl_gm0301.Location = New System.Drawing.Point(110, 50)
        Me.Pnl_gm0301.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0301.Name = "Pnl_gm0301"
        Me.Pnl_gm0301.Size = New System.Drawing.Size(136, 26)
        Me.Pnl_gm0301.TabIndex = 3
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(1, 5)
        Me.Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(47, 15)
        Me.Label103.TabIndex = 34
        Me.Label103.Text = "(枚分)"
        '
        'Txt_gm0301
        '
        Me.Txt_gm0301.Location = New System.Drawing.Point(50, 1)
        Me.Txt_gm0301.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0301.Name = "Txt_gm0301"
        Me.Txt_gm0301.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0301.TabIndex = 0
        Me.Txt_gm0301.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Opt_gm0311
        '
        Me.Opt_gm0311.AutoSize = True
        Me.Opt_gm0311.Location = New System.Drawing.Point(17, 44)
        Me.Opt_gm0311.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0311.Name = "Opt_gm0311"
        Me.Opt_gm0311.Size = New System.Drawing.Size(92, 34)
        Me.Opt_gm0311.TabIndex = 1
        Me.Opt_gm0311.TabStop = True
        Me.Opt_gm0311.Text = "矢板幅から" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計算"
        Me.Opt_gm0311.UseVisualStyleBackColor = True
        '
        'Opt_gm0310
        '
        Me.Opt_gm0310.AutoSize = True
        Me.Opt_gm0310.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0310.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0310.Name = "Opt_gm0310"
        Me.Opt_gm0310.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0310.TabIndex = 0
        Me.Opt_gm0310.TabStop = True
        Me.Opt_gm0310.Text = "直接入力"
        Me.Opt_gm0310.UseVisualStyleBackColor = True
        '
        'Gpb_gm0303
        '
        Me.Gpb_gm0303.Controls.Add(Me.Lbl_gm0300)
        Me.Gpb_gm0303.Controls.Add(Me.ChkLst_gm02D)
        Me.Gpb_gm0303.Controls.Add(Me.ChkLst_gm02C)
        Me.Gpb_gm0303.Controls.Add(Me.ChkLst_gm02B)
        Me.Gpb_gm0303.Controls.Add(Me.ChkLst_gm02A)
        Me.Gpb_gm0303.Location = New System.Drawing.Point(281, 12)
        Me.Gpb_gm0303.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0303.Name = "Gpb_gm0303"
        Me.Gpb_gm0303.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0303.Size = New System.Drawing.Size(149, 440)
        Me.Gpb_gm0303.TabIndex = 3
        Me.Gpb_gm0303.TabStop = False
        '
        'Lbl_gm0300
        '
        Me.Lbl_gm0300.AutoSize = True
        Me.Lbl_gm0300.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_gm0300.Location = New System.Drawing.Point(15, 17)
        Me.Lbl_gm0300.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0300.Name = "Lbl_gm0300"
        Me.Lbl_gm0300.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_gm0300.TabIndex = 5
        Me.Lbl_gm0300.Text = "選択    径"
        '
        'ChkLst_gm02D
        '
        Me.ChkLst_gm02D.FormattingEnabled = True
        Me.ChkLst_gm02D.Location = New System.Drawing.Point(132, 78)
        Me.ChkLst_gm02D.Margin = New System.Windows.Forms.Padding(4)
        Me.ChkLst_gm02D.Name = "ChkLst_gm02D"
        Me.ChkLst_gm02D.Size = New System.Drawing.Size(106, 395)
        Me.ChkLst_gm02D.TabIndex = 4
        '
        'ChkLst_gm02C
        '
        Me.ChkLst_gm02C.FormattingEnabled = True
        Me.ChkLst_gm02C.Location = New System.Drawing.Point(101, 39)
        Me.ChkLst_gm02C.Margin = New System.Windows.Forms.Padding(4)
        Me.ChkLst_gm02C.Name = "ChkLst_gm02C"
        Me.ChkLst_gm02C.Size = New System.Drawing.Size(106, 395)
        Me.ChkLst_gm02C.TabIndex = 3
        '
        'ChkLst_gm02B
        '
        Me.ChkLst_gm02B.FormattingEnabled = True
        Me.ChkLst_gm02B.Location = New System.Drawing.Point(63, 54)
        Me.ChkLst_gm02B.Margin = New System.Windows.Forms.Padding(4)
        Me.ChkLst_gm02B.Name = "ChkLst_gm02B"
        Me.ChkLst_gm02B.Size = New System.Drawing.Size(106, 395)
        Me.ChkLst_gm02B.TabIndex = 2
        '
        'ChkLst_gm02A
        '
        Me.ChkLst_gm02A.FormattingEnabled = True
        Me.ChkLst_gm02A.Location = New System.Drawing.Point(20, 35)
        Me.ChkLst_gm02A.Margin = New System.Windows.Forms.Padding(4)
        Me.ChkLst_gm02A.Name = "ChkLst_gm02A"
        Me.ChkLst_gm02A.Size = New System.Drawing.Size(106, 395)
        Me.ChkLst_gm02A.TabIndex = 1
        '
        'Gpb_gm0302
        '
        Me.Gpb_gm0302.Controls.Add(Me.Opt_gm0309)
        Me.Gpb_gm0302.Controls.Add(Me.Opt_gm0308)
        Me.Gpb_gm0302.Controls.Add(Me.Opt_gm0307)
        Me.Gpb_gm0302.Controls.Add(Me.Opt_gm0306)
        Me.Gpb_gm0302.Controls.Add(Me.Opt_gm0305)
        Me.Gpb_gm0302.Controls.Add(Me.Opt_gm0304)
        Me.Gpb_gm0302.Location = New System.Drawing.Point(15, 262)
        Me.Gpb_gm0302.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0302.Name = "Gpb_gm0302"
        Me.Gpb_gm0302.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0302.Size = New System.Drawing.Size(257, 190)
        Me.Gpb_gm0302.TabIndex = 2
        Me.Gpb_gm0302.TabStop = False
        Me.Gpb_gm0302.Text = "タイロッド種別"
        '
        'Opt_gm0309
        '
        Me.Opt_gm0309.AutoSize = True
        Me.Opt_gm0309.Location = New System.Drawing.Point(19, 158)
        Me.Opt_gm0309.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0309.Name = "Opt_gm0309"
        Me.Opt_gm0309.Size = New System.Drawing.Size(109, 19)
        Me.Opt_gm0309.TabIndex = 5
        Me.Opt_gm0309.TabStop = True
        Me.Opt_gm0309.Text = "高張力鋼740"
        Me.Opt_gm0309.UseVisualStyleBackColor = True
        '
        'Opt_gm0308
        '
        Me.Opt_gm0308.AutoSize = True
        Me.Opt_gm0308.Location = New System.Drawing.Point(19, 130)
        Me.Opt_gm0308.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0308.Name = "Opt_gm0308"
        Me.Opt_gm0308.Size = New System.Drawing.Size(109, 19)
        Me.Opt_gm0308.TabIndex = 4
        Me.Opt_gm0308.TabStop = True
        Me.Opt_gm0308.Text = "高張力鋼690"
        Me.Opt_gm0308.UseVisualStyleBackColor = True
        '
        'Opt_gm0307
        '
        Me.Opt_gm0307.AutoSize = True
        Me.Opt_gm0307.Location = New System.Drawing.Point(19, 102)
        Me.Opt_gm0307.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0307.Name = "Opt_gm0307"
        Me.Opt_gm0307.Size = New System.Drawing.Size(109, 19)
        Me.Opt_gm0307.TabIndex = 3
        Me.Opt_gm0307.TabStop = True
        Me.Opt_gm0307.Text = "高張力鋼590"
        Me.Opt_gm0307.UseVisualStyleBackColor = True
        '
        'Opt_gm0306
        '
        Me.Opt_gm0306.AutoSize = True
        Me.Opt_gm0306.Location = New System.Drawing.Point(19, 75)
        Me.Opt_gm0306.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0306.Name = "Opt_gm0306"
        Me.Opt_gm0306.Size = New System.Drawing.Size(109, 19)
        Me.Opt_gm0306.TabIndex = 2
        Me.Opt_gm0306.TabStop = True
        Me.Opt_gm0306.Text = "高張力鋼490"
        Me.Opt_gm0306.UseVisualStyleBackColor = True
        '
        'Opt_gm0305
        '
        Me.Opt_gm0305.AutoSize = True
        Me.Opt_gm0305.Location = New System.Drawing.Point(19, 48)
        Me.Opt_gm0305.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0305.Name = "Opt_gm0305"
        Me.Opt_gm0305.Size = New System.Drawing.Size(67, 19)
        Me.Opt_gm0305.TabIndex = 1
        Me.Opt_gm0305.TabStop = True
        Me.Opt_gm0305.Text = "SS490"
        Me.Opt_gm0305.UseVisualStyleBackColor = True
        '
        'Opt_gm0304
        '
        Me.Opt_gm0304.AutoSize = True
        Me.Opt_gm0304.Location = New System.Drawing.Point(19, 20)
        Me.Opt_gm0304.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0304.Name = "Opt_gm0304"
        Me.Opt_gm0304.Size = New System.Drawing.Size(67, 19)
        Me.Opt_gm0304.TabIndex = 0
        Me.Opt_gm0304.TabStop = True
        Me.Opt_gm0304.Text = "SS400"
        Me.Opt_gm0304.UseVisualStyleBackColor = True
        '
        'Gpb_gm0301
        '
        Me.Gpb_gm0301.Controls.Add(Me.Opt_gm0303)
        Me.Gpb_gm0301.Controls.Add(Me.Opt_gm0302)
        Me.Gpb_gm0301.Controls.Add(Me.Opt_gm0301)
        Me.Gpb_gm0301.Controls.Add(Me.Opt_gm0300)
        Me.Gpb_gm0301.Location = New System.Drawing.Point(15, 118)
        Me.Gpb_gm0301.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0301.Name = "Gpb_gm0301"
        Me.Gpb_gm0301.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0301.Size = New System.Drawing.Size(257, 136)
        Me.Gpb_gm0301.TabIndex = 1
        Me.Gpb_gm0301.TabStop = False
        Me.Gpb_gm0301.Text = "種類"
        '
        'Opt_gm0303
        '
        Me.Opt_gm0303.AutoSize = True
        Me.Opt_gm0303.Location = New System.Drawing.Point(19, 102)
        Me.Opt_gm0303.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0303.Name = "Opt_gm0303"
        Me.Opt_gm0303.Size = New System.Drawing.Size(80, 19)
        Me.Opt_gm0303.TabIndex = 3
        Me.Opt_gm0303.TabStop = True
        Me.Opt_gm0303.Text = "タイロープ"
        Me.Opt_gm0303.UseVisualStyleBackColor = True
        '
        'Opt_gm0302
        '
        Me.Opt_gm0302.AutoSize = True
        Me.Opt_gm0302.Location = New System.Drawing.Point(19, 75)
        Me.Opt_gm0302.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0302.Name = "Opt_gm0302"
        Me.Opt_gm0302.Size = New System.Drawing.Size(93, 19)
        Me.Opt_gm0302.TabIndex = 2
        Me.Opt_gm0302.TabStop = True
        Me.Opt_gm0302.Text = "タイケーブル"
        Me.Opt_gm0302.UseVisualStyleBackColor = True
        '
        'Opt_gm0301
        '
        Me.Opt_gm0301.AutoSize = True
        Me.Opt_gm0301.Location = New System.Drawing.Point(19, 48)
        Me.Opt_gm0301.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0301.Name = "Opt_gm0301"
        Me.Opt_gm0301.Size = New System.Drawing.Size(69, 19)
        Me.Opt_gm0301.TabIndex = 1
        Me.Opt_gm0301.TabStop = True
        Me.Opt_gm0301.Text = "タイブル"
        Me.Opt_gm0301.UseVisualStyleBackColor = True
        '
        'Opt_gm0300
        '
        Me.Opt_gm0300.AutoSize = True
        Me.Opt_gm0300.Location = New System.Drawing.Point(19, 20)
        Me.Opt_gm0300.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0300.Name = "Opt_gm0300"
        Me.Opt_gm0300.Size = New System.Drawing.Size(77, 19)
        Me.Opt_gm0300.TabIndex = 0
        Me.Opt_gm0300.TabStop = True
        Me.Opt_gm0300.Text = "タイロッド"
        Me.Opt_gm0300.UseVisualStyleBackColor = True
        '
        'Bt_Help0300
        '
        Me.Bt_Help0300.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Bt_Help0300.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0300.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0300.Name = "Bt_Help0300"
        Me.Bt_Help0300.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0300.TabIndex = 20
        Me.Bt_Help0300.Text = "ヘルプ"
        Me.Bt_Help0300.UseVisualStyleBackColor = True
        '
        'Tab_P031
        '
        Me.Tab_P031.Controls.Add(Me.Label777)
        Me.Tab_P031.Controls.Add(Me.GroupBox74)
        Me.Tab_P031.Controls.Add(Me.Bt_Help0301)
        Me.Tab_P031.Controls.Add(Me.Label668)
        Me.Tab_P031.Controls.Add(Me.Gpb_gm0304)
        Me.Tab_P031.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P031.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P031.Name = "Tab_P031"
        Me.Tab_P031.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P031.TabIndex = 1
        Me.Tab_P031.Text = "腹起こし材"
        Me.Tab_P031.UseVisualStyleBackColor = True
        '
        'Label777
        '
        Me.Label777.AutoSize = True
        Me.Label777.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.Label777.ForeColor = System.Drawing.Color.Red
        Me.Label777.Location = New System.Drawing.Point(677, 310)
        Me.Label777.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label777.Name = "Label777"
        Me.Label777.Size = New System.Drawing.Size(221, 45)
        Me.Label777.TabIndex = 30
        Me.Label777.Text = "※「0.0」を設定した場合、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　腹起こし材の材質(SS400)によって" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　値が設定されます"
        '
        'GroupBox74
        '
        Me.GroupBox74.Controls.Add(Me.Pnl_gm0304)
        Me.GroupBox74.Controls.Add(Me.Pnl_gm0305)
        Me.GroupBox74.Location = New System.Drawing.Point(674, 162)
        Me.GroupBox74.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox74.Name = "GroupBox74"
        Me.GroupBox74.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox74.Size = New System.Drawing.Size(248, 143)
        Me.GroupBox74.TabIndex = 29
        Me.GroupBox74.TabStop = False
        Me.GroupBox74.Text = "腹起こし材諸元"
        '
        'Pnl_gm0304
        '
        Me.Pnl_gm0304.Controls.Add(Me.Label751)
        Me.Pnl_gm0304.Controls.Add(Me.Label752)
        Me.Pnl_gm0304.Controls.Add(Me.Txt_gm0305)
        Me.Pnl_gm0304.Controls.Add(Me.Label753)
        Me.Pnl_gm0304.Controls.Add(Me.Label768)
        Me.Pnl_gm0304.Controls.Add(Me.Label769)
        Me.Pnl_gm0304.Controls.Add(Me.Label770)
        Me.Pnl_gm0304.Controls.Add(Me.Label772)
        Me.Pnl_gm0304.Controls.Add(Me.Txt_gm0306)
        Me.Pnl_gm0304.Location = New System.Drawing.Point(4, 17)
        Me.Pnl_gm0304.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0304.Name = "Pnl_gm0304"
        Me.Pnl_gm0304.Size = New System.Drawing.Size(240, 72)
        Me.Pnl_gm0304.TabIndex = 1
        '
        'Label751
        '
        Me.Label751.AutoSize = True
        Me.Label751.ForeColor = System.Drawing.Color.Red
        Me.Label751.Location = New System.Drawing.Point(217, 50)
        Me.Label751.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label751.Name = "Label751"
        Me.Label751.Size = New System.Drawing.Size(22, 15)
        Me.Label751.TabIndex = 30
        Me.Label751.Text = "※"
        '
        'Label752
        '
        Me.Label752.AutoSize = True
        Me.Label752.Location = New System.Drawing.Point(1, 52)
        Me.Label752.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label752.Name = "Label752"
        Me.Label752.Size = New System.Drawing.Size(52, 15)
        Me.Label752.TabIndex = 34
        Me.Label752.Text = "地震時"
        '
        'Txt_gm0305
        '
        Me.Txt_gm0305.Location = New System.Drawing.Point(134, 20)
        Me.Txt_gm0305.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0305.Name = "Txt_gm0305"
        Me.Txt_gm0305.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0305.TabIndex = 0
        Me.Txt_gm0305.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label753
        '
        Me.Label753.AutoSize = True
        Me.Label753.ForeColor = System.Drawing.Color.Red
        Me.Label753.Location = New System.Drawing.Point(217, 24)
        Me.Label753.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label753.Name = "Label753"
        Me.Label753.Size = New System.Drawing.Size(22, 15)
        Me.Label753.TabIndex = 27
        Me.Label753.Text = "※"
        '
        'Label768
        '
        Me.Label768.AutoSize = True
        Me.Label768.Location = New System.Drawing.Point(65, 54)
        Me.Label768.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label768.Name = "Label768"
        Me.Label768.Size = New System.Drawing.Size(61, 15)
        Me.Label768.TabIndex = 32
        Me.Label768.Text = "(N/mm²)"
        '
        'Label769
        '
        Me.Label769.AutoSize = True
        Me.Label769.Location = New System.Drawing.Point(8, 25)
        Me.Label769.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label769.Name = "Label769"
        Me.Label769.Size = New System.Drawing.Size(37, 15)
        Me.Label769.TabIndex = 31
        Me.Label769.Text = "常時"
        '
        'Label770
        '
        Me.Label770.AutoSize = True
        Me.Label770.Location = New System.Drawing.Point(4, 6)
        Me.Label770.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label770.Name = "Label770"
        Me.Label770.Size = New System.Drawing.Size(82, 15)
        Me.Label770.TabIndex = 30
        Me.Label770.Text = "許容応力度"
        '
        'Label772
        '
        Me.Label772.AutoSize = True
        Me.Label772.Location = New System.Drawing.Point(65, 28)
        Me.Label772.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label772.Name = "Label772"
        Me.Label772.Size = New System.Drawing.Size(61, 15)
        Me.Label772.TabIndex = 5
        Me.Label772.Text = "(N/mm²)"
        '
        'Txt_gm0306
        '
        Me.Txt_gm0306.Location = New System.Drawing.Point(134, 46)
        Me.Txt_gm0306.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0306.Name = "Txt_gm0306"
        Me.Txt_gm0306.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0306.TabIndex = 1
        Me.Txt_gm0306.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pnl_gm0305
        '
        Me.Pnl_gm0305.Controls.Add(Me.Label773)
        Me.Pnl_gm0305.Controls.Add(Me.Label774)
        Me.Pnl_gm0305.Controls.Add(Me.Label776)
        Me.Pnl_gm0305.Controls.Add(Me.Txt_gm0307)
        Me.Pnl_gm0305.Location = New System.Drawing.Point(4, 91)
        Me.Pnl_gm0305.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0305.Name = "Pnl_gm0305"
        Me.Pnl_gm0305.Size = New System.Drawing.Size(240, 44)
        Me.Pnl_gm0305.TabIndex = 0
        '
        'Label773
        '
        Me.Label773.AutoSize = True
        Me.Label773.Location = New System.Drawing.Point(4, 6)
        Me.Label773.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label773.Name = "Label773"
        Me.Label773.Size = New System.Drawing.Size(82, 15)
        Me.Label773.TabIndex = 30
        Me.Label773.Text = "降伏応力度"
        '
        'Label774
        '
        Me.Label774.AutoSize = True
        Me.Label774.ForeColor = System.Drawing.Color.Red
        Me.Label774.Location = New System.Drawing.Point(217, 24)
        Me.Label774.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label774.Name = "Label774"
        Me.Label774.Size = New System.Drawing.Size(22, 15)
        Me.Label774.TabIndex = 28
        Me.Label774.Text = "※"
        '
        'Label776
        '
        Me.Label776.AutoSize = True
        Me.Label776.Location = New System.Drawing.Point(65, 25)
        Me.Label776.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label776.Name = "Label776"
        Me.Label776.Size = New System.Drawing.Size(61, 15)
        Me.Label776.TabIndex = 5
        Me.Label776.Text = "(N/mm²)"
        '
        'Txt_gm0307
        '
        Me.Txt_gm0307.Location = New System.Drawing.Point(134, 19)
        Me.Txt_gm0307.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0307.Name = "Txt_gm0307"
        Me.Txt_gm0307.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0307.TabIndex = 1
        Me.Txt_gm0307.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Bt_Help0301
        '
        Me.Bt_Help0301.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Bt_Help0301.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0301.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0301.Name = "Bt_Help0301"
        Me.Bt_Help0301.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0301.TabIndex = 21
        Me.Bt_Help0301.Text = "ヘルプ"
        Me.Bt_Help0301.UseVisualStyleBackColor = True
        '
        'Label668
        '
        Me.Label668.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.Label668.ForeColor = System.Drawing.Color.Red
        Me.Label668.Location = New System.Drawing.Point(674, 50)
        Me.Label668.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label668.Name = "Label668"
        Me.Label668.Size = New System.Drawing.Size(248, 114)
        Me.Label668.TabIndex = 2
        Me.Label668.Text = "溝形鋼の場合" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "応力照査では表記されているＺを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "２倍した値を用います" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ｈ形鋼の場合（追加腹起こし材）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "応力照査では表記されているＺを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "そのまま用います"
        '
        'Gpb_gm0304
        '
        Me.Gpb_gm0304.Controls.Add(Me.Label642)
        Me.Gpb_gm0304.Controls.Add(Me.ChkLst_gm02H)
        Me.Gpb_gm0304.Location = New System.Drawing.Point(9, 40)
        Me.Gpb_gm0304.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0304.Name = "Gpb_gm0304"
        Me.Gpb_gm0304.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0304.Size = New System.Drawing.Size(660, 459)
        Me.Gpb_gm0304.TabIndex = 0
        Me.Gpb_gm0304.TabStop = False
        Me.Gpb_gm0304.Text = "腹起こし材"
        '
        'Label642
        '
        Me.Label642.AutoSize = True
        Me.Label642.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.Label642.Location = New System.Drawing.Point(20, 19)
        Me.Label642.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label642.Name = "Label642"
        Me.Label642.Size = New System.Drawing.Size(607, 15)
        Me.Label642.TabIndex = 3
        Me.Label642.Text = "選択       H         B        t1        t2         I         Z         鋼材"
        '
        'ChkLst_gm02H
        '
        Me.ChkLst_gm02H.CheckOnClick = True
        Me.ChkLst_gm02H.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ChkLst_gm02H.FormattingEnabled = True
        Me.ChkLst_gm02H.Location = New System.Drawing.Point(17, 36)
        Me.ChkLst_gm02H.Margin = New System.Windows.Forms.Padding(4)
        Me.ChkLst_gm02H.Name = "ChkLst_gm02H"
        Me.ChkLst_gm02H.Size = New System.Drawing.Size(634, 412)
        Me.ChkLst_gm02H.TabIndex = 2
        '
        'FrmM_TziSgn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 1386)
        Me.Controls.Add(Me.Tab_C003)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_TziSgn"
        Me.Text = "FrmM_TziSgn"
        Me.Tab_C003.ResumeLayout(False)
        Me.Tab_P030.ResumeLayout(False)
        Me.Gpb_gm0310.ResumeLayout(False)
        Me.Gpb_gm0310.PerformLayout()
        Me.Pnl_gm0308.ResumeLayout(False)
        Me.GroupBox77.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Pnl_gm0307.ResumeLayout(False)
        Me.Pnl_gm0307.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.Gpb_gm0309.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Gpb_gm0308.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Pnl_gm0306.ResumeLayout(False)
        Me.Pnl_gm0306.PerformLayout()
        Me.Gpb_gm0305.ResumeLayout(False)
        Me.Gpb_gm0307.ResumeLayout(False)
        Me.Pnl_gm0303.ResumeLayout(False)
        Me.Pnl_gm0303.PerformLayout()
        Me.Gpb_gm0306.ResumeLayout(False)
        Me.Pnl_gm0302.ResumeLayout(False)
        Me.Pnl_gm0302.PerformLayout()
        Me.Gpb_gm0300.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.Pnl_gm0300.ResumeLayout(False)
        Me.Pnl_gm0300.PerformLayout()
        Me.Pnl_gm0301.ResumeLayout(False)
        Me.Pnl_gm0301.PerformLayout()
        Me.Gpb_gm0303.ResumeLayout(False)
        Me.Gpb_gm0303.PerformLayout()
        Me.Gpb_gm0302.ResumeLayout(False)
        Me.Gpb_gm0302.PerformLayout()
        Me.Gpb_gm0301.ResumeLayout(False)
        Me.Gpb_gm0301.PerformLayout()
        Me.Tab_P031.ResumeLayout(False)
        Me.Tab_P031.PerformLayout()
        Me.GroupBox74.ResumeLayout(False)
        Me.Pnl_gm0304.ResumeLayout(False)
        Me.Pnl_gm0304.PerformLayout()
        Me.Pnl_gm0305.ResumeLayout(False)
        Me.Pnl_gm0305.PerformLayout()
        Me.Gpb_gm0304.ResumeLayout(False)
        Me.Gpb_gm0304.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Tab_C003 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_P030 As System.Windows.Forms.TabPage
    Friend WithEvents Gpb_gm0310 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0317 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0316 As System.Windows.Forms.RadioButton
    Friend WithEvents Pnl_gm0308 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox77 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Opt_gm0315 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0314 As System.Windows.Forms.RadioButton
    Friend WithEvents Label810 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Opt_gm0313 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0312 As System.Windows.Forms.RadioButton
    Friend WithEvents Label809 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm0307 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents Gpb_gm0309 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label807 As System.Windows.Forms.Label
    Friend WithEvents Label808 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label806 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0313 As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label761 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0312 As System.Windows.Forms.TextBox
    Friend WithEvents Gpb_gm0308 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label803 As System.Windows.Forms.Label
    Friend WithEvents Label804 As System.Windows.Forms.Label
    Friend WithEvents Label764 As System.Windows.Forms.Label
    Friend WithEvents Label796 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0310 As System.Windows.Forms.TextBox
    Friend WithEvents Label797 As System.Windows.Forms.Label
    Friend WithEvents Label799 As System.Windows.Forms.Label
    Friend WithEvents Label800 As System.Windows.Forms.Label
    Friend WithEvents Label802 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0311 As System.Windows.Forms.TextBox
    Friend WithEvents Label787 As System.Windows.Forms.Label
    Friend WithEvents Label788 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0308 As System.Windows.Forms.TextBox
    Friend WithEvents Label789 As System.Windows.Forms.Label
    Friend WithEvents Label791 As System.Windows.Forms.Label
    Friend WithEvents Label792 As System.Windows.Forms.Label
    Friend WithEvents Label794 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0309 As System.Windows.Forms.TextBox
    Friend WithEvents Label795 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm0306 As System.Windows.Forms.Panel
    Friend WithEvents Gpb_gm0305 As System.Windows.Forms.GroupBox
    Friend WithEvents Gpb_gm0307 As System.Windows.Forms.GroupBox
    Friend WithEvents Pnl_gm0303 As System.Windows.Forms.Panel
    Friend WithEvents Label765 As System.Windows.Forms.Label
    Friend WithEvents Label767 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0304 As System.Windows.Forms.TextBox
    Friend WithEvents Gpb_gm0306 As System.Windows.Forms.GroupBox
    Friend WithEvents Pnl_gm0302 As System.Windows.Forms.Panel
    Friend WithEvents Label755 As System.Windows.Forms.Label
    Friend WithEvents Label756 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0302 As System.Windows.Forms.TextBox
    Friend WithEvents Label757 As System.Windows.Forms.Label
    Friend WithEvents Label759 As System.Windows.Forms.Label
    Friend WithEvents Label760 As System.Windows.Forms.Label
    Friend WithEvents Label763 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0303 As System.Windows.Forms.TextBox
    Friend WithEvents Label750 As System.Windows.Forms.Label
    Friend WithEvents Gpb_gm0300 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Pnl_gm0300 As System.Windows.Forms.Panel
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0300 As System.Windows.Forms.TextBox
    Friend WithEvents Pnl_gm0301 As System.Windows.Forms.Panel
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0301 As System.Windows.Forms.TextBox
    Friend WithEvents Opt_gm0311 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0310 As System.Windows.Forms.RadioButton
    Friend WithEvents Gpb_gm0303 As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_gm0300 As System.Windows.Forms.Label
    Friend WithEvents ChkLst_gm02D As System.Windows.Forms.CheckedListBox
    Friend WithEvents ChkLst_gm02C As System.Windows.Forms.CheckedListBox
    Friend WithEvents ChkLst_gm02B As System.Windows.Forms.CheckedListBox
    Friend WithEvents ChkLst_gm02A As System.Windows.Forms.CheckedListBox
    Friend WithEvents Gpb_gm0302 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0309 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0308 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0307 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0306 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0305 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0304 As System.Windows.Forms.RadioButton
    Friend WithEvents Gpb_gm0301 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0303 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0302 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0301 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0300 As System.Windows.Forms.RadioButton
    Friend WithEvents Bt_Help0300 As System.Windows.Forms.Button
    Friend WithEvents Tab_P031 As System.Windows.Forms.TabPage
    Friend WithEvents Label777 As System.Windows.Forms.Label
    Friend WithEvents GroupBox74 As System.Windows.Forms.GroupBox
    Friend WithEvents Pnl_gm0304 As System.Windows.Forms.Panel
    Friend WithEvents Label751 As System.Windows.Forms.Label
    Friend WithEvents Label752 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0305 As System.Windows.Forms.TextBox
    Friend WithEvents Label753 As System.Windows.Forms.Label
    Friend WithEvents Label768 As System.Windows.Forms.Label
    Friend WithEvents Label769 As System.Windows.Forms.Label
    Friend WithEvents Label770 As System.Windows.Forms.Label
    Friend WithEvents Label772 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0306 As System.Windows.Forms.TextBox
    Friend WithEvents Pnl_gm0305 As System.Windows.Forms.Panel
    Friend WithEvents Label773 As System.Windows.Forms.Label
    Friend WithEvents Label774 As System.Windows.Forms.Label
    Friend WithEvents Label776 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0307 As System.Windows.Forms.TextBox
    Friend WithEvents Bt_Help0301 As System.Windows.Forms.Button
    Friend WithEvents Label668 As System.Windows.Forms.Label
    Friend WithEvents Gpb_gm0304 As System.Windows.Forms.GroupBox
    Friend WithEvents Label642 As System.Windows.Forms.Label
    Friend WithEvents ChkLst_gm02H As System.Windows.Forms.CheckedListBox
End Class
