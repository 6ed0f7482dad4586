''' <summary>
''' Builds the help link table and looks up the program registered to open a file. Set_HelpName must
''' run before HlpNm is read. It derives the PDF URLs HlpPathM and HlpPathN from NORNELOR_PATH, then
''' fills cells with HlpPathM plus a #page= anchor.
''' </summary>
Module Hlp_Lst
    Public HlpNm As String(,)
    Public Sub Set_HelpName()

        ReDim HlpNm(11, 3)  ' F1 - F12

        HlpPathM = "file:///" & Include.NORNELOR_PATH.TrimStart("/"c) & IO.Path.DirectorySeparatorChar & "操作説明.pdf"
        HlpPathN = "file:///" & Include.NORNELOR_PATH.TrimStart("/"c) & IO.Path.DirectorySeparatorChar & "商品概説.pdf"
        HlpPathM = HlpPathM.Replace(" ", "%20")
        HlpPathN = HlpPathN.Replace(" ", "%20")

        Dim kk As Integer = 0
        HlpNm(kk, 0) = HlpPathM & "#page=22" : HlpNm(kk, 1) = HlpPathM & "#page=24" : HlpNm(kk, 2) = HlpPathM & "#page=25" : HlpNm(kk, 3) = HlpPathM & "#page=26"
        kk = kk + 1
        ' Row 1 is skipped and stays Nothing.
        kk = kk + 1
        HlpNm(kk, 0) = HlpPathM & "#page=41" : HlpNm(kk, 1) = HlpPathM & "#page=43" : HlpNm(kk, 2) = HlpPathM & "#page=44"
        kk = kk + 1
        HlpNm(kk, 0) = HlpPathM & "#page=45" : HlpNm(kk, 1) = HlpPathM & "#page=47"
        kk = kk + 1
        HlpNm(kk, 0) = HlpPathM & "#page=53" : HlpNm(kk, 1) = HlpPathM & "#page=54" : HlpNm(kk, 2) = HlpPathM & "#page=54"
        kk = kk + 1
        HlpNm(kk, 0) = HlpPathM & "#page=56"
        kk = kk + 1
        HlpNm(kk, 0) = HlpPathM & "#page=49" : HlpNm(kk, 1) = HlpPathM & "#page=51"
        kk = kk + 1
        HlpNm(kk, 0) = HlpPathM & "#page=59"
        kk = kk + 1
        HlpNm(kk, 0) = HlpPathM & "#page=27" : HlpNm(kk, 1) = HlpPathM & "#page=30" : HlpNm(kk, 2) = HlpPathM & "#page=33" : HlpNm(kk, 3) = HlpPathM & "#page=40"

        ' This jumps from row 8 to row 11, so rows 9 and 10 also stay Nothing.
        kk = kk + 3
        HlpNm(kk, 0) = HlpPathM & "#page=58"
        kk = kk + 1


    End Sub

    Public HlpPathM, HlpPathN As String
    ' Declaration statement.

    Public HlpEXE As String

    Public sw_Gnk As Integer



    Function FindExecutableFile(ByVal fileName As String) As String


        Dim sb As New System.Text.StringBuilder(255)


        Dim ret As Integer = FindExecutable(fileName, Nothing, sb)


        ' A result of 32 or less counts as failure and gives an empty string.
        If ret <= 32 Then


            Return String.Empty


        Else


            Return sb.ToString()


        End If


    End Function

End Module
