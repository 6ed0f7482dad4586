Partial Class FrmM_YitSgn
    Inherits System.Windows.Forms.Form

    'メモ:  以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Tab_C002 = New System.Windows.Forms.TabControl()
        Me.Tab_P020 = New System.Windows.Forms.TabPage()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.Label741 = New System.Windows.Forms.Label()
        Me.Pnl_gm0210 = New System.Windows.Forms.Panel()
        Me.Label738 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Txt_gm0203 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label742 = New System.Windows.Forms.Label()
        Me.Pnl_gm0208 = New System.Windows.Forms.Panel()
        Me.Label739 = New System.Windows.Forms.Label()
        Me.Label555 = New System.Windows.Forms.Label()
        Me.Txt_gm0200 = New System.Windows.Forms.TextBox()
        Me.Label737 = New System.Windows.Forms.Label()
        Me.Label554 = New System.Windows.Forms.Label()
        Me.Label552 = New System.Windows.Forms.Label()
        Me.Label549 = New System.Windows.Forms.Label()
        Me.Label551 = New System.Windows.Forms.Label()
        Me.Txt_gm0201 = New System.Windows.Forms.TextBox()
        Me.Pnl_gm0209 = New System.Windows.Forms.Panel()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label736 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Txt_gm0202 = New System.Windows.Forms.TextBox()
        Me.GroupBox41 = New System.Windows.Forms.GroupBox()
        Me.Gpb_gm0203 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0226 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0225 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0202 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0224 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0223 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0204 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0222 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0221 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0220 = New System.Windows.Forms.RadioButton()
        Me.Pic_gm0200 = New System.Windows.Forms.PictureBox()
        Me.Gpb_gm0201 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0212 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0211 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0210 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0200 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0204 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0203 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0202 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0201 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0200 = New System.Windows.Forms.RadioButton()
        Me.Bt_Help0200 = New System.Windows.Forms.Button()
        Me.Tab_P021 = New System.Windows.Forms.TabPage()
        Me.Bt_Help0201 = New System.Windows.Forms.Button()
        Me.Panel129 = New System.Windows.Forms.Panel()
        Me.Label693 = New System.Windows.Forms.Label()
        Me.ChkLst_gm01 = New System.Windows.Forms.CheckedListBox()
        Me.Panel131 = New System.Windows.Forms.Panel()
        Me.Label618 = New System.Windows.Forms.Label()
        Me.Label617 = New System.Windows.Forms.Label()
        Me.Label616 = New System.Windows.Forms.Label()
        Me.Label369 = New System.Windows.Forms.Label()
        Me.Label372 = New System.Windows.Forms.Label()
        Me.Label612 = New System.Windows.Forms.Label()
        Me.Label613 = New System.Windows.Forms.Label()
        Me.Label614 = New System.Windows.Forms.Label()
        Me.Label615 = New System.Windows.Forms.Label()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Pic_gm0201 = New System.Windows.Forms.PictureBox()
        Me.Tab_P022 = New System.Windows.Forms.TabPage()
        Me.Bt_Help0202 = New System.Windows.Forms.Button()
        Me.Panel57 = New System.Windows.Forms.Panel()
        Me.Lbl_gm0202 = New System.Windows.Forms.Label()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.Pnl_gm0200 = New System.Windows.Forms.Panel()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Pnl_gm0203 = New System.Windows.Forms.Panel()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Pnl_gm0206 = New System.Windows.Forms.Panel()
        Me.Lbl_gm0204 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Pnl_gm0202 = New System.Windows.Forms.Panel()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Pnl_gm0204 = New System.Windows.Forms.Panel()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Pnl_gm0201 = New System.Windows.Forms.Panel()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Pnl_gm0205 = New System.Windows.Forms.Panel()
        Me.Lbl_gm0203 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Pnl_gm0207 = New System.Windows.Forms.Panel()
        Me.Lbl_gm0205 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.GridofKKnYaita2 = New VELRAVIA.AEC_GRID()
        Me.GridofKKnYaita1 = New VELRAVIA.AEC_GRID()
        Me.GridofKKnYaita0 = New VELRAVIA.AEC_GRID()
        Me.GroupBox97 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0232 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0231 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0230 = New System.Windows.Forms.RadioButton()
        Me.Tab_Cgm01 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel59 = New System.Windows.Forms.Panel()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Panel58 = New System.Windows.Forms.Panel()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.GridofKokanYaita00 = New VELRAVIA.AEC_GRID()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel60 = New System.Windows.Forms.Panel()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Panel61 = New System.Windows.Forms.Panel()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.GridofKokanYaita01 = New VELRAVIA.AEC_GRID()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel62 = New System.Windows.Forms.Panel()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Panel63 = New System.Windows.Forms.Panel()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.GridofKokanYaita02 = New VELRAVIA.AEC_GRID()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Panel64 = New System.Windows.Forms.Panel()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Panel65 = New System.Windows.Forms.Panel()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.GridofKokanYaita03 = New VELRAVIA.AEC_GRID()
        Me.Pic_gm0202 = New System.Windows.Forms.PictureBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton31 = New System.Windows.Forms.RadioButton()
        Me.RadioButton32 = New System.Windows.Forms.RadioButton()
        Me.Tab_C002.SuspendLayout()
        Me.Tab_P020.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.Pnl_gm0210.SuspendLayout()
        Me.Pnl_gm0208.SuspendLayout()
        Me.Pnl_gm0209.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.Gpb_gm0203.SuspendLayout()
        Me.Gpb_gm0202.SuspendLayout()
        Me.Gpb_gm0204.SuspendLayout()
        CType(Me.Pic_gm0200, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm0201.SuspendLayout()
        Me.Gpb_gm0200.SuspendLayout()
        Me.Tab_P021.SuspendLayout()
        Me.Panel129.SuspendLayout()
        Me.Panel131.SuspendLayout()
        Me.Panel47.SuspendLayout()
        CType(Me.Pic_gm0201, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_P022.SuspendLayout()
        Me.Panel57.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.Pnl_gm0200.SuspendLayout()
        Me.Pnl_gm0203.SuspendLayout()
        Me.Pnl_gm0206.SuspendLayout()
        Me.Pnl_gm0202.SuspendLayout()
        Me.Pnl_gm0204.SuspendLayout()
        Me.Pnl_gm0201.SuspendLayout()
        Me.Pnl_gm0205.SuspendLayout()
        Me.Pnl_gm0207.SuspendLayout()
        CType(Me.GridofKKnYaita2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofKKnYaita1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofKKnYaita0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox97.SuspendLayout()
        Me.Tab_Cgm01.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel59.SuspendLayout()
        Me.Panel58.SuspendLayout()
        CType(Me.GridofKokanYaita00, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel60.SuspendLayout()
        Me.Panel61.SuspendLayout()
        CType(Me.GridofKokanYaita01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Panel62.SuspendLayout()
        Me.Panel63.SuspendLayout()
        CType(Me.GridofKokanYaita02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.Panel64.SuspendLayout()
        Me.Panel65.SuspendLayout()
        CType(Me.GridofKokanYaita03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_gm0202, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tab_C002
        '
        Me.Tab_C002.Controls.Add(Me.Tab_P020)
        Me.Tab_C002.Controls.Add(Me.Tab_P021)
        Me.Tab_C002.Controls.Add(Me.Tab_P022)
        Me.Tab_C002.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C002.Location = New System.Drawing.Point(61, 161)
        Me.Tab_C002.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C002.Name = "Tab_C002"
        Me.Tab_C002.SelectedIndex = 0
        Me.Tab_C002.Size = New System.Drawing.Size(944, 566)
        Me.Tab_C002.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C002.TabIndex = 26
        '
        'Tab_P020
        '
        Me.Tab_P020.Controls.Add(Me.GroupBox35)
        Me.Tab_P020.Controls.Add(Me.GroupBox41)
        Me.Tab_P020.Controls.Add(Me.Pic_gm0200)
        Me.Tab_P020.Controls.Add(Me.Gpb_gm0201)
        Me.Tab_P020.Controls.Add(Me.Gpb_gm0200)
        Me.Tab_P020.Controls.Add(Me.Bt_Help0200)
        Me.Tab_P020.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P020.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P020.Name = "Tab_P020"
        Me.Tab_P020.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P020.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P020.TabIndex = 0
        Me.Tab_P020.Text = "矢板"
        Me.Tab_P020.UseVisualStyleBackColor = True
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.Label741)
        Me.GroupBox35.Controls.Add(Me.Pnl_gm0210)
        Me.GroupBox35.Controls.Add(Me.Label742)
        Me.GroupBox35.Controls.Add(Me.Pnl_gm0208)
        Me.GroupBox35.Controls.Add(Me.Pnl_gm0209)
        Me.GroupBox35.Location = New System.Drawing.Point(207, 337)
        Me.GroupBox35.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox35.Size = New System.Drawing.Size(421, 176)
        Me.GroupBox35.TabIndex = 3
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "矢板諸元"
        '
        'Label741
        '
        Me.Label741.AutoSize = True
        Me.Label741.ForeColor = System.Drawing.Color.Red
        Me.Label741.Location = New System.Drawing.Point(13, 144)
        Me.Label741.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label741.Name = "Label741"
        Me.Label741.Size = New System.Drawing.Size(292, 15)
        Me.Label741.TabIndex = 28
        Me.Label741.Text = "※2．「0.0」を設定した場合、200が設定されます"
        '
        'Pnl_gm0210
        '
        Me.Pnl_gm0210.Controls.Add(Me.Label738)
        Me.Pnl_gm0210.Controls.Add(Me.Label82)
        Me.Pnl_gm0210.Controls.Add(Me.Txt_gm0203)
        Me.Pnl_gm0210.Controls.Add(Me.Label84)
        Me.Pnl_gm0210.Location = New System.Drawing.Point(11, 94)
        Me.Pnl_gm0210.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0210.Name = "Pnl_gm0210"
        Me.Pnl_gm0210.Size = New System.Drawing.Size(403, 26)
        Me.Pnl_gm0210.TabIndex = 2
        '
        'Label738
        '
        Me.Label738.AutoSize = True
        Me.Label738.ForeColor = System.Drawing.Color.Red
        Me.Label738.Location = New System.Drawing.Point(355, 6)
        Me.Label738.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label738.Name = "Label738"
        Me.Label738.Size = New System.Drawing.Size(30, 15)
        Me.Label738.TabIndex = 29
        Me.Label738.Text = "※2"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(4, 6)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(72, 15)
        Me.Label82.TabIndex = 30
        Me.Label82.Text = "ヤング係数"
        '
        'Txt_gm0203
        '
        Me.Txt_gm0203.Location = New System.Drawing.Point(270, 1)
        Me.Txt_gm0203.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0203.Name = "Txt_gm0203"
        Me.Txt_gm0203.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0203.TabIndex = 0
        Me.Txt_gm0203.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(160, 8)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(68, 15)
        Me.Label84.TabIndex = 5
        Me.Label84.Text = "(kN/mm²)"
        '
        'Label742
        '
        Me.Label742.AutoSize = True
        Me.Label742.ForeColor = System.Drawing.Color.Red
        Me.Label742.Location = New System.Drawing.Point(12, 123)
        Me.Label742.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label742.Name = "Label742"
        Me.Label742.Size = New System.Drawing.Size(399, 15)
        Me.Label742.TabIndex = 27
        Me.Label742.Text = "※1．「0.0」を設定した場合、矢板の材質によって値が設定されます"
        '
        'Pnl_gm0208
        '
        Me.Pnl_gm0208.Controls.Add(Me.Label739)
        Me.Pnl_gm0208.Controls.Add(Me.Label555)
        Me.Pnl_gm0208.Controls.Add(Me.Txt_gm0200)
        Me.Pnl_gm0208.Controls.Add(Me.Label737)
        Me.Pnl_gm0208.Controls.Add(Me.Label554)
        Me.Pnl_gm0208.Controls.Add(Me.Label552)
        Me.Pnl_gm0208.Controls.Add(Me.Label549)
        Me.Pnl_gm0208.Controls.Add(Me.Label551)
        Me.Pnl_gm0208.Controls.Add(Me.Txt_gm0201)
        Me.Pnl_gm0208.Location = New System.Drawing.Point(11, 16)
        Me.Pnl_gm0208.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0208.Name = "Pnl_gm0208"
        Me.Pnl_gm0208.Size = New System.Drawing.Size(403, 52)
        Me.Pnl_gm0208.TabIndex = 1
        '
        'Label739
        '
        Me.Label739.AutoSize = True
        Me.Label739.ForeColor = System.Drawing.Color.Red
        Me.Label739.Location = New System.Drawing.Point(355, 32)
        Me.Label739.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label739.Name = "Label739"
        Me.Label739.Size = New System.Drawing.Size(30, 15)
        Me.Label739.TabIndex = 30
        Me.Label739.Text = "※1"
        '
        'Label555
        '
        Me.Label555.AutoSize = True
        Me.Label555.Location = New System.Drawing.Point(104, 34)
        Me.Label555.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(52, 15)
        Me.Label555.TabIndex = 34
        Me.Label555.Text = "地震時"
        '
        'Txt_gm0200
        '
        Me.Txt_gm0200.Location = New System.Drawing.Point(270, 1)
        Me.Txt_gm0200.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0200.Name = "Txt_gm0200"
        Me.Txt_gm0200.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0200.TabIndex = 0
        Me.Txt_gm0200.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label737
        '
        Me.Label737.AutoSize = True
        Me.Label737.ForeColor = System.Drawing.Color.Red
        Me.Label737.Location = New System.Drawing.Point(355, 6)
        Me.Label737.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label737.Name = "Label737"
        Me.Label737.Size = New System.Drawing.Size(30, 15)
        Me.Label737.TabIndex = 27
        Me.Label737.Text = "※1"
        '
        'Label554
        '
        Me.Label554.AutoSize = True
        Me.Label554.Location = New System.Drawing.Point(168, 35)
        Me.Label554.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(61, 15)
        Me.Label554.TabIndex = 32
        Me.Label554.Text = "(N/mm²)"
        '
        'Label552
        '
        Me.Label552.AutoSize = True
        Me.Label552.Location = New System.Drawing.Point(111, 6)
        Me.Label552.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(37, 15)
        Me.Label552.TabIndex = 31
        Me.Label552.Text = "常時"
        '
        'Label549
        '
        Me.Label549.AutoSize = True
        Me.Label549.Location = New System.Drawing.Point(4, 6)
        Me.Label549.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(82, 15)
        Me.Label549.TabIndex = 30
        Me.Label549.Text = "許容応力度"
        '
        'Label551
        '
        Me.Label551.AutoSize = True
        Me.Label551.Location = New System.Drawing.Point(168, 9)
        Me.Label551.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(61, 15)
        Me.Label551.TabIndex = 5
        Me.Label551.Text = "(N/mm²)"
        '
        'Txt_gm0201
        '
        Me.Txt_gm0201.Location = New System.Drawing.Point(270, 28)
        Me.Txt_gm0201.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0201.Name = "Txt_gm0201"
        Me.Txt_gm0201.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0201.TabIndex = 1
        Me.Txt_gm0201.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pnl_gm0209
        '
        Me.Pnl_gm0209.Controls.Add(Me.Label81)
        Me.Pnl_gm0209.Controls.Add(Me.Label736)
        Me.Pnl_gm0209.Controls.Add(Me.Label80)
        Me.Pnl_gm0209.Controls.Add(Me.Txt_gm0202)
        Me.Pnl_gm0209.Location = New System.Drawing.Point(11, 69)
        Me.Pnl_gm0209.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0209.Name = "Pnl_gm0209"
        Me.Pnl_gm0209.Size = New System.Drawing.Size(403, 26)
        Me.Pnl_gm0209.TabIndex = 0
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(4, 6)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(82, 15)
        Me.Label81.TabIndex = 30
        Me.Label81.Text = "降伏応力度"
        '
        'Label736
        '
        Me.Label736.AutoSize = True
        Me.Label736.ForeColor = System.Drawing.Color.Red
        Me.Label736.Location = New System.Drawing.Point(355, 6)
        Me.Label736.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label736.Name = "Label736"
        Me.Label736.Size = New System.Drawing.Size(30, 15)
        Me.Label736.TabIndex = 28
        Me.Label736.Text = "※1"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(168, 8)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(61, 15)
        Me.Label80.TabIndex = 5
        Me.Label80.Text = "(N/mm²)"
        '
        'Txt_gm0202
        '
        Me.Txt_gm0202.Location = New System.Drawing.Point(270, 1)
        Me.Txt_gm0202.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0202.Name = "Txt_gm0202"
        Me.Txt_gm0202.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0202.TabIndex = 1
        Me.Txt_gm0202.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.Gpb_gm0203)
        Me.GroupBox41.Controls.Add(Me.Gpb_gm0202)
        Me.GroupBox41.Controls.Add(Me.Gpb_gm0204)
        Me.GroupBox41.Location = New System.Drawing.Point(207, 193)
        Me.GroupBox41.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox41.Size = New System.Drawing.Size(511, 136)
        Me.GroupBox41.TabIndex = 2
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "矢板の材質"
        '
        'Gpb_gm0203
        '
        Me.Gpb_gm0203.Controls.Add(Me.Opt_gm0226)
        Me.Gpb_gm0203.Controls.Add(Me.Opt_gm0225)
        Me.Gpb_gm0203.Location = New System.Drawing.Point(342, 25)
        Me.Gpb_gm0203.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0203.Name = "Gpb_gm0203"
        Me.Gpb_gm0203.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0203.Size = New System.Drawing.Size(160, 76)
        Me.Gpb_gm0203.TabIndex = 2
        Me.Gpb_gm0203.TabStop = False
        Me.Gpb_gm0203.Text = "鋼管矢板"
        '
        'Opt_gm0226
        '
        Me.Opt_gm0226.AutoSize = True
        Me.Opt_gm0226.Location = New System.Drawing.Point(17, 44)
        Me.Opt_gm0226.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0226.Name = "Opt_gm0226"
        Me.Opt_gm0226.Size = New System.Drawing.Size(76, 19)
        Me.Opt_gm0226.TabIndex = 1
        Me.Opt_gm0226.TabStop = True
        Me.Opt_gm0226.Text = "SKY490"
        Me.Opt_gm0226.UseVisualStyleBackColor = True
        '
        'Opt_gm0225
        '
        Me.Opt_gm0225.AutoSize = True
        Me.Opt_gm0225.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0225.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0225.Name = "Opt_gm0225"
        Me.Opt_gm0225.Size = New System.Drawing.Size(76, 19)
        Me.Opt_gm0225.TabIndex = 0
        Me.Opt_gm0225.TabStop = True
        Me.Opt_gm0225.Text = "SKY400"
        Me.Opt_gm0225.UseVisualStyleBackColor = True
        '
        'Gpb_gm0202
        '
        Me.Gpb_gm0202.Controls.Add(Me.Opt_gm0224)
        Me.Gpb_gm0202.Controls.Add(Me.Opt_gm0223)
        Me.Gpb_gm0202.Location = New System.Drawing.Point(6, 25)
        Me.Gpb_gm0202.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0202.Name = "Gpb_gm0202"
        Me.Gpb_gm0202.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0202.Size = New System.Drawing.Size(160, 76)
        Me.Gpb_gm0202.TabIndex = 0
        Me.Gpb_gm0202.TabStop = False
        Me.Gpb_gm0202.Text = "鋼矢板(U形・Z形)"
        '
        'Opt_gm0224
        '
        Me.Opt_gm0224.AutoSize = True
        Me.Opt_gm0224.Location = New System.Drawing.Point(17, 44)
        Me.Opt_gm0224.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0224.Name = "Opt_gm0224"
        Me.Opt_gm0224.Size = New System.Drawing.Size(78, 19)
        Me.Opt_gm0224.TabIndex = 1
        Me.Opt_gm0224.TabStop = True
        Me.Opt_gm0224.Text = "SYW390"
        Me.Opt_gm0224.UseVisualStyleBackColor = True
        '
        'Opt_gm0223
        '
        Me.Opt_gm0223.AutoSize = True
        Me.Opt_gm0223.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0223.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0223.Name = "Opt_gm0223"
        Me.Opt_gm0223.Size = New System.Drawing.Size(78, 19)
        Me.Opt_gm0223.TabIndex = 0
        Me.Opt_gm0223.TabStop = True
        Me.Opt_gm0223.Text = "SYW295"
        Me.Opt_gm0223.UseVisualStyleBackColor = True
        '
        'Gpb_gm0204
        '
        Me.Gpb_gm0204.Controls.Add(Me.Opt_gm0222)
        Me.Gpb_gm0204.Controls.Add(Me.Opt_gm0221)
        Me.Gpb_gm0204.Controls.Add(Me.Opt_gm0220)
        Me.Gpb_gm0204.Location = New System.Drawing.Point(174, 25)
        Me.Gpb_gm0204.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0204.Name = "Gpb_gm0204"
        Me.Gpb_gm0204.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0204.Size = New System.Drawing.Size(160, 99)
        Me.Gpb_gm0204.TabIndex = 1
        Me.Gpb_gm0204.TabStop = False
        Me.Gpb_gm0204.Text = "鋼矢板(ハット形)"
        '
        'Opt_gm0222
        '
        Me.Opt_gm0222.AutoSize = True
        Me.Opt_gm0222.Location = New System.Drawing.Point(17, 69)
        Me.Opt_gm0222.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0222.Name = "Opt_gm0222"
        Me.Opt_gm0222.Size = New System.Drawing.Size(78, 19)
        Me.Opt_gm0222.TabIndex = 2
        Me.Opt_gm0222.TabStop = True
        Me.Opt_gm0222.Text = "SYW430"
        Me.Opt_gm0222.UseVisualStyleBackColor = True
        '
        'Opt_gm0221
        '
        Me.Opt_gm0221.AutoSize = True
        Me.Opt_gm0221.Location = New System.Drawing.Point(17, 44)
        Me.Opt_gm0221.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0221.Name = "Opt_gm0221"
        Me.Opt_gm0221.Size = New System.Drawing.Size(78, 19)
        Me.Opt_gm0221.TabIndex = 1
        Me.Opt_gm0221.TabStop = True
        Me.Opt_gm0221.Text = "SYW390"
        Me.Opt_gm0221.UseVisualStyleBackColor = True
        '
        'Opt_gm0220
        '
        Me.Opt_gm0220.AutoSize = True
        Me.Opt_gm0220.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0220.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0220.Name = "Opt_gm0220"
        Me.Opt_gm0220.Size = New System.Drawing.Size(78, 19)
        Me.Opt_gm0220.TabIndex = 0
        Me.Opt_gm0220.TabStop = True
        Me.Opt_gm0220.Text = "SYW295"
        Me.Opt_gm0220.UseVisualStyleBackColor = True
        '
        'Pic_gm0200
        '
        Me.Pic_gm0200.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0200.Location = New System.Drawing.Point(636, 337)
        Me.Pic_gm0200.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0200.Name = "Pic_gm0200"
        Me.Pic_gm0200.Size = New System.Drawing.Size(520, 238)
        Me.Pic_gm0200.TabIndex = 26
        Me.Pic_gm0200.TabStop = False
        Me.Pic_gm0200.Visible = False
        '
        'Gpb_gm0201
        '
        Me.Gpb_gm0201.Controls.Add(Me.Opt_gm0212)
        Me.Gpb_gm0201.Controls.Add(Me.Opt_gm0211)
        Me.Gpb_gm0201.Controls.Add(Me.Opt_gm0210)
        Me.Gpb_gm0201.Location = New System.Drawing.Point(428, 29)
        Me.Gpb_gm0201.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0201.Name = "Gpb_gm0201"
        Me.Gpb_gm0201.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0201.Size = New System.Drawing.Size(200, 100)
        Me.Gpb_gm0201.TabIndex = 1
        Me.Gpb_gm0201.TabStop = False
        Me.Gpb_gm0201.Text = "Ｕ形矢板"
        '
        'Opt_gm0212
        '
        Me.Opt_gm0212.AutoSize = True
        Me.Opt_gm0212.Location = New System.Drawing.Point(17, 69)
        Me.Opt_gm0212.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0212.Name = "Opt_gm0212"
        Me.Opt_gm0212.Size = New System.Drawing.Size(70, 19)
        Me.Opt_gm0212.TabIndex = 2
        Me.Opt_gm0212.TabStop = True
        Me.Opt_gm0212.Text = "広幅型"
        Me.Opt_gm0212.UseVisualStyleBackColor = True
        '
        'Opt_gm0211
        '
        Me.Opt_gm0211.AutoSize = True
        Me.Opt_gm0211.Location = New System.Drawing.Point(17, 44)
        Me.Opt_gm0211.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0211.Name = "Opt_gm0211"
        Me.Opt_gm0211.Size = New System.Drawing.Size(70, 19)
        Me.Opt_gm0211.TabIndex = 1
        Me.Opt_gm0211.TabStop = True
        Me.Opt_gm0211.Text = "普通型"
        Me.Opt_gm0211.UseVisualStyleBackColor = True
        '
        'Opt_gm0210
        '
        Me.Opt_gm0210.AutoSize = True
        Me.Opt_gm0210.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0210.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0210.Name = "Opt_gm0210"
        Me.Opt_gm0210.Size = New System.Drawing.Size(48, 19)
        Me.Opt_gm0210.TabIndex = 0
        Me.Opt_gm0210.TabStop = True
        Me.Opt_gm0210.Text = "L型"
        Me.Opt_gm0210.UseVisualStyleBackColor = True
        '
        'Gpb_gm0200
        '
        Me.Gpb_gm0200.Controls.Add(Me.Opt_gm0204)
        Me.Gpb_gm0200.Controls.Add(Me.Opt_gm0203)
        Me.Gpb_gm0200.Controls.Add(Me.Opt_gm0202)
        Me.Gpb_gm0200.Controls.Add(Me.Opt_gm0201)
        Me.Gpb_gm0200.Controls.Add(Me.Opt_gm0200)
        Me.Gpb_gm0200.Location = New System.Drawing.Point(207, 29)
        Me.Gpb_gm0200.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0200.Name = "Gpb_gm0200"
        Me.Gpb_gm0200.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0200.Size = New System.Drawing.Size(200, 153)
        Me.Gpb_gm0200.TabIndex = 0
        Me.Gpb_gm0200.TabStop = False
        Me.Gpb_gm0200.Text = "矢板形式"
        '
        'Opt_gm0204
        '
        Me.Opt_gm0204.AutoSize = True
        Me.Opt_gm0204.Location = New System.Drawing.Point(17, 69)
        Me.Opt_gm0204.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0204.Name = "Opt_gm0204"
        Me.Opt_gm0204.Size = New System.Drawing.Size(103, 19)
        Me.Opt_gm0204.TabIndex = 2
        Me.Opt_gm0204.TabStop = True
        Me.Opt_gm0204.Text = "ハット形矢板"
        Me.Opt_gm0204.UseVisualStyleBackColor = True
        '
        'Opt_gm0203
        '
        Me.Opt_gm0203.AutoSize = True
        Me.Opt_gm0203.Location = New System.Drawing.Point(17, 119)
        Me.Opt_gm0203.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0203.Name = "Opt_gm0203"
        Me.Opt_gm0203.Size = New System.Drawing.Size(115, 19)
        Me.Opt_gm0203.TabIndex = 4
        Me.Opt_gm0203.TabStop = True
        Me.Opt_gm0203.Text = "鋼管矢板指定"
        Me.Opt_gm0203.UseVisualStyleBackColor = True
        '
        'Opt_gm0202
        '
        Me.Opt_gm0202.AutoSize = True
        Me.Opt_gm0202.Location = New System.Drawing.Point(17, 94)
        Me.Opt_gm0202.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0202.Name = "Opt_gm0202"
        Me.Opt_gm0202.Size = New System.Drawing.Size(115, 19)
        Me.Opt_gm0202.TabIndex = 3
        Me.Opt_gm0202.TabStop = True
        Me.Opt_gm0202.Text = "矢板任意指定"
        Me.Opt_gm0202.UseVisualStyleBackColor = True
        '
        'Opt_gm0201
        '
        Me.Opt_gm0201.AutoSize = True
        Me.Opt_gm0201.Location = New System.Drawing.Point(17, 44)
        Me.Opt_gm0201.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0201.Name = "Opt_gm0201"
        Me.Opt_gm0201.Size = New System.Drawing.Size(80, 19)
        Me.Opt_gm0201.TabIndex = 1
        Me.Opt_gm0201.TabStop = True
        Me.Opt_gm0201.Text = "Ｚ形矢板"
        Me.Opt_gm0201.UseVisualStyleBackColor = True
        '
        'Opt_gm0200
        '
        Me.Opt_gm0200.AutoSize = True
        Me.Opt_gm0200.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0200.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0200.Name = "Opt_gm0200"
        Me.Opt_gm0200.Size = New System.Drawing.Size(82, 19)
        Me.Opt_gm0200.TabIndex = 0
        Me.Opt_gm0200.TabStop = True
        Me.Opt_gm0200.Text = "Ｕ形矢板"
        Me.Opt_gm0200.UseVisualStyleBackColor = True
        '
        'Bt_Help0200
        '
        Me.Bt_Help0200.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Bt_Help0200.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0200.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0200.Name = "Bt_Help0200"
        Me.Bt_Help0200.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0200.TabIndex = 20
        Me.Bt_Help0200.Text = "ヘルプ"
        Me.Bt_Help0200.UseVisualStyleBackColor = True
        '
        'Tab_P021
        '
        Me.Tab_P021.Controls.Add(Me.Bt_Help0201)
        Me.Tab_P021.Controls.Add(Me.Panel129)
        Me.Tab_P021.Controls.Add(Me.Panel47)
        Me.Tab_P021.Controls.Add(Me.Pic_gm0201)
        Me.Tab_P021.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P021.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P021.Name = "Tab_P021"
        Me.Tab_P021.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P021.TabIndex = 1
        Me.Tab_P021.Text = "矢板任意"
        Me.Tab_P021.UseVisualStyleBackColor = True
        '
        'Bt_Help0201
        '
        Me.Bt_Help0201.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Bt_Help0201.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0201.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0201.Name = "Bt_Help0201"
        Me.Bt_Help0201.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0201.TabIndex = 28
        Me.Bt_Help0201.Text = "ヘルプ"
        Me.Bt_Help0201.UseVisualStyleBackColor = True
        '
        'Panel129
        '
        Me.Panel129.Controls.Add(Me.Label693)
        Me.Panel129.Controls.Add(Me.ChkLst_gm01)
        Me.Panel129.Controls.Add(Me.Panel131)
        Me.Panel129.Location = New System.Drawing.Point(83, 42)
        Me.Panel129.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel129.Name = "Panel129"
        Me.Panel129.Size = New System.Drawing.Size(760, 464)
        Me.Panel129.TabIndex = 0
        '
        'Label693
        '
        Me.Label693.ForeColor = System.Drawing.Color.Red
        Me.Label693.Location = New System.Drawing.Point(5, 433)
        Me.Label693.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label693.Name = "Label693"
        Me.Label693.Size = New System.Drawing.Size(375, 22)
        Me.Label693.TabIndex = 29
        Me.Label693.Text = "追加矢板は矢板形式に「*」が記載されています"
        '
        'ChkLst_gm01
        '
        Me.ChkLst_gm01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ChkLst_gm01.FormattingEnabled = True
        Me.ChkLst_gm01.Location = New System.Drawing.Point(5, 46)
        Me.ChkLst_gm01.Margin = New System.Windows.Forms.Padding(4)
        Me.ChkLst_gm01.Name = "ChkLst_gm01"
        Me.ChkLst_gm01.Size = New System.Drawing.Size(749, 378)
        Me.ChkLst_gm01.TabIndex = 0
        '
        'Panel131
        '
        Me.Panel131.Controls.Add(Me.Label618)
        Me.Panel131.Controls.Add(Me.Label617)
        Me.Panel131.Controls.Add(Me.Label616)
        Me.Panel131.Controls.Add(Me.Label369)
        Me.Panel131.Controls.Add(Me.Label372)
        Me.Panel131.Controls.Add(Me.Label612)
        Me.Panel131.Controls.Add(Me.Label613)
        Me.Panel131.Controls.Add(Me.Label614)
        Me.Panel131.Controls.Add(Me.Label615)
        Me.Panel131.Location = New System.Drawing.Point(1, 5)
        Me.Panel131.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel131.Name = "Panel131"
        Me.Panel131.Size = New System.Drawing.Size(752, 41)
        Me.Panel131.TabIndex = 28
        '
        'Label618
        '
        Me.Label618.AutoSize = True
        Me.Label618.Location = New System.Drawing.Point(365, 21)
        Me.Label618.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label618.Name = "Label618"
        Me.Label618.Size = New System.Drawing.Size(39, 15)
        Me.Label618.TabIndex = 79
        Me.Label618.Text = "(mm)"
        '
        'Label617
        '
        Me.Label617.AutoSize = True
        Me.Label617.Location = New System.Drawing.Point(351, 2)
        Me.Label617.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label617.Name = "Label617"
        Me.Label617.Size = New System.Drawing.Size(64, 15)
        Me.Label617.TabIndex = 78
        Me.Label617.Text = "矢板の幅"
        '
        'Label616
        '
        Me.Label616.AutoSize = True
        Me.Label616.Location = New System.Drawing.Point(216, 14)
        Me.Label616.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label616.Name = "Label616"
        Me.Label616.Size = New System.Drawing.Size(67, 15)
        Me.Label616.TabIndex = 77
        Me.Label616.Text = "矢板形式"
        '
        'Label369
        '
        Me.Label369.AutoSize = True
        Me.Label369.Location = New System.Drawing.Point(648, 21)
        Me.Label369.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(72, 15)
        Me.Label369.TabIndex = 5
        Me.Label369.Text = "Z (cm³/m)"
        '
        'Label372
        '
        Me.Label372.AutoSize = True
        Me.Label372.Location = New System.Drawing.Point(504, 21)
        Me.Label372.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(68, 15)
        Me.Label372.TabIndex = 4
        Me.Label372.Text = "I (cm⁴/m)"
        '
        'Label612
        '
        Me.Label612.AutoSize = True
        Me.Label612.Location = New System.Drawing.Point(649, 2)
        Me.Label612.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label612.Name = "Label612"
        Me.Label612.Size = New System.Drawing.Size(67, 15)
        Me.Label612.TabIndex = 3
        Me.Label612.Text = "断面係数"
        '
        'Label613
        '
        Me.Label613.AutoSize = True
        Me.Label613.Location = New System.Drawing.Point(480, 2)
        Me.Label613.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label613.Name = "Label613"
        Me.Label613.Size = New System.Drawing.Size(122, 15)
        Me.Label613.TabIndex = 2
        Me.Label613.Text = "断面二次モーメント"
        '
        'Label614
        '
        Me.Label614.AutoSize = True
        Me.Label614.Location = New System.Drawing.Point(91, 14)
        Me.Label614.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label614.Name = "Label614"
        Me.Label614.Size = New System.Drawing.Size(67, 15)
        Me.Label614.TabIndex = 1
        Me.Label614.Text = "矢板名称"
        '
        'Label615
        '
        Me.Label615.AutoSize = True
        Me.Label615.Location = New System.Drawing.Point(4, 6)
        Me.Label615.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label615.Name = "Label615"
        Me.Label615.Size = New System.Drawing.Size(22, 30)
        Me.Label615.TabIndex = 0
        Me.Label615.Text = "選" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "択"
        '
        'Panel47
        '
        Me.Panel47.Controls.Add(Me.Label156)
        Me.Panel47.Controls.Add(Me.Label155)
        Me.Panel47.Controls.Add(Me.Label154)
        Me.Panel47.Controls.Add(Me.Label153)
        Me.Panel47.Controls.Add(Me.Label152)
        Me.Panel47.Controls.Add(Me.Label151)
        Me.Panel47.Controls.Add(Me.Label143)
        Me.Panel47.Controls.Add(Me.Label142)
        Me.Panel47.Location = New System.Drawing.Point(315, 78)
        Me.Panel47.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(491, 41)
        Me.Panel47.TabIndex = 1
        '
        'Label156
        '
        Me.Label156.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label156.Location = New System.Drawing.Point(432, 19)
        Me.Label156.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(9, 12)
        Me.Label156.TabIndex = 76
        Me.Label156.Text = "3"
        '
        'Label155
        '
        Me.Label155.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label155.Location = New System.Drawing.Point(284, 21)
        Me.Label155.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(9, 12)
        Me.Label155.TabIndex = 75
        Me.Label155.Text = "4"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(389, 22)
        Me.Label154.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(78, 15)
        Me.Label154.TabIndex = 5
        Me.Label154.Text = "Z (cm  /m)"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(245, 22)
        Me.Label153.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(74, 15)
        Me.Label153.TabIndex = 4
        Me.Label153.Text = "I (cm  /m)"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(391, 4)
        Me.Label152.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(67, 15)
        Me.Label152.TabIndex = 3
        Me.Label152.Text = "断面係数"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(221, 4)
        Me.Label151.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(122, 15)
        Me.Label151.TabIndex = 2
        Me.Label151.Text = "断面二次モーメント"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(91, 14)
        Me.Label143.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(67, 15)
        Me.Label143.TabIndex = 1
        Me.Label143.Text = "矢板名称"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(4, 6)
        Me.Label142.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(22, 30)
        Me.Label142.TabIndex = 0
        Me.Label142.Text = "選" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "択"
        '
        'Pic_gm0201
        '
        Me.Pic_gm0201.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0201.Location = New System.Drawing.Point(781, 144)
        Me.Pic_gm0201.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0201.Name = "Pic_gm0201"
        Me.Pic_gm0201.Size = New System.Drawing.Size(520, 238)
        Me.Pic_gm0201.TabIndex = 27
        Me.Pic_gm0201.TabStop = False
        Me.Pic_gm0201.Visible = False
        '
        'Tab_P022
        '
        Me.Tab_P022.Controls.Add(Me.Bt_Help0202)
        Me.Tab_P022.Controls.Add(Me.Panel57)
        Me.Tab_P022.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P022.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P022.Name = "Tab_P022"
        Me.Tab_P022.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P022.TabIndex = 2
        Me.Tab_P022.Text = "鋼管矢板"
        Me.Tab_P022.UseVisualStyleBackColor = True
        '
        'Bt_Help0202
        '
        Me.Bt_Help0202.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Bt_Help0202.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0202.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0202.Name = "Bt_Help0202"
        Me.Bt_Help0202.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0202.TabIndex = 21
        Me.Bt_Help0202.Text = "ヘルプ"
        Me.Bt_Help0202.UseVisualStyleBackColor = True
        '
        'Panel57
        '
        Me.Panel57.Controls.Add(Me.Lbl_gm0202)
        Me.Panel57.Controls.Add(Me.Panel48)
        Me.Panel57.Controls.Add(Me.GroupBox97)
        Me.Panel57.Controls.Add(Me.Tab_Cgm01)
        Me.Panel57.Controls.Add(Me.Pic_gm0202)
        Me.Panel57.Location = New System.Drawing.Point(19, 28)
        Me.Panel57.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(893, 461)
        Me.Panel57.TabIndex = 0
        Me.Panel57.Visible = False
        '
        'Lbl_gm0202
        '
        Me.Lbl_gm0202.AutoSize = True
        Me.Lbl_gm0202.ForeColor = System.Drawing.Color.Red
        Me.Lbl_gm0202.Location = New System.Drawing.Point(9, 406)
        Me.Lbl_gm0202.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0202.Name = "Lbl_gm0202"
        Me.Lbl_gm0202.Size = New System.Drawing.Size(414, 15)
        Me.Lbl_gm0202.TabIndex = 32
        Me.Lbl_gm0202.Text = "※「0.0」を設定した場合、鋼管矢板の寸法によって自動計算されます"
        '
        'Panel48
        '
        Me.Panel48.Controls.Add(Me.Pnl_gm0200)
        Me.Panel48.Controls.Add(Me.Pnl_gm0203)
        Me.Panel48.Controls.Add(Me.Pnl_gm0206)
        Me.Panel48.Controls.Add(Me.Pnl_gm0202)
        Me.Panel48.Controls.Add(Me.Pnl_gm0204)
        Me.Panel48.Controls.Add(Me.Pnl_gm0201)
        Me.Panel48.Controls.Add(Me.Pnl_gm0205)
        Me.Panel48.Controls.Add(Me.Pnl_gm0207)
        Me.Panel48.Controls.Add(Me.GridofKKnYaita2)
        Me.Panel48.Controls.Add(Me.GridofKKnYaita1)
        Me.Panel48.Controls.Add(Me.GridofKKnYaita0)
        Me.Panel48.Location = New System.Drawing.Point(7, 118)
        Me.Panel48.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(880, 286)
        Me.Panel48.TabIndex = 1
        '
        'Pnl_gm0200
        '
        Me.Pnl_gm0200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm0200.Controls.Add(Me.Label157)
        Me.Pnl_gm0200.Location = New System.Drawing.Point(5, 6)
        Me.Pnl_gm0200.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0200.Name = "Pnl_gm0200"
        Me.Pnl_gm0200.Size = New System.Drawing.Size(54, 60)
        Me.Pnl_gm0200.TabIndex = 23
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(13, 24)
        Me.Label157.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(25, 15)
        Me.Label157.TabIndex = 0
        Me.Label157.Text = "No"
        '
        'Pnl_gm0203
        '
        Me.Pnl_gm0203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm0203.Controls.Add(Me.Label175)
        Me.Pnl_gm0203.Location = New System.Drawing.Point(192, 6)
        Me.Pnl_gm0203.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0203.Name = "Pnl_gm0203"
        Me.Pnl_gm0203.Size = New System.Drawing.Size(287, 60)
        Me.Pnl_gm0203.TabIndex = 26
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(105, 24)
        Me.Label175.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(79, 15)
        Me.Label175.TabIndex = 0
        Me.Label175.Text = "矢板の継手"
        '
        'Pnl_gm0206
        '
        Me.Pnl_gm0206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm0206.Controls.Add(Me.Lbl_gm0204)
        Me.Pnl_gm0206.Controls.Add(Me.Label182)
        Me.Pnl_gm0206.Controls.Add(Me.Label181)
        Me.Pnl_gm0206.Location = New System.Drawing.Point(659, 6)
        Me.Pnl_gm0206.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0206.Name = "Pnl_gm0206"
        Me.Pnl_gm0206.Size = New System.Drawing.Size(109, 60)
        Me.Pnl_gm0206.TabIndex = 27
        '
        'Lbl_gm0204
        '
        Me.Lbl_gm0204.AutoSize = True
        Me.Lbl_gm0204.ForeColor = System.Drawing.Color.Red
        Me.Lbl_gm0204.Location = New System.Drawing.Point(83, 14)
        Me.Lbl_gm0204.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0204.Name = "Lbl_gm0204"
        Me.Lbl_gm0204.Size = New System.Drawing.Size(22, 15)
        Me.Lbl_gm0204.TabIndex = 32
        Me.Lbl_gm0204.Text = "※"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(18, 14)
        Me.Label182.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(67, 15)
        Me.Label182.TabIndex = 0
        Me.Label182.Text = "断面係数"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(21, 39)
        Me.Label181.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(59, 15)
        Me.Label181.TabIndex = 1
        Me.Label181.Text = "(cm³/m)"
        '
        'Pnl_gm0202
        '
        Me.Pnl_gm0202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm0202.Controls.Add(Me.Label172)
        Me.Pnl_gm0202.Controls.Add(Me.Label173)
        Me.Pnl_gm0202.Location = New System.Drawing.Point(125, 6)
        Me.Pnl_gm0202.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0202.Name = "Pnl_gm0202"
        Me.Pnl_gm0202.Size = New System.Drawing.Size(68, 60)
        Me.Pnl_gm0202.TabIndex = 25
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(19, 32)
        Me.Label172.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(39, 15)
        Me.Label172.TabIndex = 1
        Me.Label172.Text = "(mm)"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(19, 12)
        Me.Label173.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(32, 15)
        Me.Label173.TabIndex = 0
        Me.Label173.Text = "厚さ"
        '
        'Pnl_gm0204
        '
        Me.Pnl_gm0204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm0204.Controls.Add(Me.Label177)
        Me.Pnl_gm0204.Controls.Add(Me.Label178)
        Me.Pnl_gm0204.Location = New System.Drawing.Point(478, 6)
        Me.Pnl_gm0204.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0204.Name = "Pnl_gm0204"
        Me.Pnl_gm0204.Size = New System.Drawing.Size(74, 60)
        Me.Pnl_gm0204.TabIndex = 28
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(17, 40)
        Me.Label177.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(39, 15)
        Me.Label177.TabIndex = 1
        Me.Label177.Text = "(mm)"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Location = New System.Drawing.Point(3, 5)
        Me.Label178.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(67, 30)
        Me.Label178.TabIndex = 0
        Me.Label178.Text = "継手の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "有効間隔"
        '
        'Pnl_gm0201
        '
        Me.Pnl_gm0201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm0201.Controls.Add(Me.Label171)
        Me.Pnl_gm0201.Controls.Add(Me.Label158)
        Me.Pnl_gm0201.Location = New System.Drawing.Point(58, 6)
        Me.Pnl_gm0201.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0201.Name = "Pnl_gm0201"
        Me.Pnl_gm0201.Size = New System.Drawing.Size(68, 60)
        Me.Pnl_gm0201.TabIndex = 24
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(19, 32)
        Me.Label171.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(39, 15)
        Me.Label171.TabIndex = 1
        Me.Label171.Text = "(mm)"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(19, 12)
        Me.Label158.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(37, 15)
        Me.Label158.TabIndex = 0
        Me.Label158.Text = "外径"
        '
        'Pnl_gm0205
        '
        Me.Pnl_gm0205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm0205.Controls.Add(Me.Lbl_gm0203)
        Me.Pnl_gm0205.Controls.Add(Me.Label176)
        Me.Pnl_gm0205.Controls.Add(Me.Label174)
        Me.Pnl_gm0205.Location = New System.Drawing.Point(551, 6)
        Me.Pnl_gm0205.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0205.Name = "Pnl_gm0205"
        Me.Pnl_gm0205.Size = New System.Drawing.Size(109, 60)
        Me.Pnl_gm0205.TabIndex = 29
        '
        'Lbl_gm0203
        '
        Me.Lbl_gm0203.AutoSize = True
        Me.Lbl_gm0203.ForeColor = System.Drawing.Color.Red
        Me.Lbl_gm0203.Location = New System.Drawing.Point(83, 14)
        Me.Lbl_gm0203.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0203.Name = "Lbl_gm0203"
        Me.Lbl_gm0203.Size = New System.Drawing.Size(22, 15)
        Me.Lbl_gm0203.TabIndex = 33
        Me.Lbl_gm0203.Text = "※"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(20, 5)
        Me.Label176.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(67, 30)
        Me.Label176.TabIndex = 0
        Me.Label176.Text = "断面二次" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "モーメント"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(23, 41)
        Me.Label174.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(59, 15)
        Me.Label174.TabIndex = 1
        Me.Label174.Text = "(cm⁴/m)"
        '
        'Pnl_gm0207
        '
        Me.Pnl_gm0207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm0207.Controls.Add(Me.Lbl_gm0205)
        Me.Pnl_gm0207.Controls.Add(Me.Label184)
        Me.Pnl_gm0207.Controls.Add(Me.Label185)
        Me.Pnl_gm0207.Location = New System.Drawing.Point(767, 6)
        Me.Pnl_gm0207.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0207.Name = "Pnl_gm0207"
        Me.Pnl_gm0207.Size = New System.Drawing.Size(109, 60)
        Me.Pnl_gm0207.TabIndex = 30
        '
        'Lbl_gm0205
        '
        Me.Lbl_gm0205.AutoSize = True
        Me.Lbl_gm0205.ForeColor = System.Drawing.Color.Red
        Me.Lbl_gm0205.Location = New System.Drawing.Point(81, 14)
        Me.Lbl_gm0205.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0205.Name = "Lbl_gm0205"
        Me.Lbl_gm0205.Size = New System.Drawing.Size(22, 15)
        Me.Lbl_gm0205.TabIndex = 76
        Me.Lbl_gm0205.Text = "※"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Location = New System.Drawing.Point(23, 40)
        Me.Label184.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(59, 15)
        Me.Label184.TabIndex = 1
        Me.Label184.Text = "(cm²/m)"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(28, 14)
        Me.Label185.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(52, 15)
        Me.Label185.TabIndex = 0
        Me.Label185.Text = "断面積"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridofKKnYaita2
        '
        Me.GridofKKnYaita2.AEC_Cell_Col_Flg = True
        Me.GridofKKnYaita2.AEC_Cell_EditFlg = True
        Me.GridofKKnYaita2.AEC_Cell_MAX_Value = 0
        Me.GridofKKnYaita2.AEC_Cell_MIN_Value = 0
        Me.GridofKKnYaita2.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofKKnYaita2.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofKKnYaita2.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofKKnYaita2.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofKKnYaita2.AEC_EnterFlg = False
        Me.GridofKKnYaita2.AEC_GridName = ""
        Me.GridofKKnYaita2.AEC_Gyo_CFlg = False
        Me.GridofKKnYaita2.AEC_Gyo_Nmax = 0
        Me.GridofKKnYaita2.AEC_HelpMsgCtl = Nothing
        Me.GridofKKnYaita2.AEC_HelpMsgFlag = False
        Me.GridofKKnYaita2.Aec_Img_Click_Flg = True
        Me.GridofKKnYaita2.AEC_Img_Enb_Change = 0
        Me.GridofKKnYaita2.AEC_KeyCmdDelFlg = False
        Me.GridofKKnYaita2.AEC_LeaveEv_Flg = 0
        Me.GridofKKnYaita2.AEC_LineMenuFlag = False
        Me.GridofKKnYaita2.AEC_LineNoFlag = False
        Me.GridofKKnYaita2.AEC_ReadOnly_Flg = False
        Me.GridofKKnYaita2.AEC_RowCount = 0
        Me.GridofKKnYaita2.AEC_SelectCellColor_Flg = False
        Me.GridofKKnYaita2.AEC_Txt_Enb_Change = 0
        Me.GridofKKnYaita2.AllowUserToAddRows = False
        Me.GridofKKnYaita2.AllowUserToDeleteRows = False
        Me.GridofKKnYaita2.AllowUserToResizeColumns = False
        Me.GridofKKnYaita2.AllowUserToResizeRows = False
        Me.GridofKKnYaita2.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKKnYaita2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofKKnYaita2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofKKnYaita2.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofKKnYaita2.Location = New System.Drawing.Point(804, 209)
        Me.GridofKKnYaita2.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofKKnYaita2.Name = "GridofKKnYaita2"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKKnYaita2.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofKKnYaita2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofKKnYaita2.RowTemplate.Height = 18
        Me.GridofKKnYaita2.ShowCellToolTips = False
        Me.GridofKKnYaita2.Size = New System.Drawing.Size(980, 214)
        Me.GridofKKnYaita2.StandardTab = True
        Me.GridofKKnYaita2.TabIndex = 2
        '
        'GridofKKnYaita1
        '
        Me.GridofKKnYaita1.AEC_Cell_Col_Flg = True
        Me.GridofKKnYaita1.AEC_Cell_EditFlg = True
        Me.GridofKKnYaita1.AEC_Cell_MAX_Value = 0
        Me.GridofKKnYaita1.AEC_Cell_MIN_Value = 0
        Me.GridofKKnYaita1.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofKKnYaita1.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofKKnYaita1.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofKKnYaita1.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofKKnYaita1.AEC_EnterFlg = False
        Me.GridofKKnYaita1.AEC_GridName = ""
        Me.GridofKKnYaita1.AEC_Gyo_CFlg = False
        Me.GridofKKnYaita1.AEC_Gyo_Nmax = 0
        Me.GridofKKnYaita1.AEC_HelpMsgCtl = Nothing
        Me.GridofKKnYaita1.AEC_HelpMsgFlag = False
        Me.GridofKKnYaita1.Aec_Img_Click_Flg = True
        Me.GridofKKnYaita1.AEC_Img_Enb_Change = 0
        Me.GridofKKnYaita1.AEC_KeyCmdDelFlg = False
        Me.GridofKKnYaita1.AEC_LeaveEv_Flg = 0
        Me.GridofKKnYaita1.AEC_LineMenuFlag = False
        Me.GridofKKnYaita1.AEC_LineNoFlag = False
        Me.GridofKKnYaita1.AEC_ReadOnly_Flg = False
        Me.GridofKKnYaita1.AEC_RowCount = 0
        Me.GridofKKnYaita1.AEC_SelectCellColor_Flg = False
        Me.GridofKKnYaita1.AEC_Txt_Enb_Change = 0
        Me.GridofKKnYaita1.AllowUserToAddRows = False
        Me.GridofKKnYaita1.AllowUserToDeleteRows = False
        Me.GridofKKnYaita1.AllowUserToResizeColumns = False
        Me.GridofKKnYaita1.AllowUserToResizeRows = False
        Me.GridofKKnYaita1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKKnYaita1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridofKKnYaita1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofKKnYaita1.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridofKKnYaita1.Location = New System.Drawing.Point(756, 168)
        Me.GridofKKnYaita1.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofKKnYaita1.Name = "GridofKKnYaita1"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKKnYaita1.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofKKnYaita1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofKKnYaita1.RowTemplate.Height = 18
        Me.GridofKKnYaita1.ShowCellToolTips = False
        Me.GridofKKnYaita1.Size = New System.Drawing.Size(980, 214)
        Me.GridofKKnYaita1.StandardTab = True
        Me.GridofKKnYaita1.TabIndex = 1
        '
        'GridofKKnYaita0
        '
        Me.GridofKKnYaita0.AEC_Cell_Col_Flg = True
        Me.GridofKKnYaita0.AEC_Cell_EditFlg = True
        Me.GridofKKnYaita0.AEC_Cell_MAX_Value = 0
        Me.GridofKKnYaita0.AEC_Cell_MIN_Value = 0
        Me.GridofKKnYaita0.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofKKnYaita0.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofKKnYaita0.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofKKnYaita0.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofKKnYaita0.AEC_EnterFlg = False
        Me.GridofKKnYaita0.AEC_GridName = ""
        Me.GridofKKnYaita0.AEC_Gyo_CFlg = False
        Me.GridofKKnYaita0.AEC_Gyo_Nmax = 0
        Me.GridofKKnYaita0.AEC_HelpMsgCtl = Nothing
        Me.GridofKKnYaita0.AEC_HelpMsgFlag = False
        Me.GridofKKnYaita0.Aec_Img_Click_Flg = True
        Me.GridofKKnYaita0.AEC_Img_Enb_Change = 0
        Me.GridofKKnYaita0.AEC_KeyCmdDelFlg = False
        Me.GridofKKnYaita0.AEC_LeaveEv_Flg = 0
        Me.GridofKKnYaita0.AEC_LineMenuFlag = False
        Me.GridofKKnYaita0.AEC_LineNoFlag = False
        Me.GridofKKnYaita0.AEC_ReadOnly_Flg = False
        Me.GridofKKnYaita0.AEC_RowCount = 0
        Me.GridofKKnYaita0.AEC_SelectCellColor_Flg = False
        Me.GridofKKnYaita0.AEC_Txt_Enb_Change = 0
        Me.GridofKKnYaita0.AllowUserToAddRows = False
        Me.GridofKKnYaita0.AllowUserToDeleteRows = False
        Me.GridofKKnYaita0.AllowUserToResizeColumns = False
        Me.GridofKKnYaita0.AllowUserToResizeRows = False
        Me.GridofKKnYaita0.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKKnYaita0.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridofKKnYaita0.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofKKnYaita0.DefaultCellStyle = DataGridViewCellStyle8
        Me.GridofKKnYaita0.Location = New System.Drawing.Point(5, 65)
        Me.GridofKKnYaita0.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofKKnYaita0.Name = "GridofKKnYaita0"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKKnYaita0.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridofKKnYaita0.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofKKnYaita0.RowTemplate.Height = 18
        Me.GridofKKnYaita0.ShowCellToolTips = False
        Me.GridofKKnYaita0.Size = New System.Drawing.Size(980, 214)
        Me.GridofKKnYaita0.StandardTab = True
        Me.GridofKKnYaita0.TabIndex = 0
        '
        'GroupBox97
        '
        Me.GroupBox97.Controls.Add(Me.Opt_gm0232)
        Me.GroupBox97.Controls.Add(Me.Opt_gm0231)
        Me.GroupBox97.Controls.Add(Me.Opt_gm0230)
        Me.GroupBox97.Location = New System.Drawing.Point(9, 5)
        Me.GroupBox97.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox97.Name = "GroupBox97"
        Me.GroupBox97.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox97.Size = New System.Drawing.Size(225, 105)
        Me.GroupBox97.TabIndex = 0
        Me.GroupBox97.TabStop = False
        Me.GroupBox97.Text = "設定方法"
        '
        'Opt_gm0232
        '
        Me.Opt_gm0232.AutoSize = True
        Me.Opt_gm0232.Location = New System.Drawing.Point(19, 70)
        Me.Opt_gm0232.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0232.Name = "Opt_gm0232"
        Me.Opt_gm0232.Size = New System.Drawing.Size(109, 19)
        Me.Opt_gm0232.TabIndex = 2
        Me.Opt_gm0232.TabStop = True
        Me.Opt_gm0232.Text = "カタログ値－B"
        Me.Opt_gm0232.UseVisualStyleBackColor = True
        '
        'Opt_gm0231
        '
        Me.Opt_gm0231.AutoSize = True
        Me.Opt_gm0231.Location = New System.Drawing.Point(19, 45)
        Me.Opt_gm0231.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0231.Name = "Opt_gm0231"
        Me.Opt_gm0231.Size = New System.Drawing.Size(108, 19)
        Me.Opt_gm0231.TabIndex = 1
        Me.Opt_gm0231.TabStop = True
        Me.Opt_gm0231.Text = "カタログ値－A"
        Me.Opt_gm0231.UseVisualStyleBackColor = True
        '
        'Opt_gm0230
        '
        Me.Opt_gm0230.AutoSize = True
        Me.Opt_gm0230.Location = New System.Drawing.Point(19, 20)
        Me.Opt_gm0230.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0230.Name = "Opt_gm0230"
        Me.Opt_gm0230.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0230.TabIndex = 0
        Me.Opt_gm0230.TabStop = True
        Me.Opt_gm0230.Text = "直接入力"
        Me.Opt_gm0230.UseVisualStyleBackColor = True
        '
        'Tab_Cgm01
        '
        Me.Tab_Cgm01.Controls.Add(Me.TabPage1)
        Me.Tab_Cgm01.Controls.Add(Me.TabPage2)
        Me.Tab_Cgm01.Controls.Add(Me.TabPage3)
        Me.Tab_Cgm01.Controls.Add(Me.TabPage4)
        Me.Tab_Cgm01.ItemSize = New System.Drawing.Size(155, 20)
        Me.Tab_Cgm01.Location = New System.Drawing.Point(837, 432)
        Me.Tab_Cgm01.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_Cgm01.Name = "Tab_Cgm01"
        Me.Tab_Cgm01.SelectedIndex = 0
        Me.Tab_Cgm01.Size = New System.Drawing.Size(1000, 519)
        Me.Tab_Cgm01.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_Cgm01.TabIndex = 21
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel59)
        Me.TabPage1.Controls.Add(Me.Panel58)
        Me.TabPage1.Controls.Add(Me.GridofKokanYaita00)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(992, 491)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "L65×65×8"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel59
        '
        Me.Panel59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel59.Controls.Add(Me.Label194)
        Me.Panel59.Controls.Add(Me.Label195)
        Me.Panel59.Location = New System.Drawing.Point(13, 54)
        Me.Panel59.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(66, 426)
        Me.Panel59.TabIndex = 33
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Location = New System.Drawing.Point(12, 196)
        Me.Label194.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(39, 15)
        Me.Label194.TabIndex = 1
        Me.Label194.Text = "(mm)"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Location = New System.Drawing.Point(13, 178)
        Me.Label195.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(32, 15)
        Me.Label195.TabIndex = 0
        Me.Label195.Text = "厚さ"
        '
        'Panel58
        '
        Me.Panel58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel58.Controls.Add(Me.Label192)
        Me.Panel58.Controls.Add(Me.Label193)
        Me.Panel58.Location = New System.Drawing.Point(13, 5)
        Me.Panel58.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(66, 50)
        Me.Panel58.TabIndex = 32
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Location = New System.Drawing.Point(13, 26)
        Me.Label192.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(39, 15)
        Me.Label192.TabIndex = 1
        Me.Label192.Text = "(mm)"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Location = New System.Drawing.Point(15, 8)
        Me.Label193.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(37, 15)
        Me.Label193.TabIndex = 0
        Me.Label193.Text = "外径"
        '
        'GridofKokanYaita00
        '
        Me.GridofKokanYaita00.AEC_Cell_Col_Flg = True
        Me.GridofKokanYaita00.AEC_Cell_EditFlg = True
        Me.GridofKokanYaita00.AEC_Cell_MAX_Value = 0
        Me.GridofKokanYaita00.AEC_Cell_MIN_Value = 0
        Me.GridofKokanYaita00.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofKokanYaita00.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofKokanYaita00.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofKokanYaita00.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofKokanYaita00.AEC_EnterFlg = False
        Me.GridofKokanYaita00.AEC_GridName = ""
        Me.GridofKokanYaita00.AEC_Gyo_CFlg = False
        Me.GridofKokanYaita00.AEC_Gyo_Nmax = 0
        Me.GridofKokanYaita00.AEC_HelpMsgCtl = Nothing
        Me.GridofKokanYaita00.AEC_HelpMsgFlag = False
        Me.GridofKokanYaita00.Aec_Img_Click_Flg = True
        Me.GridofKokanYaita00.AEC_Img_Enb_Change = 0
        Me.GridofKokanYaita00.AEC_KeyCmdDelFlg = False
        Me.GridofKokanYaita00.AEC_LeaveEv_Flg = 0
        Me.GridofKokanYaita00.AEC_LineMenuFlag = False
        Me.GridofKokanYaita00.AEC_LineNoFlag = False
        Me.GridofKokanYaita00.AEC_ReadOnly_Flg = False
        Me.GridofKokanYaita00.AEC_RowCount = 0
        Me.GridofKokanYaita00.AEC_SelectCellColor_Flg = False
        Me.GridofKokanYaita00.AEC_Txt_Enb_Change = 0
        Me.GridofKokanYaita00.AllowUserToAddRows = False
        Me.GridofKokanYaita00.AllowUserToDeleteRows = False
        Me.GridofKokanYaita00.AllowUserToResizeColumns = False
        Me.GridofKokanYaita00.AllowUserToResizeRows = False
        Me.GridofKokanYaita00.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKokanYaita00.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.GridofKokanYaita00.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofKokanYaita00.DefaultCellStyle = DataGridViewCellStyle11
        Me.GridofKokanYaita00.Location = New System.Drawing.Point(79, 5)
        Me.GridofKokanYaita00.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofKokanYaita00.Name = "GridofKokanYaita00"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKokanYaita00.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.GridofKokanYaita00.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofKokanYaita00.RowTemplate.Height = 18
        Me.GridofKokanYaita00.ShowCellToolTips = False
        Me.GridofKokanYaita00.Size = New System.Drawing.Size(897, 475)
        Me.GridofKokanYaita00.TabIndex = 31
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel60)
        Me.TabPage2.Controls.Add(Me.Panel61)
        Me.TabPage2.Controls.Add(Me.GridofKokanYaita01)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Size = New System.Drawing.Size(992, 491)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "L75×L75×9"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel60
        '
        Me.Panel60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel60.Controls.Add(Me.Label196)
        Me.Panel60.Controls.Add(Me.Label197)
        Me.Panel60.Location = New System.Drawing.Point(13, 54)
        Me.Panel60.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(66, 426)
        Me.Panel60.TabIndex = 36
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Location = New System.Drawing.Point(12, 196)
        Me.Label196.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(39, 15)
        Me.Label196.TabIndex = 1
        Me.Label196.Text = "(mm)"
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(13, 178)
        Me.Label197.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(32, 15)
        Me.Label197.TabIndex = 0
        Me.Label197.Text = "厚さ"
        '
        'Panel61
        '
        Me.Panel61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel61.Controls.Add(Me.Label198)
        Me.Panel61.Controls.Add(Me.Label199)
        Me.Panel61.Location = New System.Drawing.Point(13, 5)
        Me.Panel61.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(66, 50)
        Me.Panel61.TabIndex = 35
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Location = New System.Drawing.Point(13, 26)
        Me.Label198.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(39, 15)
        Me.Label198.TabIndex = 1
        Me.Label198.Text = "(mm)"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Location = New System.Drawing.Point(15, 8)
        Me.Label199.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(37, 15)
        Me.Label199.TabIndex = 0
        Me.Label199.Text = "外径"
        '
        'GridofKokanYaita01
        '
        Me.GridofKokanYaita01.AEC_Cell_Col_Flg = True
        Me.GridofKokanYaita01.AEC_Cell_EditFlg = True
        Me.GridofKokanYaita01.AEC_Cell_MAX_Value = 0
        Me.GridofKokanYaita01.AEC_Cell_MIN_Value = 0
        Me.GridofKokanYaita01.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofKokanYaita01.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofKokanYaita01.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofKokanYaita01.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofKokanYaita01.AEC_EnterFlg = False
        Me.GridofKokanYaita01.AEC_GridName = ""
        Me.GridofKokanYaita01.AEC_Gyo_CFlg = False
        Me.GridofKokanYaita01.AEC_Gyo_Nmax = 0
        Me.GridofKokanYaita01.AEC_HelpMsgCtl = Nothing
        Me.GridofKokanYaita01.AEC_HelpMsgFlag = False
        Me.GridofKokanYaita01.Aec_Img_Click_Flg = True
        Me.GridofKokanYaita01.AEC_Img_Enb_Change = 0
        Me.GridofKokanYaita01.AEC_KeyCmdDelFlg = False
        Me.GridofKokanYaita01.AEC_LeaveEv_Flg = 0
        Me.GridofKokanYaita01.AEC_LineMenuFlag = False
        Me.GridofKokanYaita01.AEC_LineNoFlag = False
        Me.GridofKokanYaita01.AEC_ReadOnly_Flg = False
        Me.GridofKokanYaita01.AEC_RowCount = 0
        Me.GridofKokanYaita01.AEC_SelectCellColor_Flg = False
        Me.GridofKokanYaita01.AEC_Txt_Enb_Change = 0
        Me.GridofKokanYaita01.AllowUserToAddRows = False
        Me.GridofKokanYaita01.AllowUserToDeleteRows = False
        Me.GridofKokanYaita01.AllowUserToResizeColumns = False
        Me.GridofKokanYaita01.AllowUserToResizeRows = False
        Me.GridofKokanYaita01.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKokanYaita01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.GridofKokanYaita01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofKokanYaita01.DefaultCellStyle = DataGridViewCellStyle14
        Me.GridofKokanYaita01.Location = New System.Drawing.Point(79, 5)
        Me.GridofKokanYaita01.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofKokanYaita01.Name = "GridofKokanYaita01"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKokanYaita01.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.GridofKokanYaita01.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofKokanYaita01.RowTemplate.Height = 18
        Me.GridofKokanYaita01.ShowCellToolTips = False
        Me.GridofKokanYaita01.Size = New System.Drawing.Size(897, 475)
        Me.GridofKokanYaita01.TabIndex = 34
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel62)
        Me.TabPage3.Controls.Add(Me.Panel63)
        Me.TabPage3.Controls.Add(Me.GridofKokanYaita02)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(992, 491)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "P-T形"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel62
        '
        Me.Panel62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel62.Controls.Add(Me.Label200)
        Me.Panel62.Controls.Add(Me.Label201)
        Me.Panel62.Location = New System.Drawing.Point(13, 54)
        Me.Panel62.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(66, 426)
        Me.Panel62.TabIndex = 36
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Location = New System.Drawing.Point(12, 196)
        Me.Label200.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(39, 15)
        Me.Label200.TabIndex = 1
        Me.Label200.Text = "(mm)"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Location = New System.Drawing.Point(13, 178)
        Me.Label201.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(32, 15)
        Me.Label201.TabIndex = 0
        Me.Label201.Text = "厚さ"
        '
        'Panel63
        '
        Me.Panel63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel63.Controls.Add(Me.Label202)
        Me.Panel63.Controls.Add(Me.Label203)
        Me.Panel63.Location = New System.Drawing.Point(13, 5)
        Me.Panel63.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(66, 50)
        Me.Panel63.TabIndex = 35
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Location = New System.Drawing.Point(13, 26)
        Me.Label202.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(39, 15)
        Me.Label202.TabIndex = 1
        Me.Label202.Text = "(mm)"
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Location = New System.Drawing.Point(15, 8)
        Me.Label203.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(37, 15)
        Me.Label203.TabIndex = 0
        Me.Label203.Text = "外径"
        '
        'GridofKokanYaita02
        '
        Me.GridofKokanYaita02.AEC_Cell_Col_Flg = True
        Me.GridofKokanYaita02.AEC_Cell_EditFlg = True
        Me.GridofKokanYaita02.AEC_Cell_MAX_Value = 0
        Me.GridofKokanYaita02.AEC_Cell_MIN_Value = 0
        Me.GridofKokanYaita02.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofKokanYaita02.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofKokanYaita02.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofKokanYaita02.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofKokanYaita02.AEC_EnterFlg = False
        Me.GridofKokanYaita02.AEC_GridName = ""
        Me.GridofKokanYaita02.AEC_Gyo_CFlg = False
        Me.GridofKokanYaita02.AEC_Gyo_Nmax = 0
        Me.GridofKokanYaita02.AEC_HelpMsgCtl = Nothing
        Me.GridofKokanYaita02.AEC_HelpMsgFlag = False
        Me.GridofKokanYaita02.Aec_Img_Click_Flg = True
        Me.GridofKokanYaita02.AEC_Img_Enb_Change = 0
        Me.GridofKokanYaita02.AEC_KeyCmdDelFlg = False
        Me.GridofKokanYaita02.AEC_LeaveEv_Flg = 0
        Me.GridofKokanYaita02.AEC_LineMenuFlag = False
        Me.GridofKokanYaita02.AEC_LineNoFlag = False
        Me.GridofKokanYaita02.AEC_ReadOnly_Flg = False
        Me.GridofKokanYaita02.AEC_RowCount = 0
        Me.GridofKokanYaita02.AEC_SelectCellColor_Flg = False
        Me.GridofKokanYaita02.AEC_Txt_Enb_Change = 0
        Me.GridofKokanYaita02.AllowUserToAddRows = False
        Me.GridofKokanYaita02.AllowUserToDeleteRows = False
        Me.GridofKokanYaita02.AllowUserToResizeColumns = False
        Me.GridofKokanYaita02.AllowUserToResizeRows = False
        Me.GridofKokanYaita02.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKokanYaita02.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.GridofKokanYaita02.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofKokanYaita02.DefaultCellStyle = DataGridViewCellStyle17
        Me.GridofKokanYaita02.Location = New System.Drawing.Point(79, 5)
        Me.GridofKokanYaita02.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofKokanYaita02.Name = "GridofKokanYaita02"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKokanYaita02.RowHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.GridofKokanYaita02.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofKokanYaita02.RowTemplate.Height = 18
        Me.GridofKokanYaita02.ShowCellToolTips = False
        Me.GridofKokanYaita02.Size = New System.Drawing.Size(897, 475)
        Me.GridofKokanYaita02.TabIndex = 34
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panel64)
        Me.TabPage4.Controls.Add(Me.Panel65)
        Me.TabPage4.Controls.Add(Me.GridofKokanYaita03)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(992, 491)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "P-P形"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Panel64
        '
        Me.Panel64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel64.Controls.Add(Me.Label204)
        Me.Panel64.Controls.Add(Me.Label205)
        Me.Panel64.Location = New System.Drawing.Point(13, 54)
        Me.Panel64.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(66, 426)
        Me.Panel64.TabIndex = 36
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Location = New System.Drawing.Point(12, 196)
        Me.Label204.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(39, 15)
        Me.Label204.TabIndex = 1
        Me.Label204.Text = "(mm)"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Location = New System.Drawing.Point(13, 178)
        Me.Label205.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(32, 15)
        Me.Label205.TabIndex = 0
        Me.Label205.Text = "厚さ"
        '
        'Panel65
        '
        Me.Panel65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel65.Controls.Add(Me.Label206)
        Me.Panel65.Controls.Add(Me.Label207)
        Me.Panel65.Location = New System.Drawing.Point(13, 5)
        Me.Panel65.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(66, 50)
        Me.Panel65.TabIndex = 35
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Location = New System.Drawing.Point(13, 26)
        Me.Label206.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(39, 15)
        Me.Label206.TabIndex = 1
        Me.Label206.Text = "(mm)"
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Location = New System.Drawing.Point(15, 8)
        Me.Label207.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(37, 15)
        Me.Label207.TabIndex = 0
        Me.Label207.Text = "外径"
        '
        'GridofKokanYaita03
        '
        Me.GridofKokanYaita03.AEC_Cell_Col_Flg = True
        Me.GridofKokanYaita03.AEC_Cell_EditFlg = True
        Me.GridofKokanYaita03.AEC_Cell_MAX_Value = 0
        Me.GridofKokanYaita03.AEC_Cell_MIN_Value = 0
        Me.GridofKokanYaita03.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofKokanYaita03.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofKokanYaita03.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofKokanYaita03.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofKokanYaita03.AEC_EnterFlg = False
        Me.GridofKokanYaita03.AEC_GridName = ""
        Me.GridofKokanYaita03.AEC_Gyo_CFlg = False
        Me.GridofKokanYaita03.AEC_Gyo_Nmax = 0
        Me.GridofKokanYaita03.AEC_HelpMsgCtl = Nothing
        Me.GridofKokanYaita03.AEC_HelpMsgFlag = False
        Me.GridofKokanYaita03.Aec_Img_Click_Flg = True
        Me.GridofKokanYaita03.AEC_Img_Enb_Change = 0
        Me.GridofKokanYaita03.AEC_KeyCmdDelFlg = False
        Me.GridofKokanYaita03.AEC_LeaveEv_Flg = 0
        Me.GridofKokanYaita03.AEC_LineMenuFlag = False
        Me.GridofKokanYaita03.AEC_LineNoFlag = False
        Me.GridofKokanYaita03.AEC_ReadOnly_Flg = False
        Me.GridofKokanYaita03.AEC_RowCount = 0
        Me.GridofKokanYaita03.AEC_SelectCellColor_Flg = False
        Me.GridofKokanYaita03.AEC_Txt_Enb_Change = 0
        Me.GridofKokanYaita03.AllowUserToAddRows = False
        Me.GridofKokanYaita03.AllowUserToDeleteRows = False
        Me.GridofKokanYaita03.AllowUserToResizeColumns = False
        Me.GridofKokanYaita03.AllowUserToResizeRows = False
        Me.GridofKokanYaita03.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKokanYaita03.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.GridofKokanYaita03.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofKokanYaita03.DefaultCellStyle = DataGridViewCellStyle20
        Me.GridofKokanYaita03.Location = New System.Drawing.Point(79, 5)
        Me.GridofKokanYaita03.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofKokanYaita03.Name = "GridofKokanYaita03"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofKokanYaita03.RowHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.GridofKokanYaita03.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofKokanYaita03.RowTemplate.Height = 18
        Me.GridofKokanYaita03.ShowCellToolTips = False
        Me.GridofKokanYaita03.Size = New System.Drawing.Size(897, 475)
        Me.GridofKokanYaita03.TabIndex = 34
        '
        'Pic_gm0202
        '
        Me.Pic_gm0202.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0202.Location = New System.Drawing.Point(515, 386)
        Me.Pic_gm0202.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0202.Name = "Pic_gm0202"
        Me.Pic_gm0202.Size = New System.Drawing.Size(520, 226)
        Me.Pic_gm0202.TabIndex = 31
        Me.Pic_gm0202.TabStop = False
        Me.Pic_gm0202.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton31)
        Me.GroupBox4.Controls.Add(Me.RadioButton32)
        Me.GroupBox4.Location = New System.Drawing.Point(493, 747)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(116, 100)
        Me.GroupBox4.TabIndex = 25
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ｕ型矢板"
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.Location = New System.Drawing.Point(19, 55)
        Me.RadioButton31.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(65, 19)
        Me.RadioButton31.TabIndex = 23
        Me.RadioButton31.TabStop = True
        Me.RadioButton31.Text = "画面２"
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.Location = New System.Drawing.Point(19, 28)
        Me.RadioButton32.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(65, 19)
        Me.RadioButton32.TabIndex = 22
        Me.RadioButton32.TabStop = True
        Me.RadioButton32.Text = "画面１"
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'FrmM_YitSgn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 888)
        Me.Controls.Add(Me.Tab_C002)
        Me.Controls.Add(Me.GroupBox4)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_YitSgn"
        Me.Text = "FrmM_YitSgn"
        Me.Tab_C002.ResumeLayout(False)
        Me.Tab_P020.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.Pnl_gm0210.ResumeLayout(False)
        Me.Pnl_gm0210.PerformLayout()
        Me.Pnl_gm0208.ResumeLayout(False)
        Me.Pnl_gm0208.PerformLayout()
        Me.Pnl_gm0209.ResumeLayout(False)
        Me.Pnl_gm0209.PerformLayout()
        Me.GroupBox41.ResumeLayout(False)
        Me.Gpb_gm0203.ResumeLayout(False)
        Me.Gpb_gm0203.PerformLayout()
        Me.Gpb_gm0202.ResumeLayout(False)
        Me.Gpb_gm0202.PerformLayout()
        Me.Gpb_gm0204.ResumeLayout(False)
        Me.Gpb_gm0204.PerformLayout()
        CType(Me.Pic_gm0200, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm0201.ResumeLayout(False)
        Me.Gpb_gm0201.PerformLayout()
        Me.Gpb_gm0200.ResumeLayout(False)
        Me.Gpb_gm0200.PerformLayout()
        Me.Tab_P021.ResumeLayout(False)
        Me.Panel129.ResumeLayout(False)
        Me.Panel131.ResumeLayout(False)
        Me.Panel131.PerformLayout()
        Me.Panel47.ResumeLayout(False)
        Me.Panel47.PerformLayout()
        CType(Me.Pic_gm0201, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_P022.ResumeLayout(False)
        Me.Panel57.ResumeLayout(False)
        Me.Panel57.PerformLayout()
        Me.Panel48.ResumeLayout(False)
        Me.Pnl_gm0200.ResumeLayout(False)
        Me.Pnl_gm0200.PerformLayout()
        Me.Pnl_gm0203.ResumeLayout(False)
        Me.Pnl_gm0203.PerformLayout()
        Me.Pnl_gm0206.ResumeLayout(False)
        Me.Pnl_gm0206.PerformLayout()
        Me.Pnl_gm0202.ResumeLayout(False)
        Me.Pnl_gm0202.PerformLayout()
        Me.Pnl_gm0204.ResumeLayout(False)
        Me.Pnl_gm0204.PerformLayout()
        Me.Pnl_gm0201.ResumeLayout(False)
        Me.Pnl_gm0201.PerformLayout()
        Me.Pnl_gm0205.ResumeLayout(False)
        Me.Pnl_gm0205.PerformLayout()
        Me.Pnl_gm0207.ResumeLayout(False)
        Me.Pnl_gm0207.PerformLayout()
        CType(Me.GridofKKnYaita2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofKKnYaita1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofKKnYaita0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox97.ResumeLayout(False)
        Me.GroupBox97.PerformLayout()
        Me.Tab_Cgm01.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel59.ResumeLayout(False)
        Me.Panel59.PerformLayout()
        Me.Panel58.ResumeLayout(False)
        Me.Panel58.PerformLayout()
        CType(Me.GridofKokanYaita00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel60.ResumeLayout(False)
        Me.Panel60.PerformLayout()
        Me.Panel61.ResumeLayout(False)
        Me.Panel61.PerformLayout()
        CType(Me.GridofKokanYaita01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel62.ResumeLayout(False)
        Me.Panel62.PerformLayout()
        Me.Panel63.ResumeLayout(False)
        Me.Panel63.PerformLayout()
        CType(Me.GridofKokanYaita02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel64.ResumeLayout(False)
        Me.Panel64.PerformLayout()
        Me.Panel65.ResumeLayout(False)
        Me.Panel65.PerformLayout()
        CType(Me.GridofKokanYaita03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_gm0202, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
