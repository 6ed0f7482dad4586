''' <summary>
''' Loads a fixed-width table of channel-section members into KHS, appends comma-separated H-section
''' members after those rows, and writes the added members back out in the same comma-separated
''' layout. Get_Hroks_Data fills KHS. Read_Add_Hroks_Data then appends rows from index NHD.count
''' onward and, on failure, rolls count back to KHS.count, so it expects KHS to be loaded first.
''' Save_Add_Hroks_Data writes only rows of NORNELOR.Hrs marked with dsw 1 and no above 0.
''' Hroks_Data keeps parallel arrays in which one index is one member, and count is the number of
''' rows in use.
''' </summary>
Module Include_Hroks

    Public KHS As Hroks_Data  'コレクション選択した腹起し材
    Public HOS As Hroks_Data  '計算された腹起し材

    Public Sub Get_Hroks_Data()
        KHS.Init()
        Call Read_Hroks_Data("HROKS.DAT", KHS)
    End Sub
    Public Function Read_Hroks_Data(ByVal FileName As String, ByRef NHD As Hroks_Data) As Integer

        Dim i As Integer
        Dim j As Integer
        Dim ss As String
        Dim nam As String

        Try
            Using objReader As New System.IO.StreamReader(FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
                ss = objReader.ReadLine
                ss = objReader.ReadLine
                NHD.count = CInt(Val(Mid(ss, 1, 11)))
                ss = objReader.ReadLine
                For i = 0 To NHD.count - 1
                    ss = objReader.ReadLine
                    NHD.dt(0, i) = Val(Mid(ss, 5, 7))
                    NHD.dt(1, i) = Val(Mid(ss, 12, 7))
                    NHD.dt(2, i) = Val(Mid(ss, 19, 7))
                    NHD.dt(3, i) = Val(Mid(ss, 26, 7))
                    NHD.ii(i) = Val(Mid(ss, 33, 7))
                    NHD.zz(i) = Val(Mid(ss, 40, 7))
                    NHD.fg(i) = CInt(Val(Mid(ss, 47, 1)))
                    nam = ""
                    For j = 0 To 3
                        ' ss is reused here as addspace's output, since the read line is no longer
                        ' needed. hnm holds only the four formatted dimensions, for example 300
                        ' becoming "300.0"; nam also adds I, Z and the section label.
                        Call addspace(Format(NHD.dt(j, i), "0.0"), 10, 2, ss)
                        nam = nam + ss
                    Next
                    NHD.hnm(i) = nam
                    Call addspace(Format(NHD.ii(i), "0.0"), 10, 2, ss)
                    nam = nam + ss
                    Call addspace(Format(NHD.zz(i), "0.0"), 10, 2, ss)
                    nam = nam + ss
                    Call addspace("溝形鋼", 13, 2, ss)
                    nam = nam + ss
                    NHD.nam(i) = nam
                Next
            End Using
        Catch ex As Exception
        End Try

        Read_Hroks_Data = 0
    End Function

    ''' <summary>
    ''' New rows are written from index NHD.count onward, so they follow the rows already present.
    ''' dsw is set to 1, which is the mark that Save_Add_Hroks_Data filters on. Field 4 of each row
    ''' (the saved dsw) is skipped, and field 5 holds no.
    ''' </summary>
    Public Function Read_Add_Hroks_Data(ByVal FileName As String, ByRef NHD As Hroks_Data) As Integer
        Dim i As Integer
        Dim str As String
        Dim dat() As String
        Try
            Using objReader As New System.IO.StreamReader(FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
                str = objReader.ReadLine
                str = objReader.ReadLine
                Dim c As Integer = CInt(Val(str))
                str = objReader.ReadLine
                For i = 0 To c - 1
                    str = objReader.ReadLine
                    dat = str.Split(","c)
                    NHD.hnm(NHD.count) = Trim(dat(0))
                    NHD.ii(NHD.count) = Val(dat(1))
                    NHD.zz(NHD.count) = Val(dat(2))
                    NHD.fg(NHD.count) = CInt(Val(dat(3)))
                    NHD.no(NHD.count) = CInt(Val(dat(5)))
                    NHD.dsw(NHD.count) = 1
                    NHD.nam(NHD.count) = ""
                    Call addspace("     " + NHD.hnm(NHD.count), 40, 1, str)
                    NHD.nam(NHD.count) += str
                    Call addspace(Format(NHD.ii(NHD.count), "0.0"), 10, 2, str)
                    NHD.nam(NHD.count) += str
                    Call addspace(Format(NHD.zz(NHD.count), "0.0"), 10, 2, str)
                    NHD.nam(NHD.count) += str
                    Call addspace("Ｈ形鋼", 13, 2, str)
                    NHD.nam(NHD.count) += str
                    NHD.count += 1
                Next
            End Using
        Catch ex As Exception
            ' If the file cannot be opened, count still equals KHS.count, so no message is shown.
            ' A partial read rolls count back, which discards the appended rows. This assumes NHD
            ' started as a copy of KHS.
            If NHD.count > KHS.count Then
                Call AS_MSG_BOX.AS_MSG("追加腹起こし材データを開けません。移動または削除されている可能性があります", MsgBoxStyle.Critical, "読み込みエラー", Nothing)
                NHD.count = KHS.count
            End If
        End Try
        Read_Add_Hroks_Data = 0
    End Function

    ''' <summary>
    ''' Copies the qualifying rows into a fresh, compacted table starting at index 0, then writes it
    ''' out. Returns -1 after showing an error, or 0 on success.
    ''' </summary>
    Public Function Save_Add_Hroks_Data(ByVal FileName As String) As Integer
        Dim str As String
        Dim i As Integer
        Dim NHD As Hroks_Data
        Try
            NHD = New Hroks_Data
            NHD.Init()
            For i = 0 To NORNELOR.Hrs.count - 1
                If NORNELOR.Hrs.dsw(i) = 1 And NORNELOR.Hrs.no(i) > 0 Then
                    NHD.Copy(NHD.count, i, NORNELOR.Hrs)
                    NHD.count += 1
                End If
            Next
            Using objReader As New System.IO.StreamWriter(FileName, False, System.Text.Encoding.GetEncoding("Shift-JIS"))
                ' These three lines match what Read_Add_Hroks_Data skips or reads: the version,
                ' which is ignored on reading; the count; and a header.
                str = CStr(SYS_VER_NUM)
                objReader.WriteLine(str)
                str = Format(NHD.count, "0")
                objReader.WriteLine(str)
                str = "名称                          I (m4)    Z (m3)     Flag     既存SW         No          "
                objReader.WriteLine(str)
                For i = 0 To NHD.count - 1
                    str = ""
                    str += NHD.hnm(i) + ","
                    str += NHD.ii(i).ToString + ","
                    str += NHD.zz(i).ToString + ","
                    str += NHD.fg(i).ToString + ","
                    str += NHD.dsw(i).ToString + ","
                    str += NHD.no(i).ToString
                    objReader.WriteLine(str)
                Next
            End Using
        Catch ex As Exception
            Call AS_MSG_BOX.AS_MSG("追加腹起こし材データを保存できません。" & ex.Message, MsgBoxStyle.Critical, "保存エラー", Nothing)
            Return (-1)
        End Try
        Save_Add_Hroks_Data = 0

    End Function
    ''' <summary>
    ''' Each member's values share one index across all of the arrays.
    ''' </summary>
    Public Structure Hroks_Data
        Public count As Integer
        Public no() As Integer
        Public dt(,) As Double
        Public ii() As Double
        Public zz() As Double
        Public fg() As Integer
        Public hnm() As String
        Public nam() As String
        Public dsw() As Integer
        Public Sub Init()
            ' ReDim with 100 gives indices 0 to 100, so the table holds 101 rows; dt has five
            ' dimension slots, of which the fixed-width reader fills four.
            ReDim no(100)
            ReDim dt(4, 100)
            ReDim ii(100)
            ReDim zz(100)
            ReDim fg(100)
            ReDim hnm(100)
            ReDim nam(100)
            ReDim dsw(100)
            count = 0
        End Sub
        ''' <summary>
        ''' Assigning one structure to another would share its arrays, so each array is cloned to
        ''' make this copy independent.
        ''' </summary>
        Public Sub Copy(ByVal HRD As Hroks_Data)
            count = HRD.count
            no = CType(HRD.no.Clone, Integer())
            dt = CType(HRD.dt.Clone, Double(,))
            ii = CType(HRD.ii.Clone, Double())
            zz = CType(HRD.zz.Clone, Double())
            fg = CType(HRD.fg.Clone, Integer())
            hnm = CType(HRD.hnm.Clone, String())
            nam = CType(HRD.nam.Clone, String())
            dsw = CType(HRD.dsw.Clone, Integer())
        End Sub
        ''' <summary>
        ''' Copies row n of HRD into row m without changing count, so callers increment it
        ''' themselves. Init must have run first.
        ''' </summary>
        Public Sub Copy(ByVal m As Integer, ByVal n As Integer, ByVal HRD As Hroks_Data)
            no(m) = HRD.no(n)
            For i As Integer = 0 To 4
                dt(i, m) = HRD.dt(i, n)
            Next
            ii(m) = HRD.ii(n)
            zz(m) = HRD.zz(n)
            fg(m) = HRD.fg(n)
            hnm(m) = HRD.hnm(n)
            nam(m) = HRD.nam(n)
            dsw(m) = HRD.dsw(n)

        End Sub
    End Structure
End Module
