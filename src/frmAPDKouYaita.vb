''' <summary>
''' Lets the user edit a list of user-defined sheet piles held in the shared [NORNELOR].Nya table,
''' through a five-column grid of name, type, W, II and ZZ. The constructor shapes the grid. Load
''' copies the active entries (dsw = 1, no &gt; 0) into the KOU buffer and shows them. Import
''' refills KOU from an .nky file and redraws the grid. OK reads the grid back into KOU, marks Nya
''' entries whose names vanished by negating their no, gives each row a number, appends the rows to
''' Nya and refreshes the list on FrmM_YitSgn, while Cancel closes without writing to Nya.
''' </summary>
Public Class frmAPDKouYaita
    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' Must follow InitializeComponent, because it sizes and formats the grid control that call
        ' creates.
        Set_Grid_APDKKY(GridofAPDKKnY)


        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Private Sub FrmAPDKouYaita_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        '入力した旧データを設定する
        KOU.count = 0
        KOU.Init(100)
        ' Only entries with dsw = 1 and a positive no are loaded; a no made negative by an earlier
        ' OK keeps that entry out of the grid.
        For i = 0 To [NORNELOR].Nya.count - 1
            If [NORNELOR].Nya.dsw(i) = 1 And [NORNELOR].Nya.no(i) > 0 Then
                KOU.no(KOU.count) = [NORNELOR].Nya.no(i)
                KOU.nm(KOU.count) = [NORNELOR].Nya.nm(i)
                KOU.ysw(KOU.count) = [NORNELOR].Nya.ysw(i)
                KOU.W(KOU.count) = [NORNELOR].Nya.W(i)
                KOU.II(KOU.count) = [NORNELOR].Nya.II(i)
                KOU.ZZ(KOU.count) = [NORNELOR].Nya.ZZ(i)
                KOU.count += 1
            End If
        Next i
        Set_Grid_APDKKY_Data(GridofAPDKKnY)
    End Sub

    '矢板データグリッド設定
    Private Sub Set_Grid_APDKKY(ByVal Grid As AEC_GRID)
        Dim x0, x1 As Long
        Dim Col, i As Integer

        '初期設定
        Call Grid.Set_GridofRowCount_TxtAll(5)
        ' Column 1 is a drop-down; its three texts must match the Select Case strings in
        ' Set_Grid_APDKKY_Data and Get_Grid_APDKKY_Data, which map them to ysw 0, 1 and 2.
        Grid.Set_GridofCol_ComboBox(1, "Ｕ形矢板|Ｚ形矢板|ハット形矢板")

        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeight = 60
        Grid.Top = Pnl_gm0200.Top

        '列幅設定
        Col = 0
        Grid.Columns(Col).Width = 252

        Col = Col + 1
        Grid.Columns(Col).Width = 109

        Col = Col + 1
        Grid.Columns(Col).Width = 109

        Col = Col + 1
        Grid.Columns(Col).Width = 109

        Col = Col + 1
        Grid.Columns(Col).Width = 109

        '行高さの設定
        Col = Col + 1
        ' Thirty rows are created, but the height set below shows only ten, so the rest scroll.
        Grid.RowCount = 30
        For i = 0 To Grid.RowCount - 1
            Grid.Rows(i).Height = 21
        Next i

        '書式設定
        Grid.RowHeadersWidth = Pnl_gm0200.Width
        Grid.Set_KetaMoji(2, "#0", True)
        Grid.Set_KetaMoji(3, "#0", True)
        Grid.Set_KetaMoji(4, "#0", True)


        '幅・高さを調べる
        x0 = Grid.RowHeadersWidth
        x1 = Grid.ColumnHeadersHeight
        For Col = 0 To Grid.ColumnCount - 1
            If Grid.Columns(Col).Visible Then
                x0 = x0 + Grid.Columns(Col).Width
            End If
        Next Col
        Col = 0
        ' Height is the header plus ten rows: 60 + 21 × 10 = 270 pixels.
        x1 = x1 + (Grid.Rows(Col).Height * 10)

        'サイズと表示位置の設定
        Grid.BorderStyle = BorderStyle.None
        ' Width is the row header plus the visible columns (252 + 4 × 109 = 688 when all show)
        ' plus an 18-pixel margin.
        Grid.Width = x0 + 18
        Grid.Height = x1

        'フラグ設定
        Grid.AEC_LineNoFlag = True
        Grid.AEC_EnterFlg = True
        Grid.AEC_LineMenuFlag = True

    End Sub
    '矢板データの設定
    Private Sub Set_Grid_APDKKY_Data(ByVal Grid As AEC_GRID)
        Dim i As Integer
        For i = 0 To KOU.count - 1
            Grid.Rows(i).HeaderCell.Value = CStr(i + 1)
            Grid.Rows(i).Cells(0).Value = KOU.nm(i)
            ' ysw 1 and 2 give the Z and hat types; any other value falls back to the U type.
            Select Case KOU.ysw(i)
                Case 1
                    Grid.Rows(i).Cells(1).Value = "Ｚ形矢板"
                Case 2
                    Grid.Rows(i).Cells(1).Value = "ハット形矢板"
                Case Else
                    Grid.Rows(i).Cells(1).Value = "Ｕ形矢板"
            End Select

            ' The "##0" format rounds to a whole number, so decimals in W, II or ZZ are not shown
            ' and are lost when the grid is read back.
            Grid.Rows(i).Cells(2).Value = Format(KOU.W(i), "##0")
            Grid.Rows(i).Cells(3).Value = Format(KOU.II(i), "##0")
            Grid.Rows(i).Cells(4).Value = Format(KOU.ZZ(i), "##0")
        Next i
        ' Rows past the loaded data are blanked so values from an earlier fill, such as before an
        ' import, do not remain.
        For i = KOU.count To Grid.RowCount - 1
            Grid.Rows(i).HeaderCell.Value = ""
            For j As Integer = 0 To Grid.ColumnCount - 1
                Grid.Rows(i).Cells(j).Value = ""
            Next
        Next i
        Grid.AEC_RowCount = KOU.count
        ' Selecting and then deselecting the first cell leaves no row highlighted; any exception
        ' here is ignored.
        Try
            Grid.CurrentCell = Grid.Item(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False
        Catch ex As Exception
        End Try
    End Sub

    '矢板データの取り込み
    Private Sub Get_Grid_APDKKY_Data(ByVal Grid As AEC_GRID)
        Dim i, j As Integer
        Dim num(2) As Double
        KOU.Init(100)
        ' Rows are accepted from the top until the first row whose name is blank or whose W, II or
        ' ZZ is not above zero; that row and every row below it are dropped.
        For i = 0 To Grid.RowCount - 1
            j = 0
            'データがある場合
            If Trim(Grid.Rows(i).Cells(0).Value) <> "" Then
                num(0) = Val(Grid.Rows(i).Cells(2).Value)
                num(1) = Val(Grid.Rows(i).Cells(3).Value)
                num(2) = Val(Grid.Rows(i).Cells(4).Value)

                '数字が入っている場合
                If num(0) > 0 And num(1) > 0 And num(2) > 0 Then
                    j = j + 1
                End If
            End If
            If j = 0 Then
                Exit For
            End If
        Next i
        ' After Exit For, i is the failing row's index, e.g. 3 when rows 0 to 2 are valid; if
        ' every row passes, the loop ends with i = RowCount.
        KOU.count = i

        For i = 0 To KOU.count - 1
            KOU.nm(i) = Grid.Rows(i).Cells(0).Value
            ' Unknown or empty type text is stored as 0, the U type.
            Select Case Grid.Rows(i).Cells(1).Value
                Case "Ｕ形矢板"
                    KOU.ysw(i) = 0
                Case "Ｚ形矢板"
                    KOU.ysw(i) = 1
                Case "ハット形矢板"
                    KOU.ysw(i) = 2
                Case Else
                    KOU.ysw(i) = 0
            End Select
            KOU.W(i) = Val(Grid.Rows(i).Cells(2).Value)
            KOU.II(i) = Val(Grid.Rows(i).Cells(3).Value)
            KOU.ZZ(i) = Val(Grid.Rows(i).Cells(4).Value)
        Next i

    End Sub

    Private Sub Btn_OK_Click(sender As System.Object, e As System.EventArgs) Handles Btn_OK.Click
        Dim i, j, k, no As Integer

        '不要データを判別する
        Get_Grid_APDKKY_Data(GridofAPDKKnY)

        ' First pass: an active Nya entry whose name is no longer in the grid gets its no negated,
        ' which excludes it from the no > 0 checks below and from the next Load.
        For i = 0 To [NORNELOR].Nya.count - 1
            If [NORNELOR].Nya.dsw(i) = 1 And [NORNELOR].Nya.no(i) > 0 Then
                For j = 0 To KOU.count - 1
                    If [NORNELOR].Nya.nm(i) = KOU.nm(j) Then
                        Exit For
                    End If
                Next j
                ' j reaches KOU.count only when the inner loop ran to the end without a name
                ' match.
                If j = KOU.count Then
                    [NORNELOR].Nya.no(i) = -[NORNELOR].Nya.no(i)
                End If
            End If
        Next i

        ' Second pass: a row whose name matches a still-positive Nya entry reuses that entry's no;
        ' otherwise it gets the lowest free number from 1 to 100.
        For i = 0 To KOU.count - 1
            For j = 0 To [NORNELOR].Nya.count - 1
                If [NORNELOR].Nya.dsw(j) = 1 And [NORNELOR].Nya.no(j) > 0 Then
                    If KOU.nm(i) = [NORNELOR].Nya.nm(j) Then
                        Exit For
                    End If
                End If
            Next j
            If j = [NORNELOR].Nya.count Then
                '同じ名称がない場合、同じ矢板No.がなければそのNoをそうでなればNo.を割り当てる
                For k = 1 To 100
                    For no = 0 To [NORNELOR].Nya.count - 1
                        If [NORNELOR].Nya.dsw(no) = 1 Then
                            ' Math.Abs keeps the numbers of negated entries reserved; with nos 1,
                            ' -2 and 4, k = 1 and 2 are taken and the new row gets 3.
                            If k = Math.Abs([NORNELOR].Nya.no(no)) Then
                                Exit For
                            End If
                        End If
                    Next no
                    If no = [NORNELOR].Nya.count Then
                        Dim NO1 As Integer = k
                        KOU.no(i) = NO1
                        KOU.Mr(i) = 0
                        KOU.dsw(i) = 1
                        ' The new entry is appended to Nya at once, so its number counts as used
                        ' for later rows in this loop; if all 100 numbers are taken, no number is
                        ' assigned here.
                        [NORNELOR].Nya.Copy([NORNELOR].Nya.count, i, KOU)
                        [NORNELOR].Nya.count += 1
                        Exit For
                    End If
                Next k

            Else
                '同じ名前があればそのNo.を割り当てる
                KOU.no(i) = [NORNELOR].Nya.no(j)
                KOU.Mr(i) = 0
                KOU.dsw(i) = 1
            End If
        Next i

        '不要データ含むコピー
        [NORNELOR].Nya.Copy(KNy)
        ' Every grid row, carrying the no, Mr = 0 and dsw = 1 set above, is then appended to Nya.
        For i = 0 To KOU.count - 1
            '名称がこれまでの名称と異なる場合には、新規追加とする
            [NORNELOR].Nya.Copy([NORNELOR].Nya.count, i, KOU)
            [NORNELOR].Nya.count += 1
        Next i
        ' Refreshes the list on FrmM_YitSgn before closing so it reflects the changed Nya.
        FrmM_YitSgn.Set_List_NiniYaita(1)
        Me.Close()
    End Sub

    Private Sub Btn_Cancel_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Cancel.Click
        Me.Close()
    End Sub

    Private Sub Btn_Import_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Import.Click
        Dim FName As String = ""
        With OpenFileDialog1
            .FileName = ""
            .Filter = "追加任意矢板データファイル(*.nky)|*.nky"
            .InitialDirectory = NORNELOR_FPath
        End With
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            FName = OpenFileDialog1.FileName
            ' KOU is emptied before reading, and the grid is redrawn from whatever the reader
            ' leaves in it; Nya is not changed until OK.
            KOU.Init(100)

            '矢板データ取り込み
            Call Read_Add_KoYit_Data(FName, KOU)
            Call Set_Grid_APDKKY_Data(GridofAPDKKnY)
        End If
    End Sub
End Class
