<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmM_JbkSgn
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
        Me.Tab_C001 = New System.Windows.Forms.TabControl()
        Me.Tab_P010 = New System.Windows.Forms.TabPage()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.Label606 = New System.Windows.Forms.Label()
        Me.Label610 = New System.Windows.Forms.Label()
        Me.Txt_gm0102 = New System.Windows.Forms.TextBox()
        Me.GroupBox96 = New System.Windows.Forms.GroupBox()
        Me.Label546 = New System.Windows.Forms.Label()
        Me.Label547 = New System.Windows.Forms.Label()
        Me.Txt_gm0101 = New System.Windows.Forms.TextBox()
        Me.Lbl_gm0201 = New System.Windows.Forms.Label()
        Me.Txt_gm0100 = New System.Windows.Forms.TextBox()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Label749 = New System.Windows.Forms.Label()
        Me.Lbl_gm0200 = New System.Windows.Forms.Label()
        Me.Label545 = New System.Windows.Forms.Label()
        Me.GridofJbk = New VELRAVIA.AEC_GRID()
        Me.Pic_gm0100 = New System.Windows.Forms.PictureBox()
        Me.Bt_Help0100 = New System.Windows.Forms.Button()
        Me.Tab_C001.SuspendLayout()
        Me.Tab_P010.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox96.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        CType(Me.GridofJbk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_gm0100, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tab_C001
        '
        Me.Tab_C001.Controls.Add(Me.Tab_P010)
        Me.Tab_C001.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C001.Location = New System.Drawing.Point(13, 131)
        Me.Tab_C001.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C001.Name = "Tab_C001"
        Me.Tab_C001.SelectedIndex = 0
        Me.Tab_C001.Size = New System.Drawing.Size(1041, 566)
        Me.Tab_C001.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C001.TabIndex = 32
        '
        'Tab_P010
        '
        Me.Tab_P010.Controls.Add(Me.GroupBox33)
        Me.Tab_P010.Controls.Add(Me.GroupBox96)
        Me.Tab_P010.Controls.Add(Me.GroupBox21)
        Me.Tab_P010.Controls.Add(Me.Pic_gm0100)
        Me.Tab_P010.Controls.Add(Me.Bt_Help0100)
        Me.Tab_P010.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P010.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P010.Name = "Tab_P010"
        Me.Tab_P010.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P010.Size = New System.Drawing.Size(1033, 534)
        Me.Tab_P010.TabIndex = 0
        Me.Tab_P010.Text = "上部工"
        Me.Tab_P010.UseVisualStyleBackColor = True
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.Label606)
        Me.GroupBox33.Controls.Add(Me.Label610)
        Me.GroupBox33.Controls.Add(Me.Txt_gm0102)
        Me.GroupBox33.Location = New System.Drawing.Point(55, 488)
        Me.GroupBox33.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox33.Size = New System.Drawing.Size(308, 44)
        Me.GroupBox33.TabIndex = 2
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "矢板位置"
        '
        'Label606
        '
        Me.Label606.AutoSize = True
        Me.Label606.Location = New System.Drawing.Point(168, 25)
        Me.Label606.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label606.Name = "Label606"
        Me.Label606.Size = New System.Drawing.Size(28, 15)
        Me.Label606.TabIndex = 25
        Me.Label606.Text = "(m)"
        '
        'Label610
        '
        Me.Label610.AutoSize = True
        Me.Label610.Location = New System.Drawing.Point(13, 21)
        Me.Label610.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label610.Name = "Label610"
        Me.Label610.Size = New System.Drawing.Size(146, 15)
        Me.Label610.TabIndex = 24
        Me.Label610.Text = "上部工前面からの距離"
        '
        'Txt_gm0102
        '
        Me.Txt_gm0102.Location = New System.Drawing.Point(200, 16)
        Me.Txt_gm0102.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0102.Name = "Txt_gm0102"
        Me.Txt_gm0102.Size = New System.Drawing.Size(92, 22)
        Me.Txt_gm0102.TabIndex = 0
        '
        'GroupBox96
        '
        Me.GroupBox96.Controls.Add(Me.Label546)
        Me.GroupBox96.Controls.Add(Me.Label547)
        Me.GroupBox96.Controls.Add(Me.Txt_gm0101)
        Me.GroupBox96.Controls.Add(Me.Lbl_gm0201)
        Me.GroupBox96.Controls.Add(Me.Txt_gm0100)
        Me.GroupBox96.Location = New System.Drawing.Point(55, 442)
        Me.GroupBox96.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox96.Name = "GroupBox96"
        Me.GroupBox96.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox96.Size = New System.Drawing.Size(308, 44)
        Me.GroupBox96.TabIndex = 1
        Me.GroupBox96.TabStop = False
        Me.GroupBox96.Text = "単位体積重量"
        '
        'Label546
        '
        Me.Label546.AutoSize = True
        Me.Label546.Location = New System.Drawing.Point(175, 20)
        Me.Label546.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(25, 15)
        Me.Label546.TabIndex = 25
        Me.Label546.Text = "γ'"
        '
        'Label547
        '
        Me.Label547.AutoSize = True
        Me.Label547.Location = New System.Drawing.Point(25, 20)
        Me.Label547.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(22, 15)
        Me.Label547.TabIndex = 24
        Me.Label547.Text = "γ"
        '
        'Txt_gm0101
        '
        Me.Txt_gm0101.Location = New System.Drawing.Point(203, 16)
        Me.Txt_gm0101.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0101.Name = "Txt_gm0101"
        Me.Txt_gm0101.Size = New System.Drawing.Size(92, 22)
        Me.Txt_gm0101.TabIndex = 1
        '
        'Lbl_gm0201
        '
        Me.Lbl_gm0201.AutoSize = True
        Me.Lbl_gm0201.Location = New System.Drawing.Point(107, 1)
        Me.Lbl_gm0201.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0201.Name = "Lbl_gm0201"
        Me.Lbl_gm0201.Size = New System.Drawing.Size(57, 15)
        Me.Lbl_gm0201.TabIndex = 21
        Me.Lbl_gm0201.Text = "(kN/m³)"
        '
        'Txt_gm0100
        '
        Me.Txt_gm0100.Location = New System.Drawing.Point(51, 16)
        Me.Txt_gm0100.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0100.Name = "Txt_gm0100"
        Me.Txt_gm0100.Size = New System.Drawing.Size(92, 22)
        Me.Txt_gm0100.TabIndex = 0
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label749)
        Me.GroupBox21.Controls.Add(Me.Lbl_gm0200)
        Me.GroupBox21.Controls.Add(Me.Label545)
        Me.GroupBox21.Controls.Add(Me.GridofJbk)
        Me.GroupBox21.Location = New System.Drawing.Point(55, 5)
        Me.GroupBox21.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox21.Size = New System.Drawing.Size(308, 435)
        Me.GroupBox21.TabIndex = 0
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "構成点座標"
        '
        'Label749
        '
        Me.Label749.AutoSize = True
        Me.Label749.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label749.ForeColor = System.Drawing.Color.Red
        Me.Label749.Location = New System.Drawing.Point(20, 400)
        Me.Label749.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label749.Name = "Label749"
        Me.Label749.Size = New System.Drawing.Size(203, 24)
        Me.Label749.TabIndex = 28
        Me.Label749.Text = "※開始点は必ず[0.000,0.000]の点を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　指定で入力します（最" & _
    "大20点）"
        '
        'Lbl_gm0200
        '
        Me.Lbl_gm0200.AutoSize = True
        Me.Lbl_gm0200.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_gm0200.Location = New System.Drawing.Point(95, 0)
        Me.Lbl_gm0200.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0200.Name = "Lbl_gm0200"
        Me.Lbl_gm0200.Size = New System.Drawing.Size(104, 15)
        Me.Lbl_gm0200.TabIndex = 15
        Me.Lbl_gm0200.Text = "〔右回りで入力〕"
        '
        'Label545
        '
        Me.Label545.AutoSize = True
        Me.Label545.ForeColor = System.Drawing.Color.Blue
        Me.Label545.Location = New System.Drawing.Point(12, 19)
        Me.Label545.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(264, 15)
        Me.Label545.TabIndex = 14
        Me.Label545.Text = "※上部工下面高からの相対座標になります"
        '
        'GridofJbk
        '
        Me.GridofJbk.AEC_Cell_Col_Flg = True
        Me.GridofJbk.AEC_Cell_EditFlg = True
        Me.GridofJbk.AEC_Cell_MAX_Value = 0
        Me.GridofJbk.AEC_Cell_MIN_Value = 0
        Me.GridofJbk.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofJbk.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofJbk.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofJbk.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofJbk.AEC_EnterFlg = False
        Me.GridofJbk.AEC_GridName = ""
        Me.GridofJbk.AEC_Gyo_CFlg = False
        Me.GridofJbk.AEC_Gyo_Nmax = 0
        Me.GridofJbk.AEC_HelpMsgCtl = Nothing
        Me.GridofJbk.AEC_HelpMsgFlag = False
        Me.GridofJbk.Aec_Img_Click_Flg = True
        Me.GridofJbk.AEC_Img_Enb_Change = CType(0, Short)
        Me.GridofJbk.AEC_KeyCmdDelFlg = False
        Me.GridofJbk.AEC_LeaveEv_Flg = CType(0, Short)
        Me.GridofJbk.AEC_LineMenuFlag = False
        Me.GridofJbk.AEC_LineNoFlag = False
        Me.GridofJbk.AEC_ReadOnly_Flg = False
        Me.GridofJbk.AEC_RowCount = 0
        Me.GridofJbk.AEC_SelectCellColor_Flg = False
        Me.GridofJbk.AEC_Txt_Enb_Change = CType(0, Short)
        Me.GridofJbk.AllowUserToAddRows = False
        Me.GridofJbk.AllowUserToDeleteRows = False
        Me.GridofJbk.AllowUserToResizeColumns = False
        Me.GridofJbk.AllowUserToResizeRows = False
        Me.GridofJbk.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofJbk.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofJbk.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofJbk.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofJbk.Location = New System.Drawing.Point(39, 36)
        Me.GridofJbk.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofJbk.Name = "GridofJbk"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofJbk.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofJbk.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofJbk.RowTemplate.Height = 18
        Me.GridofJbk.ShowCellToolTips = False
        Me.GridofJbk.Size = New System.Drawing.Size(229, 362)
        Me.GridofJbk.StandardTab = True
        Me.GridofJbk.TabIndex = 0
        '
        'Pic_gm0100
        '
        Me.Pic_gm0100.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0100.Location = New System.Drawing.Point(393, 28)
        Me.Pic_gm0100.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0100.Name = "Pic_gm0100"
        Me.Pic_gm0100.Size = New System.Drawing.Size(579, 498)
        Me.Pic_gm0100.TabIndex = 26
        Me.Pic_gm0100.TabStop = False
        '
        'Bt_Help0100
        '
        Me.Bt_Help0100.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0100.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0100.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0100.Name = "Bt_Help0100"
        Me.Bt_Help0100.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0100.TabIndex = 20
        Me.Bt_Help0100.Text = "ヘルプ"
        Me.Bt_Help0100.UseVisualStyleBackColor = True
        '
        'FrmM_JbkSgn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 829)
        Me.Controls.Add(Me.Tab_C001)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_JbkSgn"
        Me.Text = "FrmM_JbkSgn"
        Me.Tab_C001.ResumeLayout(False)
        Me.Tab_P010.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox96.ResumeLayout(False)
        Me.GroupBox96.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.GridofJbk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_gm0100, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Tab_C001 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_P010 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents Label606 As System.Windows.Forms.Label
    Friend WithEvents Label610 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0102 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox96 As System.Windows.Forms.GroupBox
    Friend WithEvents Label546 As System.Windows.Forms.Label
    Friend WithEvents Label547 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0101 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_gm0201 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0100 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents Label749 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0200 As System.Windows.Forms.Label
    Friend WithEvents Label545 As System.Windows.Forms.Label
    Friend WithEvents GridofJbk As VELRAVIA.AEC_GRID
    Friend WithEvents Pic_gm0100 As System.Windows.Forms.PictureBox
    Friend WithEvents Bt_Help0100 As System.Windows.Forms.Button
End Class
