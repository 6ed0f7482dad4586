''' <summary>
''' Shows the system name centred on the form and a version string built from SysVer.SYSTEM_VER,
''' placed 20 pixels from the right edge.
''' </summary>
Public Class frmSplash

    Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        LblSysName.Text = "二重矢板式係船岸"    'ここでタイトルを変更する

        LblVersion.Text = "バージョン" + SysVer.SYSTEM_VER  'ここでバージョンを変更する

        LblSysName.Left = Me.Width / 2 - LblSysName.Width / 2
        LblVersion.Left = Me.Width - LblVersion.Width - 20

    End Sub

End Class
