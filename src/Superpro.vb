''' <summary>
''' SuperProNativeApi（sx32w.dll）を使うプロテクトキーの窓口。
''' ライブラリが無い場合はキー無しとして扱う。コンストラクタではネイティブ呼び出しをしない。
''' </summary>
Public Class Superpro

    Private Const SP_SUCCESS As Short = 0
    Private packet() As Byte
    Private Found As Boolean

    '==========================================================
    ' パケットを作成・初期化し、最初のキーを探す
    '==========================================================
    Public Function FindKey(ByVal developerID As Integer) As Boolean
        ' Found is cleared first, so after a failed or repeated search Release returns -1 until a
        ' search succeeds.
        Found = False
        Try
            ' The packet buffer stays in the field after FindKey so Release can reuse it.
            Dim size As Integer = 1028
            ReDim packet(size - 1)
            If SuperProNativeApi.RNBOsproFormatPacket(packet, size) <> SP_SUCCESS Then Return False
            If SuperProNativeApi.RNBOsproInitialize(packet) <> SP_SUCCESS Then Return False
            Found = (SuperProNativeApi.RNBOsproFindFirstUnit(packet, developerID) = SP_SUCCESS)
        Catch ex As DllNotFoundException
            Found = False
        Catch ex As EntryPointNotFoundException
            Found = False
        Catch ex As BadImageFormatException
            Found = False
        End Try
        Return Found
    End Function

    '==========================================================
    ' ライセンスの解放（キーが無い場合は -1）
    '==========================================================
    Public Function Release() As Integer
        ' Release calls the library only after a successful FindKey; a non-success native code and
        ' both load errors all give -1.
        If Not Found Then Return -1
        Try
            Dim num As Integer
            If SuperProNativeApi.RNBOsproReleaseLicense(packet, 0, num) = SP_SUCCESS Then Return 0
        Catch ex As DllNotFoundException
        Catch ex As EntryPointNotFoundException
        End Try
        Return -1
    End Function

End Class
