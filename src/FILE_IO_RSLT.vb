''' <summary>
''' Reads a Shift-JIS, comma-separated result file line by line into the shared Rst object, and
''' returns 0 on success or 1 after showing a message box. The header line holds three counts: the
''' first is only stored, the second sets the per-quay loops and the third the per-sheet-pile loops.
''' Rst.Init is given these counts before any indexed member is filled. Later blocks are present or
''' absent according to flags read earlier in the same file, so lines must be consumed in exactly
''' the order the file lays them out. An exception inside the Try stops reading and leaves Rst
''' partly filled.
''' </summary>
Module FILE_IO_RSLT
    '------------------------------------------------------------------------------/
    '　　ＲＳＬＴファイル（計算結果格納ファイル）の読込み                         /
    '------------------------------------------------------------------------------/
    '       IN      : OpenFileName                                                /
    '       OUT     : 0   =   正常                                                /
    '               : 1   =   読込みエラー                                        /
    Public Function OpenFile_Rslt(ByVal OpenFileName As String)

        Dim i, j As Integer
        Dim s_rec As String
        Dim buf() As String

        Try
            ' Any failure below ends in the Catch: a missing file, a file that ends early
            ' (ReadLine then gives Nothing and Split throws), or a line with too few fields. Val
            ' turns a non-numeric field into 0 instead of failing.
            Using sr As New System.IO.StreamReader( _
                         OpenFileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
                '1行目 = 施工条件の数，岸壁数，矢板の総数
                s_rec = sr.ReadLine
                buf = s_rec.Split(New Char() {","c})
                Rst.sw_kjn = Val(buf(0))           '施工条件の数
                Rst.wcnt = Val(buf(1))             '岸壁数
                Rst.vcnt = Val(buf(2))             '矢板の総数

                ' Upper bounds are passed as count minus one, and the first argument 3 matches the
                ' four condition slots indexed 0 to 3 below; with wcnt = 0 the per-quay loops run
                ' zero times.
                Rst.Init(3, Rst.wcnt - 1, Rst.vcnt - 1)

                For i = 0 To Rst.vcnt - 1
                    s_rec = sr.ReadLine
                    buf = s_rec.Split(New Char() {","c})
                    ' Only the first field of each of the vcnt lines is used.
                    Rst.ktj(i) = Val(buf(0))
                Next

                s_rec = sr.ReadLine
                Rst.yt_name = s_rec
                s_rec = sr.ReadLine
                Rst.tzsname = s_rec
                s_rec = sr.ReadLine
                Rst.tz_name = s_rec
                s_rec = sr.ReadLine
                Rst.hk_name = s_rec
                s_rec = sr.ReadLine
                buf = s_rec.Split(New Char() {","c})
                Rst.kt_lvl = Val(buf(0))
                Rst.nsmrm = Val(buf(1))
                Rst.kgn_ps = Val(buf(2))
                '次の行 = コメント
                s_rec = sr.ReadLine
                '次の行 = 計算を行った施工条件のフラグ
                s_rec = sr.ReadLine
                ' The line read just before this one is a comment and is never parsed; this flag
                ' line must hold at least four fields.
                buf = s_rec.Split(New Char() {","c})
                For i = 0 To 3
                    Rst.Cal_sw(i) = Val(buf(i))
                Next

                For j = 0 To Rst.wcnt - 1
                    For i = 0 To 3
                        ' A row is read only for a condition whose flag is nonzero, quay by quay;
                        ' with wcnt = 2 and flags 1,0,1,0, four lines follow, in the order (quay
                        ' 0, cond 0), (0, 2), (1, 0), (1, 2), and slots for skipped conditions are
                        ' not written.
                        If Rst.Cal_sw(i) Then
                            s_rec = sr.ReadLine
                            buf = s_rec.Split(New Char() {","c})
                            Rst.yflg(i, j) = Val(buf(0))
                            Rst.ysgm(i, j) = Val(buf(1))
                            Rst.ysga(i, j) = Val(buf(2))
                            Rst.moSR(i, j) = Val(buf(3))
                            Rst.ohnt(i, j) = Val(buf(4))
                        End If
                    Next
                Next

                '次の行 = コメント
                s_rec = sr.ReadLine
                '次の行 = フラグ
                s_rec = sr.ReadLine
                buf = s_rec.Split(New Char() {","c})
                Rst.cl_sw = Val(buf(0))

                ' When cl_sw is zero, no per-quay lines follow and the next line read is the
                ' comment.
                If Rst.cl_sw Then
                    For j = 0 To Rst.wcnt - 1
                        s_rec = sr.ReadLine             '次の行 = フラグ
                        buf = s_rec.Split(New Char() {","c})
                        Rst.hFlg(j) = Val(buf(0))
                        ' Each quay has a flag line followed by one data line only when its flag
                        ' is 0; after a nonzero flag, the next line already belongs to the
                        ' following quay.
                        If Rst.hFlg(j) = 0 Then
                            s_rec = sr.ReadLine
                            buf = s_rec.Split(New Char() {","c})
                            Rst.dltx(j) = Val(buf(0))
                            Rst.Kdtx(j) = Val(buf(1))
                            Rst.chnt(j) = Val(buf(2))
                        End If
                    Next
                End If

                ' 次の行 = コメント
                s_rec = sr.ReadLine
                ' 次の行 = フラグ
                s_rec = sr.ReadLine
                buf = s_rec.Split(New Char() {","c})
                ' tz_sw is stored, but the vcnt lines below are read whatever its value.
                Rst.tz_sw = Val(buf(0))
                For i = 0 To Rst.vcnt - 1
                    s_rec = sr.ReadLine
                    buf = s_rec.Split(New Char() {","c})
                    Rst.tsgm(i) = Val(buf(0))
                    Rst.tsga(i) = Val(buf(1))
                    Rst.mtSR(i) = Val(buf(2))
                    Rst.thnt(i) = Val(buf(3))
                Next

                ' 次の行 = コメント
                s_rec = sr.ReadLine
                For i = 0 To Rst.vcnt - 1
                    s_rec = sr.ReadLine
                    buf = s_rec.Split(New Char() {","c})
                    Rst.hsgm(i) = Val(buf(0))
                    Rst.hsga(i) = Val(buf(1))
                    Rst.mhSR(i) = Val(buf(2))
                    Rst.hhnt(i) = Val(buf(3))
                Next
                ' 次の行 = コメント
                s_rec = sr.ReadLine
                ' 次の行 = フラグ
                s_rec = sr.ReadLine
                buf = s_rec.Split(New Char() {","c})
                Rst.nksw = Val(buf(0))
                ' A nonzero flag means exactly two lines of five fields follow.
                If Rst.nksw Then
                    For i = 0 To 1
                        s_rec = sr.ReadLine
                        buf = s_rec.Split(New Char() {","c})
                        Rst.n_Ms(i) = Val(buf(0))
                        Rst.n_Mr(i) = Val(buf(1))
                        Rst.mnSR(i) = Val(buf(2))
                        Rst.nhnt(i) = Val(buf(3))
                        Rst.nflg(i) = Val(buf(4))
                    Next
                End If

                '次の行 = コメント
                s_rec = sr.ReadLine()
                ' This last block has no flag: it is always two lines per quay, so wcnt × 2 lines,
                ' e.g. 6 for three quays.
                For j = 0 To (Rst.wcnt - 1)
                    For i = 0 To 1
                        s_rec = sr.ReadLine()
                        buf = s_rec.Split(New Char() {","c})
                        Rst.sg_H(i, j) = Val(buf(0))
                        Rst.mkSR(i, j) = Val(buf(1))
                        Rst.F(i, j) = Val(buf(2))
                        Rst.khnt(i, j) = Val(buf(3))
                        Rst.kflg(i, j) = Val(buf(4))
                    Next
                Next

            End Using
        Catch ex As Exception
            ' The same message and return value 1 come from every exception, not only from a
            ' missing file.
            AS_MSG_BOX.AS_MSG("計算結果ファイルが見つかりません", MsgBoxStyle.OkOnly, "二重矢板式係船岸", Nothing)
            OpenFile_Rslt = 1
            Exit Function
        End Try

        ' Reached only when every line was read without an exception.
        OpenFile_Rslt = 0

    End Function

End Module
