''' <summary>
''' Keeps sheet-pile catalogue entries as parallel arrays in one structure, loads the seven built-in
''' catalogue files into KNy, and reads and writes a separate file of added piles. Init sizes every
''' array and resets count. Both readers then append rows at index count and raise it.
''' Save_Add_KoYit_Data keeps only the added entries of NORNELOR.Nya and writes them in the
''' versioned comma-separated layout that Read_Add_KoYit_Data reads back. Arrays are unusable until
''' Init has been called.
''' </summary>
Module Include_NYaita
    ''' <summary>
    ''' Index i across all arrays is one entry, and entries fill slots 0 to count-1.
    ''' </summary>
    Structure Yaita_Data
        Dim count As Integer '点数

        Dim no() As Integer '材料No
        Dim nm() As String '材料名
        Dim ZZ() As Double '高さ
        Dim II() As Double '単位重量

        '照査用項目
        Dim mPCFlag() As Integer 'コンクリート種別

        Dim Mr() As Double 'ひび割れモーメント
        ''' <summary>
        ''' Two rows per entry, 0 and 1, and both Copy methods carry both rows.
        ''' </summary>
        Dim mMu(,) As Double '設計曲げ Nというのは幅で割った値

        Dim W() As Double '重量
        Dim m_A() As Double '有効長
        Dim dsw() As Double '現状有無フラグ
        Dim ysw() As Integer '矢板種類

        Dim usw() As Integer '矢板仮設費用　0:一般　1:起点  買鋼材 2:購入鋼材


        Sub Init(ByVal n As Integer)
            ' ReDim x(n) gives slots 0..n, so Init(100) holds 101 entries; ReDim without Preserve
            ' also clears any earlier values to zero or Nothing.
            ReDim no(n), nm(n), ZZ(n), II(n), mPCFlag(n), Mr(n), mMu(1, n), W(n), m_A(n), dsw(n), ysw(n), usw(n)
            count = 0
        End Sub
        ''' <summary>
        ''' Array.Clone gives this structure its own arrays, so later element writes here do not
        ''' reach NYD.
        ''' </summary>
        Sub Copy(ByVal NYD As Yaita_Data)
            count = NYD.count
            no = NYD.no.Clone()
            nm = NYD.nm.Clone()
            ZZ = NYD.ZZ.Clone()
            II = NYD.II.Clone()
            mPCFlag = NYD.mPCFlag.Clone()
            Mr = NYD.Mr.Clone()
            mMu = NYD.mMu.Clone()
            W = NYD.W.Clone()
            m_A = NYD.m_A.Clone()
            dsw = NYD.dsw.Clone()
            ysw = NYD.ysw.Clone()
            usw = NYD.usw.Clone()
        End Sub

        ''' <summary>
        ''' Copies entry n of NYD into slot m, but count is left alone, so the caller must advance
        ''' it, as Save_Add_KoYit_Data does.
        ''' </summary>
        Sub Copy(ByVal m As Integer, ByVal n As Integer, ByVal NYD As Yaita_Data)

            no(m) = NYD.no(n)
            nm(m) = NYD.nm(n)
            ZZ(m) = NYD.ZZ(n)
            II(m) = NYD.II(n)
            mPCFlag(m) = NYD.mPCFlag(n)
            Mr(m) = NYD.Mr(n)
            mMu(0, m) = NYD.mMu(0, n)
            mMu(1, m) = NYD.mMu(1, n)
            W(m) = NYD.W(n)
            m_A(m) = NYD.m_A(n)
            dsw(m) = NYD.dsw(n)
            ysw(m) = NYD.ysw(n)
            usw(m) = NYD.usw(n)
        End Sub

    End Structure

    Public KNy As Yaita_Data       '既設矢板設計データ
    Public KOU As Yaita_Data           '鋼管データ

    '既設矢板データ呼出
    Sub Get_KoYaita_Data()

        ' Files YAITA.D01 to YAITA.D07 are read, and the file number i also selects the pile kind
        ' in Read_KoYit_Data.
        Dim cn As Integer = 7

        ' Catalogue file names are relative, so drive and directory must point at NORNELOR_PATH first.
        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)
        ' All seven files share these 101 slots, because each read appends at the current count.
        KNy.Init(100)
        For i = 1 To cn
            ' sw 0 stores dsw = 0, marking built-in entries so that the save routine skips them.
            Call Read_KoYit_Data("YAITA.D0" & i, 0, i, KNy)
        Next
    End Sub

    '既設矢板データファイル呼出
    '+ ****************************************************************

    Private Function Read_KoYit_Data(ByVal FileName As String, ByVal sw As Integer, ByVal ysw As Integer, ByRef NYD As Include_NYaita.Yaita_Data) As Integer

        ' Any exception ends reading of this one file, rows already stored stay counted, and 0 is
        ' returned either way.
        Try
            Dim fl As New System.IO.StreamReader(FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
            Dim ss() As String
            Dim s As String
            Dim i As Integer

            Using fl
                ' Starting at the current count makes successive files append rather than
                ' overwrite.
                i = NYD.count

                While (fl.Peek() >= 0)
                    s = fl.ReadLine()
                    If Mid(s, 1, 1) <> "#" Then
                        ' Only fields 0 (no), 1 (name), 2 (ZZ), 9 (II), 12 (W) and 13 (m_A) are
                        ' used; Trim(Chr(34)) strips the surrounding quotes, so "A" in quotes
                        ' becomes A.
                        ss = s.Split(",")
                        NYD.no(i) = Val(ss(0))
                        NYD.nm(i) = ss(1).Trim(Chr(34))
                        NYD.ZZ(i) = Val(ss(2))
                        NYD.II(i) = Val(ss(9))
                        ' Mr is zeroed, and mPCFlag and mMu are left as Init set them.
                        NYD.Mr(i) = 0
                        NYD.W(i) = Val(ss(12))
                        NYD.m_A(i) = Val(ss(13))
                        NYD.dsw(i) = sw
                        ' Files 1, 2 and 4 give ysw 0 with usw 1, 0 and 2; file 3 gives ysw 1 and
                        ' file 5 gives ysw 2, leaving usw at zero; files 6 and 7 set neither
                        ' field.
                        Select Case ysw
                            Case 1  '購入
                                NYD.ysw(i) = 0
                                NYD.usw(i) = 1
                            Case 2  'リース
                                NYD.ysw(i) = 0
                                NYD.usw(i) = 0
                            Case 3  '矢板新規
                                NYD.ysw(i) = 1
                            Case 4  '矢板撤去
                                NYD.ysw(i) = 0
                                NYD.usw(i) = 2
                            Case 5  '矢板
                                NYD.ysw(i) = 2 ' 矢板の場合
                        End Select
                        i = i + 1
                        ' Updating count on every row keeps it right if a later row throws.
                        NYD.count = i
                    End If
                End While
            End Using
        Catch ex As Exception
            Return (0)
        End Try
        Return (0)

    End Function

    '追加矢板データ呼出
    '+ ****************************************************************
    Public Function Read_Add_KoYit_Data(ByVal FileName As String, ByRef NYD As Include_NYaita.Yaita_Data) As Integer
        Dim ss() As String
        Try
            Dim fl As New System.IO.StreamReader(FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
            Dim s As String
            Dim n As Integer
            Dim nm As String
            Dim ZZ As Double
            Dim II As Double
            Dim bk As Double
            Dim W As Double
            Dim bk2 As Double
            Dim m_A As Double
            Dim ysw As Integer
            Dim Version As String

            Using fl
                ' The first line is a version tag "<3.00>" or "<2.00>", or a number of 10000 or
                ' more; any other first line is consumed and the layout is taken as <1.00>.
                Version = fl.ReadLine()
                If IsNumeric(Val(Version)) And Val(Version) >= 10000 Then
                    ' That text then reaches the row Select, which handles it through Case Else
                    ' unless it equals a tag, reading fields 6 and 7.
                    Version = SysVer.SYS_VER_NUM.ToString

                    ' The second line, the entry count written by the save routine, is skipped.
                    fl.ReadLine()
                Else
                    Select Case Trim(Version)
                        Case "<3.00>"
                            fl.ReadLine()
                        Case "<2.00>"
                            fl.ReadLine()
                        Case Else
                            Version = "<1.00>"
                    End Select
                End If

                While (fl.Peek() >= 0)
                    ' Field order is no, name, II, ZZ, an ignored field, W, m_A, ysw, matching the
                    ' save routine rather than the catalogue files.
                    ss = fl.ReadLine().Split(",")
                    n = Val(ss(0))
                    nm = ss(1)
                    II = Val(ss(2))
                    ZZ = Val(ss(3))
                    bk = Val(ss(4))
                    W = Val(ss(5))
                    ' <1.00> rows lack length and kind, so m_A is 0 and ysw is 1; <2.00> rows have
                    ' a length but ysw is still 1.
                    Select Case Trim(Version)
                        Case "<1.00>"
                            m_A = 0
                            ysw = 1
                        Case "<2.00>"
                            m_A = Val(ss(6))
                            ysw = 1
                        Case Else
                            m_A = Val(ss(6))
                            ysw = Val(ss(7))
                    End Select
                    NYD.no(NYD.count) = n
                    NYD.nm(NYD.count) = nm
                    NYD.II(NYD.count) = II
                    NYD.ZZ(NYD.count) = ZZ
                    NYD.Mr(NYD.count) = 0
                    NYD.W(NYD.count) = W
                    NYD.m_A(NYD.count) = m_A
                    ' dsw = 1 marks added entries, which is the mark the save routine filters on;
                    ' usw is not set here.
                    NYD.dsw(NYD.count) = 1
                    NYD.ysw(NYD.count) = ysw
                    NYD.count = NYD.count + 1

                End While
            End Using
        Catch ex As Exception
            ' A message is shown only while NORNELOR.Kzi.ny.aycc is above 0, and resetting it to 0
            ' stops it repeating; rows read before the failure are kept.
            If NORNELOR.Kzi.ny.aycc > 0 Then
                Call AS_MSG_BOX.AS_MSG("追加矢板データを開けません。移動または削除されている可能性があります", MsgBoxStyle.Critical, "読み込みエラー", Nothing)
                NORNELOR.Kzi.ny.aycc = 0
            End If


        End Try
        Return (0)
    End Function

    '追加矢板データ保存　　2017.7　
    '+ ****************************************************************
    Public Function Save_Add_KoYit_Data(ByVal FileName As String) As Integer
        Try
            Dim s As String
            Dim NewNya As Yaita_Data

            NewNya = New Yaita_Data
            ' The size is at least Nya.count, so every kept entry fits even if all qualify.
            NewNya.Init(Math.Max(NORNELOR.Nya.count, 100))

            For i As Integer = 0 To NORNELOR.Nya.count - 1
                ' Only added entries (dsw = 1) with a positive number are written; built-in
                ' entries carry dsw 0.
                If NORNELOR.Nya.dsw(i) = 1 And NORNELOR.Nya.no(i) > 0 Then   ' 追加の矢板で使用するもの
                    NewNya.Copy(NewNya.count, i, NORNELOR.Nya)
                    NewNya.count += 1
                End If
            Next
            Dim fl1 As New System.IO.StreamWriter(FileName, False, System.Text.Encoding.GetEncoding("Shift-JIS"))
            Using fl1
                ' Tag "<3.00>" then the count, the two header lines the reader skips.
                s = "<3.00>"
                fl1.WriteLine(s)

                s = Format(NewNya.count, "0")
                fl1.WriteLine(s)

                For i = 0 To NewNya.count - 1
                    s = ""
                    s = s & NewNya.no(i).ToString & ","            '材料ＮＯ
                    s = s & NewNya.nm(i) & ","                      '名称
                    s = s & NewNya.II(i).ToString & ","            '単位重量
                    s = s & NewNya.ZZ(i).ToString & ","            '各段高さ
                    ' Field 4 is always 0; the reader reads it into bk and ignores it.
                    s = s & 0 & ","                                 '計算上の鋼材段高さを削除
                    s = s & NewNya.W(i).ToString & ","             '重量
                    s = s & NewNya.m_A(i).ToString & ","             '有効長 
                    s = s & NewNya.ysw(i).ToString         '矢板種類

                    fl1.WriteLine(s)
                Next
            End Using
        Catch ex As Exception
            ' Failure returns -1 and success 0; the writer opened with False replaces any existing
            ' file.
            Call AS_MSG_BOX.AS_MSG("追加矢板データを保存できません。" & ex.Message, MsgBoxStyle.Critical, "保存エラー", Nothing)
            Return (-1)
        End Try
        Return (0)
    End Function

End Module
