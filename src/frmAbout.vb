''' <summary>
''' バージョン情報
''' </summary>
Public Class frmAbout
    Inherits System.Windows.Forms.Form

    Private LblSysName As New Label()
    Private LblVersion As New Label()
    Private WithEvents BtnOK As New Button()

    Public Sub New()
        Me.Text = "バージョン情報"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ClientSize = New Size(320, 130)
        LblSysName.SetBounds(20, 20, 280, 24)
        LblSysName.Font = New Font(Me.Font.FontFamily, 12)
        LblVersion.SetBounds(20, 50, 280, 20)
        BtnOK.SetBounds(220, 90, 80, 26)
        BtnOK.Text = "OK"
        ' BtnOK closes the dialog through its DialogResult, and AcceptButton makes Enter do the
        ' same, so no click handler is needed.
        BtnOK.DialogResult = DialogResult.OK
        Me.AcceptButton = BtnOK
        Me.Controls.AddRange(New Control() {LblSysName, LblVersion, BtnOK})
    End Sub

    ''' <summary>
    ''' The labels are filled on Load rather than in the constructor; the version text comes from
    ''' SysVer.SYSTEM_VER.
    ''' </summary>
    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LblSysName.Text = "二重矢板式係船岸"
        LblVersion.Text = "バージョン " & SysVer.SYSTEM_VER
    End Sub

End Class
