<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmM_FskSgn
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
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Tab_C006 = New System.Windows.Forms.TabControl()
        Me.Tab_P060 = New System.Windows.Forms.TabPage()
        Me.Label744 = New System.Windows.Forms.Label()
        Me.Label740 = New System.Windows.Forms.Label()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0604 = New System.Windows.Forms.Panel()
        Me.Panel164 = New System.Windows.Forms.Panel()
        Me.Panel165 = New System.Windows.Forms.Panel()
        Me.Label647 = New System.Windows.Forms.Label()
        Me.Panel166 = New System.Windows.Forms.Panel()
        Me.Label648 = New System.Windows.Forms.Label()
        Me.Panel167 = New System.Windows.Forms.Panel()
        Me.Label649 = New System.Windows.Forms.Label()
        Me.Panel168 = New System.Windows.Forms.Panel()
        Me.Label650 = New System.Windows.Forms.Label()
        Me.Panel169 = New System.Windows.Forms.Panel()
        Me.Label651 = New System.Windows.Forms.Label()
        Me.Panel170 = New System.Windows.Forms.Panel()
        Me.Label652 = New System.Windows.Forms.Label()
        Me.Panel171 = New System.Windows.Forms.Panel()
        Me.Label653 = New System.Windows.Forms.Label()
        Me.Panel172 = New System.Windows.Forms.Panel()
        Me.Label654 = New System.Windows.Forms.Label()
        Me.Panel173 = New System.Windows.Forms.Panel()
        Me.Label655 = New System.Windows.Forms.Label()
        Me.GridofYFsk11 = New GARDENIA_GRID()
        Me.Pnl_gm0101 = New System.Windows.Forms.Panel()
        Me.Label743 = New System.Windows.Forms.Label()
        Me.Label607 = New System.Windows.Forms.Label()
        Me.Txt_gm0600 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0602 = New System.Windows.Forms.TextBox()
        Me.Label609 = New System.Windows.Forms.Label()
        Me.Label608 = New System.Windows.Forms.Label()
        Me.Txt_gm0601 = New System.Windows.Forms.TextBox()
        Me.Pnl_gm0603 = New System.Windows.Forms.Panel()
        Me.Panel163 = New System.Windows.Forms.Panel()
        Me.Panel56 = New System.Windows.Forms.Panel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Panel93 = New System.Windows.Forms.Panel()
        Me.Label748 = New System.Windows.Forms.Label()
        Me.Label646 = New System.Windows.Forms.Label()
        Me.Panel85 = New System.Windows.Forms.Panel()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Panel90 = New System.Windows.Forms.Panel()
        Me.Label643 = New System.Windows.Forms.Label()
        Me.Panel87 = New System.Windows.Forms.Panel()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Panel91 = New System.Windows.Forms.Panel()
        Me.Label644 = New System.Windows.Forms.Label()
        Me.Panel88 = New System.Windows.Forms.Panel()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Panel92 = New System.Windows.Forms.Panel()
        Me.Label645 = New System.Windows.Forms.Label()
        Me.Panel89 = New System.Windows.Forms.Panel()
        Me.Label227 = New System.Windows.Forms.Label()
        Me.GridofYFsk01 = New GARDENIA_GRID()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0601 = New System.Windows.Forms.Panel()
        Me.Panel174 = New System.Windows.Forms.Panel()
        Me.Panel175 = New System.Windows.Forms.Panel()
        Me.Label656 = New System.Windows.Forms.Label()
        Me.Panel176 = New System.Windows.Forms.Panel()
        Me.Label747 = New System.Windows.Forms.Label()
        Me.Label657 = New System.Windows.Forms.Label()
        Me.Panel177 = New System.Windows.Forms.Panel()
        Me.Label658 = New System.Windows.Forms.Label()
        Me.Panel179 = New System.Windows.Forms.Panel()
        Me.Label660 = New System.Windows.Forms.Label()
        Me.Panel181 = New System.Windows.Forms.Panel()
        Me.Label662 = New System.Windows.Forms.Label()
        Me.Panel183 = New System.Windows.Forms.Panel()
        Me.Label664 = New System.Windows.Forms.Label()
        Me.GridofYFsk00 = New GARDENIA_GRID()
        Me.Pnl_gm0602 = New System.Windows.Forms.Panel()
        Me.Panel178 = New System.Windows.Forms.Panel()
        Me.Panel180 = New System.Windows.Forms.Panel()
        Me.Label659 = New System.Windows.Forms.Label()
        Me.Panel194 = New System.Windows.Forms.Panel()
        Me.Panel182 = New System.Windows.Forms.Panel()
        Me.Label661 = New System.Windows.Forms.Label()
        Me.Panel184 = New System.Windows.Forms.Panel()
        Me.Label663 = New System.Windows.Forms.Label()
        Me.Panel185 = New System.Windows.Forms.Panel()
        Me.Label665 = New System.Windows.Forms.Label()
        Me.Panel186 = New System.Windows.Forms.Panel()
        Me.Label666 = New System.Windows.Forms.Label()
        Me.Panel187 = New System.Windows.Forms.Panel()
        Me.Label667 = New System.Windows.Forms.Label()
        Me.GridofYFsk10 = New GARDENIA_GRID()
        Me.Bt_Help0600 = New System.Windows.Forms.Button()
        Me.Tab_P061 = New System.Windows.Forms.TabPage()
        Me.Label258 = New System.Windows.Forms.Label()
        Me.Bt_Help0601 = New System.Windows.Forms.Button()
        Me.GroupBox60 = New System.Windows.Forms.GroupBox()
        Me.GroupBox40 = New System.Windows.Forms.GroupBox()
        Me.Txt_gm0604 = New System.Windows.Forms.TextBox()
        Me.GroupBox39 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0603 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0602 = New System.Windows.Forms.RadioButton()
        Me.GroupBox59 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0601 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0600 = New System.Windows.Forms.RadioButton()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Txt_gm0610 = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Txt_gm0609 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Txt_gm0608 = New System.Windows.Forms.TextBox()
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.Cmb_gm0600 = New System.Windows.Forms.ComboBox()
        Me.Btn_gm0601 = New System.Windows.Forms.Button()
        Me.Btn_gm0600 = New System.Windows.Forms.Button()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Txt_gm0607 = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Txt_gm0606 = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Txt_gm0605 = New System.Windows.Forms.TextBox()
        Me.Pnl_gm0600 = New System.Windows.Forms.Panel()
        Me.Label745 = New System.Windows.Forms.Label()
        Me.Txt_gm0603 = New System.Windows.Forms.TextBox()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Tab_C006.SuspendLayout()
        Me.Tab_P060.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.Pnl_gm0604.SuspendLayout()
        Me.Panel164.SuspendLayout()
        Me.Panel165.SuspendLayout()
        Me.Panel166.SuspendLayout()
        Me.Panel167.SuspendLayout()
        Me.Panel168.SuspendLayout()
        Me.Panel169.SuspendLayout()
        Me.Panel170.SuspendLayout()
        Me.Panel171.SuspendLayout()
        Me.Panel172.SuspendLayout()
        Me.Panel173.SuspendLayout()
        CType(Me.GridofYFsk11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_gm0101.SuspendLayout()
        Me.Pnl_gm0603.SuspendLayout()
        Me.Panel163.SuspendLayout()
        Me.Panel56.SuspendLayout()
        Me.Panel93.SuspendLayout()
        Me.Panel85.SuspendLayout()
        Me.Panel90.SuspendLayout()
        Me.Panel87.SuspendLayout()
        Me.Panel91.SuspendLayout()
        Me.Panel88.SuspendLayout()
        Me.Panel92.SuspendLayout()
        Me.Panel89.SuspendLayout()
        CType(Me.GridofYFsk01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox25.SuspendLayout()
        Me.Pnl_gm0601.SuspendLayout()
        Me.Panel174.SuspendLayout()
        Me.Panel175.SuspendLayout()
        Me.Panel176.SuspendLayout()
        Me.Panel177.SuspendLayout()
        Me.Panel179.SuspendLayout()
        Me.Panel181.SuspendLayout()
        Me.Panel183.SuspendLayout()
        CType(Me.GridofYFsk00, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_gm0602.SuspendLayout()
        Me.Panel178.SuspendLayout()
        Me.Panel180.SuspendLayout()
        Me.Panel182.SuspendLayout()
        Me.Panel184.SuspendLayout()
        Me.Panel185.SuspendLayout()
        Me.Panel186.SuspendLayout()
        Me.Panel187.SuspendLayout()
        CType(Me.GridofYFsk10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_P061.SuspendLayout()
        Me.GroupBox60.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox59.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.Pnl_gm0600.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tab_C006
        '
        Me.Tab_C006.Controls.Add(Me.Tab_P060)
        Me.Tab_C006.Controls.Add(Me.Tab_P061)
        Me.Tab_C006.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C006.Location = New System.Drawing.Point(61, 147)
        Me.Tab_C006.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C006.Name = "Tab_C006"
        Me.Tab_C006.SelectedIndex = 0
        Me.Tab_C006.Size = New System.Drawing.Size(944, 566)
        Me.Tab_C006.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C006.TabIndex = 31
        '
        'Tab_P060
        '
        Me.Tab_P060.Controls.Add(Me.Label744)
        Me.Tab_P060.Controls.Add(Me.Label740)
        Me.Tab_P060.Controls.Add(Me.GroupBox24)
        Me.Tab_P060.Controls.Add(Me.GroupBox25)
        Me.Tab_P060.Controls.Add(Me.Bt_Help0600)
        Me.Tab_P060.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P060.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P060.Name = "Tab_P060"
        Me.Tab_P060.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P060.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P060.TabIndex = 0
        Me.Tab_P060.Text = "矢板(前列)"
        Me.Tab_P060.UseVisualStyleBackColor = True
        '
        'Label744
        '
        Me.Label744.AutoSize = True
        Me.Label744.ForeColor = System.Drawing.Color.Red
        Me.Label744.Location = New System.Drawing.Point(470, 328)
        Me.Label744.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label744.Name = "Label744"
        Me.Label744.Size = New System.Drawing.Size(303, 15)
        Me.Label744.TabIndex = 27
        Me.Label744.Text = "※1．「0.0」を設定した場合、100.0が設定されます"
        '
        'Label740
        '
        Me.Label740.AutoSize = True
        Me.Label740.ForeColor = System.Drawing.Color.Red
        Me.Label740.Location = New System.Drawing.Point(470, 350)
        Me.Label740.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label740.Name = "Label740"
        Me.Label740.Size = New System.Drawing.Size(276, 15)
        Me.Label740.TabIndex = 26
        Me.Label740.Text = "※2．0.00≦電気防食率≦1.00で入力します"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Pnl_gm0604)
        Me.GroupBox24.Controls.Add(Me.Pnl_gm0101)
        Me.GroupBox24.Controls.Add(Me.Pnl_gm0603)
        Me.GroupBox24.Location = New System.Drawing.Point(448, 40)
        Me.GroupBox24.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox24.Size = New System.Drawing.Size(445, 284)
        Me.GroupBox24.TabIndex = 1
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "耐用期間"
        '
        'Pnl_gm0604
        '
        Me.Pnl_gm0604.Controls.Add(Me.Panel164)
        Me.Pnl_gm0604.Controls.Add(Me.GridofYFsk11)
        Me.Pnl_gm0604.Location = New System.Drawing.Point(39, 304)
        Me.Pnl_gm0604.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0604.Name = "Pnl_gm0604"
        Me.Pnl_gm0604.Size = New System.Drawing.Size(461, 172)
        Me.Pnl_gm0604.TabIndex = 25
        '
        'Panel164
        '
        Me.Panel164.Controls.Add(Me.Panel165)
        Me.Panel164.Controls.Add(Me.Panel166)
        Me.Panel164.Controls.Add(Me.Panel167)
        Me.Panel164.Controls.Add(Me.Panel168)
        Me.Panel164.Controls.Add(Me.Panel169)
        Me.Panel164.Controls.Add(Me.Panel170)
        Me.Panel164.Controls.Add(Me.Panel171)
        Me.Panel164.Controls.Add(Me.Panel172)
        Me.Panel164.Controls.Add(Me.Panel173)
        Me.Panel164.Location = New System.Drawing.Point(0, 0)
        Me.Panel164.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel164.Name = "Panel164"
        Me.Panel164.Size = New System.Drawing.Size(461, 56)
        Me.Panel164.TabIndex = 11
        '
        'Panel165
        '
        Me.Panel165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel165.Controls.Add(Me.Label647)
        Me.Panel165.Location = New System.Drawing.Point(4, 6)
        Me.Panel165.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel165.Name = "Panel165"
        Me.Panel165.Size = New System.Drawing.Size(53, 50)
        Me.Panel165.TabIndex = 1
        '
        'Label647
        '
        Me.Label647.AutoSize = True
        Me.Label647.Location = New System.Drawing.Point(7, 18)
        Me.Label647.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label647.Name = "Label647"
        Me.Label647.Size = New System.Drawing.Size(37, 15)
        Me.Label647.TabIndex = 2
        Me.Label647.Text = "後列"
        '
        'Panel166
        '
        Me.Panel166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel166.Controls.Add(Me.Label648)
        Me.Panel166.Location = New System.Drawing.Point(376, 6)
        Me.Panel166.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel166.Name = "Panel166"
        Me.Panel166.Size = New System.Drawing.Size(81, 50)
        Me.Panel166.TabIndex = 9
        '
        'Label648
        '
        Me.Label648.Location = New System.Drawing.Point(1, 6)
        Me.Label648.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label648.Name = "Label648"
        Me.Label648.Size = New System.Drawing.Size(80, 36)
        Me.Label648.TabIndex = 2
        Me.Label648.Text = "追加矢板" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "低減率(%)"
        Me.Label648.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel167
        '
        Me.Panel167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel167.Controls.Add(Me.Label649)
        Me.Panel167.Location = New System.Drawing.Point(136, 6)
        Me.Panel167.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel167.Name = "Panel167"
        Me.Panel167.Size = New System.Drawing.Size(161, 26)
        Me.Panel167.TabIndex = 2
        '
        'Label649
        '
        Me.Label649.AutoSize = True
        Me.Label649.Location = New System.Drawing.Point(13, 4)
        Me.Label649.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label649.Name = "Label649"
        Me.Label649.Size = New System.Drawing.Size(122, 15)
        Me.Label649.TabIndex = 2
        Me.Label649.Text = "腐食速度(mm/年)"
        '
        'Panel168
        '
        Me.Panel168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel168.Controls.Add(Me.Label650)
        Me.Panel168.Location = New System.Drawing.Point(376, 31)
        Me.Panel168.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel168.Name = "Panel168"
        Me.Panel168.Size = New System.Drawing.Size(81, 24)
        Me.Panel168.TabIndex = 8
        '
        'Label650
        '
        Me.Label650.AutoSize = True
        Me.Label650.Location = New System.Drawing.Point(19, 4)
        Me.Label650.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label650.Name = "Label650"
        Me.Label650.Size = New System.Drawing.Size(37, 15)
        Me.Label650.TabIndex = 2
        Me.Label650.Text = "中詰"
        '
        'Panel169
        '
        Me.Panel169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel169.Controls.Add(Me.Label651)
        Me.Panel169.Location = New System.Drawing.Point(56, 6)
        Me.Panel169.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel169.Name = "Panel169"
        Me.Panel169.Size = New System.Drawing.Size(81, 50)
        Me.Panel169.TabIndex = 3
        '
        'Label651
        '
        Me.Label651.Location = New System.Drawing.Point(4, 6)
        Me.Label651.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label651.Name = "Label651"
        Me.Label651.Size = New System.Drawing.Size(71, 36)
        Me.Label651.TabIndex = 2
        Me.Label651.Text = "範囲上限(m)"
        Me.Label651.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel170
        '
        Me.Panel170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel170.Controls.Add(Me.Label652)
        Me.Panel170.Location = New System.Drawing.Point(296, 31)
        Me.Panel170.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel170.Name = "Panel170"
        Me.Panel170.Size = New System.Drawing.Size(81, 24)
        Me.Panel170.TabIndex = 7
        '
        'Label652
        '
        Me.Label652.AutoSize = True
        Me.Label652.Location = New System.Drawing.Point(19, 4)
        Me.Label652.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label652.Name = "Label652"
        Me.Label652.Size = New System.Drawing.Size(37, 15)
        Me.Label652.TabIndex = 2
        Me.Label652.Text = "海側"
        '
        'Panel171
        '
        Me.Panel171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel171.Controls.Add(Me.Label653)
        Me.Panel171.Location = New System.Drawing.Point(136, 31)
        Me.Panel171.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel171.Name = "Panel171"
        Me.Panel171.Size = New System.Drawing.Size(81, 24)
        Me.Panel171.TabIndex = 4
        '
        'Label653
        '
        Me.Label653.AutoSize = True
        Me.Label653.Location = New System.Drawing.Point(19, 4)
        Me.Label653.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label653.Name = "Label653"
        Me.Label653.Size = New System.Drawing.Size(37, 15)
        Me.Label653.TabIndex = 2
        Me.Label653.Text = "陸側"
        '
        'Panel172
        '
        Me.Panel172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel172.Controls.Add(Me.Label654)
        Me.Panel172.Location = New System.Drawing.Point(296, 6)
        Me.Panel172.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel172.Name = "Panel172"
        Me.Panel172.Size = New System.Drawing.Size(81, 26)
        Me.Panel172.TabIndex = 6
        '
        'Label654
        '
        Me.Label654.AutoSize = True
        Me.Label654.Location = New System.Drawing.Point(5, 5)
        Me.Label654.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label654.Name = "Label654"
        Me.Label654.Size = New System.Drawing.Size(67, 15)
        Me.Label654.TabIndex = 2
        Me.Label654.Text = "防食方法"
        '
        'Panel173
        '
        Me.Panel173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel173.Controls.Add(Me.Label655)
        Me.Panel173.Location = New System.Drawing.Point(216, 31)
        Me.Panel173.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel173.Name = "Panel173"
        Me.Panel173.Size = New System.Drawing.Size(81, 24)
        Me.Panel173.TabIndex = 5
        '
        'Label655
        '
        Me.Label655.AutoSize = True
        Me.Label655.Location = New System.Drawing.Point(19, 4)
        Me.Label655.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label655.Name = "Label655"
        Me.Label655.Size = New System.Drawing.Size(37, 15)
        Me.Label655.TabIndex = 2
        Me.Label655.Text = "中詰"
        '
        'GridofYFsk11
        '
        Me.GridofYFsk11.GARDENIA_Cell_Col_Flg = True
        Me.GridofYFsk11.GARDENIA_Cell_EditFlg = True
        Me.GridofYFsk11.GARDENIA_Cell_MAX_Value = 0
        Me.GridofYFsk11.GARDENIA_Cell_MIN_Value = 0
        Me.GridofYFsk11.GARDENIA_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofYFsk11.GARDENIA_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofYFsk11.GARDENIA_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofYFsk11.GARDENIA_CellPst_ReadOnlyFlg = False
        Me.GridofYFsk11.GARDENIA_EnterFlg = False
        Me.GridofYFsk11.GARDENIA_GridName = ""
        Me.GridofYFsk11.GARDENIA_Gyo_CFlg = False
        Me.GridofYFsk11.GARDENIA_Gyo_Nmax = 0
        Me.GridofYFsk11.GARDENIA_HelpMsgCtl = Nothing
        Me.GridofYFsk11.GARDENIA_HelpMsgFlag = False
        Me.GridofYFsk11.Gardenia_Img_Click_Flg = True
        Me.GridofYFsk11.GARDENIA_Img_Enb_Change = 0
        Me.GridofYFsk11.GARDENIA_KeyCmdDelFlg = False
        Me.GridofYFsk11.GARDENIA_LeaveEv_Flg = 0
        Me.GridofYFsk11.GARDENIA_LineMenuFlag = False
        Me.GridofYFsk11.GARDENIA_LineNoFlag = False
        Me.GridofYFsk11.GARDENIA_ReadOnly_Flg = False
        Me.GridofYFsk11.GARDENIA_RowCount = 0
        Me.GridofYFsk11.GARDENIA_SelectCellColor_Flg = False
        Me.GridofYFsk11.GARDENIA_Txt_Enb_Change = 0
        Me.GridofYFsk11.AllowUserToAddRows = False
        Me.GridofYFsk11.AllowUserToDeleteRows = False
        Me.GridofYFsk11.AllowUserToResizeColumns = False
        Me.GridofYFsk11.AllowUserToResizeRows = False
        Me.GridofYFsk11.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofYFsk11.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofYFsk11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofYFsk11.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofYFsk11.Location = New System.Drawing.Point(4, 55)
        Me.GridofYFsk11.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofYFsk11.Name = "GridofYFsk11"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofYFsk11.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofYFsk11.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofYFsk11.RowTemplate.Height = 18
        Me.GridofYFsk11.ShowCellToolTips = False
        Me.GridofYFsk11.Size = New System.Drawing.Size(453, 114)
        Me.GridofYFsk11.StandardTab = True
        Me.GridofYFsk11.TabIndex = 1
        '
        'Pnl_gm0101
        '
        Me.Pnl_gm0101.Controls.Add(Me.Label743)
        Me.Pnl_gm0101.Controls.Add(Me.Label607)
        Me.Pnl_gm0101.Controls.Add(Me.Txt_gm0600)
        Me.Pnl_gm0101.Controls.Add(Me.Txt_gm0602)
        Me.Pnl_gm0101.Controls.Add(Me.Label609)
        Me.Pnl_gm0101.Controls.Add(Me.Label608)
        Me.Pnl_gm0101.Controls.Add(Me.Txt_gm0601)
        Me.Pnl_gm0101.Location = New System.Drawing.Point(125, 192)
        Me.Pnl_gm0101.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0101.Name = "Pnl_gm0101"
        Me.Pnl_gm0101.Size = New System.Drawing.Size(315, 85)
        Me.Pnl_gm0101.TabIndex = 1
        '
        'Label743
        '
        Me.Label743.AutoSize = True
        Me.Label743.ForeColor = System.Drawing.Color.Red
        Me.Label743.Location = New System.Drawing.Point(280, 8)
        Me.Label743.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label743.Name = "Label743"
        Me.Label743.Size = New System.Drawing.Size(30, 15)
        Me.Label743.TabIndex = 27
        Me.Label743.Text = "※2"
        '
        'Label607
        '
        Me.Label607.AutoSize = True
        Me.Label607.Location = New System.Drawing.Point(12, 60)
        Me.Label607.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label607.Name = "Label607"
        Me.Label607.Size = New System.Drawing.Size(98, 15)
        Me.Label607.TabIndex = 66
        Me.Label607.Text = "耐用年数（年）"
        '
        'Txt_gm0600
        '
        Me.Txt_gm0600.Location = New System.Drawing.Point(196, 4)
        Me.Txt_gm0600.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0600.Name = "Txt_gm0600"
        Me.Txt_gm0600.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0600.TabIndex = 0
        Me.Txt_gm0600.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0602
        '
        Me.Txt_gm0602.Location = New System.Drawing.Point(196, 56)
        Me.Txt_gm0602.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0602.Name = "Txt_gm0602"
        Me.Txt_gm0602.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0602.TabIndex = 2
        Me.Txt_gm0602.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label609
        '
        Me.Label609.AutoSize = True
        Me.Label609.Location = New System.Drawing.Point(12, 8)
        Me.Label609.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label609.Name = "Label609"
        Me.Label609.Size = New System.Drawing.Size(82, 15)
        Me.Label609.TabIndex = 62
        Me.Label609.Text = "電気防食率"
        '
        'Label608
        '
        Me.Label608.AutoSize = True
        Me.Label608.Location = New System.Drawing.Point(12, 34)
        Me.Label608.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label608.Name = "Label608"
        Me.Label608.Size = New System.Drawing.Size(158, 15)
        Me.Label608.TabIndex = 64
        Me.Label608.Text = "電気防食有効年数（年）"
        '
        'Txt_gm0601
        '
        Me.Txt_gm0601.Location = New System.Drawing.Point(196, 30)
        Me.Txt_gm0601.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0601.Name = "Txt_gm0601"
        Me.Txt_gm0601.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0601.TabIndex = 1
        Me.Txt_gm0601.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pnl_gm0603
        '
        Me.Pnl_gm0603.Controls.Add(Me.Panel163)
        Me.Pnl_gm0603.Controls.Add(Me.GridofYFsk01)
        Me.Pnl_gm0603.Location = New System.Drawing.Point(4, 18)
        Me.Pnl_gm0603.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0603.Name = "Pnl_gm0603"
        Me.Pnl_gm0603.Size = New System.Drawing.Size(437, 172)
        Me.Pnl_gm0603.TabIndex = 0
        '
        'Panel163
        '
        Me.Panel163.Controls.Add(Me.Panel56)
        Me.Panel163.Controls.Add(Me.Panel93)
        Me.Panel163.Controls.Add(Me.Panel85)
        Me.Panel163.Controls.Add(Me.Panel90)
        Me.Panel163.Controls.Add(Me.Panel87)
        Me.Panel163.Controls.Add(Me.Panel91)
        Me.Panel163.Controls.Add(Me.Panel88)
        Me.Panel163.Controls.Add(Me.Panel92)
        Me.Panel163.Controls.Add(Me.Panel89)
        Me.Panel163.Location = New System.Drawing.Point(0, 0)
        Me.Panel163.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel163.Name = "Panel163"
        Me.Panel163.Size = New System.Drawing.Size(437, 56)
        Me.Panel163.TabIndex = 10
        '
        'Panel56
        '
        Me.Panel56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel56.Controls.Add(Me.Label56)
        Me.Panel56.Location = New System.Drawing.Point(4, 6)
        Me.Panel56.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(47, 50)
        Me.Panel56.TabIndex = 1
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(4, 18)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(37, 15)
        Me.Label56.TabIndex = 2
        Me.Label56.Text = "前列"
        '
        'Panel93
        '
        Me.Panel93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel93.Controls.Add(Me.Label748)
        Me.Panel93.Controls.Add(Me.Label646)
        Me.Panel93.Location = New System.Drawing.Point(354, 6)
        Me.Panel93.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel93.Name = "Panel93"
        Me.Panel93.Size = New System.Drawing.Size(77, 50)
        Me.Panel93.TabIndex = 9
        '
        'Label748
        '
        Me.Label748.AutoSize = True
        Me.Label748.ForeColor = System.Drawing.Color.Red
        Me.Label748.Location = New System.Drawing.Point(23, 31)
        Me.Label748.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label748.Name = "Label748"
        Me.Label748.Size = New System.Drawing.Size(30, 15)
        Me.Label748.TabIndex = 29
        Me.Label748.Text = "※1"
        '
        'Label646
        '
        Me.Label646.Location = New System.Drawing.Point(1, -1)
        Me.Label646.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label646.Name = "Label646"
        Me.Label646.Size = New System.Drawing.Size(80, 36)
        Me.Label646.TabIndex = 2
        Me.Label646.Text = "追加矢板" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "低減率(%)"
        Me.Label646.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel85
        '
        Me.Panel85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel85.Controls.Add(Me.Label58)
        Me.Panel85.Location = New System.Drawing.Point(126, 6)
        Me.Panel85.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(153, 26)
        Me.Panel85.TabIndex = 2
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(10, 4)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(122, 15)
        Me.Label58.TabIndex = 2
        Me.Label58.Text = "腐食速度(mm/年)"
        '
        'Panel90
        '
        Me.Panel90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel90.Controls.Add(Me.Label643)
        Me.Panel90.Location = New System.Drawing.Point(376, 31)
        Me.Panel90.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel90.Name = "Panel90"
        Me.Panel90.Size = New System.Drawing.Size(81, 24)
        Me.Panel90.TabIndex = 8
        Me.Panel90.Visible = False
        '
        'Label643
        '
        Me.Label643.AutoSize = True
        Me.Label643.Location = New System.Drawing.Point(19, 4)
        Me.Label643.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label643.Name = "Label643"
        Me.Label643.Size = New System.Drawing.Size(37, 15)
        Me.Label643.TabIndex = 2
        Me.Label643.Text = "中詰"
        '
        'Panel87
        '
        Me.Panel87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel87.Controls.Add(Me.Label59)
        Me.Panel87.Location = New System.Drawing.Point(50, 6)
        Me.Panel87.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Size = New System.Drawing.Size(77, 50)
        Me.Panel87.TabIndex = 3
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(0, 6)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(71, 36)
        Me.Label59.TabIndex = 2
        Me.Label59.Text = "範囲上限(m)"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel91
        '
        Me.Panel91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel91.Controls.Add(Me.Label644)
        Me.Panel91.Location = New System.Drawing.Point(278, 31)
        Me.Panel91.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel91.Name = "Panel91"
        Me.Panel91.Size = New System.Drawing.Size(77, 25)
        Me.Panel91.TabIndex = 7
        '
        'Label644
        '
        Me.Label644.AutoSize = True
        Me.Label644.Location = New System.Drawing.Point(19, 4)
        Me.Label644.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label644.Name = "Label644"
        Me.Label644.Size = New System.Drawing.Size(37, 15)
        Me.Label644.TabIndex = 2
        Me.Label644.Text = "海側"
        '
        'Panel88
        '
        Me.Panel88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel88.Controls.Add(Me.Label189)
        Me.Panel88.Location = New System.Drawing.Point(126, 31)
        Me.Panel88.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Size = New System.Drawing.Size(77, 25)
        Me.Panel88.TabIndex = 4
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(19, 4)
        Me.Label189.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(37, 15)
        Me.Label189.TabIndex = 2
        Me.Label189.Text = "海側"
        '
        'Panel92
        '
        Me.Panel92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel92.Controls.Add(Me.Label645)
        Me.Panel92.Location = New System.Drawing.Point(278, 6)
        Me.Panel92.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Size = New System.Drawing.Size(77, 26)
        Me.Panel92.TabIndex = 6
        '
        'Label645
        '
        Me.Label645.AutoSize = True
        Me.Label645.Location = New System.Drawing.Point(5, 5)
        Me.Label645.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label645.Name = "Label645"
        Me.Label645.Size = New System.Drawing.Size(67, 15)
        Me.Label645.TabIndex = 2
        Me.Label645.Text = "防食方法"
        '
        'Panel89
        '
        Me.Panel89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel89.Controls.Add(Me.Label227)
        Me.Panel89.Location = New System.Drawing.Point(202, 31)
        Me.Panel89.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel89.Name = "Panel89"
        Me.Panel89.Size = New System.Drawing.Size(77, 25)
        Me.Panel89.TabIndex = 5
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Location = New System.Drawing.Point(19, 4)
        Me.Label227.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(37, 15)
        Me.Label227.TabIndex = 2
        Me.Label227.Text = "陸側"
        '
        'GridofYFsk01
        '
        Me.GridofYFsk01.GARDENIA_Cell_Col_Flg = True
        Me.GridofYFsk01.GARDENIA_Cell_EditFlg = True
        Me.GridofYFsk01.GARDENIA_Cell_MAX_Value = 0
        Me.GridofYFsk01.GARDENIA_Cell_MIN_Value = 0
        Me.GridofYFsk01.GARDENIA_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofYFsk01.GARDENIA_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofYFsk01.GARDENIA_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofYFsk01.GARDENIA_CellPst_ReadOnlyFlg = False
        Me.GridofYFsk01.GARDENIA_EnterFlg = False
        Me.GridofYFsk01.GARDENIA_GridName = ""
        Me.GridofYFsk01.GARDENIA_Gyo_CFlg = False
        Me.GridofYFsk01.GARDENIA_Gyo_Nmax = 0
        Me.GridofYFsk01.GARDENIA_HelpMsgCtl = Nothing
        Me.GridofYFsk01.GARDENIA_HelpMsgFlag = False
        Me.GridofYFsk01.Gardenia_Img_Click_Flg = True
        Me.GridofYFsk01.GARDENIA_Img_Enb_Change = 0
        Me.GridofYFsk01.GARDENIA_KeyCmdDelFlg = False
        Me.GridofYFsk01.GARDENIA_LeaveEv_Flg = 0
        Me.GridofYFsk01.GARDENIA_LineMenuFlag = False
        Me.GridofYFsk01.GARDENIA_LineNoFlag = False
        Me.GridofYFsk01.GARDENIA_ReadOnly_Flg = False
        Me.GridofYFsk01.GARDENIA_RowCount = 0
        Me.GridofYFsk01.GARDENIA_SelectCellColor_Flg = False
        Me.GridofYFsk01.GARDENIA_Txt_Enb_Change = 0
        Me.GridofYFsk01.AllowUserToAddRows = False
        Me.GridofYFsk01.AllowUserToDeleteRows = False
        Me.GridofYFsk01.AllowUserToResizeColumns = False
        Me.GridofYFsk01.AllowUserToResizeRows = False
        Me.GridofYFsk01.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofYFsk01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridofYFsk01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofYFsk01.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridofYFsk01.Location = New System.Drawing.Point(4, 55)
        Me.GridofYFsk01.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofYFsk01.Name = "GridofYFsk01"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofYFsk01.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofYFsk01.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofYFsk01.RowTemplate.Height = 18
        Me.GridofYFsk01.ShowCellToolTips = False
        Me.GridofYFsk01.Size = New System.Drawing.Size(427, 114)
        Me.GridofYFsk01.StandardTab = True
        Me.GridofYFsk01.TabIndex = 0
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.Pnl_gm0601)
        Me.GroupBox25.Controls.Add(Me.Pnl_gm0602)
        Me.GroupBox25.Location = New System.Drawing.Point(44, 40)
        Me.GroupBox25.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox25.Size = New System.Drawing.Size(368, 191)
        Me.GroupBox25.TabIndex = 0
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "現況"
        '
        'Pnl_gm0601
        '
        Me.Pnl_gm0601.Controls.Add(Me.Panel174)
        Me.Pnl_gm0601.Controls.Add(Me.GridofYFsk00)
        Me.Pnl_gm0601.Location = New System.Drawing.Point(4, 18)
        Me.Pnl_gm0601.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0601.Name = "Pnl_gm0601"
        Me.Pnl_gm0601.Size = New System.Drawing.Size(360, 172)
        Me.Pnl_gm0601.TabIndex = 22
        '
        'Panel174
        '
        Me.Panel174.Controls.Add(Me.Panel175)
        Me.Panel174.Controls.Add(Me.Panel176)
        Me.Panel174.Controls.Add(Me.Panel177)
        Me.Panel174.Controls.Add(Me.Panel179)
        Me.Panel174.Controls.Add(Me.Panel181)
        Me.Panel174.Controls.Add(Me.Panel183)
        Me.Panel174.Location = New System.Drawing.Point(0, 0)
        Me.Panel174.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel174.Name = "Panel174"
        Me.Panel174.Size = New System.Drawing.Size(360, 56)
        Me.Panel174.TabIndex = 12
        '
        'Panel175
        '
        Me.Panel175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel175.Controls.Add(Me.Label656)
        Me.Panel175.Location = New System.Drawing.Point(4, 6)
        Me.Panel175.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel175.Name = "Panel175"
        Me.Panel175.Size = New System.Drawing.Size(47, 50)
        Me.Panel175.TabIndex = 1
        '
        'Label656
        '
        Me.Label656.AutoSize = True
        Me.Label656.Location = New System.Drawing.Point(4, 18)
        Me.Label656.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label656.Name = "Label656"
        Me.Label656.Size = New System.Drawing.Size(37, 15)
        Me.Label656.TabIndex = 2
        Me.Label656.Text = "前列"
        '
        'Panel176
        '
        Me.Panel176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel176.Controls.Add(Me.Label747)
        Me.Panel176.Controls.Add(Me.Label657)
        Me.Panel176.Location = New System.Drawing.Point(278, 6)
        Me.Panel176.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel176.Name = "Panel176"
        Me.Panel176.Size = New System.Drawing.Size(77, 50)
        Me.Panel176.TabIndex = 9
        '
        'Label747
        '
        Me.Label747.AutoSize = True
        Me.Label747.ForeColor = System.Drawing.Color.Red
        Me.Label747.Location = New System.Drawing.Point(23, 31)
        Me.Label747.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label747.Name = "Label747"
        Me.Label747.Size = New System.Drawing.Size(30, 15)
        Me.Label747.TabIndex = 28
        Me.Label747.Text = "※1"
        '
        'Label657
        '
        Me.Label657.Location = New System.Drawing.Point(-5, -1)
        Me.Label657.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label657.Name = "Label657"
        Me.Label657.Size = New System.Drawing.Size(80, 36)
        Me.Label657.TabIndex = 2
        Me.Label657.Text = "追加矢板" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "低減率(%)"
        Me.Label657.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel177
        '
        Me.Panel177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel177.Controls.Add(Me.Label658)
        Me.Panel177.Location = New System.Drawing.Point(126, 6)
        Me.Panel177.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel177.Name = "Panel177"
        Me.Panel177.Size = New System.Drawing.Size(153, 26)
        Me.Panel177.TabIndex = 2
        '
        'Label658
        '
        Me.Label658.AutoSize = True
        Me.Label658.Location = New System.Drawing.Point(29, 4)
        Me.Label658.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label658.Name = "Label658"
        Me.Label658.Size = New System.Drawing.Size(84, 15)
        Me.Label658.TabIndex = 2
        Me.Label658.Text = "腐食量(mm)"
        '
        'Panel179
        '
        Me.Panel179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel179.Controls.Add(Me.Label660)
        Me.Panel179.Location = New System.Drawing.Point(50, 6)
        Me.Panel179.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel179.Name = "Panel179"
        Me.Panel179.Size = New System.Drawing.Size(77, 50)
        Me.Panel179.TabIndex = 3
        '
        'Label660
        '
        Me.Label660.Location = New System.Drawing.Point(0, 6)
        Me.Label660.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label660.Name = "Label660"
        Me.Label660.Size = New System.Drawing.Size(71, 36)
        Me.Label660.TabIndex = 2
        Me.Label660.Text = "範囲上限(m)"
        Me.Label660.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel181
        '
        Me.Panel181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel181.Controls.Add(Me.Label662)
        Me.Panel181.Location = New System.Drawing.Point(126, 31)
        Me.Panel181.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel181.Name = "Panel181"
        Me.Panel181.Size = New System.Drawing.Size(77, 25)
        Me.Panel181.TabIndex = 4
        '
        'Label662
        '
        Me.Label662.AutoSize = True
        Me.Label662.Location = New System.Drawing.Point(19, 4)
        Me.Label662.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label662.Name = "Label662"
        Me.Label662.Size = New System.Drawing.Size(37, 15)
        Me.Label662.TabIndex = 2
        Me.Label662.Text = "海側"
        '
        'Panel183
        '
        Me.Panel183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel183.Controls.Add(Me.Label664)
        Me.Panel183.Location = New System.Drawing.Point(202, 31)
        Me.Panel183.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel183.Name = "Panel183"
        Me.Panel183.Size = New System.Drawing.Size(77, 25)
        Me.Panel183.TabIndex = 5
        '
        'Label664
        '
        Me.Label664.AutoSize = True
        Me.Label664.Location = New System.Drawing.Point(19, 4)
        Me.Label664.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label664.Name = "Label664"
        Me.Label664.Size = New System.Drawing.Size(37, 15)
        Me.Label664.TabIndex = 2
        Me.Label664.Text = "陸側"
        '
        'GridofYFsk00
        '
        Me.GridofYFsk00.GARDENIA_Cell_Col_Flg = True
        Me.GridofYFsk00.GARDENIA_Cell_EditFlg = True
        Me.GridofYFsk00.GARDENIA_Cell_MAX_Value = 0
        Me.GridofYFsk00.GARDENIA_Cell_MIN_Value = 0
        Me.GridofYFsk00.GARDENIA_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofYFsk00.GARDENIA_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofYFsk00.GARDENIA_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofYFsk00.GARDENIA_CellPst_ReadOnlyFlg = False
        Me.GridofYFsk00.GARDENIA_EnterFlg = False
        Me.GridofYFsk00.GARDENIA_GridName = ""
        Me.GridofYFsk00.GARDENIA_Gyo_CFlg = False
        Me.GridofYFsk00.GARDENIA_Gyo_Nmax = 0
        Me.GridofYFsk00.GARDENIA_HelpMsgCtl = Nothing
        Me.GridofYFsk00.GARDENIA_HelpMsgFlag = False
        Me.GridofYFsk00.Gardenia_Img_Click_Flg = True
        Me.GridofYFsk00.GARDENIA_Img_Enb_Change = 0
        Me.GridofYFsk00.GARDENIA_KeyCmdDelFlg = False
        Me.GridofYFsk00.GARDENIA_LeaveEv_Flg = 0
        Me.GridofYFsk00.GARDENIA_LineMenuFlag = False
        Me.GridofYFsk00.GARDENIA_LineNoFlag = False
        Me.GridofYFsk00.GARDENIA_ReadOnly_Flg = False
        Me.GridofYFsk00.GARDENIA_RowCount = 0
        Me.GridofYFsk00.GARDENIA_SelectCellColor_Flg = False
        Me.GridofYFsk00.GARDENIA_Txt_Enb_Change = 0
        Me.GridofYFsk00.AllowUserToAddRows = False
        Me.GridofYFsk00.AllowUserToDeleteRows = False
        Me.GridofYFsk00.AllowUserToResizeColumns = False
        Me.GridofYFsk00.AllowUserToResizeRows = False
        Me.GridofYFsk00.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofYFsk00.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridofYFsk00.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofYFsk00.DefaultCellStyle = DataGridViewCellStyle8
        Me.GridofYFsk00.Location = New System.Drawing.Point(4, 55)
        Me.GridofYFsk00.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofYFsk00.Name = "GridofYFsk00"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofYFsk00.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridofYFsk00.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofYFsk00.RowTemplate.Height = 18
        Me.GridofYFsk00.ShowCellToolTips = False
        Me.GridofYFsk00.Size = New System.Drawing.Size(351, 114)
        Me.GridofYFsk00.StandardTab = True
        Me.GridofYFsk00.TabIndex = 0
        '
        'Pnl_gm0602
        '
        Me.Pnl_gm0602.Controls.Add(Me.Panel178)
        Me.Pnl_gm0602.Controls.Add(Me.GridofYFsk10)
        Me.Pnl_gm0602.Location = New System.Drawing.Point(4, 191)
        Me.Pnl_gm0602.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0602.Name = "Pnl_gm0602"
        Me.Pnl_gm0602.Size = New System.Drawing.Size(381, 172)
        Me.Pnl_gm0602.TabIndex = 23
        '
        'Panel178
        '
        Me.Panel178.Controls.Add(Me.Panel180)
        Me.Panel178.Controls.Add(Me.Panel182)
        Me.Panel178.Controls.Add(Me.Panel184)
        Me.Panel178.Controls.Add(Me.Panel185)
        Me.Panel178.Controls.Add(Me.Panel186)
        Me.Panel178.Controls.Add(Me.Panel187)
        Me.Panel178.Location = New System.Drawing.Point(0, 0)
        Me.Panel178.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel178.Name = "Panel178"
        Me.Panel178.Size = New System.Drawing.Size(381, 56)
        Me.Panel178.TabIndex = 23
        '
        'Panel180
        '
        Me.Panel180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel180.Controls.Add(Me.Label659)
        Me.Panel180.Controls.Add(Me.Panel194)
        Me.Panel180.Location = New System.Drawing.Point(4, 6)
        Me.Panel180.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel180.Name = "Panel180"
        Me.Panel180.Size = New System.Drawing.Size(53, 50)
        Me.Panel180.TabIndex = 1
        '
        'Label659
        '
        Me.Label659.AutoSize = True
        Me.Label659.Location = New System.Drawing.Point(7, 18)
        Me.Label659.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label659.Name = "Label659"
        Me.Label659.Size = New System.Drawing.Size(37, 15)
        Me.Label659.TabIndex = 2
        Me.Label659.Text = "後列"
        '
        'Panel194
        '
        Me.Panel194.Location = New System.Drawing.Point(43, 40)
        Me.Panel194.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel194.Name = "Panel194"
        Me.Panel194.Size = New System.Drawing.Size(72, 58)
        Me.Panel194.TabIndex = 21
        '
        'Panel182
        '
        Me.Panel182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel182.Controls.Add(Me.Label661)
        Me.Panel182.Location = New System.Drawing.Point(296, 6)
        Me.Panel182.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel182.Name = "Panel182"
        Me.Panel182.Size = New System.Drawing.Size(81, 50)
        Me.Panel182.TabIndex = 9
        '
        'Label661
        '
        Me.Label661.Location = New System.Drawing.Point(1, 6)
        Me.Label661.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label661.Name = "Label661"
        Me.Label661.Size = New System.Drawing.Size(80, 36)
        Me.Label661.TabIndex = 2
        Me.Label661.Text = "追加矢板" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "低減率(%)"
        Me.Label661.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel184
        '
        Me.Panel184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel184.Controls.Add(Me.Label663)
        Me.Panel184.Location = New System.Drawing.Point(136, 6)
        Me.Panel184.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel184.Name = "Panel184"
        Me.Panel184.Size = New System.Drawing.Size(161, 26)
        Me.Panel184.TabIndex = 2
        '
        'Label663
        '
        Me.Label663.AutoSize = True
        Me.Label663.Location = New System.Drawing.Point(32, 4)
        Me.Label663.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label663.Name = "Label663"
        Me.Label663.Size = New System.Drawing.Size(91, 15)
        Me.Label663.TabIndex = 2
        Me.Label663.Text = "腐食しろ(mm)"
        '
        'Panel185
        '
        Me.Panel185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel185.Controls.Add(Me.Label665)
        Me.Panel185.Location = New System.Drawing.Point(56, 6)
        Me.Panel185.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel185.Name = "Panel185"
        Me.Panel185.Size = New System.Drawing.Size(81, 50)
        Me.Panel185.TabIndex = 3
        '
        'Label665
        '
        Me.Label665.Location = New System.Drawing.Point(4, 6)
        Me.Label665.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label665.Name = "Label665"
        Me.Label665.Size = New System.Drawing.Size(71, 36)
        Me.Label665.TabIndex = 2
        Me.Label665.Text = "範囲上限(m)"
        Me.Label665.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel186
        '
        Me.Panel186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel186.Controls.Add(Me.Label666)
        Me.Panel186.Location = New System.Drawing.Point(136, 31)
        Me.Panel186.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel186.Name = "Panel186"
        Me.Panel186.Size = New System.Drawing.Size(81, 24)
        Me.Panel186.TabIndex = 4
        '
        'Label666
        '
        Me.Label666.AutoSize = True
        Me.Label666.Location = New System.Drawing.Point(19, 4)
        Me.Label666.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label666.Name = "Label666"
        Me.Label666.Size = New System.Drawing.Size(37, 15)
        Me.Label666.TabIndex = 2
        Me.Label666.Text = "陸側"
        '
        'Panel187
        '
        Me.Panel187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel187.Controls.Add(Me.Label667)
        Me.Panel187.Location = New System.Drawing.Point(216, 31)
        Me.Panel187.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel187.Name = "Panel187"
        Me.Panel187.Size = New System.Drawing.Size(81, 24)
        Me.Panel187.TabIndex = 5
        '
        'Label667
        '
        Me.Label667.AutoSize = True
        Me.Label667.Location = New System.Drawing.Point(19, 4)
        Me.Label667.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label667.Name = "Label667"
        Me.Label667.Size = New System.Drawing.Size(37, 15)
        Me.Label667.TabIndex = 2
        Me.Label667.Text = "中詰"
        '
        'GridofYFsk10
        '
        Me.GridofYFsk10.GARDENIA_Cell_Col_Flg = True
        Me.GridofYFsk10.GARDENIA_Cell_EditFlg = True
        Me.GridofYFsk10.GARDENIA_Cell_MAX_Value = 0
        Me.GridofYFsk10.GARDENIA_Cell_MIN_Value = 0
        Me.GridofYFsk10.GARDENIA_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofYFsk10.GARDENIA_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofYFsk10.GARDENIA_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofYFsk10.GARDENIA_CellPst_ReadOnlyFlg = False
        Me.GridofYFsk10.GARDENIA_EnterFlg = False
        Me.GridofYFsk10.GARDENIA_GridName = ""
        Me.GridofYFsk10.GARDENIA_Gyo_CFlg = False
        Me.GridofYFsk10.GARDENIA_Gyo_Nmax = 0
        Me.GridofYFsk10.GARDENIA_HelpMsgCtl = Nothing
        Me.GridofYFsk10.GARDENIA_HelpMsgFlag = False
        Me.GridofYFsk10.Gardenia_Img_Click_Flg = True
        Me.GridofYFsk10.GARDENIA_Img_Enb_Change = 0
        Me.GridofYFsk10.GARDENIA_KeyCmdDelFlg = False
        Me.GridofYFsk10.GARDENIA_LeaveEv_Flg = 0
        Me.GridofYFsk10.GARDENIA_LineMenuFlag = False
        Me.GridofYFsk10.GARDENIA_LineNoFlag = False
        Me.GridofYFsk10.GARDENIA_ReadOnly_Flg = False
        Me.GridofYFsk10.GARDENIA_RowCount = 0
        Me.GridofYFsk10.GARDENIA_SelectCellColor_Flg = False
        Me.GridofYFsk10.GARDENIA_Txt_Enb_Change = 0
        Me.GridofYFsk10.AllowUserToAddRows = False
        Me.GridofYFsk10.AllowUserToDeleteRows = False
        Me.GridofYFsk10.AllowUserToResizeColumns = False
        Me.GridofYFsk10.AllowUserToResizeRows = False
        Me.GridofYFsk10.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofYFsk10.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.GridofYFsk10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofYFsk10.DefaultCellStyle = DataGridViewCellStyle11
        Me.GridofYFsk10.Location = New System.Drawing.Point(4, 55)
        Me.GridofYFsk10.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofYFsk10.Name = "GridofYFsk10"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofYFsk10.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.GridofYFsk10.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofYFsk10.RowTemplate.Height = 18
        Me.GridofYFsk10.ShowCellToolTips = False
        Me.GridofYFsk10.Size = New System.Drawing.Size(373, 114)
        Me.GridofYFsk10.StandardTab = True
        Me.GridofYFsk10.TabIndex = 1
        '
        'Bt_Help0600
        '
        Me.Bt_Help0600.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0600.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0600.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0600.Name = "Bt_Help0600"
        Me.Bt_Help0600.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0600.TabIndex = 20
        Me.Bt_Help0600.Text = "ヘルプ"
        Me.Bt_Help0600.UseVisualStyleBackColor = True
        '
        'Tab_P061
        '
        Me.Tab_P061.Controls.Add(Me.Label258)
        Me.Tab_P061.Controls.Add(Me.Bt_Help0601)
        Me.Tab_P061.Controls.Add(Me.GroupBox60)
        Me.Tab_P061.Controls.Add(Me.GroupBox27)
        Me.Tab_P061.Controls.Add(Me.Panel52)
        Me.Tab_P061.Controls.Add(Me.GroupBox28)
        Me.Tab_P061.Controls.Add(Me.Pnl_gm0600)
        Me.Tab_P061.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P061.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P061.Name = "Tab_P061"
        Me.Tab_P061.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P061.TabIndex = 1
        Me.Tab_P061.Text = "その他"
        Me.Tab_P061.UseVisualStyleBackColor = True
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.ForeColor = System.Drawing.Color.Red
        Me.Label258.Location = New System.Drawing.Point(49, 75)
        Me.Label258.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(295, 15)
        Me.Label258.TabIndex = 29
        Me.Label258.Text = "※．「0.0」を設定した場合、100.0が設定されます"
        Me.Label258.Visible = False
        '
        'Bt_Help0601
        '
        Me.Bt_Help0601.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0601.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0601.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0601.Name = "Bt_Help0601"
        Me.Bt_Help0601.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0601.TabIndex = 21
        Me.Bt_Help0601.Text = "ヘルプ"
        Me.Bt_Help0601.UseVisualStyleBackColor = True
        '
        'GroupBox60
        '
        Me.GroupBox60.Controls.Add(Me.GroupBox40)
        Me.GroupBox60.Controls.Add(Me.GroupBox59)
        Me.GroupBox60.Location = New System.Drawing.Point(213, 101)
        Me.GroupBox60.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox60.Size = New System.Drawing.Size(524, 178)
        Me.GroupBox60.TabIndex = 1
        Me.GroupBox60.TabStop = False
        Me.GroupBox60.Text = "鋼矢板"
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.Txt_gm0604)
        Me.GroupBox40.Controls.Add(Me.GroupBox39)
        Me.GroupBox40.Location = New System.Drawing.Point(15, 100)
        Me.GroupBox40.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox40.Size = New System.Drawing.Size(494, 69)
        Me.GroupBox40.TabIndex = 1
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "腐食後の断面性能有効桁数"
        '
        'Txt_gm0604
        '
        Me.Txt_gm0604.Location = New System.Drawing.Point(23, 26)
        Me.Txt_gm0604.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0604.Name = "Txt_gm0604"
        Me.Txt_gm0604.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0604.TabIndex = 1
        Me.Txt_gm0604.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.Opt_gm0603)
        Me.GroupBox39.Controls.Add(Me.Opt_gm0602)
        Me.GroupBox39.Location = New System.Drawing.Point(121, 19)
        Me.GroupBox39.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox39.Size = New System.Drawing.Size(288, 44)
        Me.GroupBox39.TabIndex = 2
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "丸め方法"
        '
        'Opt_gm0603
        '
        Me.Opt_gm0603.AutoSize = True
        Me.Opt_gm0603.Location = New System.Drawing.Point(160, 18)
        Me.Opt_gm0603.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0603.Name = "Opt_gm0603"
        Me.Opt_gm0603.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0603.TabIndex = 1
        Me.Opt_gm0603.TabStop = True
        Me.Opt_gm0603.Text = "四捨五入"
        Me.Opt_gm0603.UseVisualStyleBackColor = True
        '
        'Opt_gm0602
        '
        Me.Opt_gm0602.AutoSize = True
        Me.Opt_gm0602.Location = New System.Drawing.Point(33, 18)
        Me.Opt_gm0602.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0602.Name = "Opt_gm0602"
        Me.Opt_gm0602.Size = New System.Drawing.Size(67, 19)
        Me.Opt_gm0602.TabIndex = 0
        Me.Opt_gm0602.TabStop = True
        Me.Opt_gm0602.Text = "切捨て"
        Me.Opt_gm0602.UseVisualStyleBackColor = True
        '
        'GroupBox59
        '
        Me.GroupBox59.Controls.Add(Me.Opt_gm0601)
        Me.GroupBox59.Controls.Add(Me.Opt_gm0600)
        Me.GroupBox59.Location = New System.Drawing.Point(17, 18)
        Me.GroupBox59.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox59.Size = New System.Drawing.Size(492, 76)
        Me.GroupBox59.TabIndex = 0
        Me.GroupBox59.TabStop = False
        Me.GroupBox59.Text = "腐食後の断面性能算出方法"
        '
        'Opt_gm0601
        '
        Me.Opt_gm0601.AutoSize = True
        Me.Opt_gm0601.Location = New System.Drawing.Point(19, 45)
        Me.Opt_gm0601.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0601.Name = "Opt_gm0601"
        Me.Opt_gm0601.Size = New System.Drawing.Size(361, 19)
        Me.Opt_gm0601.TabIndex = 1
        Me.Opt_gm0601.TabStop = True
        Me.Opt_gm0601.Text = "残存断面性能から断面係数・断面二次モーメントを算出"
        Me.Opt_gm0601.UseVisualStyleBackColor = True
        '
        'Opt_gm0600
        '
        Me.Opt_gm0600.AutoSize = True
        Me.Opt_gm0600.Location = New System.Drawing.Point(19, 19)
        Me.Opt_gm0600.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0600.Name = "Opt_gm0600"
        Me.Opt_gm0600.Size = New System.Drawing.Size(320, 19)
        Me.Opt_gm0600.TabIndex = 0
        Me.Opt_gm0600.TabStop = True
        Me.Opt_gm0600.Text = "腐食後の断面係数から断面二次モーメントを算出"
        Me.Opt_gm0600.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Label108)
        Me.GroupBox27.Controls.Add(Me.Label107)
        Me.GroupBox27.Controls.Add(Me.Label12)
        Me.GroupBox27.Controls.Add(Me.Label106)
        Me.GroupBox27.Controls.Add(Me.Txt_gm0610)
        Me.GroupBox27.Controls.Add(Me.Label105)
        Me.GroupBox27.Controls.Add(Me.Txt_gm0609)
        Me.GroupBox27.Controls.Add(Me.Label11)
        Me.GroupBox27.Controls.Add(Me.Txt_gm0608)
        Me.GroupBox27.Location = New System.Drawing.Point(478, 299)
        Me.GroupBox27.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox27.Size = New System.Drawing.Size(260, 106)
        Me.GroupBox27.TabIndex = 3
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "腹起こし"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(131, 78)
        Me.Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(32, 15)
        Me.Label108.TabIndex = 15
        Me.Label108.Text = "(年)"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(99, 52)
        Me.Label107.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(62, 15)
        Me.Label107.TabIndex = 14
        Me.Label107.Text = "(mm/年)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(99, 28)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 15)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "(mm)"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(16, 78)
        Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(67, 15)
        Me.Label106.TabIndex = 12
        Me.Label106.Text = "耐用年数"
        '
        'Txt_gm0610
        '
        Me.Txt_gm0610.Location = New System.Drawing.Point(167, 72)
        Me.Txt_gm0610.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0610.Name = "Txt_gm0610"
        Me.Txt_gm0610.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0610.TabIndex = 2
        Me.Txt_gm0610.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(16, 52)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(67, 15)
        Me.Label105.TabIndex = 10
        Me.Label105.Text = "腐食速度"
        '
        'Txt_gm0609
        '
        Me.Txt_gm0609.Location = New System.Drawing.Point(167, 47)
        Me.Txt_gm0609.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0609.Name = "Txt_gm0609"
        Me.Txt_gm0609.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0609.TabIndex = 1
        Me.Txt_gm0609.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 28)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 15)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "腐食しろ"
        '
        'Txt_gm0608
        '
        Me.Txt_gm0608.Location = New System.Drawing.Point(167, 22)
        Me.Txt_gm0608.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0608.Name = "Txt_gm0608"
        Me.Txt_gm0608.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0608.TabIndex = 0
        Me.Txt_gm0608.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel52
        '
        Me.Panel52.Controls.Add(Me.Cmb_gm0600)
        Me.Panel52.Controls.Add(Me.Btn_gm0601)
        Me.Panel52.Controls.Add(Me.Btn_gm0600)
        Me.Panel52.Location = New System.Drawing.Point(315, 35)
        Me.Panel52.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(337, 31)
        Me.Panel52.TabIndex = 0
        Me.Panel52.Visible = False
        '
        'Cmb_gm0600
        '
        Me.Cmb_gm0600.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0600.FormattingEnabled = True
        Me.Cmb_gm0600.Location = New System.Drawing.Point(3, 2)
        Me.Cmb_gm0600.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0600.Name = "Cmb_gm0600"
        Me.Cmb_gm0600.Size = New System.Drawing.Size(185, 23)
        Me.Cmb_gm0600.TabIndex = 0
        '
        'Btn_gm0601
        '
        Me.Btn_gm0601.Location = New System.Drawing.Point(235, 1)
        Me.Btn_gm0601.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0601.Name = "Btn_gm0601"
        Me.Btn_gm0601.Size = New System.Drawing.Size(40, 28)
        Me.Btn_gm0601.TabIndex = 2
        Me.Btn_gm0601.Text = ">"
        Me.Btn_gm0601.UseVisualStyleBackColor = True
        '
        'Btn_gm0600
        '
        Me.Btn_gm0600.Location = New System.Drawing.Point(195, 1)
        Me.Btn_gm0600.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0600.Name = "Btn_gm0600"
        Me.Btn_gm0600.Size = New System.Drawing.Size(40, 28)
        Me.Btn_gm0600.TabIndex = 1
        Me.Btn_gm0600.Text = "<"
        Me.Btn_gm0600.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Label109)
        Me.GroupBox28.Controls.Add(Me.Label110)
        Me.GroupBox28.Controls.Add(Me.Label111)
        Me.GroupBox28.Controls.Add(Me.Label112)
        Me.GroupBox28.Controls.Add(Me.Txt_gm0607)
        Me.GroupBox28.Controls.Add(Me.Label113)
        Me.GroupBox28.Controls.Add(Me.Txt_gm0606)
        Me.GroupBox28.Controls.Add(Me.Label114)
        Me.GroupBox28.Controls.Add(Me.Txt_gm0605)
        Me.GroupBox28.Location = New System.Drawing.Point(213, 299)
        Me.GroupBox28.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox28.Size = New System.Drawing.Size(260, 106)
        Me.GroupBox28.TabIndex = 2
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "タイロッド"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(131, 78)
        Me.Label109.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(32, 15)
        Me.Label109.TabIndex = 15
        Me.Label109.Text = "(年)"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(99, 52)
        Me.Label110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(62, 15)
        Me.Label110.TabIndex = 14
        Me.Label110.Text = "(mm/年)"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(99, 28)
        Me.Label111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(39, 15)
        Me.Label111.TabIndex = 13
        Me.Label111.Text = "(mm)"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(16, 78)
        Me.Label112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(67, 15)
        Me.Label112.TabIndex = 12
        Me.Label112.Text = "耐用年数"
        '
        'Txt_gm0607
        '
        Me.Txt_gm0607.Location = New System.Drawing.Point(167, 72)
        Me.Txt_gm0607.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0607.Name = "Txt_gm0607"
        Me.Txt_gm0607.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0607.TabIndex = 2
        Me.Txt_gm0607.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(16, 52)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(67, 15)
        Me.Label113.TabIndex = 10
        Me.Label113.Text = "腐食速度"
        '
        'Txt_gm0606
        '
        Me.Txt_gm0606.Location = New System.Drawing.Point(167, 47)
        Me.Txt_gm0606.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0606.Name = "Txt_gm0606"
        Me.Txt_gm0606.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0606.TabIndex = 1
        Me.Txt_gm0606.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(16, 28)
        Me.Label114.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(59, 15)
        Me.Label114.TabIndex = 8
        Me.Label114.Text = "腐食しろ"
        '
        'Txt_gm0605
        '
        Me.Txt_gm0605.Location = New System.Drawing.Point(167, 22)
        Me.Txt_gm0605.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0605.Name = "Txt_gm0605"
        Me.Txt_gm0605.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0605.TabIndex = 0
        Me.Txt_gm0605.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pnl_gm0600
        '
        Me.Pnl_gm0600.Controls.Add(Me.Label745)
        Me.Pnl_gm0600.Controls.Add(Me.Txt_gm0603)
        Me.Pnl_gm0600.Controls.Add(Me.Label187)
        Me.Pnl_gm0600.Location = New System.Drawing.Point(47, 30)
        Me.Pnl_gm0600.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0600.Name = "Pnl_gm0600"
        Me.Pnl_gm0600.Size = New System.Drawing.Size(260, 41)
        Me.Pnl_gm0600.TabIndex = 0
        Me.Pnl_gm0600.Visible = False
        '
        'Label745
        '
        Me.Label745.AutoSize = True
        Me.Label745.ForeColor = System.Drawing.Color.Red
        Me.Label745.Location = New System.Drawing.Point(216, 13)
        Me.Label745.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label745.Name = "Label745"
        Me.Label745.Size = New System.Drawing.Size(22, 15)
        Me.Label745.TabIndex = 25
        Me.Label745.Text = "※"
        '
        'Txt_gm0603
        '
        Me.Txt_gm0603.Location = New System.Drawing.Point(131, 9)
        Me.Txt_gm0603.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0603.Name = "Txt_gm0603"
        Me.Txt_gm0603.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0603.TabIndex = 0
        Me.Txt_gm0603.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(11, 6)
        Me.Label187.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(94, 30)
        Me.Label187.TabIndex = 3
        Me.Label187.Text = "追加鋼矢板の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "低減率 (%)"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label187.Visible = False
        '
        'FrmM_FskSgn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 861)
        Me.Controls.Add(Me.Tab_C006)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_FskSgn"
        Me.Text = "FrmM_FskSgn"
        Me.Tab_C006.ResumeLayout(False)
        Me.Tab_P060.ResumeLayout(False)
        Me.Tab_P060.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.Pnl_gm0604.ResumeLayout(False)
        Me.Panel164.ResumeLayout(False)
        Me.Panel165.ResumeLayout(False)
        Me.Panel165.PerformLayout()
        Me.Panel166.ResumeLayout(False)
        Me.Panel167.ResumeLayout(False)
        Me.Panel167.PerformLayout()
        Me.Panel168.ResumeLayout(False)
        Me.Panel168.PerformLayout()
        Me.Panel169.ResumeLayout(False)
        Me.Panel170.ResumeLayout(False)
        Me.Panel170.PerformLayout()
        Me.Panel171.ResumeLayout(False)
        Me.Panel171.PerformLayout()
        Me.Panel172.ResumeLayout(False)
        Me.Panel172.PerformLayout()
        Me.Panel173.ResumeLayout(False)
        Me.Panel173.PerformLayout()
        CType(Me.GridofYFsk11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_gm0101.ResumeLayout(False)
        Me.Pnl_gm0101.PerformLayout()
        Me.Pnl_gm0603.ResumeLayout(False)
        Me.Panel163.ResumeLayout(False)
        Me.Panel56.ResumeLayout(False)
        Me.Panel56.PerformLayout()
        Me.Panel93.ResumeLayout(False)
        Me.Panel93.PerformLayout()
        Me.Panel85.ResumeLayout(False)
        Me.Panel85.PerformLayout()
        Me.Panel90.ResumeLayout(False)
        Me.Panel90.PerformLayout()
        Me.Panel87.ResumeLayout(False)
        Me.Panel91.ResumeLayout(False)
        Me.Panel91.PerformLayout()
        Me.Panel88.ResumeLayout(False)
        Me.Panel88.PerformLayout()
        Me.Panel92.ResumeLayout(False)
        Me.Panel92.PerformLayout()
        Me.Panel89.ResumeLayout(False)
        Me.Panel89.PerformLayout()
        CType(Me.GridofYFsk01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox25.ResumeLayout(False)
        Me.Pnl_gm0601.ResumeLayout(False)
        Me.Panel174.ResumeLayout(False)
        Me.Panel175.ResumeLayout(False)
        Me.Panel175.PerformLayout()
        Me.Panel176.ResumeLayout(False)
        Me.Panel176.PerformLayout()
        Me.Panel177.ResumeLayout(False)
        Me.Panel177.PerformLayout()
        Me.Panel179.ResumeLayout(False)
        Me.Panel181.ResumeLayout(False)
        Me.Panel181.PerformLayout()
        Me.Panel183.ResumeLayout(False)
        Me.Panel183.PerformLayout()
        CType(Me.GridofYFsk00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_gm0602.ResumeLayout(False)
        Me.Panel178.ResumeLayout(False)
        Me.Panel180.ResumeLayout(False)
        Me.Panel180.PerformLayout()
        Me.Panel182.ResumeLayout(False)
        Me.Panel184.ResumeLayout(False)
        Me.Panel184.PerformLayout()
        Me.Panel185.ResumeLayout(False)
        Me.Panel186.ResumeLayout(False)
        Me.Panel186.PerformLayout()
        Me.Panel187.ResumeLayout(False)
        Me.Panel187.PerformLayout()
        CType(Me.GridofYFsk10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_P061.ResumeLayout(False)
        Me.Tab_P061.PerformLayout()
        Me.GroupBox60.ResumeLayout(False)
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        Me.GroupBox59.ResumeLayout(False)
        Me.GroupBox59.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.Panel52.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.Pnl_gm0600.ResumeLayout(False)
        Me.Pnl_gm0600.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Tab_C006 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_P060 As System.Windows.Forms.TabPage
    Friend WithEvents Label744 As System.Windows.Forms.Label
    Friend WithEvents Label740 As System.Windows.Forms.Label
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents Pnl_gm0604 As System.Windows.Forms.Panel
    Friend WithEvents Panel164 As System.Windows.Forms.Panel
    Friend WithEvents Panel165 As System.Windows.Forms.Panel
    Friend WithEvents Label647 As System.Windows.Forms.Label
    Friend WithEvents Panel166 As System.Windows.Forms.Panel
    Friend WithEvents Label648 As System.Windows.Forms.Label
    Friend WithEvents Panel167 As System.Windows.Forms.Panel
    Friend WithEvents Label649 As System.Windows.Forms.Label
    Friend WithEvents Panel168 As System.Windows.Forms.Panel
    Friend WithEvents Label650 As System.Windows.Forms.Label
    Friend WithEvents Panel169 As System.Windows.Forms.Panel
    Friend WithEvents Label651 As System.Windows.Forms.Label
    Friend WithEvents Panel170 As System.Windows.Forms.Panel
    Friend WithEvents Label652 As System.Windows.Forms.Label
    Friend WithEvents Panel171 As System.Windows.Forms.Panel
    Friend WithEvents Label653 As System.Windows.Forms.Label
    Friend WithEvents Panel172 As System.Windows.Forms.Panel
    Friend WithEvents Label654 As System.Windows.Forms.Label
    Friend WithEvents Panel173 As System.Windows.Forms.Panel
    Friend WithEvents Label655 As System.Windows.Forms.Label
    Friend WithEvents GridofYFsk11 As GARDENIA_GRID
    Friend WithEvents Pnl_gm0101 As System.Windows.Forms.Panel
    Friend WithEvents Label743 As System.Windows.Forms.Label
    Friend WithEvents Label607 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0600 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0602 As System.Windows.Forms.TextBox
    Friend WithEvents Label609 As System.Windows.Forms.Label
    Friend WithEvents Label608 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0601 As System.Windows.Forms.TextBox
    Friend WithEvents Pnl_gm0603 As System.Windows.Forms.Panel
    Friend WithEvents Panel163 As System.Windows.Forms.Panel
    Friend WithEvents Panel56 As System.Windows.Forms.Panel
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Panel93 As System.Windows.Forms.Panel
    Friend WithEvents Label748 As System.Windows.Forms.Label
    Friend WithEvents Label646 As System.Windows.Forms.Label
    Friend WithEvents Panel85 As System.Windows.Forms.Panel
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Panel90 As System.Windows.Forms.Panel
    Friend WithEvents Label643 As System.Windows.Forms.Label
    Friend WithEvents Panel87 As System.Windows.Forms.Panel
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Panel91 As System.Windows.Forms.Panel
    Friend WithEvents Label644 As System.Windows.Forms.Label
    Friend WithEvents Panel88 As System.Windows.Forms.Panel
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Panel92 As System.Windows.Forms.Panel
    Friend WithEvents Label645 As System.Windows.Forms.Label
    Friend WithEvents Panel89 As System.Windows.Forms.Panel
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents GridofYFsk01 As GARDENIA_GRID
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents Pnl_gm0601 As System.Windows.Forms.Panel
    Friend WithEvents Panel174 As System.Windows.Forms.Panel
    Friend WithEvents Panel175 As System.Windows.Forms.Panel
    Friend WithEvents Label656 As System.Windows.Forms.Label
    Friend WithEvents Panel176 As System.Windows.Forms.Panel
    Friend WithEvents Label747 As System.Windows.Forms.Label
    Friend WithEvents Label657 As System.Windows.Forms.Label
    Friend WithEvents Panel177 As System.Windows.Forms.Panel
    Friend WithEvents Label658 As System.Windows.Forms.Label
    Friend WithEvents Panel179 As System.Windows.Forms.Panel
    Friend WithEvents Label660 As System.Windows.Forms.Label
    Friend WithEvents Panel181 As System.Windows.Forms.Panel
    Friend WithEvents Label662 As System.Windows.Forms.Label
    Friend WithEvents Panel183 As System.Windows.Forms.Panel
    Friend WithEvents Label664 As System.Windows.Forms.Label
    Friend WithEvents GridofYFsk00 As GARDENIA_GRID
    Friend WithEvents Pnl_gm0602 As System.Windows.Forms.Panel
    Friend WithEvents Panel178 As System.Windows.Forms.Panel
    Friend WithEvents Panel180 As System.Windows.Forms.Panel
    Friend WithEvents Label659 As System.Windows.Forms.Label
    Friend WithEvents Panel194 As System.Windows.Forms.Panel
    Friend WithEvents Panel182 As System.Windows.Forms.Panel
    Friend WithEvents Label661 As System.Windows.Forms.Label
    Friend WithEvents Panel184 As System.Windows.Forms.Panel
    Friend WithEvents Label663 As System.Windows.Forms.Label
    Friend WithEvents Panel185 As System.Windows.Forms.Panel
    Friend WithEvents Label665 As System.Windows.Forms.Label
    Friend WithEvents Panel186 As System.Windows.Forms.Panel
    Friend WithEvents Label666 As System.Windows.Forms.Label
    Friend WithEvents Panel187 As System.Windows.Forms.Panel
    Friend WithEvents Label667 As System.Windows.Forms.Label
    Friend WithEvents GridofYFsk10 As GARDENIA_GRID
    Friend WithEvents Bt_Help0600 As System.Windows.Forms.Button
    Friend WithEvents Tab_P061 As System.Windows.Forms.TabPage
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Bt_Help0601 As System.Windows.Forms.Button
    Friend WithEvents GroupBox60 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_gm0604 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox39 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0603 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0602 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox59 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0601 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0600 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0610 As System.Windows.Forms.TextBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0609 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0608 As System.Windows.Forms.TextBox
    Friend WithEvents Panel52 As System.Windows.Forms.Panel
    Friend WithEvents Cmb_gm0600 As System.Windows.Forms.ComboBox
    Friend WithEvents Btn_gm0601 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0600 As System.Windows.Forms.Button
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0607 As System.Windows.Forms.TextBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0606 As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0605 As System.Windows.Forms.TextBox
    Friend WithEvents Pnl_gm0600 As System.Windows.Forms.Panel
    Friend WithEvents Label745 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0603 As System.Windows.Forms.TextBox
    Friend WithEvents Label187 As System.Windows.Forms.Label

End Class
