Imports System.ComponentModel

''' <summary>
''' 処理中の進行状況を表示し、DoWork をバックグラウンドで実行する。終われば閉じる。
''' </summary>
Public Class ProgressDialog
    Inherits System.Windows.Forms.Form

    Private LblMsg As New Label()
    Private PrgBar As New ProgressBar()
    Private WithEvents Worker As New BackgroundWorker()
    Private WorkArg As Object

    ''' <summary>
    ''' arg is both the progress bar maximum and the argument passed to DoWork, so DoWork reports
    ''' progress on a 0..arg scale rather than in percent; values above arg are capped in
    ''' Worker_ProgressChanged.
    ''' </summary>
    Public Sub New(ByVal caption As String, ByVal doWork As DoWorkEventHandler, ByVal arg As Integer)
        Me.Text = caption
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.ControlBox = False
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ClientSize = New Size(320, 80)
        LblMsg.SetBounds(16, 12, 288, 20)
        PrgBar.SetBounds(16, 40, 288, 20)
        PrgBar.Maximum = arg
        Me.Controls.AddRange(New Control() {LblMsg, PrgBar})
        ' Must be on, or calls to ReportProgress from doWork throw.
        Worker.WorkerReportsProgress = True
        AddHandler Worker.DoWork, doWork
        WorkArg = arg
    End Sub

    Private Sub ProgressDialog_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Work starts on Shown rather than in the constructor, so the dialog is on screen first
        ' and the completion handler has a form to close.
        Worker.RunWorkerAsync(WorkArg)
    End Sub

    Private Sub Worker_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles Worker.ProgressChanged
        PrgBar.Value = Math.Min(e.ProgressPercentage, PrgBar.Maximum)
        ' UserState becomes the message; a Nothing state leaves the label empty.
        LblMsg.Text = CStr(e.UserState)
    End Sub

    Private Sub Worker_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles Worker.RunWorkerCompleted
        ' The DialogResult tells the caller of ShowDialog whether DoWork threw (Abort) or finished
        ' (OK).
        If e.Error IsNot Nothing Then
            AS_MSG(e.Error.Message, MsgBoxStyle.Critical, Me.Text, Nothing)
            Me.DialogResult = DialogResult.Abort
        Else
            Me.DialogResult = DialogResult.OK
        End If
        Me.Close()
    End Sub

End Class
