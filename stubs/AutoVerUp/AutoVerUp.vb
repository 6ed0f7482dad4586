' Plain stand-in for the updater AutoVerUp.exe. The update server cannot be had here, so with
' /update it reports that no newer version is there and exits 0 (the program also knows
' 3 = quit for install and 259 = cancelled, which only the real updater returns).
Imports System.Windows.Forms

Module AutoVerUp
    Function Main(ByVal args() As String) As Integer
        If Array.IndexOf(args, "/update") >= 0 Then
            MessageBox.Show("新しいバージョンはありません。", "最新バージョンの確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Return 0
    End Function
End Module
