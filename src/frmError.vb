''' <summary>
''' 入力データ・計算エラーの表示（ErMsgTitl, ErMsgMoji, ErMsgPath）
''' </summary>
Public Class frmError
    Inherits System.Windows.Forms.Form

    Private LblTitl As New Label()
    Private LblMoji As New Label()
    Private WithEvents BtnOK As New Button()
    Private WithEvents BtnHelp As New Button()

    Public Sub New()
        Me.Text = "エラー"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(460, 200)
        LblTitl.SetBounds(16, 14, 428, 22)
        LblTitl.Font = New Font(Me.Font, FontStyle.Bold)
        LblMoji.SetBounds(16, 44, 428, 100)
        BtnHelp.SetBounds(252, 160, 90, 28)
        BtnHelp.Text = "ヘルプ"
        BtnOK.SetBounds(354, 160, 90, 28)
        BtnOK.Text = "OK"
        BtnOK.DialogResult = DialogResult.OK
        Me.AcceptButton = BtnOK
        Me.Controls.AddRange(New Control() {LblTitl, LblMoji, BtnHelp, BtnOK})
    End Sub

    Protected Overrides Sub OnVisibleChanged(e As EventArgs)
        ' The texts are read from the shared ErMsgTitl and ErMsgMoji each time the form becomes
        ' visible, so one instance can be shown again after they change; each CR in the message
        ' becomes CR LF for the label.
        If Visible Then
            LblTitl.Text = ErMsgTitl
            LblMoji.Text = Replace(ErMsgMoji, vbCr, vbCrLf)
        End If
        MyBase.OnVisibleChanged(e)
    End Sub

    Private Sub BtnHelp_Click(sender As Object, e As EventArgs) Handles BtnHelp.Click
        ' Starts the help program HlpEXE with ErMsgPath as its argument; the error form stays
        ' open.
        Call Process.Start(HlpEXE, ErMsgPath)
    End Sub

End Class
