Partial Class FrmM_DosJkn
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Tab_C004 = New System.Windows.Forms.TabControl()
        Me.Tab_P041 = New System.Windows.Forms.TabPage()
        Me.Gpb_gm0410 = New System.Windows.Forms.GroupBox()
        Me.Label264 = New System.Windows.Forms.Label()
        Me.Label259 = New System.Windows.Forms.Label()
        Me.Label263 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Pic_gm0400 = New System.Windows.Forms.PictureBox()
        Me.Label541 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Btn_gm0400 = New System.Windows.Forms.Button()
        Me.Pnl_gm04011 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Pnl_gm04000 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Pnl_gm04010 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Pnl_gm04001 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Pnl_gm04009 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Pnl_gm04002 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Pnl_gm04008 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Pnl_gm04005 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Pnl_gm04003 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Pnl_gm04007 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Pnl_gm04004 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Pnl_gm04006 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Bt_Help0400 = New System.Windows.Forms.Button()
        Me.GridofDoso00 = New VELRAVIA.AEC_GRID()
        Me.Tab_P042 = New System.Windows.Forms.TabPage()
        Me.Gpb_gm0411 = New System.Windows.Forms.GroupBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Bt_Help0401 = New System.Windows.Forms.Button()
        Me.Label272 = New System.Windows.Forms.Label()
        Me.Panel126 = New System.Windows.Forms.Panel()
        Me.Panel67 = New System.Windows.Forms.Panel()
        Me.Panel94 = New System.Windows.Forms.Panel()
        Me.Pnl_gm04309 = New System.Windows.Forms.Panel()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Pnl_gm04300 = New System.Windows.Forms.Panel()
        Me.Label484 = New System.Windows.Forms.Label()
        Me.Pnl_gm04308 = New System.Windows.Forms.Panel()
        Me.Label505 = New System.Windows.Forms.Label()
        Me.Pnl_gm04301 = New System.Windows.Forms.Panel()
        Me.Label506 = New System.Windows.Forms.Label()
        Me.Pnl_gm04307 = New System.Windows.Forms.Panel()
        Me.Label508 = New System.Windows.Forms.Label()
        Me.Pnl_gm04302 = New System.Windows.Forms.Panel()
        Me.Label516 = New System.Windows.Forms.Label()
        Me.Label517 = New System.Windows.Forms.Label()
        Me.Pnl_gm04306 = New System.Windows.Forms.Panel()
        Me.Label518 = New System.Windows.Forms.Label()
        Me.Pnl_gm04305 = New System.Windows.Forms.Panel()
        Me.Label539 = New System.Windows.Forms.Label()
        Me.Pnl_gm04303 = New System.Windows.Forms.Panel()
        Me.Label540 = New System.Windows.Forms.Label()
        Me.Pnl_gm04304 = New System.Windows.Forms.Panel()
        Me.Label542 = New System.Windows.Forms.Label()
        Me.GridofDosoNk = New VELRAVIA.AEC_GRID()
        Me.Pic_gm0401 = New System.Windows.Forms.PictureBox()
        Me.Label543 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Btn_gm0401 = New System.Windows.Forms.Button()
        Me.Pnl_gm04111 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Pnl_gm04100 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Pnl_gm04110 = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Pnl_gm04101 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Pnl_gm04109 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Pnl_gm04102 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Pnl_gm04108 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Pnl_gm04105 = New System.Windows.Forms.Panel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Pnl_gm04103 = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Pnl_gm04107 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Pnl_gm04104 = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Pnl_gm04106 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GridofDoso01 = New VELRAVIA.AEC_GRID()
        Me.Tab_P043 = New System.Windows.Forms.TabPage()
        Me.Gpb_gm0412 = New System.Windows.Forms.GroupBox()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.Label248 = New System.Windows.Forms.Label()
        Me.Label249 = New System.Windows.Forms.Label()
        Me.Label250 = New System.Windows.Forms.Label()
        Me.Label251 = New System.Windows.Forms.Label()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.Label253 = New System.Windows.Forms.Label()
        Me.Label254 = New System.Windows.Forms.Label()
        Me.Label255 = New System.Windows.Forms.Label()
        Me.Label257 = New System.Windows.Forms.Label()
        Me.Bt_Help0402 = New System.Windows.Forms.Button()
        Me.Pic_gm0402 = New System.Windows.Forms.PictureBox()
        Me.Label544 = New System.Windows.Forms.Label()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Btn_gm0402 = New System.Windows.Forms.Button()
        Me.Pnl_gm04211 = New System.Windows.Forms.Panel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Pnl_gm04200 = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Pnl_gm04210 = New System.Windows.Forms.Panel()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Pnl_gm04201 = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Pnl_gm04209 = New System.Windows.Forms.Panel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Pnl_gm04202 = New System.Windows.Forms.Panel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Pnl_gm04208 = New System.Windows.Forms.Panel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Pnl_gm04205 = New System.Windows.Forms.Panel()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Pnl_gm04203 = New System.Windows.Forms.Panel()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Pnl_gm04207 = New System.Windows.Forms.Panel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Pnl_gm04204 = New System.Windows.Forms.Panel()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Pnl_gm04206 = New System.Windows.Forms.Panel()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.GridofDoso02 = New VELRAVIA.AEC_GRID()
        Me.Tab_C004.SuspendLayout()
        Me.Tab_P041.SuspendLayout()
        Me.Gpb_gm0410.SuspendLayout()
        CType(Me.Pic_gm0400, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Pnl_gm04011.SuspendLayout()
        Me.Pnl_gm04000.SuspendLayout()
        Me.Pnl_gm04010.SuspendLayout()
        Me.Pnl_gm04001.SuspendLayout()
        Me.Pnl_gm04009.SuspendLayout()
        Me.Pnl_gm04002.SuspendLayout()
        Me.Pnl_gm04008.SuspendLayout()
        Me.Pnl_gm04005.SuspendLayout()
        Me.Pnl_gm04003.SuspendLayout()
        Me.Pnl_gm04007.SuspendLayout()
        Me.Pnl_gm04004.SuspendLayout()
        Me.Pnl_gm04006.SuspendLayout()
        CType(Me.GridofDoso00, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_P042.SuspendLayout()
        Me.Gpb_gm0411.SuspendLayout()
        Me.Panel126.SuspendLayout()
        Me.Panel67.SuspendLayout()
        Me.Pnl_gm04309.SuspendLayout()
        Me.Pnl_gm04300.SuspendLayout()
        Me.Pnl_gm04308.SuspendLayout()
        Me.Pnl_gm04301.SuspendLayout()
        Me.Pnl_gm04307.SuspendLayout()
        Me.Pnl_gm04302.SuspendLayout()
        Me.Pnl_gm04306.SuspendLayout()
        Me.Pnl_gm04305.SuspendLayout()
        Me.Pnl_gm04303.SuspendLayout()
        Me.Pnl_gm04304.SuspendLayout()
        CType(Me.GridofDosoNk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_gm0401, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Pnl_gm04111.SuspendLayout()
        Me.Pnl_gm04100.SuspendLayout()
        Me.Pnl_gm04110.SuspendLayout()
        Me.Pnl_gm04101.SuspendLayout()
        Me.Pnl_gm04109.SuspendLayout()
        Me.Pnl_gm04102.SuspendLayout()
        Me.Pnl_gm04108.SuspendLayout()
        Me.Pnl_gm04105.SuspendLayout()
        Me.Pnl_gm04103.SuspendLayout()
        Me.Pnl_gm04107.SuspendLayout()
        Me.Pnl_gm04104.SuspendLayout()
        Me.Pnl_gm04106.SuspendLayout()
        CType(Me.GridofDoso01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_P043.SuspendLayout()
        Me.Gpb_gm0412.SuspendLayout()
        CType(Me.Pic_gm0402, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Pnl_gm04211.SuspendLayout()
        Me.Pnl_gm04200.SuspendLayout()
        Me.Pnl_gm04210.SuspendLayout()
        Me.Pnl_gm04201.SuspendLayout()
        Me.Pnl_gm04209.SuspendLayout()
        Me.Pnl_gm04202.SuspendLayout()
        Me.Pnl_gm04208.SuspendLayout()
        Me.Pnl_gm04205.SuspendLayout()
        Me.Pnl_gm04203.SuspendLayout()
        Me.Pnl_gm04207.SuspendLayout()
        Me.Pnl_gm04204.SuspendLayout()
        Me.Pnl_gm04206.SuspendLayout()
        CType(Me.GridofDoso02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tab_C004
        '
        Me.Tab_C004.Controls.Add(Me.Tab_P041)
        Me.Tab_C004.Controls.Add(Me.Tab_P042)
        Me.Tab_C004.Controls.Add(Me.Tab_P043)
        Me.Tab_C004.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C004.Location = New System.Drawing.Point(61, 165)
        Me.Tab_C004.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C004.Name = "Tab_C004"
        Me.Tab_C004.SelectedIndex = 0
        Me.Tab_C004.Size = New System.Drawing.Size(944, 566)
        Me.Tab_C004.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C004.TabIndex = 29
        '
        'Tab_P041
        '
        Me.Tab_P041.Controls.Add(Me.Gpb_gm0410)
        Me.Tab_P041.Controls.Add(Me.Pic_gm0400)
        Me.Tab_P041.Controls.Add(Me.Label541)
        Me.Tab_P041.Controls.Add(Me.Panel15)
        Me.Tab_P041.Controls.Add(Me.Bt_Help0400)
        Me.Tab_P041.Controls.Add(Me.GridofDoso00)
        Me.Tab_P041.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P041.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P041.Name = "Tab_P041"
        Me.Tab_P041.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P041.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P041.TabIndex = 0
        Me.Tab_P041.Text = "海側"
        Me.Tab_P041.UseVisualStyleBackColor = True
        '
        'Gpb_gm0410
        '
        Me.Gpb_gm0410.Controls.Add(Me.Label264)
        Me.Gpb_gm0410.Controls.Add(Me.Label259)
        Me.Gpb_gm0410.Controls.Add(Me.Label263)
        Me.Gpb_gm0410.Controls.Add(Me.Label159)
        Me.Gpb_gm0410.Controls.Add(Me.Label160)
        Me.Gpb_gm0410.Controls.Add(Me.Label161)
        Me.Gpb_gm0410.Controls.Add(Me.Label162)
        Me.Gpb_gm0410.Controls.Add(Me.Label163)
        Me.Gpb_gm0410.Controls.Add(Me.Label164)
        Me.Gpb_gm0410.Controls.Add(Me.Label165)
        Me.Gpb_gm0410.Controls.Add(Me.Label166)
        Me.Gpb_gm0410.ForeColor = System.Drawing.Color.Blue
        Me.Gpb_gm0410.Location = New System.Drawing.Point(665, 32)
        Me.Gpb_gm0410.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0410.Name = "Gpb_gm0410"
        Me.Gpb_gm0410.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0410.Size = New System.Drawing.Size(246, 159)
        Me.Gpb_gm0410.TabIndex = 73
        Me.Gpb_gm0410.TabStop = False
        Me.Gpb_gm0410.Text = "Kh値の計算方法"
        '
        'Label264
        '
        Me.Label264.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label264.Location = New System.Drawing.Point(191, 127)
        Me.Label264.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(43, 12)
        Me.Label264.TabIndex = 10
        Me.Label264.Text = "0.733"
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Location = New System.Drawing.Point(111, 131)
        Me.Label259.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(84, 15)
        Me.Label259.TabIndex = 9
        Me.Label259.Text = "Kh = 3910N"
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Location = New System.Drawing.Point(9, 130)
        Me.Label263.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(68, 15)
        Me.Label263.TabIndex = 8
        Me.Label263.Text = "6：相関式"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(105, 107)
        Me.Label159.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(113, 15)
        Me.Label159.TabIndex = 7
        Me.Label159.Text = "（道路橋示方書）"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(9, 107)
        Me.Label160.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(101, 15)
        Me.Label160.TabIndex = 6
        Me.Label160.Text = "5：E0値→Kh値"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(105, 86)
        Me.Label161.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(113, 15)
        Me.Label161.TabIndex = 5
        Me.Label161.Text = "（道路橋示方書）"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(8, 86)
        Me.Label162.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(95, 15)
        Me.Label162.TabIndex = 4
        Me.Label162.Text = "4：N値→Kh値"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(105, 63)
        Me.Label163.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(80, 15)
        Me.Label163.TabIndex = 3
        Me.Label163.Text = "（横山の図）"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(8, 63)
        Me.Label164.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(95, 15)
        Me.Label164.TabIndex = 2
        Me.Label164.Text = "3：N値→Kh値"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(8, 41)
        Me.Label165.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(108, 15)
        Me.Label165.TabIndex = 1
        Me.Label165.Text = "2：Kh = 1500・N"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(8, 20)
        Me.Label166.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(115, 15)
        Me.Label166.TabIndex = 0
        Me.Label166.Text = "1：Kh値直接入力"
        '
        'Pic_gm0400
        '
        Me.Pic_gm0400.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0400.Location = New System.Drawing.Point(23, 8)
        Me.Pic_gm0400.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0400.Name = "Pic_gm0400"
        Me.Pic_gm0400.Size = New System.Drawing.Size(633, 226)
        Me.Pic_gm0400.TabIndex = 35
        Me.Pic_gm0400.TabStop = False
        '
        'Label541
        '
        Me.Label541.AutoSize = True
        Me.Label541.ForeColor = System.Drawing.Color.Blue
        Me.Label541.Location = New System.Drawing.Point(48, 238)
        Me.Label541.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(230, 15)
        Me.Label541.TabIndex = 76
        Me.Label541.Text = "設計海底面以降の土層を設定します"
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Panel1)
        Me.Panel15.Controls.Add(Me.Pnl_gm04011)
        Me.Panel15.Controls.Add(Me.Pnl_gm04000)
        Me.Panel15.Controls.Add(Me.Pnl_gm04010)
        Me.Panel15.Controls.Add(Me.Pnl_gm04001)
        Me.Panel15.Controls.Add(Me.Pnl_gm04009)
        Me.Panel15.Controls.Add(Me.Pnl_gm04002)
        Me.Panel15.Controls.Add(Me.Pnl_gm04008)
        Me.Panel15.Controls.Add(Me.Pnl_gm04005)
        Me.Panel15.Controls.Add(Me.Pnl_gm04003)
        Me.Panel15.Controls.Add(Me.Pnl_gm04007)
        Me.Panel15.Controls.Add(Me.Pnl_gm04004)
        Me.Panel15.Controls.Add(Me.Pnl_gm04006)
        Me.Panel15.Location = New System.Drawing.Point(28, 256)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(971, 58)
        Me.Panel15.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Btn_gm0400)
        Me.Panel1.Location = New System.Drawing.Point(4, 6)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(49, 51)
        Me.Panel1.TabIndex = 30
        '
        'Btn_gm0400
        '
        Me.Btn_gm0400.Location = New System.Drawing.Point(-1, 0)
        Me.Btn_gm0400.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0400.Name = "Btn_gm0400"
        Me.Btn_gm0400.Size = New System.Drawing.Size(49, 50)
        Me.Btn_gm0400.TabIndex = 0
        Me.Btn_gm0400.Text = "一括" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "コピー"
        Me.Btn_gm0400.UseVisualStyleBackColor = True
        '
        'Pnl_gm04011
        '
        Me.Pnl_gm04011.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04011.Controls.Add(Me.Label26)
        Me.Pnl_gm04011.Location = New System.Drawing.Point(798, 6)
        Me.Pnl_gm04011.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04011.Name = "Pnl_gm04011"
        Me.Pnl_gm04011.Size = New System.Drawing.Size(77, 51)
        Me.Pnl_gm04011.TabIndex = 38
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(3, 0)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(72, 50)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "変形係数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(kN/m²)"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm04000
        '
        Me.Pnl_gm04000.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04000.Controls.Add(Me.Label13)
        Me.Pnl_gm04000.Location = New System.Drawing.Point(52, 6)
        Me.Pnl_gm04000.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04000.Name = "Pnl_gm04000"
        Me.Pnl_gm04000.Size = New System.Drawing.Size(77, 51)
        Me.Pnl_gm04000.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(6, 11)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(68, 39)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "層上限の標高(m)"
        '
        'Pnl_gm04010
        '
        Me.Pnl_gm04010.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04010.Controls.Add(Me.Label25)
        Me.Pnl_gm04010.Location = New System.Drawing.Point(722, 6)
        Me.Pnl_gm04010.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04010.Name = "Pnl_gm04010"
        Me.Pnl_gm04010.Size = New System.Drawing.Size(77, 51)
        Me.Pnl_gm04010.TabIndex = 37
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(3, 0)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(72, 50)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "地盤反力係数 kh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(kN/m³)"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm04001
        '
        Me.Pnl_gm04001.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04001.Controls.Add(Me.Label14)
        Me.Pnl_gm04001.Location = New System.Drawing.Point(128, 6)
        Me.Pnl_gm04001.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04001.Name = "Pnl_gm04001"
        Me.Pnl_gm04001.Size = New System.Drawing.Size(63, 51)
        Me.Pnl_gm04001.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 18)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(37, 15)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "土質"
        '
        'Pnl_gm04009
        '
        Me.Pnl_gm04009.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04009.Controls.Add(Me.Label24)
        Me.Pnl_gm04009.Location = New System.Drawing.Point(646, 6)
        Me.Pnl_gm04009.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04009.Name = "Pnl_gm04009"
        Me.Pnl_gm04009.Size = New System.Drawing.Size(77, 51)
        Me.Pnl_gm04009.TabIndex = 36
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(4, 7)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 39)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Ｎ値(回)"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm04002
        '
        Me.Pnl_gm04002.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04002.Controls.Add(Me.Label15)
        Me.Pnl_gm04002.Location = New System.Drawing.Point(190, 6)
        Me.Pnl_gm04002.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04002.Name = "Pnl_gm04002"
        Me.Pnl_gm04002.Size = New System.Drawing.Size(153, 26)
        Me.Pnl_gm04002.TabIndex = 26
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(-1, 5)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(147, 15)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "単位体積重量(kN/m³)"
        '
        'Pnl_gm04008
        '
        Me.Pnl_gm04008.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04008.Controls.Add(Me.Label23)
        Me.Pnl_gm04008.Location = New System.Drawing.Point(570, 6)
        Me.Pnl_gm04008.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04008.Name = "Pnl_gm04008"
        Me.Pnl_gm04008.Size = New System.Drawing.Size(77, 51)
        Me.Pnl_gm04008.TabIndex = 35
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(2, 7)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(72, 39)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "kh値の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計算方法"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm04005
        '
        Me.Pnl_gm04005.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04005.Controls.Add(Me.Label17)
        Me.Pnl_gm04005.Location = New System.Drawing.Point(342, 6)
        Me.Pnl_gm04005.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04005.Name = "Pnl_gm04005"
        Me.Pnl_gm04005.Size = New System.Drawing.Size(77, 51)
        Me.Pnl_gm04005.TabIndex = 27
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(-1, 9)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(81, 39)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "内部" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "摩擦角(度)"
        '
        'Pnl_gm04003
        '
        Me.Pnl_gm04003.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04003.Controls.Add(Me.Label18)
        Me.Pnl_gm04003.Location = New System.Drawing.Point(190, 31)
        Me.Pnl_gm04003.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04003.Name = "Pnl_gm04003"
        Me.Pnl_gm04003.Size = New System.Drawing.Size(77, 26)
        Me.Pnl_gm04003.TabIndex = 28
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(21, 5)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(37, 15)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "湿潤"
        '
        'Pnl_gm04007
        '
        Me.Pnl_gm04007.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04007.Controls.Add(Me.Label20)
        Me.Pnl_gm04007.Location = New System.Drawing.Point(494, 6)
        Me.Pnl_gm04007.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04007.Name = "Pnl_gm04007"
        Me.Pnl_gm04007.Size = New System.Drawing.Size(77, 51)
        Me.Pnl_gm04007.TabIndex = 33
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(2, 9)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(71, 39)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "粘着勾配" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "K"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm04004
        '
        Me.Pnl_gm04004.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04004.Controls.Add(Me.Label21)
        Me.Pnl_gm04004.Location = New System.Drawing.Point(266, 31)
        Me.Pnl_gm04004.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04004.Name = "Pnl_gm04004"
        Me.Pnl_gm04004.Size = New System.Drawing.Size(77, 26)
        Me.Pnl_gm04004.TabIndex = 31
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(21, 5)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(37, 15)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "飽和"
        '
        'Pnl_gm04006
        '
        Me.Pnl_gm04006.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04006.Controls.Add(Me.Label19)
        Me.Pnl_gm04006.Location = New System.Drawing.Point(418, 6)
        Me.Pnl_gm04006.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04006.Name = "Pnl_gm04006"
        Me.Pnl_gm04006.Size = New System.Drawing.Size(77, 51)
        Me.Pnl_gm04006.TabIndex = 32
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(-2, 3)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(81, 44)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "基準面での" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "粘着力Co" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(kN/m²)"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Bt_Help0400
        '
        Me.Bt_Help0400.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Bt_Help0400.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0400.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0400.Name = "Bt_Help0400"
        Me.Bt_Help0400.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0400.TabIndex = 20
        Me.Bt_Help0400.Text = "ヘルプ"
        Me.Bt_Help0400.UseVisualStyleBackColor = True
        '
        'GridofDoso00
        '
        Me.GridofDoso00.AEC_Cell_Col_Flg = True
        Me.GridofDoso00.AEC_Cell_EditFlg = True
        Me.GridofDoso00.AEC_Cell_MAX_Value = 0.0R
        Me.GridofDoso00.AEC_Cell_MIN_Value = 0.0R
        Me.GridofDoso00.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofDoso00.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofDoso00.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofDoso00.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofDoso00.AEC_EnterFlg = False
        Me.GridofDoso00.AEC_GridName = ""
        Me.GridofDoso00.AEC_Gyo_CFlg = False
        Me.GridofDoso00.AEC_Gyo_Nmax = 0
        Me.GridofDoso00.AEC_HelpMsgCtl = Nothing
        Me.GridofDoso00.AEC_HelpMsgFlag = False
        Me.GridofDoso00.Aec_Img_Click_Flg = True
        Me.GridofDoso00.AEC_Img_Enb_Change = CType(0, Short)
        Me.GridofDoso00.AEC_KeyCmdDelFlg = False
        Me.GridofDoso00.AEC_LeaveEv_Flg = CType(0, Short)
        Me.GridofDoso00.AEC_LineMenuFlag = False
        Me.GridofDoso00.AEC_LineNoFlag = False
        Me.GridofDoso00.AEC_ReadOnly_Flg = False
        Me.GridofDoso00.AEC_RowCount = 0
        Me.GridofDoso00.AEC_SelectCellColor_Flg = False
        Me.GridofDoso00.AEC_Txt_Enb_Change = CType(0, Short)
        Me.GridofDoso00.AllowUserToAddRows = False
        Me.GridofDoso00.AllowUserToDeleteRows = False
        Me.GridofDoso00.AllowUserToResizeColumns = False
        Me.GridofDoso00.AllowUserToResizeRows = False
        Me.GridofDoso00.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDoso00.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.GridofDoso00.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofDoso00.DefaultCellStyle = DataGridViewCellStyle18
        Me.GridofDoso00.Location = New System.Drawing.Point(32, 308)
        Me.GridofDoso00.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofDoso00.Name = "GridofDoso00"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDoso00.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.GridofDoso00.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofDoso00.RowTemplate.Height = 18
        Me.GridofDoso00.ShowCellToolTips = False
        Me.GridofDoso00.Size = New System.Drawing.Size(616, 214)
        Me.GridofDoso00.StandardTab = True
        Me.GridofDoso00.TabIndex = 2
        '
        'Tab_P042
        '
        Me.Tab_P042.Controls.Add(Me.Gpb_gm0411)
        Me.Tab_P042.Controls.Add(Me.Bt_Help0401)
        Me.Tab_P042.Controls.Add(Me.Label272)
        Me.Tab_P042.Controls.Add(Me.Panel126)
        Me.Tab_P042.Controls.Add(Me.Pic_gm0401)
        Me.Tab_P042.Controls.Add(Me.Label543)
        Me.Tab_P042.Controls.Add(Me.Panel16)
        Me.Tab_P042.Controls.Add(Me.GridofDoso01)
        Me.Tab_P042.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P042.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P042.Name = "Tab_P042"
        Me.Tab_P042.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P042.TabIndex = 2
        Me.Tab_P042.Text = "中詰"
        Me.Tab_P042.UseVisualStyleBackColor = True
        '
        'Gpb_gm0411
        '
        Me.Gpb_gm0411.Controls.Add(Me.Label63)
        Me.Gpb_gm0411.Controls.Add(Me.Label64)
        Me.Gpb_gm0411.Controls.Add(Me.Label65)
        Me.Gpb_gm0411.Controls.Add(Me.Label66)
        Me.Gpb_gm0411.Controls.Add(Me.Label67)
        Me.Gpb_gm0411.Controls.Add(Me.Label68)
        Me.Gpb_gm0411.Controls.Add(Me.Label69)
        Me.Gpb_gm0411.Controls.Add(Me.Label70)
        Me.Gpb_gm0411.Controls.Add(Me.Label71)
        Me.Gpb_gm0411.Controls.Add(Me.Label72)
        Me.Gpb_gm0411.Controls.Add(Me.Label86)
        Me.Gpb_gm0411.ForeColor = System.Drawing.Color.Blue
        Me.Gpb_gm0411.Location = New System.Drawing.Point(665, 32)
        Me.Gpb_gm0411.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0411.Name = "Gpb_gm0411"
        Me.Gpb_gm0411.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0411.Size = New System.Drawing.Size(246, 159)
        Me.Gpb_gm0411.TabIndex = 85
        Me.Gpb_gm0411.TabStop = False
        Me.Gpb_gm0411.Text = "Kh値の計算方法"
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(191, 127)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(43, 12)
        Me.Label63.TabIndex = 10
        Me.Label63.Text = "0.733"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(111, 131)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(84, 15)
        Me.Label64.TabIndex = 9
        Me.Label64.Text = "Kh = 3910N"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(9, 130)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(68, 15)
        Me.Label65.TabIndex = 8
        Me.Label65.Text = "6：相関式"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(105, 107)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(113, 15)
        Me.Label66.TabIndex = 7
        Me.Label66.Text = "（道路橋示方書）"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(9, 107)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(101, 15)
        Me.Label67.TabIndex = 6
        Me.Label67.Text = "5：E0値→Kh値"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(105, 86)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(113, 15)
        Me.Label68.TabIndex = 5
        Me.Label68.Text = "（道路橋示方書）"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(8, 86)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(95, 15)
        Me.Label69.TabIndex = 4
        Me.Label69.Text = "4：N値→Kh値"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(105, 63)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(80, 15)
        Me.Label70.TabIndex = 3
        Me.Label70.Text = "（横山の図）"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(8, 63)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(95, 15)
        Me.Label71.TabIndex = 2
        Me.Label71.Text = "3：N値→Kh値"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(8, 41)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(108, 15)
        Me.Label72.TabIndex = 1
        Me.Label72.Text = "2：Kh = 1500・N"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(8, 20)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(115, 15)
        Me.Label86.TabIndex = 0
        Me.Label86.Text = "1：Kh値直接入力"
        '
        'Bt_Help0401
        '
        Me.Bt_Help0401.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0401.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0401.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0401.Name = "Bt_Help0401"
        Me.Bt_Help0401.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0401.TabIndex = 84
        Me.Bt_Help0401.Text = "ヘルプ"
        Me.Bt_Help0401.UseVisualStyleBackColor = True
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.ForeColor = System.Drawing.Color.Blue
        Me.Label272.Location = New System.Drawing.Point(48, 238)
        Me.Label272.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(230, 15)
        Me.Label272.TabIndex = 83
        Me.Label272.Text = "上部工底面以降の土層を設定します"
        '
        'Panel126
        '
        Me.Panel126.Controls.Add(Me.Panel67)
        Me.Panel126.Controls.Add(Me.GridofDosoNk)
        Me.Panel126.Location = New System.Drawing.Point(515, 76)
        Me.Panel126.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel126.Name = "Panel126"
        Me.Panel126.Size = New System.Drawing.Size(829, 88)
        Me.Panel126.TabIndex = 1
        Me.Panel126.Visible = False
        '
        'Panel67
        '
        Me.Panel67.Controls.Add(Me.Panel94)
        Me.Panel67.Controls.Add(Me.Pnl_gm04309)
        Me.Panel67.Controls.Add(Me.Pnl_gm04300)
        Me.Panel67.Controls.Add(Me.Pnl_gm04308)
        Me.Panel67.Controls.Add(Me.Pnl_gm04301)
        Me.Panel67.Controls.Add(Me.Pnl_gm04307)
        Me.Panel67.Controls.Add(Me.Pnl_gm04302)
        Me.Panel67.Controls.Add(Me.Pnl_gm04306)
        Me.Panel67.Controls.Add(Me.Pnl_gm04305)
        Me.Panel67.Controls.Add(Me.Pnl_gm04303)
        Me.Panel67.Controls.Add(Me.Pnl_gm04304)
        Me.Panel67.Location = New System.Drawing.Point(4, 0)
        Me.Panel67.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(821, 58)
        Me.Panel67.TabIndex = 75
        '
        'Panel94
        '
        Me.Panel94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel94.Location = New System.Drawing.Point(4, 6)
        Me.Panel94.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel94.Name = "Panel94"
        Me.Panel94.Size = New System.Drawing.Size(55, 51)
        Me.Panel94.TabIndex = 30
        '
        'Pnl_gm04309
        '
        Me.Pnl_gm04309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04309.Controls.Add(Me.Label191)
        Me.Pnl_gm04309.Location = New System.Drawing.Point(701, 6)
        Me.Pnl_gm04309.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04309.Name = "Pnl_gm04309"
        Me.Pnl_gm04309.Size = New System.Drawing.Size(83, 51)
        Me.Pnl_gm04309.TabIndex = 38
        '
        'Label191
        '
        Me.Label191.Location = New System.Drawing.Point(5, 6)
        Me.Label191.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(72, 39)
        Me.Label191.TabIndex = 0
        Me.Label191.Text = "変形係数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E0"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm04300
        '
        Me.Pnl_gm04300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04300.Controls.Add(Me.Label484)
        Me.Pnl_gm04300.Location = New System.Drawing.Point(59, 6)
        Me.Pnl_gm04300.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04300.Name = "Pnl_gm04300"
        Me.Pnl_gm04300.Size = New System.Drawing.Size(83, 51)
        Me.Pnl_gm04300.TabIndex = 24
        '
        'Label484
        '
        Me.Label484.Location = New System.Drawing.Point(8, 12)
        Me.Label484.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(68, 39)
        Me.Label484.TabIndex = 0
        Me.Label484.Text = "層上限の標高(m)"
        '
        'Pnl_gm04308
        '
        Me.Pnl_gm04308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04308.Controls.Add(Me.Label505)
        Me.Pnl_gm04308.Location = New System.Drawing.Point(619, 6)
        Me.Pnl_gm04308.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04308.Name = "Pnl_gm04308"
        Me.Pnl_gm04308.Size = New System.Drawing.Size(83, 51)
        Me.Pnl_gm04308.TabIndex = 37
        '
        'Label505
        '
        Me.Label505.Location = New System.Drawing.Point(5, 6)
        Me.Label505.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(72, 39)
        Me.Label505.TabIndex = 0
        Me.Label505.Text = "地盤反力係数 kh"
        Me.Label505.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm04301
        '
        Me.Pnl_gm04301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04301.Controls.Add(Me.Label506)
        Me.Pnl_gm04301.Location = New System.Drawing.Point(141, 6)
        Me.Pnl_gm04301.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04301.Name = "Pnl_gm04301"
        Me.Pnl_gm04301.Size = New System.Drawing.Size(65, 51)
        Me.Pnl_gm04301.TabIndex = 25
        '
        'Label506
        '
        Me.Label506.AutoSize = True
        Me.Label506.Location = New System.Drawing.Point(11, 18)
        Me.Label506.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(37, 15)
        Me.Label506.TabIndex = 0
        Me.Label506.Text = "土質"
        '
        'Pnl_gm04307
        '
        Me.Pnl_gm04307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04307.Controls.Add(Me.Label508)
        Me.Pnl_gm04307.Location = New System.Drawing.Point(536, 6)
        Me.Pnl_gm04307.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04307.Name = "Pnl_gm04307"
        Me.Pnl_gm04307.Size = New System.Drawing.Size(83, 51)
        Me.Pnl_gm04307.TabIndex = 36
        '
        'Label508
        '
        Me.Label508.Location = New System.Drawing.Point(5, 6)
        Me.Label508.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(72, 39)
        Me.Label508.TabIndex = 0
        Me.Label508.Text = "Ｎ値(回)"
        Me.Label508.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm04302
        '
        Me.Pnl_gm04302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04302.Controls.Add(Me.Label516)
        Me.Pnl_gm04302.Controls.Add(Me.Label517)
        Me.Pnl_gm04302.Location = New System.Drawing.Point(205, 6)
        Me.Pnl_gm04302.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04302.Name = "Pnl_gm04302"
        Me.Pnl_gm04302.Size = New System.Drawing.Size(166, 26)
        Me.Pnl_gm04302.TabIndex = 26
        '
        'Label516
        '
        Me.Label516.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label516.Location = New System.Drawing.Point(141, 1)
        Me.Label516.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(8, 10)
        Me.Label516.TabIndex = 27
        Me.Label516.Text = "3"
        '
        'Label517
        '
        Me.Label517.AutoSize = True
        Me.Label517.Location = New System.Drawing.Point(1, 5)
        Me.Label517.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(153, 15)
        Me.Label517.TabIndex = 0
        Me.Label517.Text = "単位体積重量(kN/m  )"
        '
        'Pnl_gm04306
        '
        Me.Pnl_gm04306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04306.Controls.Add(Me.Label518)
        Me.Pnl_gm04306.Location = New System.Drawing.Point(453, 6)
        Me.Pnl_gm04306.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04306.Name = "Pnl_gm04306"
        Me.Pnl_gm04306.Size = New System.Drawing.Size(83, 51)
        Me.Pnl_gm04306.TabIndex = 35
        '
        'Label518
        '
        Me.Label518.Location = New System.Drawing.Point(5, 6)
        Me.Label518.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(72, 39)
        Me.Label518.TabIndex = 0
        Me.Label518.Text = "kh値の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計算方法"
        Me.Label518.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm04305
        '
        Me.Pnl_gm04305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04305.Controls.Add(Me.Label539)
        Me.Pnl_gm04305.Location = New System.Drawing.Point(371, 6)
        Me.Pnl_gm04305.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04305.Name = "Pnl_gm04305"
        Me.Pnl_gm04305.Size = New System.Drawing.Size(83, 51)
        Me.Pnl_gm04305.TabIndex = 27
        '
        'Label539
        '
        Me.Label539.Location = New System.Drawing.Point(1, 9)
        Me.Label539.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(81, 39)
        Me.Label539.TabIndex = 0
        Me.Label539.Text = "内部" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "摩擦角(度)"
        '
        'Pnl_gm04303
        '
        Me.Pnl_gm04303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04303.Controls.Add(Me.Label540)
        Me.Pnl_gm04303.Location = New System.Drawing.Point(205, 31)
        Me.Pnl_gm04303.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04303.Name = "Pnl_gm04303"
        Me.Pnl_gm04303.Size = New System.Drawing.Size(83, 26)
        Me.Pnl_gm04303.TabIndex = 28
        '
        'Label540
        '
        Me.Label540.AutoSize = True
        Me.Label540.Location = New System.Drawing.Point(21, 5)
        Me.Label540.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(37, 15)
        Me.Label540.TabIndex = 0
        Me.Label540.Text = "湿潤"
        '
        'Pnl_gm04304
        '
        Me.Pnl_gm04304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04304.Controls.Add(Me.Label542)
        Me.Pnl_gm04304.Location = New System.Drawing.Point(288, 31)
        Me.Pnl_gm04304.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04304.Name = "Pnl_gm04304"
        Me.Pnl_gm04304.Size = New System.Drawing.Size(83, 26)
        Me.Pnl_gm04304.TabIndex = 31
        '
        'Label542
        '
        Me.Label542.AutoSize = True
        Me.Label542.Location = New System.Drawing.Point(21, 5)
        Me.Label542.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(37, 15)
        Me.Label542.TabIndex = 0
        Me.Label542.Text = "飽和"
        '
        'GridofDosoNk
        '
        Me.GridofDosoNk.AEC_Cell_Col_Flg = True
        Me.GridofDosoNk.AEC_Cell_EditFlg = True
        Me.GridofDosoNk.AEC_Cell_MAX_Value = 0.0R
        Me.GridofDosoNk.AEC_Cell_MIN_Value = 0.0R
        Me.GridofDosoNk.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofDosoNk.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofDosoNk.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofDosoNk.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofDosoNk.AEC_EnterFlg = False
        Me.GridofDosoNk.AEC_GridName = ""
        Me.GridofDosoNk.AEC_Gyo_CFlg = False
        Me.GridofDosoNk.AEC_Gyo_Nmax = 0
        Me.GridofDosoNk.AEC_HelpMsgCtl = Nothing
        Me.GridofDosoNk.AEC_HelpMsgFlag = False
        Me.GridofDosoNk.Aec_Img_Click_Flg = True
        Me.GridofDosoNk.AEC_Img_Enb_Change = CType(0, Short)
        Me.GridofDosoNk.AEC_KeyCmdDelFlg = False
        Me.GridofDosoNk.AEC_LeaveEv_Flg = CType(0, Short)
        Me.GridofDosoNk.AEC_LineMenuFlag = False
        Me.GridofDosoNk.AEC_LineNoFlag = False
        Me.GridofDosoNk.AEC_ReadOnly_Flg = False
        Me.GridofDosoNk.AEC_RowCount = 0
        Me.GridofDosoNk.AEC_SelectCellColor_Flg = False
        Me.GridofDosoNk.AEC_Txt_Enb_Change = CType(0, Short)
        Me.GridofDosoNk.AllowUserToAddRows = False
        Me.GridofDosoNk.AllowUserToDeleteRows = False
        Me.GridofDosoNk.AllowUserToResizeColumns = False
        Me.GridofDosoNk.AllowUserToResizeRows = False
        Me.GridofDosoNk.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDosoNk.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.GridofDosoNk.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofDosoNk.DefaultCellStyle = DataGridViewCellStyle21
        Me.GridofDosoNk.Location = New System.Drawing.Point(8, 56)
        Me.GridofDosoNk.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofDosoNk.Name = "GridofDosoNk"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDosoNk.RowHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.GridofDosoNk.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofDosoNk.RowTemplate.Height = 18
        Me.GridofDosoNk.ShowCellToolTips = False
        Me.GridofDosoNk.Size = New System.Drawing.Size(781, 28)
        Me.GridofDosoNk.TabIndex = 76
        '
        'Pic_gm0401
        '
        Me.Pic_gm0401.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0401.Location = New System.Drawing.Point(23, 8)
        Me.Pic_gm0401.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0401.Name = "Pic_gm0401"
        Me.Pic_gm0401.Size = New System.Drawing.Size(633, 226)
        Me.Pic_gm0401.TabIndex = 80
        Me.Pic_gm0401.TabStop = False
        '
        'Label543
        '
        Me.Label543.AutoSize = True
        Me.Label543.ForeColor = System.Drawing.Color.Blue
        Me.Label543.Location = New System.Drawing.Point(245, 15)
        Me.Label543.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(230, 15)
        Me.Label543.TabIndex = 79
        Me.Label543.Text = "矢板天端面以降の土層を設定します"
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.Panel17)
        Me.Panel16.Controls.Add(Me.Pnl_gm04111)
        Me.Panel16.Controls.Add(Me.Pnl_gm04100)
        Me.Panel16.Controls.Add(Me.Pnl_gm04110)
        Me.Panel16.Controls.Add(Me.Pnl_gm04101)
        Me.Panel16.Controls.Add(Me.Pnl_gm04109)
        Me.Panel16.Controls.Add(Me.Pnl_gm04102)
        Me.Panel16.Controls.Add(Me.Pnl_gm04108)
        Me.Panel16.Controls.Add(Me.Pnl_gm04105)
        Me.Panel16.Controls.Add(Me.Pnl_gm04103)
        Me.Panel16.Controls.Add(Me.Pnl_gm04107)
        Me.Panel16.Controls.Add(Me.Pnl_gm04104)
        Me.Panel16.Controls.Add(Me.Pnl_gm04106)
        Me.Panel16.Location = New System.Drawing.Point(28, 256)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(971, 58)
        Me.Panel16.TabIndex = 2
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Btn_gm0401)
        Me.Panel17.Location = New System.Drawing.Point(4, 6)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(49, 51)
        Me.Panel17.TabIndex = 30
        '
        'Btn_gm0401
        '
        Me.Btn_gm0401.Location = New System.Drawing.Point(-1, 0)
        Me.Btn_gm0401.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0401.Name = "Btn_gm0401"
        Me.Btn_gm0401.Size = New System.Drawing.Size(49, 50)
        Me.Btn_gm0401.TabIndex = 0
        Me.Btn_gm0401.Text = "一括" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "コピー"
        Me.Btn_gm0401.UseVisualStyleBackColor = True
        '
        'Pnl_gm04111
        '
        Me.Pnl_gm04111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04111.Controls.Add(Me.Label27)
        Me.Pnl_gm04111.Location = New System.Drawing.Point(798, 6)
        Me.Pnl_gm04111.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04111.Name = "Pnl_gm04111"
        Me.Pnl_gm04111.Size = New System.Drawing.Size(77, 51)
        Me.Pnl_gm04111.TabIndex = 38
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(3, 0)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(72, 50)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "変形係数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(kN/m²)"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm04100
        '
        Me.Pnl_gm04100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04100.Controls.Add(Me.Label28)
        Me.Pnl_gm04100.Location = New System.Drawing.Point(52, 6)
        Me.Pnl_gm04100.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04100.Name = "Pnl_gm04100"
        Me.Pnl_gm04100.Size = New System.Drawing.Size(77, 51)
        Me.Pnl_gm04100.TabIndex = 24
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(6, 11)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(68, 39)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "層上限の標高(m)"
        '
        'Pnl_gm04110
        '
        Me.Pnl_gm04110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04110.Controls.Add(Me.Label29)
        Me.Pnl_gm04110.Location = New System.Drawing.Point(722, 6)
        Me.Pnl_gm04110.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04110.Name = "Pnl_gm04110"
        Me.Pnl_gm04110.Size = New System.Drawing.Size(77, 51)
        Me.Pnl_gm04110.TabIndex = 37
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(3, 0)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(72, 50)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "地盤反力係数 kh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(kN/m³)"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm04101
        '
        Me.Pnl_gm04101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04101.Controls.Add(Me.Label30)
        Me.Pnl_gm04101.Location = New System.Drawing.Point(128, 6)
        Me.Pnl_gm04101.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04101.Name = "Pnl_gm04101"
        Me.Pnl_gm04101.Size = New System.Drawing.Size(63, 51)
        Me.Pnl_gm04101.TabIndex = 25
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(10, 18)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(37, 15)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "土質"
        '
        'Pnl_gm04109
        '
        Me.Pnl_gm04109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04109.Controls.Add(Me.Label31)
        Me.Pnl_gm04109.Location = New System.Drawing.Point(646, 6)
        Me.Pnl_gm04109.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04109.Name = "Pnl_gm04109"
        Me.Pnl_gm04109.Size = New System.Drawing.Size(77, 51)
        Me.Pnl_gm04109.TabIndex = 36
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(4, 7)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(72, 39)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Ｎ値(回)"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm04102
        '
        Me.Pnl_gm04102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04102.Controls.Add(Me.Label33)
        Me.Pnl_gm04102.Location = New System.Drawing.Point(190, 6)
        Me.Pnl_gm04102.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04102.Name = "Pnl_gm04102"
        Me.Pnl_gm04102.Size = New System.Drawing.Size(153, 26)
        Me.Pnl_gm04102.TabIndex = 26
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(-1, 5)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(147, 15)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "単位体積重量(kN/m³)"
        '
        'Pnl_gm04108
        '
        Me.Pnl_gm04108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04108.Controls.Add(Me.Label34)
        Me.Pnl_gm04108.Location = New System.Drawing.Point(570, 6)
        Me.Pnl_gm04108.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04108.Name = "Pnl_gm04108"
        Me.Pnl_gm04108.Size = New System.Drawing.Size(77, 51)
        Me.Pnl_gm04108.TabIndex = 35
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(2, 7)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(72, 39)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "kh値の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計算方法"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm04105
        '
        Me.Pnl_gm04105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04105.Controls.Add(Me.Label35)
        Me.Pnl_gm04105.Location = New System.Drawing.Point(342, 6)
        Me.Pnl_gm04105.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04105.Name = "Pnl_gm04105"
        Me.Pnl_gm04105.Size = New System.Drawing.Size(77, 51)
        Me.Pnl_gm04105.TabIndex = 27
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(-1, 9)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(81, 39)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "内部" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "摩擦角(度)"
        '
        'Pnl_gm04103
        '
        Me.Pnl_gm04103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04103.Controls.Add(Me.Label37)
        Me.Pnl_gm04103.Location = New System.Drawing.Point(190, 31)
        Me.Pnl_gm04103.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04103.Name = "Pnl_gm04103"
        Me.Pnl_gm04103.Size = New System.Drawing.Size(77, 26)
        Me.Pnl_gm04103.TabIndex = 28
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(21, 5)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(37, 15)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "湿潤"
        '
        'Pnl_gm04107
        '
        Me.Pnl_gm04107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04107.Controls.Add(Me.Label38)
        Me.Pnl_gm04107.Location = New System.Drawing.Point(494, 6)
        Me.Pnl_gm04107.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04107.Name = "Pnl_gm04107"
        Me.Pnl_gm04107.Size = New System.Drawing.Size(77, 51)
        Me.Pnl_gm04107.TabIndex = 33
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(2, 9)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(71, 39)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "粘着勾配" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "K"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm04104
        '
        Me.Pnl_gm04104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04104.Controls.Add(Me.Label39)
        Me.Pnl_gm04104.Location = New System.Drawing.Point(266, 31)
        Me.Pnl_gm04104.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04104.Name = "Pnl_gm04104"
        Me.Pnl_gm04104.Size = New System.Drawing.Size(77, 26)
        Me.Pnl_gm04104.TabIndex = 31
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(21, 5)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(37, 15)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "飽和"
        '
        'Pnl_gm04106
        '
        Me.Pnl_gm04106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04106.Controls.Add(Me.Label40)
        Me.Pnl_gm04106.Location = New System.Drawing.Point(418, 6)
        Me.Pnl_gm04106.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04106.Name = "Pnl_gm04106"
        Me.Pnl_gm04106.Size = New System.Drawing.Size(77, 51)
        Me.Pnl_gm04106.TabIndex = 32
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(-2, 3)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(81, 44)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "基準面での" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "粘着力Co" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(kN/m²)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridofDoso01
        '
        Me.GridofDoso01.AEC_Cell_Col_Flg = True
        Me.GridofDoso01.AEC_Cell_EditFlg = True
        Me.GridofDoso01.AEC_Cell_MAX_Value = 0.0R
        Me.GridofDoso01.AEC_Cell_MIN_Value = 0.0R
        Me.GridofDoso01.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofDoso01.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofDoso01.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofDoso01.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofDoso01.AEC_EnterFlg = False
        Me.GridofDoso01.AEC_GridName = ""
        Me.GridofDoso01.AEC_Gyo_CFlg = False
        Me.GridofDoso01.AEC_Gyo_Nmax = 0
        Me.GridofDoso01.AEC_HelpMsgCtl = Nothing
        Me.GridofDoso01.AEC_HelpMsgFlag = False
        Me.GridofDoso01.Aec_Img_Click_Flg = True
        Me.GridofDoso01.AEC_Img_Enb_Change = CType(0, Short)
        Me.GridofDoso01.AEC_KeyCmdDelFlg = False
        Me.GridofDoso01.AEC_LeaveEv_Flg = CType(0, Short)
        Me.GridofDoso01.AEC_LineMenuFlag = False
        Me.GridofDoso01.AEC_LineNoFlag = False
        Me.GridofDoso01.AEC_ReadOnly_Flg = False
        Me.GridofDoso01.AEC_RowCount = 0
        Me.GridofDoso01.AEC_SelectCellColor_Flg = False
        Me.GridofDoso01.AEC_Txt_Enb_Change = CType(0, Short)
        Me.GridofDoso01.AllowUserToAddRows = False
        Me.GridofDoso01.AllowUserToDeleteRows = False
        Me.GridofDoso01.AllowUserToResizeColumns = False
        Me.GridofDoso01.AllowUserToResizeRows = False
        Me.GridofDoso01.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDoso01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.GridofDoso01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofDoso01.DefaultCellStyle = DataGridViewCellStyle12
        Me.GridofDoso01.Location = New System.Drawing.Point(32, 308)
        Me.GridofDoso01.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofDoso01.Name = "GridofDoso01"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDoso01.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.GridofDoso01.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofDoso01.RowTemplate.Height = 18
        Me.GridofDoso01.ShowCellToolTips = False
        Me.GridofDoso01.Size = New System.Drawing.Size(616, 214)
        Me.GridofDoso01.StandardTab = True
        Me.GridofDoso01.TabIndex = 2
        '
        'Tab_P043
        '
        Me.Tab_P043.Controls.Add(Me.Gpb_gm0412)
        Me.Tab_P043.Controls.Add(Me.Bt_Help0402)
        Me.Tab_P043.Controls.Add(Me.Pic_gm0402)
        Me.Tab_P043.Controls.Add(Me.Label544)
        Me.Tab_P043.Controls.Add(Me.Panel31)
        Me.Tab_P043.Controls.Add(Me.GridofDoso02)
        Me.Tab_P043.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P043.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P043.Name = "Tab_P043"
        Me.Tab_P043.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P043.TabIndex = 3
        Me.Tab_P043.Text = "陸側"
        Me.Tab_P043.UseVisualStyleBackColor = True
        '
        'Gpb_gm0412
        '
        Me.Gpb_gm0412.Controls.Add(Me.Label217)
        Me.Gpb_gm0412.Controls.Add(Me.Label218)
        Me.Gpb_gm0412.Controls.Add(Me.Label248)
        Me.Gpb_gm0412.Controls.Add(Me.Label249)
        Me.Gpb_gm0412.Controls.Add(Me.Label250)
        Me.Gpb_gm0412.Controls.Add(Me.Label251)
        Me.Gpb_gm0412.Controls.Add(Me.Label252)
        Me.Gpb_gm0412.Controls.Add(Me.Label253)
        Me.Gpb_gm0412.Controls.Add(Me.Label254)
        Me.Gpb_gm0412.Controls.Add(Me.Label255)
        Me.Gpb_gm0412.Controls.Add(Me.Label257)
        Me.Gpb_gm0412.ForeColor = System.Drawing.Color.Blue
        Me.Gpb_gm0412.Location = New System.Drawing.Point(665, 31)
        Me.Gpb_gm0412.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0412.Name = "Gpb_gm0412"
        Me.Gpb_gm0412.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0412.Size = New System.Drawing.Size(246, 159)
        Me.Gpb_gm0412.TabIndex = 83
        Me.Gpb_gm0412.TabStop = False
        Me.Gpb_gm0412.Text = "Kh値の計算方法"
        Me.Gpb_gm0412.Visible = False
        '
        'Label217
        '
        Me.Label217.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label217.Location = New System.Drawing.Point(191, 127)
        Me.Label217.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(43, 12)
        Me.Label217.TabIndex = 10
        Me.Label217.Text = "0.733"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(111, 131)
        Me.Label218.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(84, 15)
        Me.Label218.TabIndex = 9
        Me.Label218.Text = "Kh = 3910N"
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Location = New System.Drawing.Point(9, 130)
        Me.Label248.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(68, 15)
        Me.Label248.TabIndex = 8
        Me.Label248.Text = "6：相関式"
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Location = New System.Drawing.Point(105, 107)
        Me.Label249.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(113, 15)
        Me.Label249.TabIndex = 7
        Me.Label249.Text = "（道路橋示方書）"
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Location = New System.Drawing.Point(9, 107)
        Me.Label250.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(101, 15)
        Me.Label250.TabIndex = 6
        Me.Label250.Text = "5：E0値→Kh値"
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Location = New System.Drawing.Point(105, 86)
        Me.Label251.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(113, 15)
        Me.Label251.TabIndex = 5
        Me.Label251.Text = "（道路橋示方書）"
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Location = New System.Drawing.Point(8, 86)
        Me.Label252.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(95, 15)
        Me.Label252.TabIndex = 4
        Me.Label252.Text = "4：N値→Kh値"
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Location = New System.Drawing.Point(105, 63)
        Me.Label253.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(80, 15)
        Me.Label253.TabIndex = 3
        Me.Label253.Text = "（横山の図）"
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Location = New System.Drawing.Point(8, 63)
        Me.Label254.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(95, 15)
        Me.Label254.TabIndex = 2
        Me.Label254.Text = "3：N値→Kh値"
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Location = New System.Drawing.Point(8, 41)
        Me.Label255.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(108, 15)
        Me.Label255.TabIndex = 1
        Me.Label255.Text = "2：Kh = 1500・N"
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Location = New System.Drawing.Point(8, 20)
        Me.Label257.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(115, 15)
        Me.Label257.TabIndex = 0
        Me.Label257.Text = "1：Kh値直接入力"
        '
        'Bt_Help0402
        '
        Me.Bt_Help0402.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0402.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0402.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0402.Name = "Bt_Help0402"
        Me.Bt_Help0402.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0402.TabIndex = 82
        Me.Bt_Help0402.Text = "ヘルプ"
        Me.Bt_Help0402.UseVisualStyleBackColor = True
        '
        'Pic_gm0402
        '
        Me.Pic_gm0402.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0402.Location = New System.Drawing.Point(23, 8)
        Me.Pic_gm0402.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0402.Name = "Pic_gm0402"
        Me.Pic_gm0402.Size = New System.Drawing.Size(633, 226)
        Me.Pic_gm0402.TabIndex = 80
        Me.Pic_gm0402.TabStop = False
        '
        'Label544
        '
        Me.Label544.AutoSize = True
        Me.Label544.ForeColor = System.Drawing.Color.Blue
        Me.Label544.Location = New System.Drawing.Point(48, 238)
        Me.Label544.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(245, 15)
        Me.Label544.TabIndex = 79
        Me.Label544.Text = "上部工天端高以降の土層を設定します"
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.Panel32)
        Me.Panel31.Controls.Add(Me.Pnl_gm04211)
        Me.Panel31.Controls.Add(Me.Pnl_gm04200)
        Me.Panel31.Controls.Add(Me.Pnl_gm04210)
        Me.Panel31.Controls.Add(Me.Pnl_gm04201)
        Me.Panel31.Controls.Add(Me.Pnl_gm04209)
        Me.Panel31.Controls.Add(Me.Pnl_gm04202)
        Me.Panel31.Controls.Add(Me.Pnl_gm04208)
        Me.Panel31.Controls.Add(Me.Pnl_gm04205)
        Me.Panel31.Controls.Add(Me.Pnl_gm04203)
        Me.Panel31.Controls.Add(Me.Pnl_gm04207)
        Me.Panel31.Controls.Add(Me.Pnl_gm04204)
        Me.Panel31.Controls.Add(Me.Pnl_gm04206)
        Me.Panel31.Location = New System.Drawing.Point(28, 256)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(623, 58)
        Me.Panel31.TabIndex = 1
        '
        'Panel32
        '
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.Btn_gm0402)
        Me.Panel32.Location = New System.Drawing.Point(4, 6)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(49, 51)
        Me.Panel32.TabIndex = 30
        '
        'Btn_gm0402
        '
        Me.Btn_gm0402.Location = New System.Drawing.Point(-1, 0)
        Me.Btn_gm0402.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0402.Name = "Btn_gm0402"
        Me.Btn_gm0402.Size = New System.Drawing.Size(49, 50)
        Me.Btn_gm0402.TabIndex = 0
        Me.Btn_gm0402.Text = "一括" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "コピー"
        Me.Btn_gm0402.UseVisualStyleBackColor = True
        '
        'Pnl_gm04211
        '
        Me.Pnl_gm04211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04211.Controls.Add(Me.Label41)
        Me.Pnl_gm04211.Location = New System.Drawing.Point(867, 6)
        Me.Pnl_gm04211.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04211.Name = "Pnl_gm04211"
        Me.Pnl_gm04211.Size = New System.Drawing.Size(83, 51)
        Me.Pnl_gm04211.TabIndex = 38
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(5, 6)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(72, 39)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "変形係数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E0"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm04200
        '
        Me.Pnl_gm04200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04200.Controls.Add(Me.Label42)
        Me.Pnl_gm04200.Location = New System.Drawing.Point(52, 6)
        Me.Pnl_gm04200.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04200.Name = "Pnl_gm04200"
        Me.Pnl_gm04200.Size = New System.Drawing.Size(77, 51)
        Me.Pnl_gm04200.TabIndex = 24
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(6, 11)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(68, 39)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "層上限の標高(m)"
        '
        'Pnl_gm04210
        '
        Me.Pnl_gm04210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04210.Controls.Add(Me.Label43)
        Me.Pnl_gm04210.Location = New System.Drawing.Point(784, 6)
        Me.Pnl_gm04210.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04210.Name = "Pnl_gm04210"
        Me.Pnl_gm04210.Size = New System.Drawing.Size(83, 51)
        Me.Pnl_gm04210.TabIndex = 37
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(5, 6)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(72, 39)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "地盤反力係数 kh"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm04201
        '
        Me.Pnl_gm04201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04201.Controls.Add(Me.Label44)
        Me.Pnl_gm04201.Location = New System.Drawing.Point(128, 6)
        Me.Pnl_gm04201.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04201.Name = "Pnl_gm04201"
        Me.Pnl_gm04201.Size = New System.Drawing.Size(63, 51)
        Me.Pnl_gm04201.TabIndex = 25
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(10, 18)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(37, 15)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "土質"
        '
        'Pnl_gm04209
        '
        Me.Pnl_gm04209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04209.Controls.Add(Me.Label45)
        Me.Pnl_gm04209.Location = New System.Drawing.Point(701, 6)
        Me.Pnl_gm04209.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04209.Name = "Pnl_gm04209"
        Me.Pnl_gm04209.Size = New System.Drawing.Size(83, 51)
        Me.Pnl_gm04209.TabIndex = 36
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(5, 6)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(72, 39)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "Ｎ値(回)"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm04202
        '
        Me.Pnl_gm04202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04202.Controls.Add(Me.Label47)
        Me.Pnl_gm04202.Location = New System.Drawing.Point(190, 6)
        Me.Pnl_gm04202.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04202.Name = "Pnl_gm04202"
        Me.Pnl_gm04202.Size = New System.Drawing.Size(153, 26)
        Me.Pnl_gm04202.TabIndex = 26
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(-1, 5)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(147, 15)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "単位体積重量(kN/m³)"
        '
        'Pnl_gm04208
        '
        Me.Pnl_gm04208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04208.Controls.Add(Me.Label48)
        Me.Pnl_gm04208.Location = New System.Drawing.Point(619, 6)
        Me.Pnl_gm04208.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04208.Name = "Pnl_gm04208"
        Me.Pnl_gm04208.Size = New System.Drawing.Size(83, 51)
        Me.Pnl_gm04208.TabIndex = 35
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(5, 6)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(72, 39)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "kh値の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計算方法"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm04205
        '
        Me.Pnl_gm04205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04205.Controls.Add(Me.Label49)
        Me.Pnl_gm04205.Location = New System.Drawing.Point(342, 6)
        Me.Pnl_gm04205.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04205.Name = "Pnl_gm04205"
        Me.Pnl_gm04205.Size = New System.Drawing.Size(77, 51)
        Me.Pnl_gm04205.TabIndex = 27
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(-1, 9)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(81, 39)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "内部" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "摩擦角(度)"
        '
        'Pnl_gm04203
        '
        Me.Pnl_gm04203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04203.Controls.Add(Me.Label51)
        Me.Pnl_gm04203.Location = New System.Drawing.Point(190, 31)
        Me.Pnl_gm04203.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04203.Name = "Pnl_gm04203"
        Me.Pnl_gm04203.Size = New System.Drawing.Size(77, 26)
        Me.Pnl_gm04203.TabIndex = 28
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(21, 5)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(37, 15)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "湿潤"
        '
        'Pnl_gm04207
        '
        Me.Pnl_gm04207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04207.Controls.Add(Me.Label52)
        Me.Pnl_gm04207.Location = New System.Drawing.Point(494, 6)
        Me.Pnl_gm04207.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04207.Name = "Pnl_gm04207"
        Me.Pnl_gm04207.Size = New System.Drawing.Size(77, 51)
        Me.Pnl_gm04207.TabIndex = 33
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(2, 9)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(71, 39)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "粘着勾配" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "K"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm04204
        '
        Me.Pnl_gm04204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04204.Controls.Add(Me.Label53)
        Me.Pnl_gm04204.Location = New System.Drawing.Point(266, 31)
        Me.Pnl_gm04204.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04204.Name = "Pnl_gm04204"
        Me.Pnl_gm04204.Size = New System.Drawing.Size(77, 26)
        Me.Pnl_gm04204.TabIndex = 31
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(21, 5)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(37, 15)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "飽和"
        '
        'Pnl_gm04206
        '
        Me.Pnl_gm04206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm04206.Controls.Add(Me.Label54)
        Me.Pnl_gm04206.Location = New System.Drawing.Point(418, 6)
        Me.Pnl_gm04206.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm04206.Name = "Pnl_gm04206"
        Me.Pnl_gm04206.Size = New System.Drawing.Size(77, 51)
        Me.Pnl_gm04206.TabIndex = 32
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(-2, 3)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(81, 44)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "基準面での" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "粘着力Co" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(kN/m²)"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridofDoso02
        '
        Me.GridofDoso02.AEC_Cell_Col_Flg = True
        Me.GridofDoso02.AEC_Cell_EditFlg = True
        Me.GridofDoso02.AEC_Cell_MAX_Value = 0.0R
        Me.GridofDoso02.AEC_Cell_MIN_Value = 0.0R
        Me.GridofDoso02.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofDoso02.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofDoso02.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofDoso02.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofDoso02.AEC_EnterFlg = False
        Me.GridofDoso02.AEC_GridName = ""
        Me.GridofDoso02.AEC_Gyo_CFlg = False
        Me.GridofDoso02.AEC_Gyo_Nmax = 0
        Me.GridofDoso02.AEC_HelpMsgCtl = Nothing
        Me.GridofDoso02.AEC_HelpMsgFlag = False
        Me.GridofDoso02.Aec_Img_Click_Flg = True
        Me.GridofDoso02.AEC_Img_Enb_Change = CType(0, Short)
        Me.GridofDoso02.AEC_KeyCmdDelFlg = False
        Me.GridofDoso02.AEC_LeaveEv_Flg = CType(0, Short)
        Me.GridofDoso02.AEC_LineMenuFlag = False
        Me.GridofDoso02.AEC_LineNoFlag = False
        Me.GridofDoso02.AEC_ReadOnly_Flg = False
        Me.GridofDoso02.AEC_RowCount = 0
        Me.GridofDoso02.AEC_SelectCellColor_Flg = False
        Me.GridofDoso02.AEC_Txt_Enb_Change = CType(0, Short)
        Me.GridofDoso02.AllowUserToAddRows = False
        Me.GridofDoso02.AllowUserToDeleteRows = False
        Me.GridofDoso02.AllowUserToResizeColumns = False
        Me.GridofDoso02.AllowUserToResizeRows = False
        Me.GridofDoso02.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDoso02.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.GridofDoso02.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofDoso02.DefaultCellStyle = DataGridViewCellStyle15
        Me.GridofDoso02.Location = New System.Drawing.Point(32, 308)
        Me.GridofDoso02.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofDoso02.Name = "GridofDoso02"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDoso02.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.GridofDoso02.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofDoso02.RowTemplate.Height = 18
        Me.GridofDoso02.ShowCellToolTips = False
        Me.GridofDoso02.Size = New System.Drawing.Size(616, 214)
        Me.GridofDoso02.StandardTab = True
        Me.GridofDoso02.TabIndex = 2
        '
        'FrmM_DosJkn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 896)
        Me.Controls.Add(Me.Tab_C004)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_DosJkn"
        Me.Text = "FrmM_DosJkn"
        Me.Tab_C004.ResumeLayout(False)
        Me.Tab_P041.ResumeLayout(False)
        Me.Tab_P041.PerformLayout()
        Me.Gpb_gm0410.ResumeLayout(False)
        Me.Gpb_gm0410.PerformLayout()
        CType(Me.Pic_gm0400, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Pnl_gm04011.ResumeLayout(False)
        Me.Pnl_gm04000.ResumeLayout(False)
        Me.Pnl_gm04010.ResumeLayout(False)
        Me.Pnl_gm04001.ResumeLayout(False)
        Me.Pnl_gm04001.PerformLayout()
        Me.Pnl_gm04009.ResumeLayout(False)
        Me.Pnl_gm04002.ResumeLayout(False)
        Me.Pnl_gm04002.PerformLayout()
        Me.Pnl_gm04008.ResumeLayout(False)
        Me.Pnl_gm04005.ResumeLayout(False)
        Me.Pnl_gm04003.ResumeLayout(False)
        Me.Pnl_gm04003.PerformLayout()
        Me.Pnl_gm04007.ResumeLayout(False)
        Me.Pnl_gm04004.ResumeLayout(False)
        Me.Pnl_gm04004.PerformLayout()
        Me.Pnl_gm04006.ResumeLayout(False)
        CType(Me.GridofDoso00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_P042.ResumeLayout(False)
        Me.Tab_P042.PerformLayout()
        Me.Gpb_gm0411.ResumeLayout(False)
        Me.Gpb_gm0411.PerformLayout()
        Me.Panel126.ResumeLayout(False)
        Me.Panel67.ResumeLayout(False)
        Me.Pnl_gm04309.ResumeLayout(False)
        Me.Pnl_gm04300.ResumeLayout(False)
        Me.Pnl_gm04308.ResumeLayout(False)
        Me.Pnl_gm04301.ResumeLayout(False)
        Me.Pnl_gm04301.PerformLayout()
        Me.Pnl_gm04307.ResumeLayout(False)
        Me.Pnl_gm04302.ResumeLayout(False)
        Me.Pnl_gm04302.PerformLayout()
        Me.Pnl_gm04306.ResumeLayout(False)
        Me.Pnl_gm04305.ResumeLayout(False)
        Me.Pnl_gm04303.ResumeLayout(False)
        Me.Pnl_gm04303.PerformLayout()
        Me.Pnl_gm04304.ResumeLayout(False)
        Me.Pnl_gm04304.PerformLayout()
        CType(Me.GridofDosoNk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_gm0401, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Pnl_gm04111.ResumeLayout(False)
        Me.Pnl_gm04100.ResumeLayout(False)
        Me.Pnl_gm04110.ResumeLayout(False)
        Me.Pnl_gm04101.ResumeLayout(False)
        Me.Pnl_gm04101.PerformLayout()
        Me.Pnl_gm04109.ResumeLayout(False)
        Me.Pnl_gm04102.ResumeLayout(False)
        Me.Pnl_gm04102.PerformLayout()
        Me.Pnl_gm04108.ResumeLayout(False)
        Me.Pnl_gm04105.ResumeLayout(False)
        Me.Pnl_gm04103.ResumeLayout(False)
        Me.Pnl_gm04103.PerformLayout()
        Me.Pnl_gm04107.ResumeLayout(False)
        Me.Pnl_gm04104.ResumeLayout(False)
        Me.Pnl_gm04104.PerformLayout()
        Me.Pnl_gm04106.ResumeLayout(False)
        CType(Me.GridofDoso01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_P043.ResumeLayout(False)
        Me.Tab_P043.PerformLayout()
        Me.Gpb_gm0412.ResumeLayout(False)
        Me.Gpb_gm0412.PerformLayout()
        CType(Me.Pic_gm0402, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel31.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Pnl_gm04211.ResumeLayout(False)
        Me.Pnl_gm04200.ResumeLayout(False)
        Me.Pnl_gm04210.ResumeLayout(False)
        Me.Pnl_gm04201.ResumeLayout(False)
        Me.Pnl_gm04201.PerformLayout()
        Me.Pnl_gm04209.ResumeLayout(False)
        Me.Pnl_gm04202.ResumeLayout(False)
        Me.Pnl_gm04202.PerformLayout()
        Me.Pnl_gm04208.ResumeLayout(False)
        Me.Pnl_gm04205.ResumeLayout(False)
        Me.Pnl_gm04203.ResumeLayout(False)
        Me.Pnl_gm04203.PerformLayout()
        Me.Pnl_gm04207.ResumeLayout(False)
        Me.Pnl_gm04204.ResumeLayout(False)
        Me.Pnl_gm04204.PerformLayout()
        Me.Pnl_gm04206.ResumeLayout(False)
        CType(Me.GridofDoso02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
