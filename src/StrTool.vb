''' <summary>
''' Helpers for fixed-width text that measure length in Shift-JIS bytes, where a full-width
''' character counts two, and pad numbers with spaces.
''' </summary>
Module StrTool
    ''' <summary>
    ''' Trims dt, then pads to ln bytes, left-justified when sw is 1 and right-justified otherwise;
    ''' "ab" with ln 5 and sw 1 gives "ab   ", and text longer than ln becomes ln spaces.
    ''' </summary>
    Public Sub addspace(ByVal dt As String, ByVal ln As Integer, ByVal sw As Integer, ByRef ans As String)
        Dim lb As Integer
        Dim sn As Integer
        lb = Char_Length(Trim(dt))
        sn = ln - lb
        If sn < 0 Then
            ans = Space(ln)
            Exit Sub
        End If
        If sw = 1 Then
            ans = Trim(dt) & Space(sn)
        Else
            ans = Space(sn) & Trim(dt)
        End If
    End Sub

    Public Function Char_Length(ByVal Moji As String) As Integer
        Return LenB(Moji)
    End Function

    '*********************************************************************************************
    ' Char.Length を与えるとBytesが戻る
    '*********************************************************************************************
    Public Function LenB(ByVal stTarget As String) As Integer
        Dim encBytes As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        Return encBytes.GetByteCount(stTarget)
    End Function

    '*****************************************************
    ' 0　なしを判定 0以外全て有りとする
    '*****************************************************
    Public Function Chk_Num(ByVal stTarget As String) As Integer

        ' Val reads only a leading number, so "", "abc" and "0.0" give 0 and "12x" gives 1.
        If Val(stTarget) = 0 Then
            Chk_Num = 0
        Else
            Chk_Num = 1
        End If

    End Function


    Public Function ValToStr(ByVal X As Object, ByVal fx As String, ByVal i As Integer)
        Dim ans
        ans = Format(X, fx)
        Dim gx As Integer
        ' Width is counted in characters, not bytes; Format(3.5, "0.00") is "3.50", so with i = 6
        ' the result is "  3.50", and longer results are returned unchanged.
        gx = i - Len(ans)
        If gx > 0 Then
            ans = Space(gx) + ans
        End If
        Return ans
    End Function

    Public Function ValToStr(ByVal X As Object, ByVal fx As String) ' i なし
        Dim ans
        ans = Format(X, fx)
        ans = Space(1) + ans
        Return ans
    End Function

    Public Function ValToStrB(ByVal X As Object, ByVal fx As String, ByVal i As Integer)
        Dim ans
        ans = Format(X, fx)
        Dim gx As Integer
        ' Same as ValToStr but pads on the right.
        gx = i - Len(ans)
        If gx > 0 Then
            ans = ans + Space(gx)
        End If
        Return ans
    End Function

    Public Function ValToStrB(ByVal X As Object, ByVal fx As String) ' i なし
        Dim ans
        ans = Format(X, fx)
        ans = ans + Space(1)
        Return ans
    End Function


    Public Function LeftB(ByVal value As String, length As Integer) As String
        Dim encording As System.Text.Encoding = _
    System.Text.Encoding.GetEncoding("Shift_JIS") 'Shift(Windows) JISなど
        ' PadRight fills to length characters, then only the first length bytes are decoded; "abc"
        ' with length 5 gives "abc  ".
        Dim byteData As Byte() = encording.GetBytes(value.PadRight(length))
        Return encording.GetString(byteData, 0, length)
    End Function

End Module
