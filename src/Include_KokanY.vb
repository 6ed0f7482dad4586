''' <summary>
''' Reads constraint data from fixed-width Shift-JIS text into the shared array Ktg, one entry per
''' Index. The first line is a group count. Each group has a header line with Kei and Nc, followed
''' by Nc lines of 11-character fields.
''' </summary>
Module Include_KokanY
    Public Ktg() As Ktlog_KKY_Kei_Lst

    Structure Ktlog_KKY_Kei_Lst
        Public Gk() As KtlogKKYSunData

        Public Sub Init(n)
            ReDim Gk(n)
        End Sub
    End Structure

    Structure KtlogKKYSunData
        Public Nc As Integer ' # OF CONSTRAINT
        Public Kei As Double ' Kosi Hasudh
        Public Ats() As Double ' LHS Atai
        Public Knk() As Double ' Kkn Kijykti

        Public Akk(,) As Double
        Public Ikk(,) As Double
        Public Zkk(,) As Double

        ''' <summary>
        ''' Nc rows are made per array when called with Nc-1; Knk always gets 4 entries, and the
        ''' reader never fills it.
        ''' </summary>
        Public Sub Init(ByVal n As Integer)
            ReDim Ats(n)
            ReDim Knk(3)
            ReDim Akk(n, 4)
            ReDim Ikk(n, 4)
            ReDim Zkk(n, 4)
        End Sub
    End Structure

    Public Function Read_KokanYit_Data(ByVal FileName As String, ByVal Index As Integer)
        ' 設計仮定構造エネルギ 用　ReadData Input

        Try
            Using sr As New System.IO.StreamReader(FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
                Dim s As String
                Dim i, j, k, idx0 As Integer
                Dim max_c As Integer

                s = sr.ReadLine
                max_c = Val(s)
                ' Ktg must already have a slot at Index, since it is not resized here; Init(max_c
                ' - 1) yields max_c groups.
                Ktg(Index).Init(max_c - 1)

                For i = 0 To max_c - 1

                    s = sr.ReadLine
                    Ktg(Index).Gk(i).Kei = Val(Mid(s, 1, 11))
                    '
                    ' 特徴点数
                    '
                    Ktg(Index).Gk(i).Nc = Val(Mid(s, 11 + 1, 11))
                    '
                    ' コンストレイント数
                    '
                    Ktg(Index).Gk(i).Init(Ktg(Index).Gk(i).Nc - 1)

                    For j = 0 To Ktg(Index).Gk(i).Nc - 1
                        s = sr.ReadLine
                        Ktg(Index).Gk(i).Ats(j) = Val(Mid(s, 1, 11))
                        ' The fields after Ats start at column 12 and interleave Akk, Ikk, Zkk for
                        ' each k, e.g. k=1 reads Akk at 45, Ikk at 56, Zkk at 67; the last ends at
                        ' column 176, and missing text reads as 0.
                        idx0 = 12
                        For k = 0 To 4
                            Ktg(Index).Gk(i).Akk(j, k) = Val(Mid(s, idx0, 11))
                            idx0 = idx0 + 11
                            Ktg(Index).Gk(i).Ikk(j, k) = Val(Mid(s, idx0, 11))
                            idx0 = idx0 + 11
                            Ktg(Index).Gk(i).Zkk(j, k) = Val(Mid(s, idx0, 11))
                            idx0 = idx0 + 11
                        Next k
                    Next j

                Next i

            End Using

        Catch ex As Exception
        End Try

        ' Errors are swallowed and 0 comes back regardless, leaving any partly filled groups in
        ' place.
        Return 0

    End Function

End Module
