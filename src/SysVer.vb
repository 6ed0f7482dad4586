' Reads the first line of SYSVER.DAT from the current working directory into SYSTEM_VER, falling
' back to "1.0.0" after an error dialog, and turns that string into the number SYS_VER_NUM.
Imports System.IO

Module SysVer

    Public SYSTEM_VER As String
    Public SYS_VER_NUM As Single

    Sub Get_SysVerNum()
        Dim stmp(2) As Single

        stmp(0) = Val(Mid(SYSTEM_VER, 1, 1))
        stmp(1) = Val(Mid(SYSTEM_VER, 3, 1))
        stmp(2) = Val(Mid(SYSTEM_VER, 5, 1))

        ' Only characters 1, 3 and 5 are read, so "1.0.0" gives 1000 + 0 + 0 + 14000 = 15000 and
        ' "2.3.4" gives 16304. Get_SystemVer must run first to fill SYSTEM_VER.
        SYS_VER_NUM = stmp(0) * 1000 + stmp(1) * 100 + stmp(2) + 14000

    End Sub

    Sub Get_SystemVer()

        Dim path As String

        path = Directory.GetCurrentDirectory()

        Try
            Using sr As New StreamReader(path & "\SYSVER.DAT")

                path = sr.ReadLine
                SYSTEM_VER = path

            End Using
        Catch ex As Exception

            MessageBox.Show("例外が発生しました。" & vbCrLf & ex.Message, "エラー(SYSTEM_VER)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            SYSTEM_VER = "1.0.0"

        End Try

    End Sub

End Module
