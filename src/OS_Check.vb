''' <summary>
''' Reports whether the running Windows is Windows 11, returning 1 or 0, by asking RtlGetVersion to
''' fill an OSVERSIONINFOEX.
''' </summary>
Module OS_Check
    ''' <summary>
    ''' Sequential Unicode layout and the 128-character inline string match the native
    ''' wide-character structure, so it marshals directly.
    ''' </summary>
    <System.Runtime.InteropServices.StructLayout(System.Runtime.InteropServices.LayoutKind.Sequential, CharSet:=System.Runtime.InteropServices.CharSet.Unicode)> Structure OSVERSIONINFOEX
        Dim dwOSVersionInfoSize As Integer
        Dim dwMajorVersion As Integer
        Dim dwMinorVersion As Integer
        Dim dwBuildNumber As Integer
        Dim dwPlatformId As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=128)> Dim szCSDVersion As String
        'Version Service pack info
        Dim wServicePackMajor As Short
        Dim wServicePackMinor As Short
        '  Product suite and info
        Dim wSuiteMask As Short
        Dim wProductType As Byte
        Dim wReserved As Byte
    End Structure


    Public SW_OS As Integer

    Public Function WindowsOS_Check() As Integer
        Dim osinf1 As New OSVERSIONINFOEX
        ' The size field must hold the marshalled size before the call, since the native side
        ' reads it.
        osinf1.dwOSVersionInfoSize = Runtime.InteropServices.Marshal.SizeOf(osinf1)

        'ver取得
        Dim iVer As Integer = RtlGetVersion(osinf1)
        '　戻り値が0なら取得成功
        'Windows11のビルド番号は値が22000以上である
        If iVer = 0 AndAlso osinf1.dwMajorVersion = 10 AndAlso osinf1.dwBuildNumber >= 22000 Then
            WindowsOS_Check = 1
        Else
            WindowsOS_Check = 0
        End If
    End Function

End Module
