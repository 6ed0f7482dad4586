Partial Class frmRslt
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRslt))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Pnl_gm_00 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Lbl_gm_01 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Lbl_gm_02 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Lbl_gm_04 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Lbl_gm_03 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Lbl_ork_03 = New System.Windows.Forms.Label()
        Me.Lbl_ork_02 = New System.Windows.Forms.Label()
        Me.Lbl_ork_01 = New System.Windows.Forms.Label()
        Me.Lbl_ork_00 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Lbl_ork_13 = New System.Windows.Forms.Label()
        Me.Lbl_ork_12 = New System.Windows.Forms.Label()
        Me.Lbl_ork_11 = New System.Windows.Forms.Label()
        Me.Lbl_ork_10 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Pnl_gm_01 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Lbl_tzi_02 = New System.Windows.Forms.Label()
        Me.Lbl_tzi_01 = New System.Windows.Forms.Label()
        Me.Lbl_tzi_00 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Pnl_gm_02 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Lbl_hos_02 = New System.Windows.Forms.Label()
        Me.Lbl_hos_01 = New System.Windows.Forms.Label()
        Me.Lbl_hos_00 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Lbl_gm_00 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Lbl_ork_33 = New System.Windows.Forms.Label()
        Me.Lbl_ork_32 = New System.Windows.Forms.Label()
        Me.Lbl_ork_31 = New System.Windows.Forms.Label()
        Me.Lbl_ork_30 = New System.Windows.Forms.Label()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Lbl_ydx_03 = New System.Windows.Forms.Label()
        Me.Lbl_ydx_02 = New System.Windows.Forms.Label()
        Me.Lbl_ydx_01 = New System.Windows.Forms.Label()
        Me.Lbl_ydx_00 = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Lbl_gm_05 = New System.Windows.Forms.Label()
        Me.Lbl_gm00 = New System.Windows.Forms.Label()
        Me.Btn_gm00 = New System.Windows.Forms.Button()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Lbl_ktd_13 = New System.Windows.Forms.Label()
        Me.Lbl_ktd_12 = New System.Windows.Forms.Label()
        Me.Lbl_ktd_11 = New System.Windows.Forms.Label()
        Me.Lbl_ktd_10 = New System.Windows.Forms.Label()
        Me.Btn_gm01 = New System.Windows.Forms.Button()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Btn_gm02 = New System.Windows.Forms.Button()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Lbl_ktd_03 = New System.Windows.Forms.Label()
        Me.Lbl_ktd_02 = New System.Windows.Forms.Label()
        Me.Lbl_ktd_01 = New System.Windows.Forms.Label()
        Me.Lbl_ktd_00 = New System.Windows.Forms.Label()
        Me.Btn_gm03 = New System.Windows.Forms.Button()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Lbl_ork_23 = New System.Windows.Forms.Label()
        Me.Lbl_ork_22 = New System.Windows.Forms.Label()
        Me.Lbl_ork_21 = New System.Windows.Forms.Label()
        Me.Lbl_ork_20 = New System.Windows.Forms.Label()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Btn_gm_OK = New System.Windows.Forms.Button()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Lbl_nks_13 = New System.Windows.Forms.Label()
        Me.Lbl_nks_12 = New System.Windows.Forms.Label()
        Me.Lbl_nks_11 = New System.Windows.Forms.Label()
        Me.Lbl_nks_10 = New System.Windows.Forms.Label()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Lbl_nks_03 = New System.Windows.Forms.Label()
        Me.Lbl_nks_02 = New System.Windows.Forms.Label()
        Me.Lbl_nks_01 = New System.Windows.Forms.Label()
        Me.Lbl_nks_00 = New System.Windows.Forms.Label()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Lbl_lvl_20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Lbl_lvl_10 = New System.Windows.Forms.Label()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Lbl_lvl_00 = New System.Windows.Forms.Label()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Lbl_nm_20 = New System.Windows.Forms.Label()
        Me.Lbl_gm_10 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Lbl_nm_10 = New System.Windows.Forms.Label()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Lbl_nm_00 = New System.Windows.Forms.Label()
        Me.GridofRslt1 = New VELRAVIA.AEC_GRID()
        Me.GridofRslt0 = New VELRAVIA.AEC_GRID()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Lbl_gm_11 = New System.Windows.Forms.Label()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Lbl_gm01 = New System.Windows.Forms.Label()
        Me.Btn_gm10 = New System.Windows.Forms.Button()
        Me.Btn_gm11 = New System.Windows.Forms.Button()
        Me.Btn_gm12 = New System.Windows.Forms.Button()
        Me.Btn_gm13 = New System.Windows.Forms.Button()
        Me.GridofRslt2 = New VELRAVIA.AEC_GRID()
        Me.Panel1.SuspendLayout()
        Me.Pnl_gm_00.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Pnl_gm_01.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Pnl_gm_02.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel36.SuspendLayout()
        CType(Me.GridofRslt1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofRslt0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel38.SuspendLayout()
        Me.Panel37.SuspendLayout()
        CType(Me.GridofRslt2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Pnl_gm_00)
        Me.Panel1.Controls.Add(Me.Lbl_gm_01)
        Me.Panel1.Location = New System.Drawing.Point(4, 35)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(116, 125)
        Me.Panel1.TabIndex = 0
        '
        'Pnl_gm_00
        '
        Me.Pnl_gm_00.Controls.Add(Me.Label2)
        Me.Pnl_gm_00.Controls.Add(Me.Label1)
        Me.Pnl_gm_00.Location = New System.Drawing.Point(17, 58)
        Me.Pnl_gm_00.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm_00.Name = "Pnl_gm_00"
        Me.Pnl_gm_00.Size = New System.Drawing.Size(77, 29)
        Me.Pnl_gm_00.TabIndex = 23
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(53, 6)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(8, 10)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 8)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 15)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "(N/mm  )"
        '
        'Lbl_gm_01
        '
        Me.Lbl_gm_01.Location = New System.Drawing.Point(9, 39)
        Me.Lbl_gm_01.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm_01.Name = "Lbl_gm_01"
        Me.Lbl_gm_01.Size = New System.Drawing.Size(95, 15)
        Me.Lbl_gm_01.TabIndex = 0
        Me.Lbl_gm_01.Text = "矢板応力"
        Me.Lbl_gm_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Lbl_gm_02)
        Me.Panel2.Location = New System.Drawing.Point(119, 97)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(145, 32)
        Me.Panel2.TabIndex = 1
        '
        'Lbl_gm_02
        '
        Me.Lbl_gm_02.Location = New System.Drawing.Point(4, 9)
        Me.Lbl_gm_02.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm_02.Name = "Lbl_gm_02"
        Me.Lbl_gm_02.Size = New System.Drawing.Size(95, 15)
        Me.Lbl_gm_02.TabIndex = 0
        Me.Lbl_gm_02.Text = "ロウの方法"
        Me.Lbl_gm_02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Lbl_gm_04)
        Me.Panel3.Location = New System.Drawing.Point(4, 66)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(116, 32)
        Me.Panel3.TabIndex = 2
        '
        'Lbl_gm_04
        '
        Me.Lbl_gm_04.Location = New System.Drawing.Point(1, 8)
        Me.Lbl_gm_04.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm_04.Name = "Lbl_gm_04"
        Me.Lbl_gm_04.Size = New System.Drawing.Size(111, 15)
        Me.Lbl_gm_04.TabIndex = 0
        Me.Lbl_gm_04.Text = "腹起こし"
        Me.Lbl_gm_04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Lbl_gm_03)
        Me.Panel4.Location = New System.Drawing.Point(4, 35)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(116, 32)
        Me.Panel4.TabIndex = 3
        '
        'Lbl_gm_03
        '
        Me.Lbl_gm_03.Location = New System.Drawing.Point(1, 8)
        Me.Lbl_gm_03.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm_03.Name = "Lbl_gm_03"
        Me.Lbl_gm_03.Size = New System.Drawing.Size(111, 15)
        Me.Lbl_gm_03.TabIndex = 0
        Me.Lbl_gm_03.Text = "タイケーブル"
        Me.Lbl_gm_03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Location = New System.Drawing.Point(119, 35)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(145, 32)
        Me.Panel5.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(4, 8)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(134, 15)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "フリーアースサポート法"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Location = New System.Drawing.Point(119, 66)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(145, 32)
        Me.Panel6.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(4, 8)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 15)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "たわみ曲線法"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Lbl_ork_03)
        Me.Panel7.Controls.Add(Me.Lbl_ork_02)
        Me.Panel7.Controls.Add(Me.Lbl_ork_01)
        Me.Panel7.Controls.Add(Me.Lbl_ork_00)
        Me.Panel7.Location = New System.Drawing.Point(263, 35)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(187, 32)
        Me.Panel7.TabIndex = 6
        '
        'Lbl_ork_03
        '
        Me.Lbl_ork_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_ork_03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ork_03.Location = New System.Drawing.Point(8, 14)
        Me.Lbl_ork_03.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ork_03.Name = "Lbl_ork_03"
        Me.Lbl_ork_03.Size = New System.Drawing.Size(166, 12)
        Me.Lbl_ork_03.TabIndex = 23
        '
        'Lbl_ork_02
        '
        Me.Lbl_ork_02.AutoSize = True
        Me.Lbl_ork_02.Location = New System.Drawing.Point(79, 8)
        Me.Lbl_ork_02.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ork_02.Name = "Lbl_ork_02"
        Me.Lbl_ork_02.Size = New System.Drawing.Size(22, 15)
        Me.Lbl_ork_02.TabIndex = 12
        Me.Lbl_ork_02.Text = "≦"
        '
        'Lbl_ork_01
        '
        Me.Lbl_ork_01.AutoSize = True
        Me.Lbl_ork_01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ork_01.Location = New System.Drawing.Point(109, 8)
        Me.Lbl_ork_01.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ork_01.Name = "Lbl_ork_01"
        Me.Lbl_ork_01.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_ork_01.TabIndex = 1
        Me.Lbl_ork_01.Text = "****.***"
        '
        'Lbl_ork_00
        '
        Me.Lbl_ork_00.AutoSize = True
        Me.Lbl_ork_00.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ork_00.Location = New System.Drawing.Point(7, 8)
        Me.Lbl_ork_00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ork_00.Name = "Lbl_ork_00"
        Me.Lbl_ork_00.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_ork_00.TabIndex = 0
        Me.Lbl_ork_00.Text = "****.***"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Lbl_ork_13)
        Me.Panel8.Controls.Add(Me.Lbl_ork_12)
        Me.Panel8.Controls.Add(Me.Lbl_ork_11)
        Me.Panel8.Controls.Add(Me.Lbl_ork_10)
        Me.Panel8.Location = New System.Drawing.Point(263, 66)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(187, 32)
        Me.Panel8.TabIndex = 7
        '
        'Lbl_ork_13
        '
        Me.Lbl_ork_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_ork_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ork_13.Location = New System.Drawing.Point(8, 14)
        Me.Lbl_ork_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ork_13.Name = "Lbl_ork_13"
        Me.Lbl_ork_13.Size = New System.Drawing.Size(166, 12)
        Me.Lbl_ork_13.TabIndex = 24
        '
        'Lbl_ork_12
        '
        Me.Lbl_ork_12.AutoSize = True
        Me.Lbl_ork_12.Location = New System.Drawing.Point(79, 8)
        Me.Lbl_ork_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ork_12.Name = "Lbl_ork_12"
        Me.Lbl_ork_12.Size = New System.Drawing.Size(22, 15)
        Me.Lbl_ork_12.TabIndex = 13
        Me.Lbl_ork_12.Text = "≦"
        '
        'Lbl_ork_11
        '
        Me.Lbl_ork_11.AutoSize = True
        Me.Lbl_ork_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ork_11.Location = New System.Drawing.Point(109, 8)
        Me.Lbl_ork_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ork_11.Name = "Lbl_ork_11"
        Me.Lbl_ork_11.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_ork_11.TabIndex = 1
        Me.Lbl_ork_11.Text = "****.***"
        '
        'Lbl_ork_10
        '
        Me.Lbl_ork_10.AutoSize = True
        Me.Lbl_ork_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ork_10.Location = New System.Drawing.Point(7, 8)
        Me.Lbl_ork_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ork_10.Name = "Lbl_ork_10"
        Me.Lbl_ork_10.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_ork_10.TabIndex = 0
        Me.Lbl_ork_10.Text = "****.***"
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Pnl_gm_01)
        Me.Panel10.Controls.Add(Me.Lbl_tzi_02)
        Me.Panel10.Controls.Add(Me.Lbl_tzi_01)
        Me.Panel10.Controls.Add(Me.Lbl_tzi_00)
        Me.Panel10.Location = New System.Drawing.Point(119, 35)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(331, 32)
        Me.Panel10.TabIndex = 9
        '
        'Pnl_gm_01
        '
        Me.Pnl_gm_01.Controls.Add(Me.Label8)
        Me.Pnl_gm_01.Controls.Add(Me.Label9)
        Me.Pnl_gm_01.Location = New System.Drawing.Point(250, 1)
        Me.Pnl_gm_01.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm_01.Name = "Pnl_gm_01"
        Me.Pnl_gm_01.Size = New System.Drawing.Size(77, 29)
        Me.Pnl_gm_01.TabIndex = 24
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(53, 6)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(8, 10)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "2"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(5, 8)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 15)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "(N/mm  )"
        '
        'Lbl_tzi_02
        '
        Me.Lbl_tzi_02.AutoSize = True
        Me.Lbl_tzi_02.Location = New System.Drawing.Point(115, 10)
        Me.Lbl_tzi_02.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_tzi_02.Name = "Lbl_tzi_02"
        Me.Lbl_tzi_02.Size = New System.Drawing.Size(22, 15)
        Me.Lbl_tzi_02.TabIndex = 13
        Me.Lbl_tzi_02.Text = "≦"
        '
        'Lbl_tzi_01
        '
        Me.Lbl_tzi_01.AutoSize = True
        Me.Lbl_tzi_01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_tzi_01.Location = New System.Drawing.Point(168, 8)
        Me.Lbl_tzi_01.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_tzi_01.Name = "Lbl_tzi_01"
        Me.Lbl_tzi_01.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_tzi_01.TabIndex = 1
        Me.Lbl_tzi_01.Text = "****.***"
        '
        'Lbl_tzi_00
        '
        Me.Lbl_tzi_00.AutoSize = True
        Me.Lbl_tzi_00.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_tzi_00.Location = New System.Drawing.Point(20, 8)
        Me.Lbl_tzi_00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_tzi_00.Name = "Lbl_tzi_00"
        Me.Lbl_tzi_00.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_tzi_00.TabIndex = 0
        Me.Lbl_tzi_00.Text = "****.***"
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Pnl_gm_02)
        Me.Panel11.Controls.Add(Me.Lbl_hos_02)
        Me.Panel11.Controls.Add(Me.Lbl_hos_01)
        Me.Panel11.Controls.Add(Me.Lbl_hos_00)
        Me.Panel11.Location = New System.Drawing.Point(119, 66)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(331, 32)
        Me.Panel11.TabIndex = 10
        '
        'Pnl_gm_02
        '
        Me.Pnl_gm_02.Controls.Add(Me.Label10)
        Me.Pnl_gm_02.Controls.Add(Me.Label11)
        Me.Pnl_gm_02.Location = New System.Drawing.Point(250, 1)
        Me.Pnl_gm_02.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm_02.Name = "Pnl_gm_02"
        Me.Pnl_gm_02.Size = New System.Drawing.Size(77, 29)
        Me.Pnl_gm_02.TabIndex = 25
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(53, 6)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(8, 10)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "2"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(5, 8)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 15)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "(N/mm  )"
        '
        'Lbl_hos_02
        '
        Me.Lbl_hos_02.AutoSize = True
        Me.Lbl_hos_02.Location = New System.Drawing.Point(115, 10)
        Me.Lbl_hos_02.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_hos_02.Name = "Lbl_hos_02"
        Me.Lbl_hos_02.Size = New System.Drawing.Size(22, 15)
        Me.Lbl_hos_02.TabIndex = 13
        Me.Lbl_hos_02.Text = "≦"
        '
        'Lbl_hos_01
        '
        Me.Lbl_hos_01.AutoSize = True
        Me.Lbl_hos_01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_hos_01.Location = New System.Drawing.Point(168, 8)
        Me.Lbl_hos_01.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_hos_01.Name = "Lbl_hos_01"
        Me.Lbl_hos_01.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_hos_01.TabIndex = 1
        Me.Lbl_hos_01.Text = "****.***"
        '
        'Lbl_hos_00
        '
        Me.Lbl_hos_00.AutoSize = True
        Me.Lbl_hos_00.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_hos_00.Location = New System.Drawing.Point(20, 8)
        Me.Lbl_hos_00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_hos_00.Name = "Lbl_hos_00"
        Me.Lbl_hos_00.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_hos_00.TabIndex = 0
        Me.Lbl_hos_00.Text = "****.***"
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Lbl_gm_00)
        Me.Panel12.Location = New System.Drawing.Point(4, 4)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(446, 32)
        Me.Panel12.TabIndex = 11
        '
        'Lbl_gm_00
        '
        Me.Lbl_gm_00.AutoSize = True
        Me.Lbl_gm_00.Location = New System.Drawing.Point(19, 8)
        Me.Lbl_gm_00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm_00.Name = "Lbl_gm_00"
        Me.Lbl_gm_00.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm_00.TabIndex = 0
        Me.Lbl_gm_00.Text = "検討条件"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Panel20)
        Me.Panel13.Controls.Add(Me.Panel33)
        Me.Panel13.Controls.Add(Me.Panel9)
        Me.Panel13.Controls.Add(Me.Panel19)
        Me.Panel13.Controls.Add(Me.Lbl_gm00)
        Me.Panel13.Controls.Add(Me.Btn_gm00)
        Me.Panel13.Controls.Add(Me.Panel16)
        Me.Panel13.Controls.Add(Me.Btn_gm01)
        Me.Panel13.Controls.Add(Me.Panel17)
        Me.Panel13.Controls.Add(Me.Btn_gm02)
        Me.Panel13.Controls.Add(Me.Panel18)
        Me.Panel13.Controls.Add(Me.Btn_gm03)
        Me.Panel13.Controls.Add(Me.Panel22)
        Me.Panel13.Controls.Add(Me.Panel14)
        Me.Panel13.Controls.Add(Me.Panel21)
        Me.Panel13.Controls.Add(Me.Panel1)
        Me.Panel13.Controls.Add(Me.Panel12)
        Me.Panel13.Controls.Add(Me.Panel2)
        Me.Panel13.Controls.Add(Me.Panel8)
        Me.Panel13.Controls.Add(Me.Panel5)
        Me.Panel13.Controls.Add(Me.Panel7)
        Me.Panel13.Controls.Add(Me.Panel6)
        Me.Panel13.Location = New System.Drawing.Point(5, 215)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(455, 290)
        Me.Panel13.TabIndex = 12
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Lbl_ork_33)
        Me.Panel20.Controls.Add(Me.Lbl_ork_32)
        Me.Panel20.Controls.Add(Me.Lbl_ork_31)
        Me.Panel20.Controls.Add(Me.Lbl_ork_30)
        Me.Panel20.Location = New System.Drawing.Point(263, 128)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(187, 32)
        Me.Panel20.TabIndex = 30
        '
        'Lbl_ork_33
        '
        Me.Lbl_ork_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_ork_33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ork_33.Location = New System.Drawing.Point(8, 14)
        Me.Lbl_ork_33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ork_33.Name = "Lbl_ork_33"
        Me.Lbl_ork_33.Size = New System.Drawing.Size(166, 12)
        Me.Lbl_ork_33.TabIndex = 24
        '
        'Lbl_ork_32
        '
        Me.Lbl_ork_32.AutoSize = True
        Me.Lbl_ork_32.Location = New System.Drawing.Point(79, 8)
        Me.Lbl_ork_32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ork_32.Name = "Lbl_ork_32"
        Me.Lbl_ork_32.Size = New System.Drawing.Size(22, 15)
        Me.Lbl_ork_32.TabIndex = 13
        Me.Lbl_ork_32.Text = "≦"
        '
        'Lbl_ork_31
        '
        Me.Lbl_ork_31.AutoSize = True
        Me.Lbl_ork_31.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ork_31.Location = New System.Drawing.Point(109, 8)
        Me.Lbl_ork_31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ork_31.Name = "Lbl_ork_31"
        Me.Lbl_ork_31.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_ork_31.TabIndex = 1
        Me.Lbl_ork_31.Text = "****.***"
        '
        'Lbl_ork_30
        '
        Me.Lbl_ork_30.AutoSize = True
        Me.Lbl_ork_30.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ork_30.Location = New System.Drawing.Point(7, 8)
        Me.Lbl_ork_30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ork_30.Name = "Lbl_ork_30"
        Me.Lbl_ork_30.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_ork_30.TabIndex = 0
        Me.Lbl_ork_30.Text = "****.***"
        '
        'Panel33
        '
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Controls.Add(Me.Label25)
        Me.Panel33.Location = New System.Drawing.Point(119, 128)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(145, 32)
        Me.Panel33.TabIndex = 29
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(4, 9)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(95, 15)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "大堀らの方法"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label13)
        Me.Panel9.Controls.Add(Me.Lbl_ydx_03)
        Me.Panel9.Controls.Add(Me.Lbl_ydx_02)
        Me.Panel9.Controls.Add(Me.Lbl_ydx_01)
        Me.Panel9.Controls.Add(Me.Lbl_ydx_00)
        Me.Panel9.Location = New System.Drawing.Point(119, 159)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(331, 32)
        Me.Panel9.TabIndex = 28
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(281, 9)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(28, 15)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "(m)"
        '
        'Lbl_ydx_03
        '
        Me.Lbl_ydx_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_ydx_03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ydx_03.Location = New System.Drawing.Point(44, 14)
        Me.Lbl_ydx_03.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ydx_03.Name = "Lbl_ydx_03"
        Me.Lbl_ydx_03.Size = New System.Drawing.Size(217, 12)
        Me.Lbl_ydx_03.TabIndex = 26
        '
        'Lbl_ydx_02
        '
        Me.Lbl_ydx_02.AutoSize = True
        Me.Lbl_ydx_02.Location = New System.Drawing.Point(136, 10)
        Me.Lbl_ydx_02.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ydx_02.Name = "Lbl_ydx_02"
        Me.Lbl_ydx_02.Size = New System.Drawing.Size(22, 15)
        Me.Lbl_ydx_02.TabIndex = 13
        Me.Lbl_ydx_02.Text = "≦"
        '
        'Lbl_ydx_01
        '
        Me.Lbl_ydx_01.AutoSize = True
        Me.Lbl_ydx_01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ydx_01.Location = New System.Drawing.Point(195, 8)
        Me.Lbl_ydx_01.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ydx_01.Name = "Lbl_ydx_01"
        Me.Lbl_ydx_01.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_ydx_01.TabIndex = 1
        Me.Lbl_ydx_01.Text = "****.***"
        '
        'Lbl_ydx_00
        '
        Me.Lbl_ydx_00.AutoSize = True
        Me.Lbl_ydx_00.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ydx_00.Location = New System.Drawing.Point(41, 8)
        Me.Lbl_ydx_00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ydx_00.Name = "Lbl_ydx_00"
        Me.Lbl_ydx_00.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_ydx_00.TabIndex = 0
        Me.Lbl_ydx_00.Text = "****.***"
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Lbl_gm_05)
        Me.Panel19.Location = New System.Drawing.Point(4, 159)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(116, 32)
        Me.Panel19.TabIndex = 27
        '
        'Lbl_gm_05
        '
        Me.Lbl_gm_05.Location = New System.Drawing.Point(1, 8)
        Me.Lbl_gm_05.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm_05.Name = "Lbl_gm_05"
        Me.Lbl_gm_05.Size = New System.Drawing.Size(111, 15)
        Me.Lbl_gm_05.TabIndex = 0
        Me.Lbl_gm_05.Text = "矢板変位"
        Me.Lbl_gm_05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm00
        '
        Me.Lbl_gm00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm00.Location = New System.Drawing.Point(4, 258)
        Me.Lbl_gm00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm00.Name = "Lbl_gm00"
        Me.Lbl_gm00.Size = New System.Drawing.Size(116, 28)
        Me.Lbl_gm00.TabIndex = 18
        Me.Lbl_gm00.Text = "Label9"
        Me.Lbl_gm00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_gm00
        '
        Me.Btn_gm00.Location = New System.Drawing.Point(122, 258)
        Me.Btn_gm00.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm00.Name = "Btn_gm00"
        Me.Btn_gm00.Size = New System.Drawing.Size(81, 29)
        Me.Btn_gm00.TabIndex = 14
        Me.Btn_gm00.Text = "<<"
        Me.Btn_gm00.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Lbl_ktd_13)
        Me.Panel16.Controls.Add(Me.Lbl_ktd_12)
        Me.Panel16.Controls.Add(Me.Lbl_ktd_11)
        Me.Panel16.Controls.Add(Me.Lbl_ktd_10)
        Me.Panel16.Location = New System.Drawing.Point(263, 221)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(187, 32)
        Me.Panel16.TabIndex = 26
        '
        'Lbl_ktd_13
        '
        Me.Lbl_ktd_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_ktd_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ktd_13.Location = New System.Drawing.Point(8, 14)
        Me.Lbl_ktd_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ktd_13.Name = "Lbl_ktd_13"
        Me.Lbl_ktd_13.Size = New System.Drawing.Size(166, 12)
        Me.Lbl_ktd_13.TabIndex = 25
        '
        'Lbl_ktd_12
        '
        Me.Lbl_ktd_12.AutoSize = True
        Me.Lbl_ktd_12.Location = New System.Drawing.Point(79, 8)
        Me.Lbl_ktd_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ktd_12.Name = "Lbl_ktd_12"
        Me.Lbl_ktd_12.Size = New System.Drawing.Size(22, 15)
        Me.Lbl_ktd_12.TabIndex = 13
        Me.Lbl_ktd_12.Text = "≦"
        '
        'Lbl_ktd_11
        '
        Me.Lbl_ktd_11.AutoSize = True
        Me.Lbl_ktd_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ktd_11.Location = New System.Drawing.Point(109, 8)
        Me.Lbl_ktd_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ktd_11.Name = "Lbl_ktd_11"
        Me.Lbl_ktd_11.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_ktd_11.TabIndex = 1
        Me.Lbl_ktd_11.Text = "****.***"
        '
        'Lbl_ktd_10
        '
        Me.Lbl_ktd_10.AutoSize = True
        Me.Lbl_ktd_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ktd_10.Location = New System.Drawing.Point(7, 8)
        Me.Lbl_ktd_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ktd_10.Name = "Lbl_ktd_10"
        Me.Lbl_ktd_10.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_ktd_10.TabIndex = 0
        Me.Lbl_ktd_10.Text = "****.***"
        '
        'Btn_gm01
        '
        Me.Btn_gm01.Location = New System.Drawing.Point(204, 258)
        Me.Btn_gm01.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm01.Name = "Btn_gm01"
        Me.Btn_gm01.Size = New System.Drawing.Size(81, 29)
        Me.Btn_gm01.TabIndex = 15
        Me.Btn_gm01.Text = "<"
        Me.Btn_gm01.UseVisualStyleBackColor = True
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label4)
        Me.Panel17.Location = New System.Drawing.Point(119, 190)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(145, 32)
        Me.Panel17.TabIndex = 23
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(4, 8)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "設計海底面"
        '
        'Btn_gm02
        '
        Me.Btn_gm02.Location = New System.Drawing.Point(286, 258)
        Me.Btn_gm02.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm02.Name = "Btn_gm02"
        Me.Btn_gm02.Size = New System.Drawing.Size(81, 29)
        Me.Btn_gm02.TabIndex = 16
        Me.Btn_gm02.Text = ">"
        Me.Btn_gm02.UseVisualStyleBackColor = True
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Lbl_ktd_03)
        Me.Panel18.Controls.Add(Me.Lbl_ktd_02)
        Me.Panel18.Controls.Add(Me.Lbl_ktd_01)
        Me.Panel18.Controls.Add(Me.Lbl_ktd_00)
        Me.Panel18.Location = New System.Drawing.Point(263, 190)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(187, 32)
        Me.Panel18.TabIndex = 25
        '
        'Lbl_ktd_03
        '
        Me.Lbl_ktd_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_ktd_03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ktd_03.Location = New System.Drawing.Point(8, 14)
        Me.Lbl_ktd_03.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ktd_03.Name = "Lbl_ktd_03"
        Me.Lbl_ktd_03.Size = New System.Drawing.Size(166, 12)
        Me.Lbl_ktd_03.TabIndex = 25
        '
        'Lbl_ktd_02
        '
        Me.Lbl_ktd_02.AutoSize = True
        Me.Lbl_ktd_02.Location = New System.Drawing.Point(79, 8)
        Me.Lbl_ktd_02.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ktd_02.Name = "Lbl_ktd_02"
        Me.Lbl_ktd_02.Size = New System.Drawing.Size(22, 15)
        Me.Lbl_ktd_02.TabIndex = 12
        Me.Lbl_ktd_02.Text = "≦"
        '
        'Lbl_ktd_01
        '
        Me.Lbl_ktd_01.AutoSize = True
        Me.Lbl_ktd_01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ktd_01.Location = New System.Drawing.Point(109, 8)
        Me.Lbl_ktd_01.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ktd_01.Name = "Lbl_ktd_01"
        Me.Lbl_ktd_01.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_ktd_01.TabIndex = 1
        Me.Lbl_ktd_01.Text = "****.***"
        '
        'Lbl_ktd_00
        '
        Me.Lbl_ktd_00.AutoSize = True
        Me.Lbl_ktd_00.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ktd_00.Location = New System.Drawing.Point(7, 8)
        Me.Lbl_ktd_00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ktd_00.Name = "Lbl_ktd_00"
        Me.Lbl_ktd_00.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_ktd_00.TabIndex = 0
        Me.Lbl_ktd_00.Text = "****.***"
        '
        'Btn_gm03
        '
        Me.Btn_gm03.Location = New System.Drawing.Point(368, 258)
        Me.Btn_gm03.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm03.Name = "Btn_gm03"
        Me.Btn_gm03.Size = New System.Drawing.Size(81, 29)
        Me.Btn_gm03.TabIndex = 17
        Me.Btn_gm03.Text = ">>"
        Me.Btn_gm03.UseVisualStyleBackColor = True
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.Label12)
        Me.Panel22.Location = New System.Drawing.Point(119, 221)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(145, 32)
        Me.Panel22.TabIndex = 24
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(4, 8)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 15)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "矢板下端面"
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Lbl_ork_23)
        Me.Panel14.Controls.Add(Me.Lbl_ork_22)
        Me.Panel14.Controls.Add(Me.Lbl_ork_21)
        Me.Panel14.Controls.Add(Me.Lbl_ork_20)
        Me.Panel14.Location = New System.Drawing.Point(263, 97)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(187, 32)
        Me.Panel14.TabIndex = 22
        '
        'Lbl_ork_23
        '
        Me.Lbl_ork_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_ork_23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ork_23.Location = New System.Drawing.Point(8, 14)
        Me.Lbl_ork_23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ork_23.Name = "Lbl_ork_23"
        Me.Lbl_ork_23.Size = New System.Drawing.Size(166, 12)
        Me.Lbl_ork_23.TabIndex = 24
        '
        'Lbl_ork_22
        '
        Me.Lbl_ork_22.AutoSize = True
        Me.Lbl_ork_22.Location = New System.Drawing.Point(79, 8)
        Me.Lbl_ork_22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ork_22.Name = "Lbl_ork_22"
        Me.Lbl_ork_22.Size = New System.Drawing.Size(22, 15)
        Me.Lbl_ork_22.TabIndex = 13
        Me.Lbl_ork_22.Text = "≦"
        '
        'Lbl_ork_21
        '
        Me.Lbl_ork_21.AutoSize = True
        Me.Lbl_ork_21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ork_21.Location = New System.Drawing.Point(109, 8)
        Me.Lbl_ork_21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ork_21.Name = "Lbl_ork_21"
        Me.Lbl_ork_21.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_ork_21.TabIndex = 1
        Me.Lbl_ork_21.Text = "****.***"
        '
        'Lbl_ork_20
        '
        Me.Lbl_ork_20.AutoSize = True
        Me.Lbl_ork_20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ork_20.Location = New System.Drawing.Point(7, 8)
        Me.Lbl_ork_20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ork_20.Name = "Lbl_ork_20"
        Me.Lbl_ork_20.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_ork_20.TabIndex = 0
        Me.Lbl_ork_20.Text = "****.***"
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label17)
        Me.Panel21.Location = New System.Drawing.Point(4, 190)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(116, 63)
        Me.Panel21.TabIndex = 20
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(1, 8)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(111, 15)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "壁体滑動"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_gm_OK
        '
        Me.Btn_gm_OK.Location = New System.Drawing.Point(762, 473)
        Me.Btn_gm_OK.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm_OK.Name = "Btn_gm_OK"
        Me.Btn_gm_OK.Size = New System.Drawing.Size(145, 29)
        Me.Btn_gm_OK.TabIndex = 15
        Me.Btn_gm_OK.Text = "OK"
        Me.Btn_gm_OK.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Panel23)
        Me.Panel15.Controls.Add(Me.Panel24)
        Me.Panel15.Controls.Add(Me.Panel25)
        Me.Panel15.Controls.Add(Me.Panel26)
        Me.Panel15.Controls.Add(Me.Panel27)
        Me.Panel15.Location = New System.Drawing.Point(462, 357)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(455, 72)
        Me.Panel15.TabIndex = 21
        '
        'Panel23
        '
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.Lbl_nks_13)
        Me.Panel23.Controls.Add(Me.Lbl_nks_12)
        Me.Panel23.Controls.Add(Me.Lbl_nks_11)
        Me.Panel23.Controls.Add(Me.Lbl_nks_10)
        Me.Panel23.Location = New System.Drawing.Point(208, 35)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(242, 32)
        Me.Panel23.TabIndex = 31
        '
        'Lbl_nks_13
        '
        Me.Lbl_nks_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_nks_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_nks_13.Location = New System.Drawing.Point(2, 14)
        Me.Lbl_nks_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_nks_13.Name = "Lbl_nks_13"
        Me.Lbl_nks_13.Size = New System.Drawing.Size(230, 12)
        Me.Lbl_nks_13.TabIndex = 25
        '
        'Lbl_nks_12
        '
        Me.Lbl_nks_12.AutoSize = True
        Me.Lbl_nks_12.Location = New System.Drawing.Point(103, 8)
        Me.Lbl_nks_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_nks_12.Name = "Lbl_nks_12"
        Me.Lbl_nks_12.Size = New System.Drawing.Size(22, 15)
        Me.Lbl_nks_12.TabIndex = 13
        Me.Lbl_nks_12.Text = "≦"
        '
        'Lbl_nks_11
        '
        Me.Lbl_nks_11.AutoSize = True
        Me.Lbl_nks_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_nks_11.Location = New System.Drawing.Point(134, 8)
        Me.Lbl_nks_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_nks_11.Name = "Lbl_nks_11"
        Me.Lbl_nks_11.Size = New System.Drawing.Size(95, 15)
        Me.Lbl_nks_11.TabIndex = 1
        Me.Lbl_nks_11.Text = "*******.***"
        '
        'Lbl_nks_10
        '
        Me.Lbl_nks_10.AutoSize = True
        Me.Lbl_nks_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_nks_10.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_nks_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_nks_10.Name = "Lbl_nks_10"
        Me.Lbl_nks_10.Size = New System.Drawing.Size(95, 15)
        Me.Lbl_nks_10.TabIndex = 0
        Me.Lbl_nks_10.Text = "*******.***"
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.Label7)
        Me.Panel24.Location = New System.Drawing.Point(119, 4)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(90, 32)
        Me.Panel24.TabIndex = 28
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(4, 8)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 15)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "設計海底面"
        '
        'Panel25
        '
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.Lbl_nks_03)
        Me.Panel25.Controls.Add(Me.Lbl_nks_02)
        Me.Panel25.Controls.Add(Me.Lbl_nks_01)
        Me.Panel25.Controls.Add(Me.Lbl_nks_00)
        Me.Panel25.Location = New System.Drawing.Point(208, 4)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(242, 32)
        Me.Panel25.TabIndex = 30
        '
        'Lbl_nks_03
        '
        Me.Lbl_nks_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_nks_03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_nks_03.Location = New System.Drawing.Point(2, 14)
        Me.Lbl_nks_03.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_nks_03.Name = "Lbl_nks_03"
        Me.Lbl_nks_03.Size = New System.Drawing.Size(230, 12)
        Me.Lbl_nks_03.TabIndex = 25
        '
        'Lbl_nks_02
        '
        Me.Lbl_nks_02.AutoSize = True
        Me.Lbl_nks_02.Location = New System.Drawing.Point(103, 8)
        Me.Lbl_nks_02.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_nks_02.Name = "Lbl_nks_02"
        Me.Lbl_nks_02.Size = New System.Drawing.Size(22, 15)
        Me.Lbl_nks_02.TabIndex = 12
        Me.Lbl_nks_02.Text = "≦"
        '
        'Lbl_nks_01
        '
        Me.Lbl_nks_01.AutoSize = True
        Me.Lbl_nks_01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_nks_01.Location = New System.Drawing.Point(134, 9)
        Me.Lbl_nks_01.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_nks_01.Name = "Lbl_nks_01"
        Me.Lbl_nks_01.Size = New System.Drawing.Size(95, 15)
        Me.Lbl_nks_01.TabIndex = 1
        Me.Lbl_nks_01.Text = "*******.***"
        '
        'Lbl_nks_00
        '
        Me.Lbl_nks_00.AutoSize = True
        Me.Lbl_nks_00.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_nks_00.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_nks_00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_nks_00.Name = "Lbl_nks_00"
        Me.Lbl_nks_00.Size = New System.Drawing.Size(95, 15)
        Me.Lbl_nks_00.TabIndex = 0
        Me.Lbl_nks_00.Text = "*******.***"
        '
        'Panel26
        '
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Controls.Add(Me.Label15)
        Me.Panel26.Location = New System.Drawing.Point(119, 35)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(90, 32)
        Me.Panel26.TabIndex = 29
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(4, 8)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 15)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "根入れ深度"
        '
        'Panel27
        '
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.Label19)
        Me.Panel27.Controls.Add(Me.Label16)
        Me.Panel27.Location = New System.Drawing.Point(4, 4)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(116, 63)
        Me.Panel27.TabIndex = 27
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(24, 41)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 15)
        Me.Label19.TabIndex = 28
        Me.Label19.Text = "(kN・m/m)"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(13, 5)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(89, 34)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "中詰の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "せん断抵抗"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.Label20)
        Me.Panel28.Controls.Add(Me.Panel30)
        Me.Panel28.Controls.Add(Me.Label21)
        Me.Panel28.Controls.Add(Me.Label14)
        Me.Panel28.Controls.Add(Me.Panel29)
        Me.Panel28.Controls.Add(Me.Panel31)
        Me.Panel28.Location = New System.Drawing.Point(5, 106)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(455, 100)
        Me.Panel28.TabIndex = 22
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.ForeColor = System.Drawing.Color.Green
        Me.Label20.Location = New System.Drawing.Point(4, 66)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(116, 32)
        Me.Label20.TabIndex = 36
        Me.Label20.Text = "矢板下端面"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel30
        '
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.Label22)
        Me.Panel30.Controls.Add(Me.Lbl_lvl_20)
        Me.Panel30.Location = New System.Drawing.Point(119, 66)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(331, 32)
        Me.Panel30.TabIndex = 37
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(175, 8)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(28, 15)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "(m)"
        '
        'Lbl_lvl_20
        '
        Me.Lbl_lvl_20.AutoSize = True
        Me.Lbl_lvl_20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_lvl_20.Location = New System.Drawing.Point(7, 8)
        Me.Lbl_lvl_20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_lvl_20.Name = "Lbl_lvl_20"
        Me.Lbl_lvl_20.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_lvl_20.TabIndex = 0
        Me.Lbl_lvl_20.Text = "****.***"
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.ForeColor = System.Drawing.Color.Blue
        Me.Label21.Location = New System.Drawing.Point(4, 35)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(116, 32)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "根入れ深度"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(4, 4)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(116, 32)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "設計海底面"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel29
        '
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.Label3)
        Me.Panel29.Controls.Add(Me.Lbl_lvl_10)
        Me.Panel29.Location = New System.Drawing.Point(119, 35)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(331, 32)
        Me.Panel29.TabIndex = 35
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(175, 8)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 15)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "(m)"
        '
        'Lbl_lvl_10
        '
        Me.Lbl_lvl_10.AutoSize = True
        Me.Lbl_lvl_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_lvl_10.Location = New System.Drawing.Point(7, 8)
        Me.Lbl_lvl_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_lvl_10.Name = "Lbl_lvl_10"
        Me.Lbl_lvl_10.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_lvl_10.TabIndex = 0
        Me.Lbl_lvl_10.Text = "****.***"
        '
        'Panel31
        '
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.Label18)
        Me.Panel31.Controls.Add(Me.Lbl_lvl_00)
        Me.Panel31.Location = New System.Drawing.Point(119, 4)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(331, 32)
        Me.Panel31.TabIndex = 34
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(175, 8)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(28, 15)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "(m)"
        '
        'Lbl_lvl_00
        '
        Me.Lbl_lvl_00.AutoSize = True
        Me.Lbl_lvl_00.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_lvl_00.Location = New System.Drawing.Point(7, 8)
        Me.Lbl_lvl_00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_lvl_00.Name = "Lbl_lvl_00"
        Me.Lbl_lvl_00.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_lvl_00.TabIndex = 0
        Me.Lbl_lvl_00.Text = "****.***"
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.Label24)
        Me.Panel32.Controls.Add(Me.Panel34)
        Me.Panel32.Controls.Add(Me.Lbl_gm_10)
        Me.Panel32.Controls.Add(Me.Label29)
        Me.Panel32.Controls.Add(Me.Panel35)
        Me.Panel32.Controls.Add(Me.Panel36)
        Me.Panel32.Location = New System.Drawing.Point(5, 5)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(455, 100)
        Me.Panel32.TabIndex = 23
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Location = New System.Drawing.Point(4, 66)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(116, 32)
        Me.Label24.TabIndex = 36
        Me.Label24.Text = "腹起し材"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel34
        '
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel34.Controls.Add(Me.Lbl_nm_20)
        Me.Panel34.Location = New System.Drawing.Point(119, 66)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(331, 32)
        Me.Panel34.TabIndex = 37
        '
        'Lbl_nm_20
        '
        Me.Lbl_nm_20.AutoSize = True
        Me.Lbl_nm_20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_nm_20.Location = New System.Drawing.Point(2, 8)
        Me.Lbl_nm_20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_nm_20.Name = "Lbl_nm_20"
        Me.Lbl_nm_20.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_nm_20.TabIndex = 0
        Me.Lbl_nm_20.Text = "****.***"
        '
        'Lbl_gm_10
        '
        Me.Lbl_gm_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm_10.Location = New System.Drawing.Point(4, 35)
        Me.Lbl_gm_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm_10.Name = "Lbl_gm_10"
        Me.Lbl_gm_10.Size = New System.Drawing.Size(116, 32)
        Me.Lbl_gm_10.TabIndex = 0
        Me.Lbl_gm_10.Text = "タイ材"
        Me.Lbl_gm_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(4, 4)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(116, 32)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "前面矢板"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel35
        '
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel35.Controls.Add(Me.Lbl_nm_10)
        Me.Panel35.Location = New System.Drawing.Point(119, 35)
        Me.Panel35.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(331, 32)
        Me.Panel35.TabIndex = 35
        '
        'Lbl_nm_10
        '
        Me.Lbl_nm_10.AutoSize = True
        Me.Lbl_nm_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_nm_10.Location = New System.Drawing.Point(2, 8)
        Me.Lbl_nm_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_nm_10.Name = "Lbl_nm_10"
        Me.Lbl_nm_10.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_nm_10.TabIndex = 0
        Me.Lbl_nm_10.Text = "****.***"
        '
        'Panel36
        '
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel36.Controls.Add(Me.Lbl_nm_00)
        Me.Panel36.Location = New System.Drawing.Point(119, 4)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(331, 32)
        Me.Panel36.TabIndex = 34
        '
        'Lbl_nm_00
        '
        Me.Lbl_nm_00.AutoSize = True
        Me.Lbl_nm_00.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_nm_00.Location = New System.Drawing.Point(2, 8)
        Me.Lbl_nm_00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_nm_00.Name = "Lbl_nm_00"
        Me.Lbl_nm_00.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_nm_00.TabIndex = 0
        Me.Lbl_nm_00.Text = "****.***"
        '
        'GridofRslt1
        '
        Me.GridofRslt1.GARDENIA_Cell_Col_Flg = True
        Me.GridofRslt1.GARDENIA_Cell_EditFlg = True
        Me.GridofRslt1.GARDENIA_Cell_MAX_Value = 0
        Me.GridofRslt1.GARDENIA_Cell_MIN_Value = 0
        Me.GridofRslt1.GARDENIA_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofRslt1.GARDENIA_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofRslt1.GARDENIA_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofRslt1.GARDENIA_CellPst_ReadOnlyFlg = False
        Me.GridofRslt1.GARDENIA_EnterFlg = False
        Me.GridofRslt1.GARDENIA_GridName = ""
        Me.GridofRslt1.GARDENIA_Gyo_CFlg = False
        Me.GridofRslt1.GARDENIA_Gyo_Nmax = 0
        Me.GridofRslt1.GARDENIA_HelpMsgCtl = Nothing
        Me.GridofRslt1.GARDENIA_HelpMsgFlag = False
        Me.GridofRslt1.Gardenia_Img_Click_Flg = True
        Me.GridofRslt1.GARDENIA_Img_Enb_Change = 0
        Me.GridofRslt1.GARDENIA_KeyCmdDelFlg = False
        Me.GridofRslt1.GARDENIA_LeaveEv_Flg = 0
        Me.GridofRslt1.GARDENIA_LineMenuFlag = False
        Me.GridofRslt1.GARDENIA_LineNoFlag = False
        Me.GridofRslt1.GARDENIA_ReadOnly_Flg = False
        Me.GridofRslt1.GARDENIA_RowCount = 0
        Me.GridofRslt1.GARDENIA_SelectCellColor_Flg = False
        Me.GridofRslt1.GARDENIA_Txt_Enb_Change = 0
        Me.GridofRslt1.AllowUserToAddRows = False
        Me.GridofRslt1.AllowUserToDeleteRows = False
        Me.GridofRslt1.AllowUserToResizeColumns = False
        Me.GridofRslt1.AllowUserToResizeRows = False
        Me.GridofRslt1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRslt1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofRslt1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofRslt1.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofRslt1.Location = New System.Drawing.Point(466, 110)
        Me.GridofRslt1.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofRslt1.Name = "GridofRslt1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRslt1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofRslt1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofRslt1.RowTemplate.Height = 18
        Me.GridofRslt1.ShowCellToolTips = False
        Me.GridofRslt1.Size = New System.Drawing.Size(445, 94)
        Me.GridofRslt1.TabIndex = 0
        '
        'GridofRslt0
        '
        Me.GridofRslt0.GARDENIA_Cell_Col_Flg = True
        Me.GridofRslt0.GARDENIA_Cell_EditFlg = True
        Me.GridofRslt0.GARDENIA_Cell_MAX_Value = 0
        Me.GridofRslt0.GARDENIA_Cell_MIN_Value = 0
        Me.GridofRslt0.GARDENIA_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofRslt0.GARDENIA_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofRslt0.GARDENIA_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofRslt0.GARDENIA_CellPst_ReadOnlyFlg = False
        Me.GridofRslt0.GARDENIA_EnterFlg = False
        Me.GridofRslt0.GARDENIA_GridName = ""
        Me.GridofRslt0.GARDENIA_Gyo_CFlg = False
        Me.GridofRslt0.GARDENIA_Gyo_Nmax = 0
        Me.GridofRslt0.GARDENIA_HelpMsgCtl = Nothing
        Me.GridofRslt0.GARDENIA_HelpMsgFlag = False
        Me.GridofRslt0.Gardenia_Img_Click_Flg = True
        Me.GridofRslt0.GARDENIA_Img_Enb_Change = 0
        Me.GridofRslt0.GARDENIA_KeyCmdDelFlg = False
        Me.GridofRslt0.GARDENIA_LeaveEv_Flg = 0
        Me.GridofRslt0.GARDENIA_LineMenuFlag = False
        Me.GridofRslt0.GARDENIA_LineNoFlag = False
        Me.GridofRslt0.GARDENIA_ReadOnly_Flg = False
        Me.GridofRslt0.GARDENIA_RowCount = 0
        Me.GridofRslt0.GARDENIA_SelectCellColor_Flg = False
        Me.GridofRslt0.GARDENIA_Txt_Enb_Change = 0
        Me.GridofRslt0.AllowUserToAddRows = False
        Me.GridofRslt0.AllowUserToDeleteRows = False
        Me.GridofRslt0.AllowUserToResizeColumns = False
        Me.GridofRslt0.AllowUserToResizeRows = False
        Me.GridofRslt0.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRslt0.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridofRslt0.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofRslt0.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridofRslt0.Location = New System.Drawing.Point(466, 9)
        Me.GridofRslt0.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofRslt0.Name = "GridofRslt0"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRslt0.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofRslt0.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofRslt0.RowTemplate.Height = 18
        Me.GridofRslt0.ShowCellToolTips = False
        Me.GridofRslt0.Size = New System.Drawing.Size(445, 94)
        Me.GridofRslt0.TabIndex = 13
        '
        'Panel38
        '
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel38.Controls.Add(Me.Lbl_gm_11)
        Me.Panel38.Location = New System.Drawing.Point(4, 4)
        Me.Panel38.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(446, 32)
        Me.Panel38.TabIndex = 12
        '
        'Lbl_gm_11
        '
        Me.Lbl_gm_11.AutoSize = True
        Me.Lbl_gm_11.Location = New System.Drawing.Point(19, 8)
        Me.Lbl_gm_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm_11.Name = "Lbl_gm_11"
        Me.Lbl_gm_11.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm_11.TabIndex = 0
        Me.Lbl_gm_11.Text = "検討条件"
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.Lbl_gm01)
        Me.Panel37.Controls.Add(Me.Btn_gm10)
        Me.Panel37.Controls.Add(Me.Btn_gm11)
        Me.Panel37.Controls.Add(Me.Btn_gm12)
        Me.Panel37.Controls.Add(Me.Btn_gm13)
        Me.Panel37.Controls.Add(Me.Panel38)
        Me.Panel37.Controls.Add(Me.Panel4)
        Me.Panel37.Controls.Add(Me.Panel3)
        Me.Panel37.Controls.Add(Me.Panel10)
        Me.Panel37.Controls.Add(Me.Panel11)
        Me.Panel37.Location = New System.Drawing.Point(462, 215)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(455, 135)
        Me.Panel37.TabIndex = 24
        '
        'Lbl_gm01
        '
        Me.Lbl_gm01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm01.Location = New System.Drawing.Point(4, 102)
        Me.Lbl_gm01.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm01.Name = "Lbl_gm01"
        Me.Lbl_gm01.Size = New System.Drawing.Size(116, 28)
        Me.Lbl_gm01.TabIndex = 23
        Me.Lbl_gm01.Text = "Label9"
        Me.Lbl_gm01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_gm10
        '
        Me.Btn_gm10.Location = New System.Drawing.Point(122, 102)
        Me.Btn_gm10.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm10.Name = "Btn_gm10"
        Me.Btn_gm10.Size = New System.Drawing.Size(81, 29)
        Me.Btn_gm10.TabIndex = 19
        Me.Btn_gm10.Text = "<<"
        Me.Btn_gm10.UseVisualStyleBackColor = True
        '
        'Btn_gm11
        '
        Me.Btn_gm11.Location = New System.Drawing.Point(204, 102)
        Me.Btn_gm11.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm11.Name = "Btn_gm11"
        Me.Btn_gm11.Size = New System.Drawing.Size(81, 29)
        Me.Btn_gm11.TabIndex = 20
        Me.Btn_gm11.Text = "<"
        Me.Btn_gm11.UseVisualStyleBackColor = True
        '
        'Btn_gm12
        '
        Me.Btn_gm12.Location = New System.Drawing.Point(286, 102)
        Me.Btn_gm12.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm12.Name = "Btn_gm12"
        Me.Btn_gm12.Size = New System.Drawing.Size(81, 29)
        Me.Btn_gm12.TabIndex = 21
        Me.Btn_gm12.Text = ">"
        Me.Btn_gm12.UseVisualStyleBackColor = True
        '
        'Btn_gm13
        '
        Me.Btn_gm13.Location = New System.Drawing.Point(368, 102)
        Me.Btn_gm13.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm13.Name = "Btn_gm13"
        Me.Btn_gm13.Size = New System.Drawing.Size(81, 29)
        Me.Btn_gm13.TabIndex = 22
        Me.Btn_gm13.Text = ">>"
        Me.Btn_gm13.UseVisualStyleBackColor = True
        '
        'GridofRslt2
        '
        Me.GridofRslt2.GARDENIA_Cell_Col_Flg = True
        Me.GridofRslt2.GARDENIA_Cell_EditFlg = True
        Me.GridofRslt2.GARDENIA_Cell_MAX_Value = 0
        Me.GridofRslt2.GARDENIA_Cell_MIN_Value = 0
        Me.GridofRslt2.GARDENIA_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofRslt2.GARDENIA_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofRslt2.GARDENIA_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofRslt2.GARDENIA_CellPst_ReadOnlyFlg = False
        Me.GridofRslt2.GARDENIA_EnterFlg = False
        Me.GridofRslt2.GARDENIA_GridName = ""
        Me.GridofRslt2.GARDENIA_Gyo_CFlg = False
        Me.GridofRslt2.GARDENIA_Gyo_Nmax = 0
        Me.GridofRslt2.GARDENIA_HelpMsgCtl = Nothing
        Me.GridofRslt2.GARDENIA_HelpMsgFlag = False
        Me.GridofRslt2.Gardenia_Img_Click_Flg = True
        Me.GridofRslt2.GARDENIA_Img_Enb_Change = 0
        Me.GridofRslt2.GARDENIA_KeyCmdDelFlg = False
        Me.GridofRslt2.GARDENIA_LeaveEv_Flg = 0
        Me.GridofRslt2.GARDENIA_LineMenuFlag = False
        Me.GridofRslt2.GARDENIA_LineNoFlag = False
        Me.GridofRslt2.GARDENIA_ReadOnly_Flg = False
        Me.GridofRslt2.GARDENIA_RowCount = 0
        Me.GridofRslt2.GARDENIA_SelectCellColor_Flg = False
        Me.GridofRslt2.GARDENIA_Txt_Enb_Change = 0
        Me.GridofRslt2.AllowUserToAddRows = False
        Me.GridofRslt2.AllowUserToDeleteRows = False
        Me.GridofRslt2.AllowUserToResizeColumns = False
        Me.GridofRslt2.AllowUserToResizeRows = False
        Me.GridofRslt2.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRslt2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridofRslt2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofRslt2.DefaultCellStyle = DataGridViewCellStyle8
        Me.GridofRslt2.Location = New System.Drawing.Point(605, 445)
        Me.GridofRslt2.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofRslt2.Name = "GridofRslt2"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRslt2.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridofRslt2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofRslt2.RowTemplate.Height = 18
        Me.GridofRslt2.ShowCellToolTips = False
        Me.GridofRslt2.Size = New System.Drawing.Size(445, 94)
        Me.GridofRslt2.TabIndex = 26
        '
        'frmRslt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(927, 511)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel37)
        Me.Controls.Add(Me.Panel32)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.GridofRslt1)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.GridofRslt0)
        Me.Controls.Add(Me.Btn_gm_OK)
        Me.Controls.Add(Me.GridofRslt2)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmRslt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "計算結果"
        Me.Panel1.ResumeLayout(False)
        Me.Pnl_gm_00.ResumeLayout(False)
        Me.Pnl_gm_00.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Pnl_gm_01.ResumeLayout(False)
        Me.Pnl_gm_01.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Pnl_gm_02.ResumeLayout(False)
        Me.Pnl_gm_02.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        CType(Me.GridofRslt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofRslt0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        CType(Me.GridofRslt2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
