' Stand-in for the web-licence client library AECLicense2 (its licence server cannot be reached here).
' It always refuses: logout returns -1, lock and hms fail. Nothing can make it accept.
Namespace Global.AECLicense2
    Public Class Class1
        Public Function logout(ByVal product As Integer, ByVal appName As String, ByVal serial As String,
                               ByVal uid As String, ByVal pass As String, ByVal userName As String) As Integer
            Return -1
        End Function

        Public Function lock(ByVal product As Integer, ByVal appName As String, ByVal serial As String,
                             ByVal uid As String, ByVal pass As String, ByVal userName As String) As Boolean
            Return False
        End Function

        Public Function hms(ByVal product As Integer, ByVal appName As String, ByVal serial As String,
                            ByVal uid As String, ByVal pass As String, ByVal userName As String,
                            ByRef cnt As Long, ByRef msg As String, ByRef modeFlag As Integer) As Boolean
            cnt = 0
            msg = "ライセンスサーバーに接続できません。"
            Return False
        End Function
    End Class
End Namespace
