' Shows and edits one data tab bound to Include.NORNELOR.Gyk: a 3×3 block of numeric text boxes,
' three force grids (name, horizontal force, acting position), a checkbox and a few single values.
' Set_Control_Gyk must run first, because it builds the control arrays, the grids and the drawing
' bitmap. Set_TabData_Gyk then fills the controls from NORNELOR, and Get_TabData_Gyk writes them
' back. Chk_TabData_Gyk compares NORNELOR with Include.CDY and returns -1 on any difference. The
' text-box handlers share Include.Txt_Enter_Flg to control text selection and reformat numbers
' when focus leaves.
Option Strict Off
Option Explicit On

Imports System.Drawing.Graphics

Public Class FrmM_OthGyk
    ''' <summary>
    ''' Nine boxes addressed as case*3+column, so case 1, column 2 is element 5, Txt_gm1105; they
    ''' mirror J_kju(case, column).
    ''' </summary>
    Dim Txt_gm11() As TextBox
    ''' <summary>
    ''' One label per case, enabled only when that case is in use.
    ''' </summary>
    Dim Lbl_gm11() As Label

    ''' <summary>
    ''' One grid per case index 0 to 2, in the same order as the first index of Gk.gname, gh and gy.
    ''' </summary>
    Public GridofGryk() As AEC_GRID
    'グラフィック用
    Public Pic_bm As Graphics
    Public Pic_gm As PictureBox

    ''' <summary>
    ''' Created in Set_Control_Gyk before the grids are built, because Set_Grid_Gyk_Ks applies it to
    ''' the data columns.
    ''' </summary>
    Private moFnt As Font
    '下部のステータス表示用ラベル
    Public ToolStripStatusLabel1 As ToolStripStatusLabel

    Private Sub FrmM_OthGyk_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
    ''' <summary>
    ''' Chooses between two pairs of caption wording. The first pair is used only when both sw_kjn
    ''' and sw_BKS are 0; every other combination takes the second pair.
    ''' </summary>
    Private Sub Set_Dsp()
        Dim i As Integer
        Dim s() As String
        ReDim s(1 + 2)

        moFnt = New Font("ＭＳ ゴシック", 11)

        '壁体の滑動・転倒の計算
        If Include.NORNELOR.khn.sw_kjn = 0 Then
            If Include.NORNELOR.khn.sw_BKS = 0 Then
                '背面土砂等'があり,「地震の計算を行う」のとき
                i = 0
            Else
                '背面土砂等'がない,又は「地震の計算を行わない」のとき
                i = 1
            End If
        Else
            '護岸の計算のとき
            i = 1
        End If
        '永続状態及び L1地震動
        If i = 0 Then
            s(0) = "永続状態"
            s(1) = "L1地震動"
            s(2) = "永続状態"
            s(3) = "L1地震動"
        Else
            s(0) = "常時"
            s(1) = "地震時"
            s(2) = "　常時　"
            s(3) = " 地震時 "
        End If

        '[常時]
        Pnl_gm1100.Visible = True

        ' Only s(0) and s(1) are written to labels, and each is written twice.
        Lbl_gm1110.Text = s(0)
        Lbl_gm1111.Text = s(1)

        Lbl_gm1113.Text = s(0)
        Lbl_gm1114.Text = s(1)

    End Sub
    ''' <summary>
    ''' Must run before Set_TabData_Gyk, Get_TabData_Gyk and the event handlers, since all of them
    ''' index Txt_gm11, Lbl_gm11 and GridofGryk.
    ''' </summary>
    Public Sub Set_Control_Gyk()

        'タブの表示設定
        Set_Dsp()

        Dim j As Integer

        moFnt = New Font("ＭＳ ゴシック", 11)

        '初期値設定
        Pic_gm = Pic_gm1100
        ' The bitmap matches the picture box's current client size, so drawing done later maps one
        ' pixel to one pixel.
        Pic_gm.Image = New Bitmap(Pic_gm.ClientRectangle.Width, Pic_gm.ClientRectangle.Height)
        Pic_bm = Graphics.FromImage(Pic_gm.Image)

        ReDim GridofGryk(3 - 1)

        GridofGryk(0) = GridofGryk00
        GridofGryk(1) = GridofGryk01
        GridofGryk(2) = GridofGryk02

        For i As Integer = 0 To GridofGryk.Length - 1
            Set_Grid_Gyk_Ks(GridofGryk(i))
        Next

        Pnl_gm1100.Left = 21
        Pnl_gm1100.Top = 281

        ' ReDim with an upper bound of 8 gives nine slots, one for each of the 3×3 J_kju values.
        ReDim Txt_gm11(2 + 3 + 3)
        j = 0
        Txt_gm11(j) = Txt_gm1100
        j = j + 1
        Txt_gm11(j) = Txt_gm1101
        j = j + 1
        Txt_gm11(j) = Txt_gm1102
        j = j + 1
        Txt_gm11(j) = Txt_gm1103
        j = j + 1
        Txt_gm11(j) = Txt_gm1104
        j = j + 1
        Txt_gm11(j) = Txt_gm1105
        j = j + 1
        Txt_gm11(j) = Txt_gm1106
        j = j + 1
        Txt_gm11(j) = Txt_gm1107
        j = j + 1
        Txt_gm11(j) = Txt_gm1108
        j = j + 1

        ReDim Lbl_gm11(3 - 1)
        j = 0
        Lbl_gm11(j) = Lbl_gm1110
        j = j + 1
        Lbl_gm11(j) = Lbl_gm1111
        j = j + 1
        Lbl_gm11(j) = Lbl_gm1112

        For i As Integer = 0 To Txt_gm11.Length - 1
            Txt_gm11(i).Font = moFnt
        Next
        ' Txt_gm1110 and Txt_gm1111 sit outside Txt_gm11, so they get the font separately.
        Txt_gm1110.Font = moFnt
        Txt_gm1111.Font = moFnt

        If Include.Ds_Knin_sw = 0 Then

            GroupBox3.Visible = False

        End If

    End Sub
    ''' <summary>
    ''' A case counts as in use when c_case is nonzero. Case 2 is always treated as unused when
    ''' sw_kjn is 0. The in-use flag drives the label, the text boxes and hidden grid column 3,
    ''' which gets "〇" or "×".
    ''' </summary>
    Public Sub Set_TabData_Gyk()
        Dim Siyo_pic(3 - 1) As Integer, i As Integer, j As Integer

        '壁体の滑動・転倒の計算
        For i = 0 To 2
            Siyo_pic(i) = Include.NORNELOR.khn.c_case(i)
            '地震直後の検討工種
            '地震の計算を行わない場合
            If i = 2 And Include.NORNELOR.khn.sw_kjn = 0 Then Siyo_pic(i) = 0

            '使用するかどうか
            Lbl_gm11(i).Enabled = (Siyo_pic(i) <> 0)
            '[別紙参照]
            For j = 0 To GridofGryk(i).Rows.Count - 1
                If Siyo_pic(i) = 0 Then
                    GridofGryk(i).Rows(j).Cells(3).Value = "×"
                Else
                    GridofGryk(i).Rows(j).Cells(3).Value = "〇"
                End If
            Next

            For j = 0 To 2
                Txt_gm11(i * 3 + j).Enabled = (Siyo_pic(i) <> 0)

                ' The text-box index uses the same case*3+column layout as Txt_gm11, matching
                ' J_kju(i, j).
                Txt_gm11(i * 3 + j).Text = Format(Include.NORNELOR.Gyk.J_kju(i, j), "#0.000")

            Next
        Next

        ' The checkbox has inverted logic: it is checked when sw_cnkd(0) is 0, and Get_TabData_Gyk
        ' maps it back the same way.
        If Include.NORNELOR.Gyk.sw_cnkd(0) = 0 Then
            Chk_gm0110.Checked = True
        Else
            Chk_gm0110.Checked = False
        End If

        For index As Integer = 0 To 2
            Set_Grid_Gyk_Data(GridofGryk(index), index)
        Next

        ' The drawing runs only after the grids are filled; its last argument is True when sw_kzo
        ' is nonzero.
        Draw_Gmn.Draw_Gyk_Pos(Pic_bm, Pic_gm, Include.NORNELOR.khn.sw_kzo <> 0)

        Txt_gm1110.Text = Format(Include.NORNELOR.Gyk.Kenin, "#0.000")
        ' Tz_hn is shown as a whole number, matching the "#0" format that Leave_Txt_gm11 uses for
        ' box 11.
        Txt_gm1111.Text = Format(Include.NORNELOR.Gyk.Tz_hn, "#0")

        Txt_gm1150.Text = Format(Include.NORNELOR.Gyk.alph(0), "#0.000")
        Txt_gm1151.Text = Format(Include.NORNELOR.Gyk.alph(1), "#0.000")
        Txt_gm1152.Text = Format(Include.NORNELOR.Gyk.alph(2), "#0.000")
        Txt_gm1153.Text = Format(Include.NORNELOR.Gyk.alph(3), "#0.000")
    End Sub
    ''' <summary>
    ''' Val reads only the leading number in the text, so "1.5kN" gives 1.5 and "abc" gives 0. Blank
    ''' or bad input is stored as 0, not rejected.
    ''' </summary>
    Public Sub Get_TabData_Gyk()
        Dim i As Integer, j As Integer

        For i = 0 To 2
            For j = 0 To 2
                Include.NORNELOR.Gyk.J_kju(i, j) = Val(Txt_gm11(i * 3 + j).Text)
            Next
        Next

        For index As Integer = 0 To 2
            ' Each call rewrites gcnt and the table rows for its case from the grid.
            Get_Grid_Gyk_Data(GridofGryk(index), index)
        Next


        If Chk_gm0110.Checked = True Then
            Include.NORNELOR.Gyk.sw_cnkd(0) = 0
        Else
            Include.NORNELOR.Gyk.sw_cnkd(0) = 1
        End If

        Include.NORNELOR.Gyk.Kenin = Val(Txt_gm1110.Text)

        ' CInt rounds half to even, so a text of 2.5 is stored as 2.
        Include.NORNELOR.Gyk.Tz_hn = CInt(Val(Txt_gm1111.Text))

        Include.NORNELOR.Gyk.alph(0) = Val(Txt_gm1150.Text)
        Include.NORNELOR.Gyk.alph(1) = Val(Txt_gm1151.Text)
        Include.NORNELOR.Gyk.alph(2) = Val(Txt_gm1152.Text)
        Include.NORNELOR.Gyk.alph(3) = Val(Txt_gm1153.Text)
    End Sub
    ''' <summary>
    ''' Returns -1 if any compared value in NORNELOR differs from CDY, else 0.
    ''' </summary>
    Public Function Chk_TabData_Gyk() As Integer
        ' The comparison covers J_kju, Kenin, Tz_hn, sw_cnkd(0) and sw_cnkd(1), and for each case
        ' the row count and each row's name, force and position.
        Dim i As Integer, j As Integer, Ret As Integer

        Ret = 0

        For i = 0 To 2
            For j = 0 To 2
                '上載荷重
                If Include.NORNELOR.Gyk.J_kju(i, j) <> Include.CDY.Gyk.J_kju(i, j) Then Ret = -1
            Next
        Next
        If Include.NORNELOR.Gyk.Kenin <> Include.CDY.Gyk.Kenin Then Ret = -1
        If Include.NORNELOR.Gyk.Tz_hn <> Include.CDY.Gyk.Tz_hn Then Ret = -1

        '中詰土－上載荷重の作用
        For i = 0 To 1
            ' Indexes 0 and 1 are compared, although this form edits only sw_cnkd(0).
            If Include.NORNELOR.Gyk.sw_cnkd(i) <> Include.CDY.Gyk.sw_cnkd(i) Then Ret = -1
        Next

        For i = 0 To 2
            If Include.NORNELOR.Gyk.Gk.gcnt(i) <> Include.CDY.Gyk.Gk.gcnt(i) Then Ret = -1
            ' Uses the NORNELOR row counts, so rows past them in CDY are not compared.
            For j = 0 To Include.NORNELOR.Gyk.Gk.gcnt(i) - 1
                If Include.NORNELOR.Gyk.Gk.gname(i, j) <> Include.CDY.Gyk.Gk.gname(i, j) Then Ret = -1
                If Include.NORNELOR.Gyk.Gk.gh(i, j) <> Include.CDY.Gyk.Gk.gh(i, j) Then Ret = -1
                If Include.NORNELOR.Gyk.Gk.gy(i, j) <> Include.CDY.Gyk.Gk.gy(i, j) Then Ret = -1
            Next
        Next

        Chk_TabData_Gyk = Ret

    End Function


    ''' <summary>
    ''' Builds one force grid. Column 3 is a hidden "×"/"〇" combo column that Set_TabData_Gyk uses
    ''' to mark whether the case is in use. The grid is then sized to the exact total of its visible
    ''' columns and rows.
    ''' </summary>
    Private Sub Set_Grid_Gyk_Ks(ByVal Grid As AEC_GRID)
        '[別紙参照]
        Dim Col_Msg As String

        'ラインメニュー表示可能
        Grid.AEC_LineMenuFlag = True
        ' This call is made with 4; column 3 then becomes the combo column.
        Grid.Set_GridofRowCount_TxtAll(4)
        Col_Msg = "×|〇"
        Grid.Set_GridofCol_ComboBox(3, Col_Msg)

        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        'ヘッダー高さ調整不可
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dim i As Integer = 0
        Grid.Columns(i).Width = 236
        i = i + 1
        Grid.Columns(i).Width = 82
        i = i + 1
        Grid.Columns(i).Width = 82
        i = i + 1
        Grid.Columns(i).Visible = False

        Grid.Columns(0).HeaderCell.Value = "外力名称"
        Grid.Columns(1).HeaderCell.Value = "水平力(kN/m)"
        Grid.Columns(2).HeaderCell.Value = "水平力　作用位置(m)"

        ' Three rows per grid, so each case holds at most three forces; Set_Grid_Gyk_Data relies
        ' on gcnt staying within this.
        Grid.RowCount = 3

        For i = 0 To Grid.RowCount - 1
            Grid.Rows(i).Height = 21
            Select Case i
                Case 0
                    Grid.Rows(i).HeaderCell.Value = "常時"
                Case 1
                    Grid.Rows(i).HeaderCell.Value = "地震時"
                Case 2
                    Grid.Rows(i).HeaderCell.Value = "引き波時"
            End Select
        Next


        'ヘッダー高さ設定
        Grid.ColumnHeadersHeight = 48
        'ヘッダー幅設定
        Grid.RowHeadersWidth = 62
        '列ヘッダー非表示
        Grid.ColumnHeadersVisible = False
        '行ヘッダー非表示
        Grid.RowHeadersVisible = False

        '幅と高さ調整
        '全幅,全高格納用
        Dim lngW As Long, lngH As Long
        ' Both totals start at 1. The visible widths then give 1+236+82+82 = 401 and the heights
        ' give 1+3×21 = 64, the grid's final size.
        lngW = 1
        lngH = 1

        For i = 0 To Grid.ColumnCount - 1
            'Visible:True
            If Grid.Columns(i).Visible = True Then
                '列幅と全幅加算---------------
                lngW = lngW + Grid.Columns(i).Width
            End If
            'タイトル除く
            If Not i = 0 Then
                ' Column 0 keeps its own font; the numeric columns use moFnt, which must already
                ' exist.
                Grid.Columns(i).DefaultCellStyle.Font = moFnt
            End If


        Next

        For i = 0 To Grid.RowCount - 1
            '行幅と全幅加算
            lngH = lngH + Grid.Rows(i).Height
        Next


        i = 0
        '左寄せ
        Grid.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopLeft

        '線消去
        Grid.BorderStyle = BorderStyle.None
        'グリッド全幅格納()
        Grid.Width = CInt(lngW)
        'グリッド全高格納
        Grid.Height = CInt(lngH)

        ' Columns 1 and 2 are set to the same three-decimal format that Set_Grid_Gyk_Data writes.
        Grid.Set_KetaMoji(1, "#0.000", True)
        Grid.Set_KetaMoji(2, "#0.000", True)

        Grid.Set_CellTVal(0, 3, "×")
        Grid.Set_CellTVal(1, 3, "×")
        Grid.Set_CellTVal(2, 3, "×")

        Grid.AEC_LineNoFlag = True

        Grid.AEC_EnterFlg = True

    End Sub

    ''' <summary>
    ''' Writes the first gcnt(Index) stored rows and blanks the remaining grid rows. A gcnt above
    ''' the grid's row count would index past the last row.
    ''' </summary>
    Private Sub Set_Grid_Gyk_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer)
        Dim j As Integer

        For j = 0 To Include.NORNELOR.Gyk.Gk.gcnt(Index) - 1
            Grid.Rows(j).Cells(0).Value = Include.NORNELOR.Gyk.Gk.gname(Index, j)
            Grid.Rows(j).Cells(1).Value = Format(Include.NORNELOR.Gyk.Gk.gh(Index, j), "#0.000")
            Grid.Rows(j).Cells(2).Value = Format(Include.NORNELOR.Gyk.Gk.gy(Index, j), "#0.000")
        Next
        For j = Include.NORNELOR.Gyk.Gk.gcnt(Index) To Grid.Rows.Count - 1
            Grid.Rows(j).Cells(0).Value = ""
            Grid.Rows(j).Cells(1).Value = ""
            Grid.Rows(j).Cells(2).Value = ""
        Next

        ' This call comes after the values are written and before AEC_RowCount is updated to gcnt.
        Grid.Set_GridofCellEditData()

        ' The first cell is made current and then deselected, so no highlight shows. Any
        ' exception, for example on an empty grid, is ignored.
        Try
            '最初のセルへ(一旦選択状態にしカーソルは消す)
            Grid.CurrentCell = Grid(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False
        Catch ex As Exception

        End Try
        Grid.AEC_RowCount = Include.NORNELOR.Gyk.Gk.gcnt(Index)
    End Sub

    ''' <summary>
    ''' Rebuilds gcnt(Index) and the row data from the grid. Rows with no name are skipped. A named
    ''' row whose force reads as 0 ends the count, so later rows are dropped: ("A",5), ("",""),
    ''' ("B",0), for example, gives a count of 1.
    ''' </summary>
    Private Sub Get_Grid_Gyk_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer)
        Dim i As Integer, j As Integer, iCount As Integer

        '編集内容の確定
        Grid.EndEdit()
        iCount = 0

        For j = 0 To Grid.RowCount - 1

            i = 0

            ' With Option Strict Off the cell Object is compared as a string, so an empty cell
            ' compares equal to "".
            If Grid.Rows(j).Cells(0).Value <> "" Then
                If Not Val(Grid.Rows(j).Cells(1).Value) = 0.0 Then
                    i = 1
                End If

                ' Zero force on a named row stops the scan, so ("A",0) followed by ("B",3) gives a
                ' count of 0.
                If i = 0 Then Exit For

                iCount = iCount + 1

            End If
        Next

        ' Array slots past the new count are left as they were; readers rely on gcnt.
        Include.NORNELOR.Gyk.Gk.gcnt(Index) = iCount

        ' The iCount named rows are copied in order; rows with no name are passed over.
        i = 0
        For j = 0 To Grid.RowCount - 1
            If i = iCount Then Exit For
            If Grid.Rows(j).Cells(0).Value <> "" Then
                Include.NORNELOR.Gyk.Gk.gname(Index, i) = CStr(Grid.Rows(j).Cells(0).Value)
                Include.NORNELOR.Gyk.Gk.gh(Index, i) = Val(Grid.Rows(j).Cells(1).Value)
                Include.NORNELOR.Gyk.Gk.gy(Index, i) = Val(Grid.Rows(j).Cells(2).Value)
                i = i + 1
            End If
        Next

    End Sub

    ''' <summary>
    ''' The first click after Enter selects the whole text again and sets the flag; later clicks
    ''' leave the caret where the user clicks.
    ''' </summary>
    Private Sub Txt_gm_Click(sender As System.Object, e As System.EventArgs) Handles Txt_gm1102.Click, Txt_gm1105.Click, Txt_gm1108.Click, Txt_gm1106.Click, Txt_gm1103.Click, Txt_gm1111.Click, Txt_gm1110.Click, Txt_gm1107.Click, Txt_gm1104.Click, Txt_gm1101.Click, Txt_gm1100.Click
        Dim TxtG As TextBox

        TxtG = CType(sender, TextBox)

        '入力エリアの初期表示設定
        If Include.Txt_Enter_Flg = 0 Then
            TxtG.SelectAll()
            Include.Txt_Enter_Flg = 1
        End If

    End Sub

    Private Sub Txt_gm_Enter(sender As System.Object, e As System.EventArgs) Handles Txt_gm1102.Enter, Txt_gm1105.Enter, Txt_gm1108.Enter, Txt_gm1106.Enter, Txt_gm1103.Enter, Txt_gm1111.Enter, Txt_gm1110.Enter, Txt_gm1107.Enter, Txt_gm1104.Enter, Txt_gm1101.Enter, Txt_gm1100.Enter
        Dim TxtG As TextBox
        Dim sNo As Integer, tNo As Integer

        TxtG = CType(sender, TextBox)
        ' The digits after "Txt_gm" split into two pairs. For Txt_gm1105, the characters at
        ' position 7 give tNo = 11 and those at position 9 give sNo = 5; these pick the status
        ' message.
        sNo = CInt(Val(Mid(TxtG.Name, 9, 2)))
        tNo = CInt(Val(Mid(TxtG.Name, 7, 2)))

        '入力エリアのSelect時処理
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(tNo, Msg_Lst.Set_Type_Number(sender), sNo)
        TxtG.SelectAll()
        ' Resetting the flag lets the next Click select all once more.
        Include.Txt_Enter_Flg = 0

    End Sub
    ''' <summary>
    ''' The same status message as on Enter is shown on hover, without changing the selection.
    ''' </summary>
    Private Sub Txt_gm_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Txt_gm1102.MouseEnter, Txt_gm1105.MouseEnter, Txt_gm1108.MouseEnter, Txt_gm1106.MouseEnter, Txt_gm1103.MouseEnter, Txt_gm1111.MouseEnter, Txt_gm1110.MouseEnter, Txt_gm1107.MouseEnter, Txt_gm1104.MouseEnter, Txt_gm1101.MouseEnter, Txt_gm1100.MouseEnter
        Dim TxtG As TextBox
        Dim sNo As Integer, tNo As Integer

        TxtG = CType(sender, TextBox)
        sNo = CInt(Val(Mid(TxtG.Name, 9, 2)))
        tNo = CInt(Val(Mid(TxtG.Name, 7, 2)))

        '入力エリアのMouseEnter時処理
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(tNo, Msg_Lst.Set_Type_Number(sender), sNo)

    End Sub

    Private Sub Txt_gm_Leave(sender As System.Object, e As System.EventArgs) Handles Txt_gm1102.Leave, Txt_gm1105.Leave, Txt_gm1108.Leave, Txt_gm1106.Leave, Txt_gm1103.Leave, Txt_gm1111.Leave, Txt_gm1110.Leave, Txt_gm1107.Leave, Txt_gm1104.Leave, Txt_gm1101.Leave, Txt_gm1100.Leave
        Dim TxtG As TextBox
        Dim sNo As Integer

        TxtG = CType(sender, TextBox)
        ' The last two digits of the name select the format: Txt_gm1111 gives 11 and is shown as a
        ' whole number.
        sNo = CInt(Val(Mid(TxtG.Name, 9, 2)))

        Call Leave_Txt_gm11(sNo, TxtG)

    End Sub
    ''' <summary>
    ''' Reformats the text through Val, so "12.7" in box 11 becomes "13", and "abc" in any other box
    ''' becomes "0.000".
    ''' </summary>
    Private Sub Leave_Txt_gm11(ByVal Index As Integer, ByVal Txt As TextBox)
        Select Case Index
            Case 11
                Txt.Text = Format(Val(Txt.Text), "#0")
            Case Else
                Txt.Text = Format(Val(Txt.Text), "#0.000")
        End Select
    End Sub

    ''' <summary>
    ''' After an edit in column 0, a name whose StrTool.Char_Length exceeds 16 is cut with
    ''' StrTool.LeftB to 16. The grid-name suffix at position 11 is "00", "01" or "02", so the edit
    ''' colour is applied only for GridofGryk01 and GridofGryk02.
    ''' </summary>
    Private Sub GridofGryk_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofGryk02.CellEndEdit, GridofGryk01.CellEndEdit, GridofGryk00.CellEndEdit
        Dim Grid As AEC_GRID
        Dim sMsg As String
        Dim k, i, iLen As Integer
        Grid = CType(sender, AEC_GRID)

        i = e.RowIndex
        k = e.ColumnIndex
        iLen = CInt(Val(Mid(Grid.Name, 11, 2)))
        If i >= 0 And k = 0 Then
            sMsg = CStr(Grid.Rows(i).Cells(k).Value)
            If Not sMsg = "" Then
                If StrTool.Char_Length(sMsg) > 16 Then
                    sMsg = StrTool.LeftB(sMsg, 16)
                    Grid.Rows(i).Cells(k).Value = sMsg
                End If
            End If
            If Not iLen = 0 Then
                Call Grid.Set_GridofCellEditColor(1, 6)
            End If

        End If
    End Sub


    Private Sub Bt_Help_Click(sender As Object, e As System.EventArgs) Handles Bt_Help1100.Click
        Dim btn As Button
        Dim btn_name As String
        Dim Idx1 As Integer, Idx2 As Integer

        btn = CType(sender, Button)
        btn_name = btn.Name
        ' For Bt_Help1100, the characters at position 8 give Idx1 = 11 and the character at
        ' position 11 gives Idx2 = 0. These select the help entry passed to the help program.
        Idx1 = CInt(Val(Mid(btn_name, 8, 2)))
        Idx2 = CInt(Val(Mid(btn_name, 11, 1)))

        System.Diagnostics.Process.Start(Hlp_Lst.HlpEXE, Hlp_Lst.HlpNm(Idx1, Idx2))

    End Sub

End Class
