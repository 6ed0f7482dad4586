<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmM_NinDos_Pos
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために Dispose をオーバーライドします。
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
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Tab_P050 = New System.Windows.Forms.TabPage
        Me.Bt_Help0500 = New System.Windows.Forms.Button
        Me.Tab_C005 = New System.Windows.Forms.TabControl
        Me.TabControl1.SuspendLayout()
        Me.Tab_P050.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Tab_P050)
        Me.TabControl1.ItemSize = New System.Drawing.Size(160, 24)
        Me.TabControl1.Location = New System.Drawing.Point(61, 122)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(944, 566)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 34
        '
        'Tab_P050
        '
        Me.Tab_P050.Controls.Add(Me.Bt_Help0500)
        Me.Tab_P050.Controls.Add(Me.Tab_C005)
        Me.Tab_P050.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P050.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P050.Name = "Tab_P050"
        Me.Tab_P050.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P050.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P050.TabIndex = 0
        Me.Tab_P050.Text = "場所"
        Me.Tab_P050.UseVisualStyleBackColor = True
        '
        'Bt_Help0500
        '
        Me.Bt_Help0500.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0500.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0500.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0500.Name = "Bt_Help0500"
        Me.Bt_Help0500.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0500.TabIndex = 20
        Me.Bt_Help0500.Text = "ヘルプ"
        Me.Bt_Help0500.UseVisualStyleBackColor = True
        '
        'Tab_C005
        '
        Me.Tab_C005.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C005.Location = New System.Drawing.Point(8, 23)
        Me.Tab_C005.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C005.Name = "Tab_C005"
        Me.Tab_C005.SelectedIndex = 0
        Me.Tab_C005.Size = New System.Drawing.Size(915, 503)
        Me.Tab_C005.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C005.TabIndex = 33
        '
        'FrmM_NinDos_Pos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 811)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_NinDos_Pos"
        Me.Text = "FrmM_NinDos_Pos"
        Me.TabControl1.ResumeLayout(False)
        Me.Tab_P050.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_P050 As System.Windows.Forms.TabPage
    Friend WithEvents Bt_Help0500 As System.Windows.Forms.Button
    Friend WithEvents Tab_C005 As System.Windows.Forms.TabControl
End Class
