<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAPDKouYaita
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
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAPDKouYaita))
        Me.Btn_Import = New System.Windows.Forms.Button()
        Me.Pnl_gm0200 = New System.Windows.Forms.Panel()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Pnl_gm0205 = New System.Windows.Forms.Panel()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Pnl_gm0206 = New System.Windows.Forms.Panel()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Pnl_gm0203 = New System.Windows.Forms.Panel()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Pnl_gm0201 = New System.Windows.Forms.Panel()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Pnl_gm0202 = New System.Windows.Forms.Panel()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Btn_OK = New System.Windows.Forms.Button()
        Me.Btn_Cancel = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GridofAPDKKnY = New AEC_GRID()
        Me.Pnl_gm0200.SuspendLayout()
        Me.Pnl_gm0205.SuspendLayout()
        Me.Pnl_gm0206.SuspendLayout()
        Me.Pnl_gm0203.SuspendLayout()
        Me.Pnl_gm0201.SuspendLayout()
        Me.Pnl_gm0202.SuspendLayout()
        CType(Me.GridofAPDKKnY, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Btn_Import
        '
        Me.Btn_Import.Location = New System.Drawing.Point(8, 292)
        Me.Btn_Import.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Import.Name = "Btn_Import"
        Me.Btn_Import.Size = New System.Drawing.Size(196, 29)
        Me.Btn_Import.TabIndex = 1
        Me.Btn_Import.Text = "データのインポート"
        Me.Btn_Import.UseVisualStyleBackColor = True
        '
        'Pnl_gm0200
        '
        Me.Pnl_gm0200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm0200.Controls.Add(Me.Label157)
        Me.Pnl_gm0200.Location = New System.Drawing.Point(8, 15)
        Me.Pnl_gm0200.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0200.Name = "Pnl_gm0200"
        Me.Pnl_gm0200.Size = New System.Drawing.Size(50, 60)
        Me.Pnl_gm0200.TabIndex = 30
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
        'Pnl_gm0205
        '
        Me.Pnl_gm0205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm0205.Controls.Add(Me.Label181)
        Me.Pnl_gm0205.Controls.Add(Me.Label182)
        Me.Pnl_gm0205.Location = New System.Drawing.Point(636, 15)
        Me.Pnl_gm0205.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0205.Name = "Pnl_gm0205"
        Me.Pnl_gm0205.Size = New System.Drawing.Size(110, 60)
        Me.Pnl_gm0205.TabIndex = 33
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(23, 39)
        Me.Label181.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(59, 15)
        Me.Label181.TabIndex = 1
        Me.Label181.Text = "(cm³/m)"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(20, 14)
        Me.Label182.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(67, 15)
        Me.Label182.TabIndex = 0
        Me.Label182.Text = "断面係数"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm0206
        '
        Me.Pnl_gm0206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm0206.Controls.Add(Me.Label174)
        Me.Pnl_gm0206.Controls.Add(Me.Label176)
        Me.Pnl_gm0206.Location = New System.Drawing.Point(527, 15)
        Me.Pnl_gm0206.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0206.Name = "Pnl_gm0206"
        Me.Pnl_gm0206.Size = New System.Drawing.Size(110, 60)
        Me.Pnl_gm0206.TabIndex = 32
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(23, 39)
        Me.Label174.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(59, 15)
        Me.Label174.TabIndex = 1
        Me.Label174.Text = "(cm⁴/m)"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(20, 3)
        Me.Label176.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(67, 30)
        Me.Label176.TabIndex = 0
        Me.Label176.Text = "断面二次" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "モーメント"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_gm0203
        '
        Me.Pnl_gm0203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm0203.Controls.Add(Me.Label175)
        Me.Pnl_gm0203.Location = New System.Drawing.Point(57, 15)
        Me.Pnl_gm0203.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0203.Name = "Pnl_gm0203"
        Me.Pnl_gm0203.Size = New System.Drawing.Size(253, 60)
        Me.Pnl_gm0203.TabIndex = 31
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(89, 23)
        Me.Label175.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(67, 15)
        Me.Label175.TabIndex = 0
        Me.Label175.Text = "矢板名称"
        '
        'Pnl_gm0201
        '
        Me.Pnl_gm0201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm0201.Controls.Add(Me.Label158)
        Me.Pnl_gm0201.Location = New System.Drawing.Point(309, 15)
        Me.Pnl_gm0201.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0201.Name = "Pnl_gm0201"
        Me.Pnl_gm0201.Size = New System.Drawing.Size(110, 60)
        Me.Pnl_gm0201.TabIndex = 34
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(20, 21)
        Me.Label158.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(67, 15)
        Me.Label158.TabIndex = 0
        Me.Label158.Text = "矢板形式"
        '
        'Pnl_gm0202
        '
        Me.Pnl_gm0202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm0202.Controls.Add(Me.Label172)
        Me.Pnl_gm0202.Controls.Add(Me.Label173)
        Me.Pnl_gm0202.Location = New System.Drawing.Point(418, 15)
        Me.Pnl_gm0202.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0202.Name = "Pnl_gm0202"
        Me.Pnl_gm0202.Size = New System.Drawing.Size(110, 60)
        Me.Pnl_gm0202.TabIndex = 35
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(37, 39)
        Me.Label172.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(39, 15)
        Me.Label172.TabIndex = 1
        Me.Label172.Text = "(mm)"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(24, 14)
        Me.Label173.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(64, 15)
        Me.Label173.TabIndex = 0
        Me.Label173.Text = "矢板の幅"
        '
        'Btn_OK
        '
        Me.Btn_OK.Location = New System.Drawing.Point(546, 292)
        Me.Btn_OK.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.Size = New System.Drawing.Size(100, 30)
        Me.Btn_OK.TabIndex = 36
        Me.Btn_OK.Text = "OK"
        Me.Btn_OK.UseVisualStyleBackColor = True
        '
        'Btn_Cancel
        '
        Me.Btn_Cancel.Location = New System.Drawing.Point(647, 292)
        Me.Btn_Cancel.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.Size = New System.Drawing.Size(100, 30)
        Me.Btn_Cancel.TabIndex = 37
        Me.Btn_Cancel.Text = "キャンセル"
        Me.Btn_Cancel.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'GridofAPDKKnY
        '
        Me.GridofAPDKKnY.AEC_Cell_Col_Flg = True
        Me.GridofAPDKKnY.AEC_Cell_EditFlg = True
        Me.GridofAPDKKnY.AEC_Cell_MAX_Value = 0.0R
        Me.GridofAPDKKnY.AEC_Cell_MIN_Value = 0.0R
        Me.GridofAPDKKnY.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofAPDKKnY.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofAPDKKnY.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofAPDKKnY.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofAPDKKnY.AEC_EnterFlg = False
        Me.GridofAPDKKnY.AEC_GridName = ""
        Me.GridofAPDKKnY.AEC_Gyo_CFlg = False
        Me.GridofAPDKKnY.AEC_Gyo_Nmax = 0
        Me.GridofAPDKKnY.AEC_HelpMsgCtl = Nothing
        Me.GridofAPDKKnY.AEC_HelpMsgFlag = False
        Me.GridofAPDKKnY.Aec_Img_Click_Flg = True
        Me.GridofAPDKKnY.AEC_Img_Enb_Change = CType(0, Short)
        Me.GridofAPDKKnY.AEC_KeyCmdDelFlg = False
        Me.GridofAPDKKnY.AEC_LeaveEv_Flg = CType(0, Short)
        Me.GridofAPDKKnY.AEC_LineMenuFlag = False
        Me.GridofAPDKKnY.AEC_LineNoFlag = False
        Me.GridofAPDKKnY.AEC_ReadOnly_Flg = False
        Me.GridofAPDKKnY.AEC_RowCount = 0
        Me.GridofAPDKKnY.AEC_SelectCellColor_Flg = False
        Me.GridofAPDKKnY.AEC_Txt_Enb_Change = CType(0, Short)
        Me.GridofAPDKKnY.AllowUserToAddRows = False
        Me.GridofAPDKKnY.AllowUserToDeleteRows = False
        Me.GridofAPDKKnY.AllowUserToResizeColumns = False
        Me.GridofAPDKKnY.AllowUserToResizeRows = False
        Me.GridofAPDKKnY.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofAPDKKnY.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.GridofAPDKKnY.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofAPDKKnY.DefaultCellStyle = DataGridViewCellStyle18
        Me.GridofAPDKKnY.Location = New System.Drawing.Point(8, 74)
        Me.GridofAPDKKnY.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofAPDKKnY.Name = "GridofAPDKKnY"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofAPDKKnY.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.GridofAPDKKnY.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofAPDKKnY.RowTemplate.Height = 18
        Me.GridofAPDKKnY.ShowCellToolTips = False
        Me.GridofAPDKKnY.Size = New System.Drawing.Size(756, 214)
        Me.GridofAPDKKnY.StandardTab = True
        Me.GridofAPDKKnY.TabIndex = 0
        '
        'frmAPDKouYaita
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(771, 325)
        Me.ControlBox = False
        Me.Controls.Add(Me.Btn_Cancel)
        Me.Controls.Add(Me.Btn_OK)
        Me.Controls.Add(Me.Pnl_gm0201)
        Me.Controls.Add(Me.Pnl_gm0202)
        Me.Controls.Add(Me.Pnl_gm0200)
        Me.Controls.Add(Me.Pnl_gm0205)
        Me.Controls.Add(Me.Pnl_gm0206)
        Me.Controls.Add(Me.Pnl_gm0203)
        Me.Controls.Add(Me.Btn_Import)
        Me.Controls.Add(Me.GridofAPDKKnY)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAPDKouYaita"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "矢板任意指定データの追加"
        Me.Pnl_gm0200.ResumeLayout(False)
        Me.Pnl_gm0200.PerformLayout()
        Me.Pnl_gm0205.ResumeLayout(False)
        Me.Pnl_gm0205.PerformLayout()
        Me.Pnl_gm0206.ResumeLayout(False)
        Me.Pnl_gm0206.PerformLayout()
        Me.Pnl_gm0203.ResumeLayout(False)
        Me.Pnl_gm0203.PerformLayout()
        Me.Pnl_gm0201.ResumeLayout(False)
        Me.Pnl_gm0201.PerformLayout()
        Me.Pnl_gm0202.ResumeLayout(False)
        Me.Pnl_gm0202.PerformLayout()
        CType(Me.GridofAPDKKnY, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridofAPDKKnY As AEC_GRID
    Friend WithEvents Btn_Import As System.Windows.Forms.Button
    Friend WithEvents Pnl_gm0200 As System.Windows.Forms.Panel
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm0205 As System.Windows.Forms.Panel
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm0206 As System.Windows.Forms.Panel
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm0203 As System.Windows.Forms.Panel
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm0201 As System.Windows.Forms.Panel
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm0202 As System.Windows.Forms.Panel
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Btn_OK As System.Windows.Forms.Button
    Friend WithEvents Btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

End Class
