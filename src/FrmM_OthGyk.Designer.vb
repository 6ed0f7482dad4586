<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmM_OthGyk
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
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
        Me.Tab_C011 = New System.Windows.Forms.TabControl()
        Me.Tab_P110 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Txt_gm1111 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Txt_gm1110 = New System.Windows.Forms.TextBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Label307 = New System.Windows.Forms.Label()
        Me.Label308 = New System.Windows.Forms.Label()
        Me.Txt_gm1106 = New System.Windows.Forms.TextBox()
        Me.Txt_gm1103 = New System.Windows.Forms.TextBox()
        Me.Txt_gm1100 = New System.Windows.Forms.TextBox()
        Me.Label309 = New System.Windows.Forms.Label()
        Me.Label310 = New System.Windows.Forms.Label()
        Me.Txt_gm1108 = New System.Windows.Forms.TextBox()
        Me.Txt_gm1107 = New System.Windows.Forms.TextBox()
        Me.Lbl_gm1112 = New System.Windows.Forms.Label()
        Me.Txt_gm1105 = New System.Windows.Forms.TextBox()
        Me.Txt_gm1104 = New System.Windows.Forms.TextBox()
        Me.Lbl_gm1111 = New System.Windows.Forms.Label()
        Me.Txt_gm1102 = New System.Windows.Forms.TextBox()
        Me.Txt_gm1101 = New System.Windows.Forms.TextBox()
        Me.Lbl_gm1110 = New System.Windows.Forms.Label()
        Me.Panel51 = New System.Windows.Forms.Panel()
        Me.Txt_gm1153 = New System.Windows.Forms.TextBox()
        Me.Txt_gm1152 = New System.Windows.Forms.TextBox()
        Me.Txt_gm1151 = New System.Windows.Forms.TextBox()
        Me.Txt_gm1150 = New System.Windows.Forms.TextBox()
        Me.Pnl_gm1100 = New System.Windows.Forms.Panel()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Pnl_gm1112 = New System.Windows.Forms.Panel()
        Me.Lbl_gm1115 = New System.Windows.Forms.Label()
        Me.Pnl_gm1111 = New System.Windows.Forms.Panel()
        Me.Lbl_gm1114 = New System.Windows.Forms.Label()
        Me.Pnl_gm1110 = New System.Windows.Forms.Panel()
        Me.Lbl_gm1113 = New System.Windows.Forms.Label()
        Me.GridofGryk02 = New VELRAVIA.AEC_GRID()
        Me.GridofGryk01 = New VELRAVIA.AEC_GRID()
        Me.Panel162 = New System.Windows.Forms.Panel()
        Me.Panel158 = New System.Windows.Forms.Panel()
        Me.Label572 = New System.Windows.Forms.Label()
        Me.Panel156 = New System.Windows.Forms.Panel()
        Me.Label570 = New System.Windows.Forms.Label()
        Me.Panel157 = New System.Windows.Forms.Panel()
        Me.Label571 = New System.Windows.Forms.Label()
        Me.GridofGryk00 = New VELRAVIA.AEC_GRID()
        Me.Pic_gm1100 = New System.Windows.Forms.PictureBox()
        Me.Bt_Help1100 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Chk_gm0110 = New System.Windows.Forms.CheckBox()
        Me.Tab_C011.SuspendLayout()
        Me.Tab_P110.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.Panel51.SuspendLayout()
        Me.Pnl_gm1100.SuspendLayout()
        Me.Pnl_gm1112.SuspendLayout()
        Me.Pnl_gm1111.SuspendLayout()
        Me.Pnl_gm1110.SuspendLayout()
        CType(Me.GridofGryk02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofGryk01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel158.SuspendLayout()
        Me.Panel156.SuspendLayout()
        Me.Panel157.SuspendLayout()
        CType(Me.GridofGryk00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_gm1100, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tab_C011
        '
        Me.Tab_C011.Controls.Add(Me.Tab_P110)
        Me.Tab_C011.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C011.Location = New System.Drawing.Point(61, 152)
        Me.Tab_C011.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C011.Name = "Tab_C011"
        Me.Tab_C011.SelectedIndex = 0
        Me.Tab_C011.Size = New System.Drawing.Size(944, 566)
        Me.Tab_C011.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C011.TabIndex = 27
        '
        'Tab_P110
        '
        Me.Tab_P110.Controls.Add(Me.GroupBox3)
        Me.Tab_P110.Controls.Add(Me.GroupBox22)
        Me.Tab_P110.Controls.Add(Me.Panel51)
        Me.Tab_P110.Controls.Add(Me.Pnl_gm1100)
        Me.Tab_P110.Controls.Add(Me.Pic_gm1100)
        Me.Tab_P110.Controls.Add(Me.Bt_Help1100)
        Me.Tab_P110.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P110.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P110.Name = "Tab_P110"
        Me.Tab_P110.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P110.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P110.TabIndex = 0
        Me.Tab_P110.Text = "他外力"
        Me.Tab_P110.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Txt_gm1111)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Txt_gm1110)
        Me.GroupBox3.Location = New System.Drawing.Point(23, 197)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(379, 77)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "船舶牽引時（タイ材・腹起しの検討）"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(246, 52)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 15)
        Me.Label11.TabIndex = 42
        Me.Label11.Text = "(本)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 23)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(215, 15)
        Me.Label6.TabIndex = 36
        Me.Label6.Text = "１箇所の係船柱に作用する牽引力"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(246, 27)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 15)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "(kN)"
        '
        'Txt_gm1111
        '
        Me.Txt_gm1111.Location = New System.Drawing.Point(289, 45)
        Me.Txt_gm1111.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1111.Name = "Txt_gm1111"
        Me.Txt_gm1111.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1111.TabIndex = 40
        Me.Txt_gm1111.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(18, 49)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(183, 15)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "牽引力を分担するタイ材本数"
        '
        'Txt_gm1110
        '
        Me.Txt_gm1110.Location = New System.Drawing.Point(289, 20)
        Me.Txt_gm1110.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1110.Name = "Txt_gm1110"
        Me.Txt_gm1110.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1110.TabIndex = 39
        Me.Txt_gm1110.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label307)
        Me.GroupBox22.Controls.Add(Me.Label308)
        Me.GroupBox22.Controls.Add(Me.Txt_gm1106)
        Me.GroupBox22.Controls.Add(Me.Txt_gm1103)
        Me.GroupBox22.Controls.Add(Me.Txt_gm1100)
        Me.GroupBox22.Controls.Add(Me.Label309)
        Me.GroupBox22.Controls.Add(Me.Label310)
        Me.GroupBox22.Controls.Add(Me.Txt_gm1108)
        Me.GroupBox22.Controls.Add(Me.Txt_gm1107)
        Me.GroupBox22.Controls.Add(Me.Lbl_gm1112)
        Me.GroupBox22.Controls.Add(Me.Txt_gm1105)
        Me.GroupBox22.Controls.Add(Me.Txt_gm1104)
        Me.GroupBox22.Controls.Add(Me.Lbl_gm1111)
        Me.GroupBox22.Controls.Add(Me.Txt_gm1102)
        Me.GroupBox22.Controls.Add(Me.Txt_gm1101)
        Me.GroupBox22.Controls.Add(Me.Lbl_gm1110)
        Me.GroupBox22.Location = New System.Drawing.Point(23, 28)
        Me.GroupBox22.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox22.Size = New System.Drawing.Size(379, 127)
        Me.GroupBox22.TabIndex = 0
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "上載荷重"
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Location = New System.Drawing.Point(15, 25)
        Me.Label307.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(57, 15)
        Me.Label307.TabIndex = 20
        Me.Label307.Text = "(kN/m²)"
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Location = New System.Drawing.Point(131, 12)
        Me.Label308.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(68, 30)
        Me.Label308.TabIndex = 19
        Me.Label308.Text = "海側" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（受働側）"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_gm1106
        '
        Me.Txt_gm1106.Location = New System.Drawing.Point(120, 98)
        Me.Txt_gm1106.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1106.Name = "Txt_gm1106"
        Me.Txt_gm1106.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1106.TabIndex = 6
        Me.Txt_gm1106.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm1103
        '
        Me.Txt_gm1103.Location = New System.Drawing.Point(120, 71)
        Me.Txt_gm1103.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1103.Name = "Txt_gm1103"
        Me.Txt_gm1103.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1103.TabIndex = 3
        Me.Txt_gm1103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm1100
        '
        Me.Txt_gm1100.Location = New System.Drawing.Point(120, 45)
        Me.Txt_gm1100.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1100.Name = "Txt_gm1100"
        Me.Txt_gm1100.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1100.TabIndex = 0
        Me.Txt_gm1100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Location = New System.Drawing.Point(296, 12)
        Me.Label309.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(68, 30)
        Me.Label309.TabIndex = 15
        Me.Label309.Text = "陸側" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（主働側）"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Location = New System.Drawing.Point(230, 12)
        Me.Label310.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(37, 15)
        Me.Label310.TabIndex = 14
        Me.Label310.Text = "中詰"
        '
        'Txt_gm1108
        '
        Me.Txt_gm1108.Location = New System.Drawing.Point(289, 98)
        Me.Txt_gm1108.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1108.Name = "Txt_gm1108"
        Me.Txt_gm1108.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1108.TabIndex = 8
        Me.Txt_gm1108.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm1107
        '
        Me.Txt_gm1107.Location = New System.Drawing.Point(205, 98)
        Me.Txt_gm1107.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1107.Name = "Txt_gm1107"
        Me.Txt_gm1107.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1107.TabIndex = 7
        Me.Txt_gm1107.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_gm1112
        '
        Me.Lbl_gm1112.AutoSize = True
        Me.Lbl_gm1112.Location = New System.Drawing.Point(15, 101)
        Me.Lbl_gm1112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1112.Name = "Lbl_gm1112"
        Me.Lbl_gm1112.Size = New System.Drawing.Size(82, 15)
        Me.Lbl_gm1112.TabIndex = 11
        Me.Lbl_gm1112.Text = "津波引波時"
        '
        'Txt_gm1105
        '
        Me.Txt_gm1105.Location = New System.Drawing.Point(289, 71)
        Me.Txt_gm1105.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1105.Name = "Txt_gm1105"
        Me.Txt_gm1105.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1105.TabIndex = 5
        Me.Txt_gm1105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm1104
        '
        Me.Txt_gm1104.Location = New System.Drawing.Point(205, 71)
        Me.Txt_gm1104.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1104.Name = "Txt_gm1104"
        Me.Txt_gm1104.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1104.TabIndex = 4
        Me.Txt_gm1104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_gm1111
        '
        Me.Lbl_gm1111.AutoSize = True
        Me.Lbl_gm1111.Location = New System.Drawing.Point(15, 75)
        Me.Lbl_gm1111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1111.Name = "Lbl_gm1111"
        Me.Lbl_gm1111.Size = New System.Drawing.Size(52, 15)
        Me.Lbl_gm1111.TabIndex = 8
        Me.Lbl_gm1111.Text = "地震時"
        '
        'Txt_gm1102
        '
        Me.Txt_gm1102.Location = New System.Drawing.Point(289, 45)
        Me.Txt_gm1102.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1102.Name = "Txt_gm1102"
        Me.Txt_gm1102.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1102.TabIndex = 2
        Me.Txt_gm1102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm1101
        '
        Me.Txt_gm1101.Location = New System.Drawing.Point(205, 45)
        Me.Txt_gm1101.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1101.Name = "Txt_gm1101"
        Me.Txt_gm1101.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1101.TabIndex = 1
        Me.Txt_gm1101.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_gm1110
        '
        Me.Lbl_gm1110.AutoSize = True
        Me.Lbl_gm1110.Location = New System.Drawing.Point(15, 49)
        Me.Lbl_gm1110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1110.Name = "Lbl_gm1110"
        Me.Lbl_gm1110.Size = New System.Drawing.Size(37, 15)
        Me.Lbl_gm1110.TabIndex = 5
        Me.Lbl_gm1110.Text = "常時"
        '
        'Panel51
        '
        Me.Panel51.Controls.Add(Me.Txt_gm1153)
        Me.Panel51.Controls.Add(Me.Txt_gm1152)
        Me.Panel51.Controls.Add(Me.Txt_gm1151)
        Me.Panel51.Controls.Add(Me.Txt_gm1150)
        Me.Panel51.Location = New System.Drawing.Point(363, 42)
        Me.Panel51.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(104, 130)
        Me.Panel51.TabIndex = 29
        Me.Panel51.Visible = False
        '
        'Txt_gm1153
        '
        Me.Txt_gm1153.Location = New System.Drawing.Point(4, 100)
        Me.Txt_gm1153.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1153.Name = "Txt_gm1153"
        Me.Txt_gm1153.Size = New System.Drawing.Size(91, 22)
        Me.Txt_gm1153.TabIndex = 4
        Me.Txt_gm1153.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm1152
        '
        Me.Txt_gm1152.Location = New System.Drawing.Point(4, 69)
        Me.Txt_gm1152.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1152.Name = "Txt_gm1152"
        Me.Txt_gm1152.Size = New System.Drawing.Size(91, 22)
        Me.Txt_gm1152.TabIndex = 3
        Me.Txt_gm1152.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm1151
        '
        Me.Txt_gm1151.Location = New System.Drawing.Point(4, 38)
        Me.Txt_gm1151.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1151.Name = "Txt_gm1151"
        Me.Txt_gm1151.Size = New System.Drawing.Size(91, 22)
        Me.Txt_gm1151.TabIndex = 2
        Me.Txt_gm1151.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm1150
        '
        Me.Txt_gm1150.Location = New System.Drawing.Point(4, 6)
        Me.Txt_gm1150.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1150.Name = "Txt_gm1150"
        Me.Txt_gm1150.Size = New System.Drawing.Size(91, 22)
        Me.Txt_gm1150.TabIndex = 1
        Me.Txt_gm1150.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pnl_gm1100
        '
        Me.Pnl_gm1100.Controls.Add(Me.GroupBox1)
        Me.Pnl_gm1100.Controls.Add(Me.Label77)
        Me.Pnl_gm1100.Controls.Add(Me.Pnl_gm1112)
        Me.Pnl_gm1100.Controls.Add(Me.Pnl_gm1111)
        Me.Pnl_gm1100.Controls.Add(Me.Pnl_gm1110)
        Me.Pnl_gm1100.Controls.Add(Me.GridofGryk02)
        Me.Pnl_gm1100.Controls.Add(Me.GridofGryk01)
        Me.Pnl_gm1100.Controls.Add(Me.Panel162)
        Me.Pnl_gm1100.Controls.Add(Me.Panel158)
        Me.Pnl_gm1100.Controls.Add(Me.Panel156)
        Me.Pnl_gm1100.Controls.Add(Me.Panel157)
        Me.Pnl_gm1100.Controls.Add(Me.GridofGryk00)
        Me.Pnl_gm1100.Location = New System.Drawing.Point(32, 297)
        Me.Pnl_gm1100.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm1100.Name = "Pnl_gm1100"
        Me.Pnl_gm1100.Size = New System.Drawing.Size(896, 264)
        Me.Pnl_gm1100.TabIndex = 3
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Red
        Me.Label77.Location = New System.Drawing.Point(555, 76)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(321, 105)
        Me.Label77.TabIndex = 55
        Me.Label77.Text = "※水平力が作用する場合と作用しない場合の計算を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　同時に行うことはでき" & _
    "ません" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　水平力を設定した場合、常に作用するものとして" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　計算を行います" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & _
    "※水平力は負の値を入力した場合、　計算には考慮" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　されません"
        '
        'Pnl_gm1112
        '
        Me.Pnl_gm1112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm1112.Controls.Add(Me.Lbl_gm1115)
        Me.Pnl_gm1112.Location = New System.Drawing.Point(4, 168)
        Me.Pnl_gm1112.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm1112.Name = "Pnl_gm1112"
        Me.Pnl_gm1112.Size = New System.Drawing.Size(115, 64)
        Me.Pnl_gm1112.TabIndex = 51
        '
        'Lbl_gm1115
        '
        Me.Lbl_gm1115.AutoSize = True
        Me.Lbl_gm1115.Location = New System.Drawing.Point(9, 25)
        Me.Lbl_gm1115.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1115.Name = "Lbl_gm1115"
        Me.Lbl_gm1115.Size = New System.Drawing.Size(82, 15)
        Me.Lbl_gm1115.TabIndex = 24
        Me.Lbl_gm1115.Text = "津波引波時"
        '
        'Pnl_gm1111
        '
        Me.Pnl_gm1111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm1111.Controls.Add(Me.Lbl_gm1114)
        Me.Pnl_gm1111.Location = New System.Drawing.Point(4, 105)
        Me.Pnl_gm1111.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm1111.Name = "Pnl_gm1111"
        Me.Pnl_gm1111.Size = New System.Drawing.Size(115, 64)
        Me.Pnl_gm1111.TabIndex = 50
        '
        'Lbl_gm1114
        '
        Me.Lbl_gm1114.AutoSize = True
        Me.Lbl_gm1114.Location = New System.Drawing.Point(9, 25)
        Me.Lbl_gm1114.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1114.Name = "Lbl_gm1114"
        Me.Lbl_gm1114.Size = New System.Drawing.Size(52, 15)
        Me.Lbl_gm1114.TabIndex = 24
        Me.Lbl_gm1114.Text = "地震時"
        '
        'Pnl_gm1110
        '
        Me.Pnl_gm1110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm1110.Controls.Add(Me.Lbl_gm1113)
        Me.Pnl_gm1110.Location = New System.Drawing.Point(4, 42)
        Me.Pnl_gm1110.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm1110.Name = "Pnl_gm1110"
        Me.Pnl_gm1110.Size = New System.Drawing.Size(115, 64)
        Me.Pnl_gm1110.TabIndex = 49
        '
        'Lbl_gm1113
        '
        Me.Lbl_gm1113.AutoSize = True
        Me.Lbl_gm1113.Location = New System.Drawing.Point(9, 25)
        Me.Lbl_gm1113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1113.Name = "Lbl_gm1113"
        Me.Lbl_gm1113.Size = New System.Drawing.Size(37, 15)
        Me.Lbl_gm1113.TabIndex = 24
        Me.Lbl_gm1113.Text = "常時"
        '
        'GridofGryk02
        '
        Me.GridofGryk02.AEC_Cell_Col_Flg = True
        Me.GridofGryk02.AEC_Cell_EditFlg = True
        Me.GridofGryk02.AEC_Cell_MAX_Value = 0R
        Me.GridofGryk02.AEC_Cell_MIN_Value = 0R
        Me.GridofGryk02.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGryk02.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGryk02.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGryk02.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGryk02.AEC_EnterFlg = False
        Me.GridofGryk02.AEC_GridName = ""
        Me.GridofGryk02.AEC_Gyo_CFlg = False
        Me.GridofGryk02.AEC_Gyo_Nmax = 0
        Me.GridofGryk02.AEC_HelpMsgCtl = Nothing
        Me.GridofGryk02.AEC_HelpMsgFlag = False
        Me.GridofGryk02.Aec_Img_Click_Flg = True
        Me.GridofGryk02.AEC_Img_Enb_Change = 0
        Me.GridofGryk02.AEC_KeyCmdDelFlg = False
        Me.GridofGryk02.AEC_LeaveEv_Flg = 0
        Me.GridofGryk02.AEC_LineMenuFlag = False
        Me.GridofGryk02.AEC_LineNoFlag = False
        Me.GridofGryk02.AEC_ReadOnly_Flg = False
        Me.GridofGryk02.AEC_RowCount = 0
        Me.GridofGryk02.AEC_SelectCellColor_Flg = False
        Me.GridofGryk02.AEC_Txt_Enb_Change = 0
        Me.GridofGryk02.AllowUserToAddRows = False
        Me.GridofGryk02.AllowUserToDeleteRows = False
        Me.GridofGryk02.AllowUserToResizeColumns = False
        Me.GridofGryk02.AllowUserToResizeRows = False
        Me.GridofGryk02.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGryk02.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofGryk02.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGryk02.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofGryk02.Location = New System.Drawing.Point(118, 168)
        Me.GridofGryk02.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGryk02.Name = "GridofGryk02"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGryk02.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofGryk02.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGryk02.RowTemplate.Height = 18
        Me.GridofGryk02.ShowCellToolTips = False
        Me.GridofGryk02.Size = New System.Drawing.Size(401, 64)
        Me.GridofGryk02.StandardTab = True
        Me.GridofGryk02.TabIndex = 2
        '
        'GridofGryk01
        '
        Me.GridofGryk01.AEC_Cell_Col_Flg = True
        Me.GridofGryk01.AEC_Cell_EditFlg = True
        Me.GridofGryk01.AEC_Cell_MAX_Value = 0R
        Me.GridofGryk01.AEC_Cell_MIN_Value = 0R
        Me.GridofGryk01.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGryk01.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGryk01.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGryk01.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGryk01.AEC_EnterFlg = False
        Me.GridofGryk01.AEC_GridName = ""
        Me.GridofGryk01.AEC_Gyo_CFlg = False
        Me.GridofGryk01.AEC_Gyo_Nmax = 0
        Me.GridofGryk01.AEC_HelpMsgCtl = Nothing
        Me.GridofGryk01.AEC_HelpMsgFlag = False
        Me.GridofGryk01.Aec_Img_Click_Flg = True
        Me.GridofGryk01.AEC_Img_Enb_Change = 0
        Me.GridofGryk01.AEC_KeyCmdDelFlg = False
        Me.GridofGryk01.AEC_LeaveEv_Flg = 0
        Me.GridofGryk01.AEC_LineMenuFlag = False
        Me.GridofGryk01.AEC_LineNoFlag = False
        Me.GridofGryk01.AEC_ReadOnly_Flg = False
        Me.GridofGryk01.AEC_RowCount = 0
        Me.GridofGryk01.AEC_SelectCellColor_Flg = False
        Me.GridofGryk01.AEC_Txt_Enb_Change = 0
        Me.GridofGryk01.AllowUserToAddRows = False
        Me.GridofGryk01.AllowUserToDeleteRows = False
        Me.GridofGryk01.AllowUserToResizeColumns = False
        Me.GridofGryk01.AllowUserToResizeRows = False
        Me.GridofGryk01.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGryk01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridofGryk01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGryk01.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridofGryk01.Location = New System.Drawing.Point(118, 105)
        Me.GridofGryk01.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGryk01.Name = "GridofGryk01"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGryk01.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofGryk01.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGryk01.RowTemplate.Height = 18
        Me.GridofGryk01.ShowCellToolTips = False
        Me.GridofGryk01.Size = New System.Drawing.Size(401, 64)
        Me.GridofGryk01.StandardTab = True
        Me.GridofGryk01.TabIndex = 1
        '
        'Panel162
        '
        Me.Panel162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel162.Location = New System.Drawing.Point(4, 0)
        Me.Panel162.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel162.Name = "Panel162"
        Me.Panel162.Size = New System.Drawing.Size(115, 43)
        Me.Panel162.TabIndex = 52
        '
        'Panel158
        '
        Me.Panel158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel158.Controls.Add(Me.Label572)
        Me.Panel158.Location = New System.Drawing.Point(118, 0)
        Me.Panel158.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel158.Name = "Panel158"
        Me.Panel158.Size = New System.Drawing.Size(237, 43)
        Me.Panel158.TabIndex = 48
        '
        'Label572
        '
        Me.Label572.AutoSize = True
        Me.Label572.Location = New System.Drawing.Point(109, 14)
        Me.Label572.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label572.Name = "Label572"
        Me.Label572.Size = New System.Drawing.Size(37, 15)
        Me.Label572.TabIndex = 24
        Me.Label572.Text = "名称"
        '
        'Panel156
        '
        Me.Panel156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel156.Controls.Add(Me.Label570)
        Me.Panel156.Location = New System.Drawing.Point(436, 0)
        Me.Panel156.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel156.Name = "Panel156"
        Me.Panel156.Size = New System.Drawing.Size(83, 43)
        Me.Panel156.TabIndex = 47
        '
        'Label570
        '
        Me.Label570.AutoSize = True
        Me.Label570.Location = New System.Drawing.Point(7, 6)
        Me.Label570.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label570.Name = "Label570"
        Me.Label570.Size = New System.Drawing.Size(67, 30)
        Me.Label570.TabIndex = 24
        Me.Label570.Text = "作用位置" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(m)"
        Me.Label570.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel157
        '
        Me.Panel157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel157.Controls.Add(Me.Label571)
        Me.Panel157.Location = New System.Drawing.Point(354, 0)
        Me.Panel157.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel157.Name = "Panel157"
        Me.Panel157.Size = New System.Drawing.Size(83, 43)
        Me.Panel157.TabIndex = 46
        '
        'Label571
        '
        Me.Label571.AutoSize = True
        Me.Label571.Location = New System.Drawing.Point(12, 6)
        Me.Label571.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label571.Name = "Label571"
        Me.Label571.Size = New System.Drawing.Size(53, 30)
        Me.Label571.TabIndex = 24
        Me.Label571.Text = "水平力" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(kN/m)"
        Me.Label571.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridofGryk00
        '
        Me.GridofGryk00.AEC_Cell_Col_Flg = True
        Me.GridofGryk00.AEC_Cell_EditFlg = True
        Me.GridofGryk00.AEC_Cell_MAX_Value = 0R
        Me.GridofGryk00.AEC_Cell_MIN_Value = 0R
        Me.GridofGryk00.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGryk00.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGryk00.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGryk00.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGryk00.AEC_EnterFlg = False
        Me.GridofGryk00.AEC_GridName = ""
        Me.GridofGryk00.AEC_Gyo_CFlg = False
        Me.GridofGryk00.AEC_Gyo_Nmax = 0
        Me.GridofGryk00.AEC_HelpMsgCtl = Nothing
        Me.GridofGryk00.AEC_HelpMsgFlag = False
        Me.GridofGryk00.Aec_Img_Click_Flg = True
        Me.GridofGryk00.AEC_Img_Enb_Change = 0
        Me.GridofGryk00.AEC_KeyCmdDelFlg = False
        Me.GridofGryk00.AEC_LeaveEv_Flg = 0
        Me.GridofGryk00.AEC_LineMenuFlag = False
        Me.GridofGryk00.AEC_LineNoFlag = False
        Me.GridofGryk00.AEC_ReadOnly_Flg = False
        Me.GridofGryk00.AEC_RowCount = 0
        Me.GridofGryk00.AEC_SelectCellColor_Flg = False
        Me.GridofGryk00.AEC_Txt_Enb_Change = 0
        Me.GridofGryk00.AllowUserToAddRows = False
        Me.GridofGryk00.AllowUserToDeleteRows = False
        Me.GridofGryk00.AllowUserToResizeColumns = False
        Me.GridofGryk00.AllowUserToResizeRows = False
        Me.GridofGryk00.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGryk00.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridofGryk00.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGryk00.DefaultCellStyle = DataGridViewCellStyle8
        Me.GridofGryk00.Location = New System.Drawing.Point(118, 42)
        Me.GridofGryk00.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGryk00.Name = "GridofGryk00"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGryk00.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridofGryk00.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGryk00.RowTemplate.Height = 18
        Me.GridofGryk00.ShowCellToolTips = False
        Me.GridofGryk00.Size = New System.Drawing.Size(401, 64)
        Me.GridofGryk00.StandardTab = True
        Me.GridofGryk00.TabIndex = 0
        '
        'Pic_gm1100
        '
        Me.Pic_gm1100.BackColor = System.Drawing.Color.Black
        Me.Pic_gm1100.Location = New System.Drawing.Point(410, 28)
        Me.Pic_gm1100.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm1100.Name = "Pic_gm1100"
        Me.Pic_gm1100.Size = New System.Drawing.Size(504, 244)
        Me.Pic_gm1100.TabIndex = 28
        Me.Pic_gm1100.TabStop = False
        '
        'Bt_Help1100
        '
        Me.Bt_Help1100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help1100.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help1100.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help1100.Name = "Bt_Help1100"
        Me.Bt_Help1100.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help1100.TabIndex = 20
        Me.Bt_Help1100.Text = "ヘルプ"
        Me.Bt_Help1100.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Chk_gm0110)
        Me.GroupBox1.Location = New System.Drawing.Point(525, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(366, 53)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "中詰土－上載荷重の作用"
        '
        'Chk_gm0110
        '
        Me.Chk_gm0110.AutoSize = True
        Me.Chk_gm0110.Location = New System.Drawing.Point(19, 23)
        Me.Chk_gm0110.Name = "Chk_gm0110"
        Me.Chk_gm0110.Size = New System.Drawing.Size(178, 19)
        Me.Chk_gm0110.TabIndex = 0
        Me.Chk_gm0110.Text = "壁体の滑動・転倒の計算"
        Me.Chk_gm0110.UseVisualStyleBackColor = True
        '
        'FrmM_OthGyk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 870)
        Me.Controls.Add(Me.Tab_C011)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_OthGyk"
        Me.Text = "FrmM_OthGyk"
        Me.Tab_C011.ResumeLayout(False)
        Me.Tab_P110.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.Panel51.ResumeLayout(False)
        Me.Panel51.PerformLayout()
        Me.Pnl_gm1100.ResumeLayout(False)
        Me.Pnl_gm1100.PerformLayout()
        Me.Pnl_gm1112.ResumeLayout(False)
        Me.Pnl_gm1112.PerformLayout()
        Me.Pnl_gm1111.ResumeLayout(False)
        Me.Pnl_gm1111.PerformLayout()
        Me.Pnl_gm1110.ResumeLayout(False)
        Me.Pnl_gm1110.PerformLayout()
        CType(Me.GridofGryk02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofGryk01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel158.ResumeLayout(False)
        Me.Panel158.PerformLayout()
        Me.Panel156.ResumeLayout(False)
        Me.Panel156.PerformLayout()
        Me.Panel157.ResumeLayout(False)
        Me.Panel157.PerformLayout()
        CType(Me.GridofGryk00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_gm1100, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Tab_C011 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_P110 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm1106 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm1103 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm1100 As System.Windows.Forms.TextBox
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm1108 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm1107 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_gm1112 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm1105 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm1104 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_gm1111 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm1102 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm1101 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_gm1110 As System.Windows.Forms.Label
    Friend WithEvents Panel51 As System.Windows.Forms.Panel
    Friend WithEvents Txt_gm1153 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm1152 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm1151 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm1150 As System.Windows.Forms.TextBox
    Friend WithEvents Pnl_gm1100 As System.Windows.Forms.Panel
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm1112 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_gm1115 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm1111 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_gm1114 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm1110 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_gm1113 As System.Windows.Forms.Label
    Friend WithEvents GridofGryk02 As VELRAVIA.AEC_GRID
    Friend WithEvents GridofGryk01 As VELRAVIA.AEC_GRID
    Friend WithEvents Panel162 As System.Windows.Forms.Panel
    Friend WithEvents Panel158 As System.Windows.Forms.Panel
    Friend WithEvents Label572 As System.Windows.Forms.Label
    Friend WithEvents Panel156 As System.Windows.Forms.Panel
    Friend WithEvents Label570 As System.Windows.Forms.Label
    Friend WithEvents Panel157 As System.Windows.Forms.Panel
    Friend WithEvents Label571 As System.Windows.Forms.Label
    Friend WithEvents GridofGryk00 As VELRAVIA.AEC_GRID
    Friend WithEvents Pic_gm1100 As System.Windows.Forms.PictureBox
    Friend WithEvents Bt_Help1100 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm1111 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm1110 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Chk_gm0110 As System.Windows.Forms.CheckBox
End Class
