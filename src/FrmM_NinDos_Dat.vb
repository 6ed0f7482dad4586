''' <summary>
''' Edits and plots a table of six numeric columns for the entry NDs.NLt(P_Index).Dkt(D_Index) in
''' Include.NORNELOR. Set_Control_NDs must run first, because it creates the font, the panel array,
''' the grid layout, the off-screen bitmap and the Draw_NDs drawer that the other methods use.
''' SetTabData copies the stored values into the radio buttons and the grid, then redraws.
''' GetTabData writes the radio choice and the filled grid rows back. ChkTabData compares that
''' stored entry with the same entry in Include.CDY. Grid edits trigger a redraw, and a button fills
''' the first two columns from Include.NORNELOR.Dos.
''' </summary>
Public Class FrmM_NinDos_Dat
    ''' <summary>
    ''' P_Index and D_Index pick the entry that every load, save, compare and redraw works on, and
    ''' D_Index also picks the tab caption, so callers set both before SetTabData.
    ''' </summary>
    Public P_Index As Integer
    Public D_Index As Integer
    Dim moFnt As Font
    Dim Pnl_gm() As Panel
    Dim Pic_gm As PictureBox
    ''' <summary>
    ''' Graphics for the bitmap held in Pic_gm.Image, so Draw_NinDos paints off-screen and then
    ''' invalidates the picture box to show the result.
    ''' </summary>
    Dim Pic_bm As Graphics
    Dim Pg As Draw_NDs   'Class:共通描画

    Private Sub FrmM_NinDos_Dt_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Set_Grid_DList reads moFnt and Pnl_gm, so both are assigned before that call.
    ''' </summary>
    Public Sub Set_Control_NDs(ByVal BkColor As Color, ByVal p As Integer)
        moFnt = New Font("ＭＳ ゴシック", 11)
        'Panelのメモリ確保
        ReDim Pnl_gm(7)
        Dim Idx As Integer
        Idx = 0
        Pnl_gm(Idx) = Pnl_gm05000
        Idx = Idx + 1
        Pnl_gm(Idx) = Pnl_gm05001
        Idx = Idx + 1
        Pnl_gm(Idx) = Pnl_gm05002
        Idx = Idx + 1
        Pnl_gm(Idx) = Pnl_gm05003
        Idx = Idx + 1
        Pnl_gm(Idx) = Pnl_gm05004
        Idx = Idx + 1
        Pnl_gm(Idx) = Pnl_gm05005
        Idx = Idx + 1
        Pnl_gm(Idx) = Pnl_gm05006
        Idx = Idx + 1
        Pnl_gm(Idx) = Pnl_gm05007
        'DataGridView
        Call Set_Grid_DList(GridofDList, p)

        '組合せタブの背景色
        Tab_P00.BackColor = BkColor
        Pic_gm = Pic_gm0500
        Pg = New Draw_NDs
        ' The bitmap takes the client size the picture box has at the time of this call.
        Pic_gm.Image = New Bitmap(Pic_gm.ClientRectangle.Width, Pic_gm.ClientRectangle.Height)
        Pic_bm = Graphics.FromImage(Pic_gm.Image)
        Pg.Draw_Moshiki(Pic_gm)
    End Sub
    Private Sub Set_Grid_DList(ByVal Grid As GARDENIA_GRID, p As Integer)
        'DataGridView
        Grid.GARDENIA_LineMenuFlag = True
        ' Columns 0 to 5 are indexed below, so the grid needs at least six columns after this
        ' call.
        Call Grid.Set_GridofRowCount_TxtAll(6)
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.DefaultCellStyle.Font = moFnt
        Grid.ColumnHeadersHeight = 5

        Dim c As Integer
        c = 0
        Grid.Columns(c).Width = 76
        c = c + 1
        Grid.Columns(c).Width = 76
        c = c + 1
        Grid.Columns(c).Width = 76
        c = c + 1
        Grid.Columns(c).Width = 76
        c = c + 1
        Grid.Columns(c).Width = 76
        c = c + 1
        Grid.Columns(c).Width = 76

        Grid.RowCount = 15

        Dim i As Integer

        For i = 0 To Grid.RowCount - 1
            Grid.Rows(i).Height = 21
        Next

        Grid.RowHeadersWidth = 49

        ' Worked example: width is 49 for the row header plus four visible columns of 76, which
        ' gives 353, and height is 5 + 21 × 15 = 320.
        Dim tWidth As Long
        Dim tHeight As Long

        tWidth = Grid.RowHeadersWidth
        tHeight = Grid.ColumnHeadersHeight

        Grid.Columns(4).Visible = False
        Grid.Columns(5).Visible = False
        Pnl_gm(6).Visible = False
        Pnl_gm(7).Visible = False

        For i = 0 To Grid.ColumnCount - 1
            If Grid.Columns(i).Visible = True Then
                tWidth = tWidth + Grid.Columns(i).Width
            End If
        Next

        ' Row 0's height stands in for every row, which holds because the loop above set all 15
        ' rows to 21.
        tHeight = tHeight + Grid.Rows(0).Height * 15

        Grid.BorderStyle = BorderStyle.None
        Grid.Width = CInt(tWidth)
        Grid.Height = CInt(tHeight)

        ' These formats match those written by Set_Grid_DList_Data: three decimals for columns 0
        ' to 3 and one decimal for columns 4 and 5.
        Grid.Set_KetaMoji(0, "#0.000", True)
        Grid.Set_KetaMoji(1, "#0.000", True)
        Grid.Set_KetaMoji(2, "#0.000", True)
        Grid.Set_KetaMoji(3, "#0.000", True)
        Grid.Set_KetaMoji(4, "#0.0", True)
        Grid.Set_KetaMoji(5, "#0.0", True)

        Grid.GARDENIA_LineNoFlag = True
        Grid.GARDENIA_EnterFlg = True

    End Sub
    ''' <summary>
    ''' Fills rows 0 to count-1 from the six stored arrays, then blanks every later row so values
    ''' from a previously shown entry do not remain; count above the grid's row count would index
    ''' past the last row. Example: count 3 fills rows 0–2 and clears rows 3–14.
    ''' </summary>
    Public Sub Set_Grid_DList_Data(ByVal Grid As GARDENIA_GRID, ByVal m As Integer, ByVal n As Integer)
        Dim ct As Integer
        Dim i As Integer
        With Include.NORNELOR

            For i = 0 To .NDs.NLt(m).Dkt(n).count - 1
                Grid.Rows(i).Cells(0).Value = Format(.NDs.NLt(m).Dkt(n).lvu(i), "#0.000")
                Grid.Rows(i).Cells(1).Value = Format(.NDs.NLt(m).Dkt(n).lvd(i), "#0.000")
                Grid.Rows(i).Cells(2).Value = Format(.NDs.NLt(m).Dkt(n).Psu(i), "#0.000")
                Grid.Rows(i).Cells(3).Value = Format(.NDs.NLt(m).Dkt(n).Psd(i), "#0.000")
                Grid.Rows(i).Cells(4).Value = Format(.NDs.NLt(m).Dkt(n).kda(i), "#0.0")
                Grid.Rows(i).Cells(5).Value = Format(.NDs.NLt(m).Dkt(n).kdp(i), "#0.0")
            Next

            ct = .NDs.NLt(m).Dkt(n).count
            For i = ct To Grid.Rows.Count - 1
                For j = 0 To Grid.Columns.Count - 1
                    Grid.Rows(i).Cells(j).Value = ""
                Next
            Next
        End With
    End Sub
    ''' <summary>
    ''' The stored count becomes the number of leading rows whose columns 0 and 1 are both
    ''' non-empty, so counting stops at the first gap. Example: rows 0 and 1 filled, row 2 missing
    ''' column 1, row 3 filled gives count 2, and row 3 is ignored. Val turns a blank cell in
    ''' columns 2–5 into 0.
    ''' </summary>
    Public Sub Get_Grid_DList_Data(ByVal Grid As GARDENIA_GRID, ByVal m As Integer, ByVal n As Integer)
        With Include.NORNELOR
            Dim ct As Integer
            ct = 0
            For i = 0 To Grid.Rows.Count - 1
                If Grid.Rows(i).Cells(0).Value <> "" And Grid.Rows(i).Cells(1).Value <> "" Then
                Else
                    Exit For
                End If
                ct = ct + 1
            Next

            .NDs.NLt(m).Dkt(n).count = ct
            For i = 0 To .NDs.NLt(m).Dkt(n).count - 1
                .NDs.NLt(m).Dkt(n).lvu(i) = Val(Grid.Rows(i).Cells(0).Value)
                .NDs.NLt(m).Dkt(n).lvd(i) = Val(Grid.Rows(i).Cells(1).Value)
                .NDs.NLt(m).Dkt(n).Psu(i) = Val(Grid.Rows(i).Cells(2).Value)
                .NDs.NLt(m).Dkt(n).Psd(i) = Val(Grid.Rows(i).Cells(3).Value)
                .NDs.NLt(m).Dkt(n).kda(i) = Val(Grid.Rows(i).Cells(4).Value)
                .NDs.NLt(m).Dkt(n).kdp(i) = Val(Grid.Rows(i).Cells(5).Value)
            Next
        End With
    End Sub
    ''' <summary>
    ''' For D_Index 0 and 1, p = 0 selects the first caption; D_Index 2 ignores p; any other value
    ''' leaves the caption unchanged.
    ''' </summary>
    Public Sub Set_PageName(ByVal p As Integer)
        Select Case D_Index
            Case 0 '永続
                If p = 0 Then
                    Tab_P00.Text = "永続状態"
                Else
                    Tab_P00.Text = "常時"
                End If
            Case 1 '地震時
                If p = 0 Then
                    Tab_P00.Text = "L1地震動"
                Else
                    Tab_P00.Text = "地震時"
                End If
            Case 2 '津波引波時
                Tab_P00.Text = "津波引波時"
        End Select
    End Sub
    ' ''外員に利用するデータ NORNELOR --> 画面＆Grid　データセット
    Public Sub SetTabData()
        With Include.NORNELOR
            ' NDsw 0 checks Opt_gm050 and any other value checks Opt_gm051, while GetTabData only
            ' ever writes back 0 or 1.
            If .NDs.NLt(P_Index).Dkt(D_Index).NDsw = 0 Then
                Opt_gm050.Checked = True
            Else
                Opt_gm051.Checked = True
            End If

            ' Called directly because setting Checked to its current value raises no
            ' CheckedChanged, and the controls still need to follow the stored state.
            Call Opt_Checke_Control(Opt_gm051.Checked)

            ' The grid is filled before drawing because Draw_NinDos reads its values from
            ' GridofDList, not from the stored data.
            Call Set_Grid_DList_Data(GridofDList, P_Index, D_Index)
            Call Draw_NinDos()
        End With
    End Sub
    ''外員:利用するデータ画面＆Grid --> NORNELOR　　データセット
    Public Sub GetTabData()
        With Include.NORNELOR
            If Opt_gm050.Checked Then
                .NDs.NLt(P_Index).Dkt(D_Index).NDsw = 0
            Else
                .NDs.NLt(P_Index).Dkt(D_Index).NDsw = 1
            End If
            Call Get_Grid_DList_Data(GridofDList, P_Index, D_Index)
        End With
    End Sub
    ''外員に利用するデータ NORNELOR --> WCHK　データセット
    Public Function ChkTabData() As Integer
        With Include.NORNELOR

            Dim Itmp As Integer
            Itmp = 0
            If .NDs.NLt(P_Index).Dkt(D_Index).count <> Include.CDY.NDs.NLt(P_Index).Dkt(D_Index).count Then
                Itmp = -1
            Else
                For i = 0 To .NDs.NLt(P_Index).Dkt(D_Index).count - 1
                    If .NDs.NLt(P_Index).Dkt(D_Index).lvu(i) <> Include.CDY.NDs.NLt(P_Index).Dkt(D_Index).lvu(i) Then
                        Itmp = -1
                    End If
                    If .NDs.NLt(P_Index).Dkt(D_Index).lvd(i) <> Include.CDY.NDs.NLt(P_Index).Dkt(D_Index).lvd(i) Then
                        Itmp = -1
                    End If
                    If .NDs.NLt(P_Index).Dkt(D_Index).Psu(i) <> Include.CDY.NDs.NLt(P_Index).Dkt(D_Index).Psu(i) Then
                        Itmp = -1
                    End If
                    If .NDs.NLt(P_Index).Dkt(D_Index).Psd(i) <> Include.CDY.NDs.NLt(P_Index).Dkt(D_Index).Psd(i) Then
                        Itmp = -1
                    End If
                    If .NDs.NLt(P_Index).Dkt(D_Index).kda(i) <> Include.CDY.NDs.NLt(P_Index).Dkt(D_Index).kda(i) Then
                        Itmp = -1
                    End If
                    If .NDs.NLt(P_Index).Dkt(D_Index).kdp(i) <> Include.CDY.NDs.NLt(P_Index).Dkt(D_Index).kdp(i) Then
                        Itmp = -1
                    End If
                Next
            End If
            Return Itmp
        End With
    End Function
    Private Sub Draw_NinDos()
        ' Clears to black, then computes the X range from the grid and its scale, then the Y range
        ' and its scale, before drawing the structure and the grid values.
        Pic_bm.Clear(Color.Black)

        Pg.Mk_MIN_MAX_X(GridofDList)
        Pg.MK_Scl_X()
        Pg.Mk_MIN_MAX_Y()
        Pg.MK_Scl_Y()
        Pg.Draw_Kozo(Pic_bm)
        Pg.Draw_Kju(Pic_bm, GridofDList, P_Index)

        Pic_gm.Invalidate()
    End Sub
    ''' <summary>
    ''' Redraws as soon as an edit is committed, so the plot tracks the grid.
    ''' </summary>
    Private Sub GridofDList_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles GridofDList.CellEndEdit
        Call Draw_NinDos()
    End Sub
    ''' <summary>
    ''' Column 0 takes lv(i) and column 1 takes the next lv, with the last row taking khn.kgn_ps.
    ''' Example with count 3: row 0 is lv(0), lv(1); row 1 is lv(1), lv(2); row 2 is lv(2), kgn_ps.
    ''' Columns 2–5 of filled rows are left as they were.
    ''' </summary>
    Private Sub Btn_gm0400_Click(sender As Object, e As EventArgs) Handles Btn_gm0400.Click
        With Include.NORNELOR

            For i = 0 To .Dos.Ds(P_Index).count - 1
                GridofDList.Rows(i).Cells(0).Value = Format(.Dos.Ds(P_Index).lv(i), "#0.000")
                If i = .Dos.Ds(P_Index).count - 1 Then
                    GridofDList.Rows(i).Cells(1).Value = Format(.khn.kgn_ps, "#0.000")
                Else
                    GridofDList.Rows(i).Cells(1).Value = Format(.Dos.Ds(P_Index).lv(i + 1), "#0.000")
                End If
            Next
            ' Rows from count onward are blanked, which also ends the run of filled rows that
            ' Get_Grid_DList_Data counts.
            For i = .Dos.Ds(P_Index).count To GridofDList.Rows.Count - 1
                For j = 0 To GridofDList.Columns.Count - 1
                    GridofDList.Rows(i).Cells(j).Value = ""
                Next
            Next

        End With
    End Sub

    ''' <summary>
    ''' Redraws only when a current cell exists and its edit is committed. Any exception raised
    ''' here, including during the redraw, is caught and discarded.
    ''' </summary>
    Private Sub GridofDList_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles GridofDList.CellValueChanged
        Try
            With GridofDList
                If IsNothing(.CurrentCell) = True Then
                    Exit Sub
                End If
                If .IsCurrentCellDirty = True Then
                    Exit Sub
                End If

                Call Draw_NinDos()

            End With

        Catch ex As Exception

        End Try
    End Sub


    Private Sub GridofDList_CellValidated(sender As Object, e As DataGridViewCellEventArgs) Handles GridofDList.CellValidated

    End Sub

    ''' <summary>
    ''' Both radio buttons share this handler, so one switch raises it twice, each time with the
    ''' same resulting state.
    ''' </summary>
    Private Sub Opt_gm050_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm050.CheckedChanged, Opt_gm051.CheckedChanged
        Call Opt_Checke_Control(Opt_gm051.Checked)
    End Sub
    ''' <summary>
    ''' b is true when Opt_gm051 is checked: Panel15 and the grid are enabled and the plot is shown;
    ''' otherwise all three are disabled or hidden.
    ''' </summary>
    Private Sub Opt_Checke_Control(ByVal b As Boolean)
        '各コントロールをRadiochekBoxと連動させる
        Panel15.Enabled = b
        GridofDList.Enabled = b
        Pic_gm0500.Visible = b
    End Sub

End Class
