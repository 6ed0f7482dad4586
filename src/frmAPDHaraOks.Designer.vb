<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAPDHaraOks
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAPDHaraOks))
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
        Me.GridofAPDHrOks = New VELRAVIA.GARDENIA_GRID()
        Me.Btn_Cancel = New System.Windows.Forms.Button()
        Me.Btn_OK = New System.Windows.Forms.Button()
        Me.Btn_Import = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Pnl_gm0200.SuspendLayout()
        Me.Pnl_gm0205.SuspendLayout()
        Me.Pnl_gm0206.SuspendLayout()
        Me.Pnl_gm0203.SuspendLayout()
        CType(Me.GridofAPDHrOks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Pnl_gm0200
        '
        Me.Pnl_gm0200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm0200.Controls.Add(Me.Label157)
        Me.Pnl_gm0200.Location = New System.Drawing.Point(16, 15)
        Me.Pnl_gm0200.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0200.Name = "Pnl_gm0200"
        Me.Pnl_gm0200.Size = New System.Drawing.Size(50, 60)
        Me.Pnl_gm0200.TabIndex = 34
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
        Me.Pnl_gm0205.Location = New System.Drawing.Point(426, 15)
        Me.Pnl_gm0205.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0205.Name = "Pnl_gm0205"
        Me.Pnl_gm0205.Size = New System.Drawing.Size(110, 60)
        Me.Pnl_gm0205.TabIndex = 37
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(35, 39)
        Me.Label181.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(40, 15)
        Me.Label181.TabIndex = 1
        Me.Label181.Text = "(cm³)"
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
        Me.Pnl_gm0206.Location = New System.Drawing.Point(317, 15)
        Me.Pnl_gm0206.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0206.Name = "Pnl_gm0206"
        Me.Pnl_gm0206.Size = New System.Drawing.Size(110, 60)
        Me.Pnl_gm0206.TabIndex = 36
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(35, 39)
        Me.Label174.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(40, 15)
        Me.Label174.TabIndex = 1
        Me.Label174.Text = "(cm⁴)"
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
        Me.Pnl_gm0203.Location = New System.Drawing.Point(65, 15)
        Me.Pnl_gm0203.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0203.Name = "Pnl_gm0203"
        Me.Pnl_gm0203.Size = New System.Drawing.Size(253, 60)
        Me.Pnl_gm0203.TabIndex = 35
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(120, 24)
        Me.Label175.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(88, 15)
        Me.Label175.TabIndex = 0
        Me.Label175.Text = "腹起こし名称"
        '
        'GridofAPDHrOks
        '
        Me.GridofAPDHrOks.GARDENIA_Cell_Col_Flg = True
        Me.GridofAPDHrOks.GARDENIA_Cell_EditFlg = True
        Me.GridofAPDHrOks.GARDENIA_Cell_MAX_Value = 0.0R
        Me.GridofAPDHrOks.GARDENIA_Cell_MIN_Value = 0.0R
        Me.GridofAPDHrOks.GARDENIA_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofAPDHrOks.GARDENIA_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofAPDHrOks.GARDENIA_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofAPDHrOks.GARDENIA_CellPst_ReadOnlyFlg = False
        Me.GridofAPDHrOks.GARDENIA_EnterFlg = False
        Me.GridofAPDHrOks.GARDENIA_GridName = ""
        Me.GridofAPDHrOks.GARDENIA_Gyo_CFlg = False
        Me.GridofAPDHrOks.GARDENIA_Gyo_Nmax = 0
        Me.GridofAPDHrOks.GARDENIA_HelpMsgCtl = Nothing
        Me.GridofAPDHrOks.GARDENIA_HelpMsgFlag = False
        Me.GridofAPDHrOks.Gardenia_Img_Click_Flg = True
        Me.GridofAPDHrOks.GARDENIA_Img_Enb_Change = CType(0, Short)
        Me.GridofAPDHrOks.GARDENIA_KeyCmdDelFlg = False
        Me.GridofAPDHrOks.GARDENIA_LeaveEv_Flg = 0
        Me.GridofAPDHrOks.GARDENIA_LineMenuFlag = False
        Me.GridofAPDHrOks.GARDENIA_LineNoFlag = False
        Me.GridofAPDHrOks.GARDENIA_ReadOnly_Flg = False
        Me.GridofAPDHrOks.GARDENIA_RowCount = 0
        Me.GridofAPDHrOks.GARDENIA_SelectCellColor_Flg = False
        Me.GridofAPDHrOks.GARDENIA_Txt_Enb_Change = CType(0, Short)
        Me.GridofAPDHrOks.AllowUserToAddRows = False
        Me.GridofAPDHrOks.AllowUserToDeleteRows = False
        Me.GridofAPDHrOks.AllowUserToResizeColumns = False
        Me.GridofAPDHrOks.AllowUserToResizeRows = False
        Me.GridofAPDHrOks.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofAPDHrOks.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofAPDHrOks.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofAPDHrOks.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofAPDHrOks.Location = New System.Drawing.Point(16, 74)
        Me.GridofAPDHrOks.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofAPDHrOks.Name = "GridofAPDHrOks"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofAPDHrOks.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofAPDHrOks.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofAPDHrOks.RowTemplate.Height = 18
        Me.GridofAPDHrOks.ShowCellToolTips = False
        Me.GridofAPDHrOks.Size = New System.Drawing.Size(538, 214)
        Me.GridofAPDHrOks.StandardTab = True
        Me.GridofAPDHrOks.TabIndex = 38
        '
        'Btn_Cancel
        '
        Me.Btn_Cancel.Location = New System.Drawing.Point(433, 292)
        Me.Btn_Cancel.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.Size = New System.Drawing.Size(100, 30)
        Me.Btn_Cancel.TabIndex = 41
        Me.Btn_Cancel.Text = "キャンセル"
        Me.Btn_Cancel.UseVisualStyleBackColor = True
        '
        'Btn_OK
        '
        Me.Btn_OK.Location = New System.Drawing.Point(332, 292)
        Me.Btn_OK.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.Size = New System.Drawing.Size(100, 30)
        Me.Btn_OK.TabIndex = 40
        Me.Btn_OK.Text = "OK"
        Me.Btn_OK.UseVisualStyleBackColor = True
        '
        'Btn_Import
        '
        Me.Btn_Import.Location = New System.Drawing.Point(16, 292)
        Me.Btn_Import.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Import.Name = "Btn_Import"
        Me.Btn_Import.Size = New System.Drawing.Size(196, 30)
        Me.Btn_Import.TabIndex = 39
        Me.Btn_Import.Text = "データのインポート"
        Me.Btn_Import.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmAPDHaraOks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(561, 326)
        Me.ControlBox = False
        Me.Controls.Add(Me.Btn_Cancel)
        Me.Controls.Add(Me.Btn_OK)
        Me.Controls.Add(Me.Btn_Import)
        Me.Controls.Add(Me.Pnl_gm0200)
        Me.Controls.Add(Me.Pnl_gm0205)
        Me.Controls.Add(Me.Pnl_gm0206)
        Me.Controls.Add(Me.Pnl_gm0203)
        Me.Controls.Add(Me.GridofAPDHrOks)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAPDHaraOks"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "腹起こしデータの追加"
        Me.Pnl_gm0200.ResumeLayout(False)
        Me.Pnl_gm0200.PerformLayout()
        Me.Pnl_gm0205.ResumeLayout(False)
        Me.Pnl_gm0205.PerformLayout()
        Me.Pnl_gm0206.ResumeLayout(False)
        Me.Pnl_gm0206.PerformLayout()
        Me.Pnl_gm0203.ResumeLayout(False)
        Me.Pnl_gm0203.PerformLayout()
        CType(Me.GridofAPDHrOks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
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
    Friend WithEvents GridofAPDHrOks As VELRAVIA.GARDENIA_GRID
    Friend WithEvents Btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents Btn_OK As System.Windows.Forms.Button
    Friend WithEvents Btn_Import As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
