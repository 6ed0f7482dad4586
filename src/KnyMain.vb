Imports Microsoft.Win32

''' <summary>
''' 使用登録（プロテクト）の状態とチェック。
''' プロテクトキー（sx32w.dll）が見つからない場合は SP_MODE = -1（計算・印刷不可）とする。
''' </summary>
Public Module KnyMain

    ''' <summary>
    ''' State shared with the rest of the program; here only SP_MODE, NetMode and oSuperPro are set,
    ''' all in Chk_Protect_Attest.
    ''' </summary>
    Public SP_MODE As Integer
    Public NetMode As Integer
    Public Srial_No As String = ""
    Public g_WebLicense As AECLicense2.Class1
    Public oSuperPro As Superpro
    Public g_UserName As String = ""
    Public g_UserID As String = ""
    Public g_UserPass As String = ""
    Public g_UserPcno As String = ""
    Public g_PDC As Integer
    Public g_ModeFlag As Integer

    ' SuperPro の開発者ID
    Private Const DEVELOPER_ID As Integer = 224

    '==========================================================
    ' 使用登録のチェック
    '   プロテクトキーを探し、見つからなければ SP_MODE = -1
    '==========================================================
    Public Sub Chk_Protect_Attest(Optional ByVal frm As Form = Nothing)
        ' NetMode is reset to 0 on every call; the Superpro object is made once and reused, so a
        ' later Release works on the packet from the latest FindKey.
        NetMode = 0
        If oSuperPro Is Nothing Then oSuperPro = New Superpro()
        If oSuperPro.FindKey(DEVELOPER_ID) Then
            SP_MODE = 0
        Else
            SP_MODE = -1
            ' With no owner form the check is silent, so a caller that passes none must read
            ' SP_MODE itself.
            If frm IsNot Nothing Then
                MessageBox.Show(frm, "プロテクトキーが見つかりません。" & vbCrLf &
                                "計算と帳票印刷は実行できません。", "使用登録", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If
    End Sub

    '==========================================================
    ' ネットワークライセンスの解放
    '==========================================================
    Public Function funLogout() As Integer
        ' Returns -1 when the check has never run; otherwise it returns Superpro.Release's result,
        ' which is 0 on success and -1 when no key was found.
        If oSuperPro Is Nothing Then Return -1
        Return oSuperPro.Release()
    End Function

    '==========================================================
    ' NetKey.DAT の作成（制限値を書き込む）
    '==========================================================
    Public Sub NetKey_Create(ByVal limit As String)
        ' Writes NetKey.DAT in the current directory and replaces any existing file; PrintLine
        ' adds a line break after the value.
        Dim f As Integer = FreeFile()
        FileOpen(f, "NetKey.DAT", OpenMode.Output)
        PrintLine(f, limit)
        FileClose(f)
    End Sub

    '==========================================================
    ' NetKey.DAT に書く制限値
    '==========================================================
    Public Function NetKey_Limit(ByVal flg As Boolean) As String
        ' True gives "1" and False gives "0", the text NetKey_Create writes as its single line.
        If flg Then
            Return "1"
        End If
        Return "0"
    End Function

    '==========================================================
    ' レジストリ（HKEY_CURRENT_USER）の文字列値。無ければ ""
    '==========================================================
    Public Function GetRegValue(ByVal subKey As String, ByVal valueName As String) As String
        ' OpenSubKey opens the key read-only; a missing key and a missing value both give "", and
        ' Using closes the key on every return path.
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(subKey)
            If key Is Nothing Then Return ""
            Dim v As Object = key.GetValue(valueName)
            If v Is Nothing Then Return ""
            Return CStr(v)
        End Using
    End Function

    '==========================================================
    ' レジストリ（HKEY_CURRENT_USER）の DWORD 値。無ければ 0
    '==========================================================
    Public Function GetRegWORD(ByVal subKey As String, ByVal valueName As String) As Integer
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(subKey)
            If key Is Nothing Then Return 0
            Dim v As Object = key.GetValue(valueName)
            If v Is Nothing Then Return 0
            ' A string holding a number, such as "12", also converts; a value CInt cannot convert
            ' throws instead of giving 0.
            Return CInt(v)
        End Using
    End Function

End Module
