' Stand-ins for the Windows functions the program declared from ntdll, shell32 and user32
' (RtlGetVersion, FindExecutable, GetDesktopWindow, ShellExecute), which do not exist here.
' Same names and signatures, done with what this system has: the OS version from
' Environment.OSVersion, and the desktop's opener (xdg-open on PATH) for files and addresses.
' Result codes follow the Windows ones that the callers test: above 32 success,
' 2 file not found, 31 no program for it.
Imports System.IO

Module WinApi

    Private Const SE_ERR_FNF As Integer = 2
    Private Const SE_ERR_NOASSOC As Integer = 31
    Private Const SE_OK As Integer = 42

    Public Function RtlGetVersion(ByRef lpVersionInformation As OS_Check.OSVERSIONINFOEX) As Integer
        Dim v As Version = Environment.OSVersion.Version
        lpVersionInformation.dwMajorVersion = v.Major
        lpVersionInformation.dwMinorVersion = v.Minor
        lpVersionInformation.dwBuildNumber = v.Build
        lpVersionInformation.dwPlatformId = CInt(Environment.OSVersion.Platform)
        Return 0
    End Function

    Public Function GetDesktopWindow() As Integer
        Return 0
    End Function

    ' The program that opens files here: xdg-open found on PATH, or "".
    Private Function Opener() As String
        For Each dir As String In (Environment.GetEnvironmentVariable("PATH") & "").Split(Path.PathSeparator)
            If dir <> "" AndAlso File.Exists(Path.Combine(dir, "xdg-open")) Then Return Path.Combine(dir, "xdg-open")
        Next
        Return ""
    End Function

    Private Function IsAddress(ByVal s As String) As Boolean
        Return s.Contains("://")
    End Function

    Public Function FindExecutable(ByVal lpFile As String, ByVal lpDirectory As String, ByVal lpResult As System.Text.StringBuilder) As Integer
        If Not File.Exists(Path.Combine(If(lpDirectory, Directory.GetCurrentDirectory()), lpFile)) Then Return SE_ERR_FNF
        Dim exe As String = Opener()
        If exe = "" Then Return SE_ERR_NOASSOC
        lpResult.Append(exe)
        Return SE_OK
    End Function

    Public Function ShellExecute(ByVal hWnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
        Dim target As String = lpFile
        If Not IsAddress(target) Then
            target = Path.GetFullPath(Path.Combine(If(lpDirectory, Directory.GetCurrentDirectory()), lpFile))
            If Not File.Exists(target) Then Return SE_ERR_FNF
        End If
        Dim exe As String = Opener()
        If exe = "" Then Return SE_ERR_NOASSOC
        Dim psi As New ProcessStartInfo(exe, """" & target & """")
        psi.UseShellExecute = False
        Process.Start(psi).Dispose()
        Return SE_OK
    End Function

End Module
