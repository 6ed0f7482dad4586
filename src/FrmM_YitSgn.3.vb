' Handles sheet-pile and joint input on this form by copying data between the shared NORNELOR
' structures and a CheckedListBox plus three joint grids (index 0 is free input, 1 and 2 draw on
' Include_KokanY.Ktg tables). Set_Grid_KKYaita must run for a grid before Set_Grid_KKYaita_Data,
' because it builds the diameter and thickness BindingSources that the data fill and the cell-edit
' handler look up by position. Joint types live in NORNELOR as tg codes but travel through the
' grids as label text, so the same six labels are matched as exact strings in several methods.
' Yaita_Row and Yaita_Index map between NORNELOR.Nya positions and list rows. The radio, tab and
' cell handlers toggle controls and redraw sketches through Draw_Yit.
Option Explicit On

Partial Public Class FrmM_YitSgn
    Inherits System.Windows.Forms.Form

    '作図用

    '継手情報

    '材料コンボ

    '継手入力にし，グリッドをセットする
    Private Sub Set_Grid_KKYaita_Data(ByVal Grid As GARDENIA_GRID, ByVal Index As Integer)
        ' Fills Grid from NORNELOR.Kzi.kky(Index). Index 0 writes the numbers as typed; indexes 1
        ' and 2 snap each stored value to an entry of the cached sns or jfe lists. Every row then
        ' gets its joint label and section values, and rows past count are blanked.
        Dim i, j, i_gk, i_ats As Integer
        Dim TxtMsg As String

        TxtMsg = ""

        ' The grid needs at least count rows; Set_Grid_KKYaita gives it 20.
        For i = 0 To NORNELOR.Kzi.kky(Index).count - 1
            Grid.Rows(i).HeaderCell.Value = CStr(i + 1)
            Select Case Index
                Case 0
                    Grid.Rows(i).Cells(0).Value = Format(NORNELOR.Kzi.kky(Index).gk(i), "##0.0")
                    Grid.Rows(i).Cells(1).Value = Format(NORNELOR.Kzi.kky(Index).at(i), "##0.0")
                Case 1
                    '部材
                    For i_gk = 0 To Cmb_Data_Kei_sns.Count - 1
                        ' Matching is exact on Val of the formatted item text, so a stored 500.0
                        ' matches item "500.0" but a stored 500.05 matches nothing.
                        If NORNELOR.Kzi.kky(Index).gk(i) = Val(Cmb_Data_Kei_sns.Item(i_gk)) Then
                            Exit For
                        End If
                    Next
                    ' With no match the loop leaves i_gk equal to Count, so the row falls back to
                    ' the first entry, and the stored value is replaced once Get_Grid_KKYaita_Data
                    ' reads the grid back.
                    If (i_gk >= Cmb_Data_Kei_sns.Count) Then
                        i_gk = 0
                    End If
                    Grid.Rows(i).Cells(0).Value = Cmb_Data_Kei_sns.Item(i_gk)
                    '厚さ
                    For i_ats = 0 To Cmb_Data_Ats_sns(i_gk).Count - 1
                        If NORNELOR.Kzi.kky(Index).at(i) = Val(Cmb_Data_Ats_sns(i_gk).Item(i_ats)) Then
                            Exit For
                        End If
                    Next
                    If (i_ats >= Cmb_Data_Ats_sns(i_gk).Count) Then
                        i_ats = 0
                    End If
                    'COMBOBOXとの戻しは，このタイミングでしないと取得値がおかしく成る．．．
                    Grid.Set_GridofCell_DisabledComboBox(1, i, Cmb_Data_Ats_sns(i_gk))
                    ' Cell 0 is written again after the per-row list is attached, so both cells
                    ' end up holding list text.
                    Grid.Rows(i).Cells(0).Value = Cmb_Data_Kei_sns.Item(i_gk)
                    Grid.Rows(i).Cells(1).Value = Cmb_Data_Ats_sns(i_gk).Item(i_ats)
                Case 2
                    For i_gk = 0 To Cmb_Data_Kei_jfe.Count - 1
                        If NORNELOR.Kzi.kky(Index).gk(i) = Val(Cmb_Data_Kei_jfe.Item(i_gk)) Then
                            Exit For
                        End If
                    Next
                    If (i_gk >= Cmb_Data_Kei_jfe.Count) Then
                        i_gk = 0
                    End If
                    Grid.Rows(i).Cells(0).Value = Cmb_Data_Kei_jfe.Item(i_gk)
                    For i_ats = 0 To Cmb_Data_Ats_jfe(i_gk).Count - 1
                        If NORNELOR.Kzi.kky(Index).at(i) = Val(Cmb_Data_Ats_jfe(i_gk).Item(i_ats)) Then
                            Exit For
                        End If
                    Next
                    If (i_ats >= Cmb_Data_Ats_jfe(i_gk).Count) Then
                        i_ats = 0
                    End If
                    Grid.Set_GridofCell_DisabledComboBox(1, i, Cmb_Data_Ats_jfe(i_gk))
                    Grid.Rows(i).Cells(0).Value = Cmb_Data_Kei_jfe.Item(i_gk)
                    Grid.Rows(i).Cells(1).Value = Cmb_Data_Ats_jfe(i_gk).Item(i_ats)
            End Select
            ' Normalizes tg in NORNELOR itself, not only on screen. The sns label list has neither
            ' the interval entry nor L-100, so 0 and 5 become 1. The jfe list lacks only the
            ' interval entry, so only 0 becomes 1.
            Select Case Index
                Case 1
                    'sns t==5->CASE:1
                    If NORNELOR.Kzi.kky(Index).tg(i) = 0 Or NORNELOR.Kzi.kky(Index).tg(i) = 5 Then
                        NORNELOR.Kzi.kky(Index).tg(i) = 1
                    End If
                Case 2
                    If NORNELOR.Kzi.kky(Index).tg(i) = 0 Then
                        NORNELOR.Kzi.kky(Index).tg(i) = 1
                    End If

            End Select

            ' These labels must equal, character for character, those in Get_Grid_KKYaita_Data,
            ' both cell handlers and the combo lists. A tg outside 0-5 leaves TxtMsg with the
            ' previous row's label, or with "" on the first row.
            Select Case NORNELOR.Kzi.kky(Index).tg(i)
                Case 0
                    TxtMsg = "継手有効間隔入力"
                Case 1
                    TxtMsg = "二港湾型(L-T型) [L-65×65×8]"
                Case 4
                    TxtMsg = "二港湾型(L-T型) [L-75×75×9]"
                Case 5
                    TxtMsg = "二港湾型(L-T型) [L-100×75×10]"
                Case 2
                    TxtMsg = "パイプ型(P-T型) [φ165.2×t9.0]"
                Case 3
                    TxtMsg = "パイプ型(P-P型) [φ165.2×t11.0]"
            End Select
            Grid.Rows(i).Cells(2).Value = TxtMsg

            '諸元
            Select Case Index
                Case 0
                    Grid.Rows(i).Cells(3).Value = Format(NORNELOR.Kzi.kky(Index).ty(i), "#0.0")      'T
                    Grid.Rows(i).Cells(4).Value = Format(NORNELOR.Kzi.kky(Index).m_I(i), "#0")       'I
                    Grid.Rows(i).Cells(5).Value = Format(NORNELOR.Kzi.kky(Index).m_Z(i), "#0")       'Z
                    Grid.Rows(i).Cells(6).Value = Format(NORNELOR.Kzi.kky(Index).m_A(i), "#0.0")     'A
                Case Else
                    Grid.Rows(i).Cells(4).Value = Format(NORNELOR.Kzi.kky(Index).m_I(i), "0.000E+0")
                    Grid.Rows(i).Cells(5).Value = Format(NORNELOR.Kzi.kky(Index).m_Z(i), "0.000E+0")
                    Grid.Rows(i).Cells(6).Value = Format(NORNELOR.Kzi.kky(Index).m_A(i), "###0.0")
            End Select
        Next
        ' Blanks every row from count on, header number included, so Get_Grid_KKYaita_Data stops
        ' at the first of them.
        For i = NORNELOR.Kzi.kky(Index).count To Grid.RowCount - 1
            Grid.Rows(i).HeaderCell.Value = ""
            For j = 0 To Grid.ColumnCount - 1
                Grid.Rows(i).Cells(j).Value = ""
            Next j
        Next i

        Grid.Set_GridofCellEditData()

    End Sub
    '継手入力の内容をセットする
    Private Sub Get_Grid_KKYaita_Data(ByVal Grid As GARDENIA_GRID, ByVal Index As Integer)
        ' Reads rows top-down back into kky(Index) and sets count to the number of rows accepted.
        Dim i, j, D, wc As Integer

        D = 0

        'Gridの値を反映する
        Grid.EndEdit()

        ' A row counts only when more than one visible cell is non-empty, and the first row
        ' failing this ends the scan. With rows 0-2 filled, row 3 empty and row 4 filled, count
        ' becomes 3 and row 4 is ignored.
        For i = 0 To Grid.RowCount - 1
            j = 0
            For wc = 0 To Grid.ColumnCount - 1
                If Grid.Columns(wc).Visible = True Then
                    If (Grid.Rows(i).Cells(wc).Value <> "") Then
                        j += 1
                    End If
                End If
            Next wc
            If (j <= 1) Then
                Exit For
            End If

            D = i + 1
            NORNELOR.Kzi.kky(Index).gk(i) = Val(Grid.Rows(i).Cells(0).Value)
            NORNELOR.Kzi.kky(Index).at(i) = Val(Grid.Rows(i).Cells(1).Value)
            ' A label that matches none of the cases leaves tg(i) at its earlier value.
            Select Case Grid.Rows(i).Cells(2).Value
                Case "継手有効間隔入力"
                    NORNELOR.Kzi.kky(Index).tg(i) = 0
                Case "二港湾型(L-T型) [L-65×65×8]"
                    NORNELOR.Kzi.kky(Index).tg(i) = 1
                Case "二港湾型(L-T型) [L-75×75×9]"
                    NORNELOR.Kzi.kky(Index).tg(i) = 4
                Case "二港湾型(L-T型) [L-100×75×10]"
                    NORNELOR.Kzi.kky(Index).tg(i) = 5
                Case "パイプ型(P-T型) [φ165.2×t9.0]"
                    NORNELOR.Kzi.kky(Index).tg(i) = 2
                Case "パイプ型(P-P型) [φ165.2×t11.0]"
                    NORNELOR.Kzi.kky(Index).tg(i) = 3
            End Select
            ' Column 3 is read for every Index, even where Set_Grid_KKYaita hides it.
            NORNELOR.Kzi.kky(Index).ty(i) = Val(Grid.Rows(i).Cells(3).Value)
            NORNELOR.Kzi.kky(Index).m_I(i) = Val(Grid.Rows(i).Cells(4).Value)
            NORNELOR.Kzi.kky(Index).m_Z(i) = Val(Grid.Rows(i).Cells(5).Value)
            NORNELOR.Kzi.kky(Index).m_A(i) = Val(Grid.Rows(i).Cells(6).Value)
        Next i

        ' D is the last accepted row plus one, or 0 when the first row is empty.
        NORNELOR.Kzi.kky(Index).count = D

    End Sub
    '裏面継手設定
    Private Sub Opt_gm0200_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_gm0200.CheckedChanged, Opt_gm0201.CheckedChanged, Opt_gm0202.CheckedChanged, Opt_gm0203.CheckedChanged, Opt_gm0204.CheckedChanged
        Dim i, j, Index As Integer
        Dim wnme As String

        ' The digits come from positions 9-10 of the sender's name; "Opt_gm0203" gives "03", so
        ' Index is 3.
        Index = Val(Mid(CType(sender, System.Windows.Forms.RadioButton).Name, 9, 2))

        For i = 0 To Opt_Ugt.Length - 1
            If Opt_Ugt(i).Checked = True Then
                Exit For
            End If
        Next


        ' The handler fires for both the button being cleared and the one being set, so the last
        ' call sees the final checked state and the enables follow it.
        Gpb_gm0201.Enabled = Opt_gm0200.Checked
        Gpb_gm0204.Enabled = Opt_gm0204.Checked Or Opt_gm0202.Checked
        Gpb_gm0202.Enabled = Opt_gm0200.Checked Or Opt_gm0201.Checked Or Opt_gm0202.Checked
        Gpb_gm0203.Enabled = Opt_gm0203.Checked

        ' Tab_P021 is looked up by name first so it is added only when absent and removed only
        ' when present. It is shown only while Opt_gm0202 is checked.
        j = 0
        For i = 0 To Me.Tab_C002.TabPages.Count - 1
            wnme = Me.Tab_C002.TabPages(i).Name
            If wnme = "Tab_P021" Then
                j = 1
                Exit For
            End If
        Next i
        If (Opt_gm0202.Checked = True) Then
            If (j = 0) Then
                Me.Tab_C002.TabPages.Add(Me.Tab_P021)
            End If
        Else
            If (j <> 0) Then
                Me.Tab_C002.TabPages.Remove(Me.Tab_P021)
            End If
        End If

        ' Same presence test for Tab_P022, which is tied to Opt_gm0203.
        j = 0
        For i = 0 To Me.Tab_C002.TabPages.Count - 1
            wnme = Me.Tab_C002.TabPages(i).Name
            If wnme = "Tab_P022" Then
                j = 1
                Exit For
            End If
        Next i
        If (Opt_gm0203.Checked = True) Then
            If (j = 0) Then
                Me.Tab_C002.TabPages.Add(Me.Tab_P022)
            End If
        Else
            If (j <> 0) Then
                Me.Tab_C002.TabPages.Remove(Me.Tab_P022)
            End If
        End If
    End Sub
    Private Sub Opt_gm0210_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_gm0210.CheckedChanged, Opt_gm0211.CheckedChanged, Opt_gm0212.CheckedChanged
        Dim i, Index As Integer

        ' Position 10 of the sender's name, so "Opt_gm0211" gives 1.
        Index = Val(Mid(CType(sender, System.Windows.Forms.RadioButton).Name, 10, 1))

        For i = 0 To Opt_Yit.Length - 1
            If Opt_Yit(i).Checked = True Then
                Exit For
            End If
        Next
    End Sub
    '矢板種類と杭番号のセット
    Public Sub Set_List_NiniYaita(ByVal sw As Integer)
        ' Set_List_Yaita clears the list, so earlier checks are lost; a nonzero sw restores them
        ' from NORNELOR.Kzi.ny.
        Set_List_Yaita(ChkLst_gm01)
        If (sw <> 0) Then
            Set_List_Yaita_Data(ChkLst_gm01)
        End If

    End Sub
    Private Sub Set_List_Yaita(ByVal Lst As CheckedListBox)
        Dim TxtMsg As String

        Lst.Items.Clear()
        Dim st As String = ""
        ' Only entries with no > 0 get a row, so row positions match NORNELOR.Nya indices only when
        ' every no is positive.
        For i As Integer = 0 To NORNELOR.Nya.count - 1
            If NORNELOR.Nya.no(i) > 0 Then
                TxtMsg = ""
                ' Each field goes through StrTool.addspace with a width and mode, and the text it
                ' returns in st is appended, giving one line per entry.
                StrTool.addspace(NORNELOR.Nya.nm(i), 25, 1, st)
                TxtMsg += st
                ' A leading "*" marks entries with nonzero dsw, which Get_List_Yaita_Data stores
                ' in ayno rather than kyno. ysw values other than 1 and 2 show the same text as 0.
                If NORNELOR.Nya.dsw(i) = 0 Then
                    Select Case NORNELOR.Nya.ysw(i)
                        Case 0
                            TxtMsg += " Ｕ形       "
                        Case 1
                            TxtMsg += " Ｚ形       "
                        Case 2
                            TxtMsg += " ハット形   "
                        Case Else
                            TxtMsg += " Ｕ形       "
                    End Select
                Else
                    Select Case NORNELOR.Nya.ysw(i)
                        Case 0
                            TxtMsg += "*Ｕ形       "
                        Case 1
                            TxtMsg += "*Ｚ形       "
                        Case 2
                            TxtMsg += "*ハット形   "
                        Case Else
                            TxtMsg += "*Ｕ形       "
                    End Select
                End If
                StrTool.addspace(Format(NORNELOR.Nya.W(i), "#0"), 10, 2, st)
                TxtMsg += st
                StrTool.addspace(Format(NORNELOR.Nya.II(i), ""), 18, 2, st)
                TxtMsg += st
                StrTool.addspace(Format(NORNELOR.Nya.ZZ(i), ""), 18, 2, st)
                TxtMsg += st
                Lst.Items.Add(TxtMsg)
            End If
        Next


    End Sub
    Private Sub Set_List_Yaita_Data(ByVal Lst As CheckedListBox)

        ' Rows are checked at the row of NORNELOR.Nya index j. dsw 0 entries are matched against kyno and dsw 1
        ' entries against ayno, and the first match for each stored number ends the search.
        For i As Integer = 0 To NORNELOR.Kzi.ny.kycc - 1
            For j As Integer = 0 To NORNELOR.Nya.count - 1
                If NORNELOR.Nya.dsw(j) = 0 Then
                    If NORNELOR.Kzi.ny.kyno(i) = NORNELOR.Nya.no(j) Then
                        If Yaita_Row(j) >= 0 Then Lst.SetItemChecked(Yaita_Row(j), True)
                        Exit For
                    End If
                End If
            Next
        Next
        ' Checks are only set here, never cleared, so this relies on Set_List_Yaita having just
        ' rebuilt the list.
        For i As Integer = 0 To NORNELOR.Kzi.ny.aycc - 1
            For j As Integer = 0 To NORNELOR.Nya.count - 1
                If NORNELOR.Nya.dsw(j) = 1 Then
                    If NORNELOR.Kzi.ny.ayno(i) = NORNELOR.Nya.no(j) Then
                        If Yaita_Row(j) >= 0 Then Lst.SetItemChecked(Yaita_Row(j), True)
                        Exit For
                    End If
                End If
            Next
        Next
    End Sub
    Public Sub Get_List_Yaita_Data(ByVal Lst As CheckedListBox)
        ' An empty list leaves kycc, aycc and the number arrays untouched. Otherwise both counts
        ' restart at 0 and are refilled in Nya order, so kyno and ayno must have room for every
        ' checked entry.
        If Lst.Items.Count > 0 Then
            NORNELOR.Kzi.ny.kycc = 0
            NORNELOR.Kzi.ny.aycc = 0
            For i As Integer = 0 To NORNELOR.Nya.count - 1
                If Yaita_Row(i) >= 0 AndAlso Lst.GetItemChecked(Yaita_Row(i)) = True Then
                    ' Any nonzero dsw goes to ayno.
                    If NORNELOR.Nya.dsw(i) = 0 Then
                        NORNELOR.Kzi.ny.kyno(NORNELOR.Kzi.ny.kycc) = NORNELOR.Nya.no(i)
                        NORNELOR.Kzi.ny.kycc += 1
                    Else
                        NORNELOR.Kzi.ny.ayno(NORNELOR.Kzi.ny.aycc) = NORNELOR.Nya.no(i)
                        NORNELOR.Kzi.ny.aycc += 1
                    End If
                End If
            Next
        End If

    End Sub
    Private Function Yaita_Row(ByVal idx As Integer) As Integer
        ' Counts entries with positive no before idx. With no = {3, 0, 7}, idx 2 gives row 1 and
        ' idx 1 gives -1. Each call rescans from the start.
        If NORNELOR.Nya.no(idx) <= 0 Then Return -1
        Dim r As Integer = 0
        For k As Integer = 0 To idx - 1
            If NORNELOR.Nya.no(k) > 0 Then r += 1
        Next
        Return r
    End Function
    Private Function Yaita_Index(ByVal row As Integer) As Integer
        ' Inverse of Yaita_Row: with no = {3, 0, 7}, row 1 returns 2 and row 2 returns -1. A
        ' negative row never reaches 0, so it also returns -1.
        For k As Integer = 0 To NORNELOR.Nya.count - 1
            If NORNELOR.Nya.no(k) > 0 Then
                If row = 0 Then Return k
                row -= 1
            End If
        Next
        Return -1
    End Function
    '国土交通省の継手情報の鋼種のコンボをセットする
    Private Sub Set_Cmb_Kuikei(ByVal Cmb As BindingSource, ByVal Index As Integer)
        Dim i As Integer


        ' Items are added in Gk order, so position i in Cmb corresponds to Gk(i) and to the i-th
        ' thickness list built in Set_Grid_KKYaita. Index here is the Ktg position, one less than
        ' the grid index.
        Cmb.Clear()
        For i = 0 To Include_KokanY.Ktg(Index).Gk.Length - 1
            Cmb.Add(Format(Include_KokanY.Ktg(Index).Gk(i).Kei, "###0.0"))
        Next


    End Sub
    '国土交通省の継手情報の鋼種から厚さコンボをセットする
    Private Sub Set_Cmb_Atsusa(ByVal Cmb As BindingSource, ByVal D As Double, ByVal Index As Integer)
        Dim i, j As Integer
        Dim wck As Integer

        wck = 0
        For i = 0 To Include_KokanY.Ktg(Index).Gk.Length - 1
            ' Exact Double comparison with Kei. Set_Grid_KKYaita passes Gk(i).Kei itself, so that
            ' caller finds a match; with no match Cmb is left empty.
            If (D = Include_KokanY.Ktg(Index).Gk(i).Kei) Then
                wck = 1
                Exit For
            End If
        Next
        j = i

        Cmb.Clear()
        If (wck <> 0) Then
            For i = 0 To Include_KokanY.Ktg(Index).Gk(j).Nc - 1
                Cmb.Add(Format(Include_KokanY.Ktg(Index).Gk(j).Ats(i), "#0.0"))
            Next
        End If
    End Sub
    Private Sub ChkLst_gm01_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkLst_gm01.SelectedIndexChanged
        Dim jbn As Integer

        ' Converts the list row back to a NORNELOR.Nya index, skipping entries with no <= 0.
        jbn = Yaita_Index(CType(sender, CheckedListBox).SelectedIndex)
        ' SelectedIndex is -1 when nothing is selected, so the sketch is drawn only for a valid
        ' NORNELOR.Nya index.
        If jbn >= 0 And NORNELOR.Nya.count > jbn Then
            Draw_Yit.Draw_Yt(Pic_bm(1), Pic_gm(1), NORNELOR.Nya.ysw(jbn), NORNELOR.Nya.usw(jbn), NORNELOR.Nya.nm(jbn))
        End If
    End Sub
    Private Sub GridofKKnYaita_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofKKnYaita0.CellEnter, GridofKKnYaita1.CellEnter, GridofKKnYaita2.CellEnter
        Dim isw, Idx, Icol As Integer

        isw = -1
        '取得した引数でセルを選択する
        Dim grid As GARDENIA_GRID = CType(sender, GARDENIA_GRID)

        Icol = e.ColumnIndex
        Idx = Val(Mid(grid.Name, 15, 1))

        If e.RowIndex >= 0 Then
            ' Picks the sketch kind for Draw_KKYit: 0 for the three L-T labels, 1 and 2 for the
            ' two pipe labels, 3 for the interval label. The header row or an unknown label leaves
            ' -1.
            Select Case grid.Rows(e.RowIndex).Cells(2).Value
                Case "二港湾型(L-T型) [L-65×65×8]"
                    isw = 0
                Case "二港湾型(L-T型) [L-75×75×9]"
                    isw = 0
                Case "二港湾型(L-T型) [L-100×75×10]"
                    isw = 0
                Case "パイプ型(P-T型) [φ165.2×t9.0]"
                    isw = 1
                Case "パイプ型(P-P型) [φ165.2×t11.0]"
                    isw = 2
                Case "継手有効間隔入力"
                    isw = 3
            End Select
        End If

        Draw_Yit.Draw_KKYit(Pic_bm(2), Pic_gm(2), isw, Icol)

    End Sub
    Private Sub GridofKKnYaita_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofKKnYaita0.CellEndEdit, GridofKKnYaita1.CellEndEdit, GridofKKnYaita2.CellEndEdit
        Dim i, j, k As Integer
        Dim wck_gk, wck_ats, isw, Idx, Icol As Integer
        Dim tgk, atsk As Double

        isw = -1
        '取得した引数でセルを選択する
        Dim grid As GARDENIA_GRID = CType(sender, GARDENIA_GRID)

        Icol = e.ColumnIndex
        Idx = Val(Mid(grid.Name, 15, 1))
        ' Only edits in columns 0-2 of data rows recompute anything; other edits just redraw.
        If (e.ColumnIndex = 0 Or e.ColumnIndex = 1 Or e.ColumnIndex = 2) And e.RowIndex >= 0 Then
            grid.Set_DisabledComboBoxEnabled(e.RowIndex, 1, True)             '厚さコンボの凍結を一度解除
            ' Val of empty text is also 0, so a row without a thickness freezes the combo and
            ' redraws with isw -1, skipping the table lookup.
            If Val(grid.Rows(e.RowIndex).Cells(1).Value) = 0 Then
                grid.Set_DisabledComboBoxEnabled(e.RowIndex, 1, False)           '厚さが「0」の時,コンボレス
                Draw_Yit.Draw_KKYit(Pic_bm(2), Pic_gm(2), isw, Icol)
                Return
            End If
            ' List grids only: grid 1 reads Ktg(0) with the sns lists and grid 2 reads Ktg(1) with
            ' the jfe lists, as in Set_Grid_KKYaita.
            If (Idx > 0) Then
                tgk = Val(grid.Rows(e.RowIndex).Cells(0).Value)
                atsk = Val(grid.Rows(e.RowIndex).Cells(1).Value)
                wck_gk = 0
                ' The position i of the matched entry is kept past this loop and used below for
                ' both the thickness list and the Ikk, Zkk and Akk tables.
                For i = 0 To Include_KokanY.Ktg(Idx - 1).Gk.Length - 1
                    If (tgk = Include_KokanY.Ktg(Idx - 1).Gk(i).Kei) Then
                        wck_gk = 1
                        Exit For
                    End If
                Next
                ' A value not in the table freezes the thickness combo and skips the section
                ' values.
                If (wck_gk = 0) Then
                    grid.Set_DisabledComboBoxEnabled(e.RowIndex, 1, False)
                    Draw_Yit.Draw_KKYit(Pic_bm(2), Pic_gm(2), isw, Icol)
                    Return
                End If
                If (Idx = 1) Then
                    grid.Set_GridofCell_DisabledComboBox(1, e.RowIndex, Cmb_Data_Ats_sns(i))
                Else
                    grid.Set_GridofCell_DisabledComboBox(1, e.RowIndex, Cmb_Data_Ats_jfe(i))
                End If
                wck_gk = 0
                ' A thickness not offered for the new entry falls back to the first one, which is
                ' written back into cell 1. An old 12.0 missing from the new list is replaced by
                ' the list's first item.
                For j = 0 To Include_KokanY.Ktg(Idx - 1).Gk(i).Nc - 1
                    If (atsk = Include_KokanY.Ktg(Idx - 1).Gk(i).Ats(j)) Then
                        wck_gk = 1
                        Exit For
                    End If
                Next
                If (wck_gk = 0) Then
                    wck_ats = 0
                Else
                    wck_ats = j
                End If
                If (Idx = 1) Then
                    grid.Rows(e.RowIndex).Cells(1).Value = Cmb_Data_Ats_sns(i).Item(wck_ats)
                Else
                    grid.Rows(e.RowIndex).Cells(1).Value = Cmb_Data_Ats_jfe(i).Item(wck_ats)
                End If
            End If

            ' Selects the table column k. sns: L-65 gives 1, L-75 gives 2. jfe: L-65 0, L-75 1,
            ' L-100 2. Both: the pipes give 3 and 4. The interval label keeps k at -1, so no
            ' values are written.
            k = -1
            If grid.Rows(e.RowIndex).Cells(2).Value = "二港湾型(L-T型) [L-65×65×8]" Then
                Select Case Idx
                    Case 1
                        k = 1
                    Case 2
                        k = 0
                End Select
                isw = 0
            ElseIf grid.Rows(e.RowIndex).Cells(2).Value = "二港湾型(L-T型) [L-75×75×9]" Then
                Select Case Idx
                    Case 1
                        k = 2
                    Case 2
                        k = 1
                End Select
                isw = 0
            ElseIf grid.Rows(e.RowIndex).Cells(2).Value = "二港湾型(L-T型) [L-100×75×10]" Then
                If (Idx = 2) Then k = 2
                isw = 0
            ElseIf grid.Rows(e.RowIndex).Cells(2).Value = "パイプ型(P-T型) [φ165.2×t9.0]" Then
                k = 3
                isw = 1
            ElseIf grid.Rows(e.RowIndex).Cells(2).Value = "パイプ型(P-P型) [φ165.2×t11.0]" Then
                k = 4
                isw = 2
            ElseIf grid.Rows(e.RowIndex).Cells(2).Value = "継手有効間隔入力" Then
                isw = 3
            End If

            ' Grid 0 gets no table values even when k is set; its I, Z and A are typed by hand.
            ' The formats match the list-grid formats in Set_Grid_KKYaita_Data.
            If (k >= 0) Then
                If (Idx > 0) Then
                    grid.Rows(e.RowIndex).Cells(4).Value = Format(Include_KokanY.Ktg(Idx - 1).Gk(i).Ikk(wck_ats, k), "0.000E+0")
                    grid.Rows(e.RowIndex).Cells(5).Value = Format(Include_KokanY.Ktg(Idx - 1).Gk(i).Zkk(wck_ats, k), "0.000E+0")
                    grid.Rows(e.RowIndex).Cells(6).Value = Format(Include_KokanY.Ktg(Idx - 1).Gk(i).Akk(wck_ats, k), "###0.0")
                End If
            End If
        End If

        Draw_Yit.Draw_KKYit(Pic_bm(2), Pic_gm(2), isw, Icol)
    End Sub
    Private Sub Opt_gm0230_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_gm0230.CheckedChanged, Opt_gm0231.CheckedChanged, Opt_gm0232.CheckedChanged
        ' The four labels show only with Opt_gm0230; KKY_Visible then updates the grids and
        ' panels.
        Me.Lbl_gm0202.Visible = Me.Opt_gm0230.Checked
        Me.Lbl_gm0203.Visible = Me.Opt_gm0230.Checked
        Me.Lbl_gm0204.Visible = Me.Opt_gm0230.Checked
        Me.Lbl_gm0205.Visible = Me.Opt_gm0230.Checked

        Call KKY_Visible()


    End Sub
    Private Sub KKY_Visible()
        Dim i As Integer
        Dim tagp As Single

        ' Grids and options are paired by array position, so GridofKKY and Opt_KKY must have the
        ' same order and length.
        For i = 0 To GridofKKY.Length - 1
            GridofKKY(i).Visible = Opt_KKY(i).Checked
        Next
        Pnl_gm02(4).Visible = (Opt_KKY(0).Checked)

        ' Visible panels are packed left to right from x=4, each overlapping the previous by one
        ' pixel. Widths 68, 68, 287 give lefts 4, 71, 138.
        tagp = 4.0
        For i = 0 To Pnl_gm02.Length - 1
            If (Pnl_gm02(i).Visible = True) Then
                Pnl_gm02(i).Left = tagp
                tagp += Pnl_gm02(i).Width - 1
            End If
        Next
    End Sub
    Private Sub Tab_C002_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tab_C002.SelectedIndexChanged
        Dim tabn As String

        tabn = CType(sender, System.Windows.Forms.TabControl).SelectedTab.Name

        ' Layout is redone whenever Tab_P022 is selected, because KKY_Visible packs panels by
        ' their current Visible values.
        If (tabn = "Tab_P022") Then
            Call KKY_Visible()
        End If

    End Sub

    Private Sub ChkLst_gm01_DrawItem(sender As Object, e As DrawItemEventArgs) Handles ChkLst_gm01.DrawItem
        e.DrawBackground()

        Dim clb As CheckedListBox = DirectCast(sender, CheckedListBox)
        Dim txt As String
        Dim bsh As Brush = Nothing

        ' For e.Index -1 only the background is drawn.
        If e.Index > -1 Then

            'テキストの色をセット
            If Not (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
                ' Unselected rows cycle red, blue, green by index (row 0 red, row 4 blue); a
                ' selected row uses the supplied fore color. The brush is disposed after each
                ' item.
                Select Case e.Index Mod 3
                    Case 0
                        bsh = New SolidBrush(Color.Red)
                    Case 1
                        bsh = New SolidBrush(Color.Blue)
                    Case 2
                        bsh = New SolidBrush(Color.Green)
                End Select
            Else
                bsh = New SolidBrush(e.ForeColor)
            End If
            'テキストを描画
            txt = clb.Items(e.Index).ToString
            e.Graphics.DrawString(txt, e.Font, bsh, e.Bounds)

            bsh.Dispose()


        End If

    End Sub

    Private Sub ChkLst_gm01_Enter(sender As Object, e As EventArgs) Handles ChkLst_gm01.Enter
        Dim j As Integer

        j = 2
        ' The status bar text comes from Msg_Lst for message number 2 and the type number Msg_Lst
        ' derives from the sender.
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(j, Msg_Lst.Set_Type_Number(sender), False)


    End Sub

    '鋼管矢板継手グリッドの設定（Index 0:任意入力、1:sns 一覧、2:jfe 一覧）
    Private Sub Set_Grid_KKYaita(ByVal Grid As GARDENIA_GRID, ByVal Index As Integer)
        Dim i As Integer
        Dim TxtMsg As String

        ' The seven widths in w assume the grid has seven columns after this call.
        Grid.Set_GridofRowCount_TxtAll(7)
        If Index > 0 Then
            '外径の一覧と、外径ごとの厚さの一覧（Ktg().Gk の順）
            Dim Kei As New BindingSource
            ' One thickness list per Gk entry, in the same order as Kei. Set_Grid_KKYaita_Data and
            ' the CellEndEdit handler rely on this shared position.
            Dim Ats(Include_KokanY.Ktg(Index - 1).Gk.Length - 1) As BindingSource
            Set_Cmb_Kuikei(Kei, Index - 1)
            For i = 0 To Ats.Length - 1
                Ats(i) = New BindingSource
                Set_Cmb_Atsusa(Ats(i), Include_KokanY.Ktg(Index - 1).Gk(i).Kei, Index - 1)
            Next
            ' These form fields are what the data fill and the edit handler read, so this must run
            ' for grids 1 and 2 before their data is filled.
            If Index = 1 Then
                Cmb_Data_Kei_sns = Kei
                Cmb_Data_Ats_sns = Ats
            Else
                Cmb_Data_Kei_jfe = Kei
                Cmb_Data_Ats_jfe = Ats
            End If
            TxtMsg = ""
            For i = 0 To Kei.Count - 1
                If i > 0 Then TxtMsg &= "|"
                TxtMsg &= Kei.Item(i)
            Next
            Grid.Set_GridofCol_ComboBox(0, TxtMsg)
            '厚さは行ごとに一覧を入れる（Set_GridofCell_DisabledComboBox）
            Grid.Set_GridofCol_ComboBox(1, "")
        End If
        '継手（Get_Grid_KKYaita_Data と同じ文字。sns は L-100 なし、一覧では有効間隔入力なし）
        TxtMsg = "二港湾型(L-T型) [L-65×65×8]|二港湾型(L-T型) [L-75×75×9]|"
        If Index <> 1 Then TxtMsg &= "二港湾型(L-T型) [L-100×75×10]|"
        TxtMsg &= "パイプ型(P-T型) [φ165.2×t9.0]|パイプ型(P-P型) [φ165.2×t11.0]"
        If Index = 0 Then TxtMsg = "継手有効間隔入力|" & TxtMsg
        Grid.Set_GridofCol_ComboBox(2, TxtMsg)

        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.DefaultCellStyle.Font = moFnt
        '列見出しはパネル Pnl_gm02（幅－1 が列幅）
        Grid.ColumnHeadersHeight = 60
        Grid.RowHeadersWidth = 54

        ' Grid 0 width is 54 + 709 + 18 = 781. Grids 1 and 2 hide column 3, giving 54 + 636 + 18 =
        ' 708. The height is 60 + 21 × 10 = 270.
        Dim w() As Integer = {67, 67, 286, 73, 108, 108, 108}
        For i = 0 To Grid.ColumnCount - 1
            Grid.Columns(i).Width = w(i)
        Next
        '継手の有効間隔は任意入力だけ、断面積の見出しは出さない
        Grid.Columns(3).Visible = (Index = 0)
        Grid.Columns(6).Visible = False

        Grid.RowCount = 20
        For i = 0 To Grid.RowCount - 1
            Grid.Rows(i).Height = 21
        Next

        '幅（表示列＋縦スクロールバー）と高さ（10行分）
        Dim tWidth As Long = Grid.RowHeadersWidth
        For i = 0 To Grid.ColumnCount - 1
            If Grid.Columns(i).Visible = True Then
                tWidth = tWidth + Grid.Columns(i).Width
            End If
        Next
        Grid.BorderStyle = BorderStyle.None
        Grid.Width = CInt(tWidth) + 18
        Grid.Height = Grid.ColumnHeadersHeight + Grid.Rows(0).Height * 10

        ' Set_Grid_KKYaita_Data と同じ書式
        If Index = 0 Then
            Grid.Set_KetaMoji(0, "##0.0", True)
            Grid.Set_KetaMoji(1, "##0.0", True)
            Grid.Set_KetaMoji(3, "#0.0", True)
            Grid.Set_KetaMoji(4, "#0", True)
            Grid.Set_KetaMoji(5, "#0", True)
            Grid.Set_KetaMoji(6, "#0.0", True)
        Else
            Grid.Set_KetaMoji(4, "0.000E+0", True)
            Grid.Set_KetaMoji(5, "0.000E+0", True)
            Grid.Set_KetaMoji(6, "###0.0", True)
        End If

        Grid.GARDENIA_LineNoFlag = True
        Grid.GARDENIA_EnterFlg = True
        Grid.GARDENIA_LineMenuFlag = True
    End Sub

End Class
