<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmM_NinDos_Dat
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
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Pnl_gm05007 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Btn_gm0400 = New System.Windows.Forms.Button()
        Me.Pnl_gm05002 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Pnl_gm05000 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Pnl_gm05001 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Pnl_gm05003 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Pnl_gm05006 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Pnl_gm05004 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Pnl_gm05005 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.Tab_P00 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm051 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm050 = New System.Windows.Forms.RadioButton()
        Me.Pic_gm0500 = New System.Windows.Forms.PictureBox()
        Me.GridofDList = New VELRAVIA.AEC_GRID()
        Me.Panel15.SuspendLayout()
        Me.Pnl_gm05007.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Pnl_gm05002.SuspendLayout()
        Me.Pnl_gm05000.SuspendLayout()
        Me.Pnl_gm05001.SuspendLayout()
        Me.Pnl_gm05003.SuspendLayout()
        Me.Pnl_gm05006.SuspendLayout()
        Me.Pnl_gm05004.SuspendLayout()
        Me.Pnl_gm05005.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.Tab_P00.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Pic_gm0500, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofDList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Pnl_gm05007)
        Me.Panel15.Controls.Add(Me.Panel1)
        Me.Panel15.Controls.Add(Me.Pnl_gm05002)
        Me.Panel15.Controls.Add(Me.Pnl_gm05000)
        Me.Panel15.Controls.Add(Me.Pnl_gm05001)
        Me.Panel15.Controls.Add(Me.Pnl_gm05003)
        Me.Panel15.Controls.Add(Me.Pnl_gm05006)
        Me.Panel15.Controls.Add(Me.Pnl_gm05004)
        Me.Panel15.Controls.Add(Me.Pnl_gm05005)
        Me.Panel15.Location = New System.Drawing.Point(4, 68)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(365, 58)
        Me.Panel15.TabIndex = 3
        '
        'Pnl_gm05007
        '
        Me.Pnl_gm05007.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm05007.Controls.Add(Me.Label3)
        Me.Pnl_gm05007.Location = New System.Drawing.Point(432, 6)
        Me.Pnl_gm05007.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm05007.Name = "Pnl_gm05007"
        Me.Pnl_gm05007.Size = New System.Drawing.Size(77, 51)
        Me.Pnl_gm05007.TabIndex = 28
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(-1, 9)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 39)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "受働" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "崩壊角(度)"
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
        Me.Btn_gm0400.Text = "高さ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "取得"
        Me.Btn_gm0400.UseVisualStyleBackColor = True
        '
        'Pnl_gm05002
        '
        Me.Pnl_gm05002.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm05002.Controls.Add(Me.Label2)
        Me.Pnl_gm05002.Location = New System.Drawing.Point(128, 31)
        Me.Pnl_gm05002.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm05002.Name = "Pnl_gm05002"
        Me.Pnl_gm05002.Size = New System.Drawing.Size(77, 26)
        Me.Pnl_gm05002.TabIndex = 26
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 5)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "層下限"
        '
        'Pnl_gm05000
        '
        Me.Pnl_gm05000.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm05000.Controls.Add(Me.Label1)
        Me.Pnl_gm05000.Location = New System.Drawing.Point(52, 6)
        Me.Pnl_gm05000.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm05000.Name = "Pnl_gm05000"
        Me.Pnl_gm05000.Size = New System.Drawing.Size(153, 26)
        Me.Pnl_gm05000.TabIndex = 25
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(48, 5)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "標高(m)"
        '
        'Pnl_gm05001
        '
        Me.Pnl_gm05001.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm05001.Controls.Add(Me.Label13)
        Me.Pnl_gm05001.Location = New System.Drawing.Point(52, 31)
        Me.Pnl_gm05001.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm05001.Name = "Pnl_gm05001"
        Me.Pnl_gm05001.Size = New System.Drawing.Size(77, 26)
        Me.Pnl_gm05001.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(11, 5)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 15)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "層上限"
        '
        'Pnl_gm05003
        '
        Me.Pnl_gm05003.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm05003.Controls.Add(Me.Label15)
        Me.Pnl_gm05003.Location = New System.Drawing.Point(204, 6)
        Me.Pnl_gm05003.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm05003.Name = "Pnl_gm05003"
        Me.Pnl_gm05003.Size = New System.Drawing.Size(153, 26)
        Me.Pnl_gm05003.TabIndex = 26
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(27, 5)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(117, 15)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "土圧強度(kN/m²)"
        '
        'Pnl_gm05006
        '
        Me.Pnl_gm05006.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm05006.Controls.Add(Me.Label17)
        Me.Pnl_gm05006.Location = New System.Drawing.Point(356, 6)
        Me.Pnl_gm05006.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm05006.Name = "Pnl_gm05006"
        Me.Pnl_gm05006.Size = New System.Drawing.Size(77, 51)
        Me.Pnl_gm05006.TabIndex = 27
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(-1, 9)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(81, 39)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "主働" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "崩壊角(度)"
        '
        'Pnl_gm05004
        '
        Me.Pnl_gm05004.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm05004.Controls.Add(Me.Label18)
        Me.Pnl_gm05004.Location = New System.Drawing.Point(204, 31)
        Me.Pnl_gm05004.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm05004.Name = "Pnl_gm05004"
        Me.Pnl_gm05004.Size = New System.Drawing.Size(77, 26)
        Me.Pnl_gm05004.TabIndex = 28
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(11, 5)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 15)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "層上限"
        '
        'Pnl_gm05005
        '
        Me.Pnl_gm05005.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm05005.Controls.Add(Me.Label21)
        Me.Pnl_gm05005.Location = New System.Drawing.Point(280, 31)
        Me.Pnl_gm05005.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm05005.Name = "Pnl_gm05005"
        Me.Pnl_gm05005.Size = New System.Drawing.Size(77, 26)
        Me.Pnl_gm05005.TabIndex = 31
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(11, 5)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 15)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "層下限"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.Tab_P00)
        Me.TabControl2.ItemSize = New System.Drawing.Size(240, 24)
        Me.TabControl2.Location = New System.Drawing.Point(47, 315)
        Me.TabControl2.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(915, 503)
        Me.TabControl2.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl2.TabIndex = 33
        '
        'Tab_P00
        '
        Me.Tab_P00.Controls.Add(Me.GroupBox1)
        Me.Tab_P00.Controls.Add(Me.Pic_gm0500)
        Me.Tab_P00.Controls.Add(Me.Panel15)
        Me.Tab_P00.Controls.Add(Me.GridofDList)
        Me.Tab_P00.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P00.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P00.Name = "Tab_P00"
        Me.Tab_P00.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P00.Size = New System.Drawing.Size(907, 471)
        Me.Tab_P00.TabIndex = 0
        Me.Tab_P00.Text = "検討条件"
        Me.Tab_P00.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Opt_gm051)
        Me.GroupBox1.Controls.Add(Me.Opt_gm050)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(194, 51)
        Me.GroupBox1.TabIndex = 34
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "任意土圧の作用"
        '
        'Opt_gm051
        '
        Me.Opt_gm051.AutoSize = True
        Me.Opt_gm051.Location = New System.Drawing.Point(111, 21)
        Me.Opt_gm051.Name = "Opt_gm051"
        Me.Opt_gm051.Size = New System.Drawing.Size(49, 19)
        Me.Opt_gm051.TabIndex = 1
        Me.Opt_gm051.TabStop = True
        Me.Opt_gm051.Text = "する"
        Me.Opt_gm051.UseVisualStyleBackColor = True
        '
        'Opt_gm050
        '
        Me.Opt_gm050.AutoSize = True
        Me.Opt_gm050.Location = New System.Drawing.Point(17, 21)
        Me.Opt_gm050.Name = "Opt_gm050"
        Me.Opt_gm050.Size = New System.Drawing.Size(61, 19)
        Me.Opt_gm050.TabIndex = 0
        Me.Opt_gm050.TabStop = True
        Me.Opt_gm050.Text = "しない"
        Me.Opt_gm050.UseVisualStyleBackColor = True
        '
        'Pic_gm0500
        '
        Me.Pic_gm0500.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0500.Location = New System.Drawing.Point(369, 75)
        Me.Pic_gm0500.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0500.Name = "Pic_gm0500"
        Me.Pic_gm0500.Size = New System.Drawing.Size(526, 365)
        Me.Pic_gm0500.TabIndex = 36
        Me.Pic_gm0500.TabStop = False
        '
        'GridofDList
        '
        Me.GridofDList.GARDENIA_Cell_Col_Flg = True
        Me.GridofDList.GARDENIA_Cell_EditFlg = True
        Me.GridofDList.GARDENIA_Cell_MAX_Value = 0.0R
        Me.GridofDList.GARDENIA_Cell_MIN_Value = 0.0R
        Me.GridofDList.GARDENIA_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofDList.GARDENIA_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofDList.GARDENIA_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofDList.GARDENIA_CellPst_ReadOnlyFlg = False
        Me.GridofDList.GARDENIA_EnterFlg = False
        Me.GridofDList.GARDENIA_GridName = ""
        Me.GridofDList.GARDENIA_Gyo_CFlg = False
        Me.GridofDList.GARDENIA_Gyo_Nmax = 0
        Me.GridofDList.GARDENIA_HelpMsgCtl = Nothing
        Me.GridofDList.GARDENIA_HelpMsgFlag = False
        Me.GridofDList.Gardenia_Img_Click_Flg = True
        Me.GridofDList.GARDENIA_Img_Enb_Change = 0
        Me.GridofDList.GARDENIA_KeyCmdDelFlg = False
        Me.GridofDList.GARDENIA_LeaveEv_Flg = 0
        Me.GridofDList.GARDENIA_LineMenuFlag = False
        Me.GridofDList.GARDENIA_LineNoFlag = False
        Me.GridofDList.GARDENIA_ReadOnly_Flg = False
        Me.GridofDList.GARDENIA_RowCount = 0
        Me.GridofDList.GARDENIA_SelectCellColor_Flg = False
        Me.GridofDList.GARDENIA_Txt_Enb_Change = 0
        Me.GridofDList.AllowUserToAddRows = False
        Me.GridofDList.AllowUserToDeleteRows = False
        Me.GridofDList.AllowUserToResizeColumns = False
        Me.GridofDList.AllowUserToResizeRows = False
        Me.GridofDList.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.GridofDList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofDList.DefaultCellStyle = DataGridViewCellStyle22
        Me.GridofDList.Location = New System.Drawing.Point(8, 120)
        Me.GridofDList.Name = "GridofDList"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDList.RowHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.GridofDList.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofDList.RowTemplate.Height = 18
        Me.GridofDList.ShowCellToolTips = False
        Me.GridofDList.Size = New System.Drawing.Size(353, 320)
        Me.GridofDList.TabIndex = 4
        '
        'FrmM_NinDos_Dat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 1428)
        Me.Controls.Add(Me.TabControl2)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_NinDos_Dat"
        Me.Text = "FrmM_NinDos_Dt"
        Me.Panel15.ResumeLayout(False)
        Me.Pnl_gm05007.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Pnl_gm05002.ResumeLayout(False)
        Me.Pnl_gm05002.PerformLayout()
        Me.Pnl_gm05000.ResumeLayout(False)
        Me.Pnl_gm05000.PerformLayout()
        Me.Pnl_gm05001.ResumeLayout(False)
        Me.Pnl_gm05001.PerformLayout()
        Me.Pnl_gm05003.ResumeLayout(False)
        Me.Pnl_gm05003.PerformLayout()
        Me.Pnl_gm05006.ResumeLayout(False)
        Me.Pnl_gm05004.ResumeLayout(False)
        Me.Pnl_gm05004.PerformLayout()
        Me.Pnl_gm05005.ResumeLayout(False)
        Me.Pnl_gm05005.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.Tab_P00.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Pic_gm0500, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofDList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Pnl_gm05007 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Btn_gm0400 As System.Windows.Forms.Button
    Friend WithEvents Pnl_gm05002 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm05000 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm05001 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm05003 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm05006 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm05004 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm05005 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_P00 As System.Windows.Forms.TabPage
    Friend WithEvents GridofDList As GARDENIA_GRID
    Friend WithEvents Pic_gm0500 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm051 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm050 As System.Windows.Forms.RadioButton
End Class
