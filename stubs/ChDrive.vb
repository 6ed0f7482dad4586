' Stand-in for Visual Basic's ChDrive, which throws for every path on a system without drive
' letters. Where the system has drive letters it calls the run-time's ChDrive; here it does nothing.
Imports System.IO

Public Module VBFileSystem
    Public Sub ChDrive(ByVal Drive As String)
        If Path.DirectorySeparatorChar = "\"c Then FileSystem.ChDrive(Drive)
    End Sub
End Module
