' Binds the corrosion tab of the form: four grids of per-level corrosion rows and eleven text
' boxes move values between the shared NORNELOR.Fsk record and the screen. Set_Control_Fsk must
' run first, because it builds the 2×2 GridofFsyk array and the Txt_gm060 array that the other
' methods index into. Set_TabData_Fsk copies NORNELOR values into the controls and enables groups
' from other NORNELOR sections. Get_TabData_Fsk reads the controls back with Val, and
' Chk_TabData_Fsk reports whether NORNELOR.Fsk differs from CDY.Fsk. Event handlers take a
' two-digit number from each control's name to choose status-bar messages, display formats and
' help topics.
Partial Class FrmM_FskSgn

#Region "タブコントロール設定"

    Private Sub FrmM_FskSgn_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Clears the list before adding the four front/back-row, sea-side/infill choices, so repeated
    ''' calls do not duplicate items; the first choice is then selected.
    ''' </summary>
    Private Sub Set_Cmb_Fsk()
        Cmb_gm0600.Items.Clear()
        Cmb_gm0600.Items.Add("前列－海側")
        Cmb_gm0600.Items.Add("前列－中詰")
        Cmb_gm0600.Items.Add("後列－海側")
        Cmb_gm0600.Items.Add("後列－中詰")
        Cmb_gm0600.Text = Cmb_gm0600.Items(0)
    End Sub
    ''' <summary>
    ''' Font shared by the text boxes and, through Set_Grid_Fsk, by the grid cells; it is assigned
    ''' at the top of Set_Control_Fsk, before any grid is configured.
    ''' </summary>
    Private moFnt As Drawing.Font
    Sub Set_Control_Fsk()
        moFnt = New System.Drawing.Font("ＭＳ ゴシック", 11)

        'グリッドの設定
        Dim ColMax As Integer
        Dim i As Integer
        ' The second array index is passed to Set_Grid_Fsk as Index, so grids (0,0) and (1,0) are
        ' set up as Index 0 with column 3 hidden, and grids (0,1) and (1,1) as Index 1.
        GridofFsyk = New GARDENIA_GRID(1, 1) {}
        GridofFsyk(0, 0) = GridofYFsk00
        GridofFsyk(0, 1) = GridofYFsk01
        GridofFsyk(1, 0) = GridofYFsk10
        GridofFsyk(1, 1) = GridofYFsk11
        For ColMax = 0 To 1
            For i = 0 To 1
                Set_Grid_Fsk(GridofFsyk(i, ColMax), ColMax)
            Next i
        Next
        Set_Cmb_Fsk()

        'テキストボックスの設定
        ReDim Txt_gm060(10)
        Dim ii As Integer

        ' The ReDim above gives 11 slots (0–10). Slot n holds the box whose name ends in the two
        ' digits n, which Leave_Txt_gm06 and the HTz loops rely on.
        ColMax = 0
        Txt_gm060(ColMax) = Txt_gm0600
        ColMax = ColMax + 1
        Txt_gm060(ColMax) = Txt_gm0601
        ColMax = ColMax + 1
        Txt_gm060(ColMax) = Txt_gm0602
        ColMax = ColMax + 1
        Txt_gm060(ColMax) = Txt_gm0603
        ColMax = ColMax + 1
        Txt_gm060(ColMax) = Txt_gm0604
        ColMax = ColMax + 1
        Txt_gm060(ColMax) = Txt_gm0605
        ColMax = ColMax + 1
        Txt_gm060(ColMax) = Txt_gm0606
        ColMax = ColMax + 1
        Txt_gm060(ColMax) = Txt_gm0607
        ColMax = ColMax + 1
        Txt_gm060(ColMax) = Txt_gm0608
        ColMax = ColMax + 1
        Txt_gm060(ColMax) = Txt_gm0609
        ColMax = ColMax + 1
        Txt_gm060(ColMax) = Txt_gm0610

        Label56.Visible = False
        Label656.Visible = False

        'ここで不必要なパネル無効表示切り替え
        Pnl_gm0602.Enabled = False
        Pnl_gm0602.Visible = False
        Pnl_gm0604.Enabled = False
        Pnl_gm0604.Visible = False

        ' Runs over all 11 slots, so every slot must have been filled above before the font is
        ' applied.
        For ii = 0 To Txt_gm060.Length - 1
            Txt_gm060(ii).Font = moFnt
        Next ii


    End Sub

    ''' <summary>
    ''' Requires Set_Control_Fsk to have run. Each grid (j,i) is passed with Index = i and p = j, so
    ''' it shows NORNELOR.Fsk.KYT(j,i).
    ''' </summary>
    Public Sub Set_TabData_Fsk()
        Dim i As Integer
        Dim j As Integer
        Dim flg As Integer
        Dim ii As Integer

        For i = 0 To 1
            For j = 0 To 1
                'グリッドの設定
                Set_Grid_Fsk_Data(GridofFsyk(j, i), i, j)
            Next j
        Next i

        Txt_gm0600.Text = Format(NORNELOR.Fsk.Denki_Ritsu, "0.00")
        Txt_gm0601.Text = Format(NORNELOR.Fsk.Denki_Nensu, "#0")
        Txt_gm0602.Text = Format(NORNELOR.Fsk.Taiyo_Nensu, "#0")
        Txt_gm0603.Text = Format(NORNELOR.Fsk.Teigen, "#0")

        Select Case NORNELOR.Fsk.Danmen_sw
            Case 0
                Opt_gm0600.Checked = True
            Case 1
                Opt_gm0601.Checked = True
        End Select

        ' flg becomes 1 when any NORNELOR.Nya.dsw entry is nonzero; when count is 0 the loop does
        ' not run, flg stays 0 and Pnl_gm0600 is disabled.
        flg = 0
        For j = 0 To NORNELOR.Nya.count - 1
            If NORNELOR.Nya.dsw(j) <> 0# Then
                flg = 1
            End If
        Next j
        '鋼矢板フラグ
        If flg Then
            Pnl_gm0600.Enabled = True
        Else
            Pnl_gm0600.Enabled = False
        End If

        ' GroupBox60 is disabled only when Kzi.yit_sw is 3.
        If NORNELOR.Kzi.yit_sw = 3 Then
            GroupBox60.Enabled = False
        Else
            GroupBox60.Enabled = True
        End If

        Txt_gm0604.Text = Format(NORNELOR.Fsk.yketa, "#0")

        If NORNELOR.Fsk.sktsw = 0 Then
            Opt_gm0602.Checked = True
        Else
            Opt_gm0603.Checked = True
        End If

        ' ii = 0 fills slots 5, 6 and 7, and ii = 1 fills slots 8, 9 and 10 with FkSr, DVal and
        ' Taiyo_Nensu of HTz(0) and HTz(1). The formats match those Leave_Txt_gm06 applies to the
        ' same slots.
        For ii = 0 To 1
            Txt_gm060(5 + ii * 3).Text = Format(NORNELOR.Fsk.HTz(ii).FkSr, "0.000")
            Txt_gm060(6 + ii * 3).Text = Format(NORNELOR.Fsk.HTz(ii).DVal, "0.000")
            Txt_gm060(7 + ii * 3).Text = Format(NORNELOR.Fsk.HTz(ii).Taiyo_Nensu, "#0")
        Next ii

        ' GroupBox28 is enabled only when tai_sw is 0.
        If NORNELOR.Tai.tai_sw = 0 Then
            GroupBox28.Enabled = True
        Else
            GroupBox28.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Reverses Set_TabData_Fsk. Val reads only the leading numeric part of the text and gives 0
    ''' for text that does not start with a number, e.g. "12abc" gives 12 and "abc" gives 0, so no
    ''' input error is raised here.
    ''' </summary>
    Public Sub Get_TabData_Fsk()
        Dim i As Integer
        Dim j As Integer
        Dim flg As Boolean
        Dim ii As Integer

        ' With flg True, the Select Case below maps a checked Opt_gm0600 to Danmen_sw 0 and
        ' anything else to 1.
        flg = True

        For i = 0 To 1
            For j = 0 To 1
                'グリッドの設定
                Get_Grid_Fsk_Data(GridofFsyk(j, i), i, j)
            Next j
        Next i

        NORNELOR.Fsk.Denki_Ritsu = Val(Txt_gm0600.Text)
        NORNELOR.Fsk.Denki_Nensu = Val(Txt_gm0601.Text)
        NORNELOR.Fsk.Taiyo_Nensu = Val(Txt_gm0602.Text)
        NORNELOR.Fsk.Teigen = Val(Txt_gm0603.Text)

        Select Case Opt_gm0600.Checked
            Case flg
                NORNELOR.Fsk.Danmen_sw = 0
            Case Else
                NORNELOR.Fsk.Danmen_sw = 1
        End Select

        NORNELOR.Fsk.yketa = Val(Txt_gm0604.Text)

        ' Opt_gm0602 checked stores sktsw 0 and otherwise 1, the reverse of how Set_TabData_Fsk
        ' chose the option.
        If Opt_gm0602.Checked Then
            NORNELOR.Fsk.sktsw = 0
        Else
            NORNELOR.Fsk.sktsw = 1
        End If

        For ii = 0 To 1
            NORNELOR.Fsk.HTz(ii).FkSr = Val(Txt_gm060(5 + ii * 3).Text)
            NORNELOR.Fsk.HTz(ii).DVal = Val(Txt_gm060(6 + ii * 3).Text)
            NORNELOR.Fsk.HTz(ii).Taiyo_Nensu = Val(Txt_gm060(7 + ii * 3).Text)
        Next ii

    End Sub

    Public Function Chk_TabData_Fsk() As Integer
        Dim i As Integer
        Dim j As Integer
        Dim flg As Integer
        Dim k As Integer
        Dim ii As Integer

        ' Returns -1 if any corrosion value differs between NORNELOR and CDY, otherwise 0. It keeps
        ' scanning after the first difference.
        Chk_TabData_Fsk = 0

        For i = 0 To 1
            For j = 0 To 1

                ' When the row counts differ, the rows are not compared. When they are equal, only
                ' the first Np rows are compared, so values past Np never change the result.
                If NORNELOR.Fsk.KYT(i, j).Np <> CDY.Fsk.KYT(i, j).Np Then
                    Chk_TabData_Fsk = -1
                Else
                    For flg = 0 To NORNELOR.Fsk.KYT(i, j).Np - 1
                        If NORNELOR.Fsk.KYT(i, j).LvHe(flg) <> CDY.Fsk.KYT(i, j).LvHe(flg) Then
                            Chk_TabData_Fsk = -1
                        End If
                        For k = 0 To 1
                            If NORNELOR.Fsk.KYT(i, j).DVal(flg, k) <> CDY.Fsk.KYT(i, j).DVal(flg, k) Then
                                Chk_TabData_Fsk = -1
                            End If
                            If NORNELOR.Fsk.KYT(i, j).Bosk(flg, k) <> CDY.Fsk.KYT(i, j).Bosk(flg, k) Then
                                Chk_TabData_Fsk = -1
                            End If
                        Next k
                        If NORNELOR.Fsk.KYT(i, j).Tegn(flg) <> CDY.Fsk.KYT(i, j).Tegn(flg) Then
                            Chk_TabData_Fsk = -1
                        End If
                    Next flg
                End If
            Next j
        Next i

        If NORNELOR.Fsk.Denki_Ritsu <> CDY.Fsk.Denki_Ritsu Then
            Chk_TabData_Fsk = -1
        End If
        If NORNELOR.Fsk.Denki_Nensu <> CDY.Fsk.Denki_Nensu Then
            Chk_TabData_Fsk = -1
        End If
        If NORNELOR.Fsk.Taiyo_Nensu <> CDY.Fsk.Taiyo_Nensu Then
            Chk_TabData_Fsk = -1
        End If
        If NORNELOR.Fsk.Teigen <> CDY.Fsk.Teigen Then
            Chk_TabData_Fsk = -1
        End If
        If NORNELOR.Fsk.Danmen_sw <> CDY.Fsk.Danmen_sw Then
            Chk_TabData_Fsk = -1
        End If

        If NORNELOR.Fsk.yketa <> CDY.Fsk.yketa Then
            Chk_TabData_Fsk = -1
        End If

        If NORNELOR.Fsk.sktsw <> CDY.Fsk.sktsw Then
            Chk_TabData_Fsk = -1
        End If
        For ii = 0 To 1
            If NORNELOR.Fsk.HTz(ii).FkSr <> CDY.Fsk.HTz(ii).FkSr Then
                Chk_TabData_Fsk = -1
            End If
            If NORNELOR.Fsk.HTz(ii).DVal <> CDY.Fsk.HTz(ii).DVal Then
                Chk_TabData_Fsk = -1
            End If
            If NORNELOR.Fsk.HTz(ii).Taiyo_Nensu <> CDY.Fsk.HTz(ii).Taiyo_Nensu Then
                Chk_TabData_Fsk = -1
            End If
        Next ii

    End Function

    ''' <summary>
    ''' Rows 0 to Np-1 get numbered headers and formatted values. Rows from Np to the end are
    ''' blanked, so rows from an earlier record do not stay on screen. Np must not exceed
    ''' Grid.Rows.Count, which is 9 after Set_Grid_Fsk.
    ''' </summary>
    Private Sub Set_Grid_Fsk_Data(ByVal Grid As GARDENIA_GRID, ByVal Index As Integer, ByVal p As Integer)

        Dim i As Integer
        Dim j As Integer

        For i = 0 To NORNELOR.Fsk.KYT(p, Index).Np - 1

            Grid.Rows(i).HeaderCell.Value = CStr(i + 1)
            'グリッドの設定
            Grid.Rows(i).Cells(0).Value = Format(NORNELOR.Fsk.KYT(p, Index).LvHe(i), "#0.000")
            Grid.Rows(i).Cells(1).Value = Format(NORNELOR.Fsk.KYT(p, Index).DVal(i, 0), "#0.000")
            Grid.Rows(i).Cells(2).Value = Format(NORNELOR.Fsk.KYT(p, Index).DVal(i, 1), "#0.000")

            ' A Bosk value of 1 shows "電気防食". Any other value shows "防食なし", which
            ' Get_Grid_Fsk_Data reads back as 0.
            If NORNELOR.Fsk.KYT(p, Index).Bosk(i, 0) = 1 Then
                Grid.Rows(i).Cells(3).Value = "電気防食"
            Else
                Grid.Rows(i).Cells(3).Value = "防食なし"
            End If
            If NORNELOR.Fsk.KYT(p, Index).Bosk(i, 1) = 1 Then
                Grid.Rows(i).Cells(4).Value = "電気防食"
            Else
                Grid.Rows(i).Cells(4).Value = "防食なし"
            End If

            Grid.Rows(i).Cells(5).Value = Format(NORNELOR.Fsk.KYT(p, Index).Tegn(i), "#0")

        Next i

        For i = NORNELOR.Fsk.KYT(p, Index).Np To Grid.Rows.Count - 1
            Grid.Rows(i).HeaderCell.Value = ""
            For j = 0 To Grid.Columns.Count - 1
                Grid.Rows(i).Cells(j).Value = ""
            Next j
        Next i

        Grid.GARDENIA_RowCount = NORNELOR.Fsk.KYT(p, Index).Np
        Grid.Set_GridofCellEditData()
        Grid.ClearSelection()
    End Sub


    ''' <summary>
    ''' Rebuilds KYT(p, Index) from the grid. It is the reverse of Set_Grid_Fsk_Data, called with
    ''' the same argument order.
    ''' </summary>
    Private Sub Get_Grid_Fsk_Data(ByVal Grid As GARDENIA_GRID, ByVal Index As Integer, ByVal p As Integer)

        Dim i, j As Integer

        j = 0
        ' Commits a cell still being edited, so its text is included in the read below.
        Grid.EndEdit()

        ' Counts leading rows whose columns 0–2 are all non-empty and stops at the first
        ' incomplete row. Example: rows 0 and 1 are full, row 2 lacks column 2 and row 3 is full;
        ' this gives Np = 2, and row 3 is not stored.
        For i = 0 To Grid.Rows.Count - 1

            If Grid.Rows(i).Cells(0).Value <> "" And Grid.Rows(i).Cells(1).Value <> "" And Grid.Rows(i).Cells(2).Value <> "" Then
                j = j + 1
            Else
                Exit For
            End If

        Next i

        If p >= 0 Then

            If j <> NORNELOR.Fsk.KYT(p, Index).Np Then
                NORNELOR.Fsk.KYT(p, Index).Np = j
            End If

            For i = 0 To NORNELOR.Fsk.KYT(p, Index).Np - 1
                'グリッドの設定
                NORNELOR.Fsk.KYT(p, Index).LvHe(i) = Val(Grid.Rows(i).Cells(0).Value)
                NORNELOR.Fsk.KYT(p, Index).DVal(i, 0) = Val(Grid.Rows(i).Cells(1).Value)
                NORNELOR.Fsk.KYT(p, Index).DVal(i, 1) = Val(Grid.Rows(i).Cells(2).Value)

                ' Only the exact text "防食なし" stores 0; "電気防食" or an empty cell stores 1.
                If Grid.Rows(i).Cells(3).Value = "防食なし" Then
                    NORNELOR.Fsk.KYT(p, Index).Bosk(i, 0) = 0
                Else
                    NORNELOR.Fsk.KYT(p, Index).Bosk(i, 0) = 1
                End If

                If Grid.Rows(i).Cells(4).Value = "防食なし" Then
                    NORNELOR.Fsk.KYT(p, Index).Bosk(i, 1) = 0
                Else
                    NORNELOR.Fsk.KYT(p, Index).Bosk(i, 1) = 1
                End If
                'グリッドの設定
                NORNELOR.Fsk.KYT(p, Index).Tegn(i) = Val(Grid.Rows(i).Cells(5).Value)

            Next i
        End If

    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' For "Opt_gm0601", Mid(7,2) gives "06" and Mid(9,2) gives "01". Both numbers, with the
    ''' control's type code, are passed to Disp_Msg to build the status-bar text.
    ''' </summary>
    Private Sub Opt_gm_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Opt_gm0601.Enter, Opt_gm0600.Enter, Opt_gm0603.Enter, Opt_gm0602.Enter
        Dim Index As Integer = Val(Mid(sender.Name, 9, 2))
        Dim index1 As Integer = Val(Mid(sender.Name, 7, 2))

        ToolStripStatusLabel1.Text = Disp_Msg(index1, Set_Type_Number(sender), Index)
    End Sub

    ''' <summary>
    ''' Works with Txt_gm_Enter. Enter selects all the text and clears Txt_Enter_Flg. The first
    ''' click after that selects all again, because the click would otherwise place the caret, and
    ''' then sets the flag, so later clicks place the caret normally.
    ''' </summary>
    Private Sub Txt_gm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_gm0600.Click, Txt_gm0601.Click, Txt_gm0602.Click, Txt_gm0603.Click, Txt_gm0604.Click, Txt_gm0605.Click, Txt_gm0606.Click, Txt_gm0607.Click, Txt_gm0608.Click, Txt_gm0609.Click, Txt_gm0610.Click
        Dim hdl As TextBox = sender
        If Txt_Enter_Flg = 0 Then
            hdl.SelectAll()
            Txt_Enter_Flg = 1
        End If
    End Sub

    Private Sub Txt_gm_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_gm0600.Enter, Txt_gm0601.Enter, Txt_gm0602.Enter, Txt_gm0603.Enter, Txt_gm0604.Enter, Txt_gm0605.Enter, Txt_gm0606.Enter, Txt_gm0607.Enter, Txt_gm0608.Enter, Txt_gm0609.Enter, Txt_gm0610.Enter
        Dim hdl As TextBox = sender
        Dim Index As Integer = Val(Mid(hdl.Name, 9, 2))
        Dim index1 As Integer = Val(Mid(hdl.Name, 7, 2))

        ToolStripStatusLabel1.Text = Disp_Msg(index1, Set_Type_Number(sender), Index)

        hdl.SelectAll()
        Txt_Enter_Flg = 0

    End Sub

    ''' <summary>
    ''' Shows the same status-bar message as Txt_gm_Enter but leaves the selection and Txt_Enter_Flg
    ''' unchanged.
    ''' </summary>
    Private Sub Txt_gm_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_gm0600.MouseEnter, Txt_gm0601.MouseEnter, Txt_gm0602.MouseEnter, Txt_gm0603.MouseEnter, Txt_gm0604.MouseEnter, Txt_gm0605.MouseEnter, Txt_gm0606.MouseEnter, Txt_gm0607.MouseEnter, Txt_gm0608.MouseEnter, Txt_gm0609.MouseEnter, Txt_gm0610.MouseEnter
        Dim hdl As TextBox = sender
        Dim Index As Integer = Val(Mid(hdl.Name, 9, 2))
        Dim index1 As Integer = Val(Mid(hdl.Name, 7, 2))

        ToolStripStatusLabel1.Text = Disp_Msg(index1, Set_Type_Number(sender), Index)

    End Sub

    ''' <summary>
    ''' The slot number comes from the last two name digits, e.g. "Txt_gm0607" gives 7.
    ''' </summary>
    Private Sub Txt_gm_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_gm0600.Leave, Txt_gm0601.Leave, Txt_gm0602.Leave, Txt_gm0603.Leave, Txt_gm0604.Leave, Txt_gm0605.Leave, Txt_gm0606.Leave, Txt_gm0607.Leave, Txt_gm0608.Leave, Txt_gm0609.Leave, Txt_gm0610.Leave
        Dim hdl As TextBox = sender
        Dim index As Integer = Val(Mid(hdl.Name, 9, 2))

        Leave_Txt_gm06(index, hdl)

    End Sub

    ''' <summary>
    ''' Slot 0 gets two decimals, slots 1–4, 7 and 10 get integers, and slots 5, 6, 8 and 9 get
    ''' three decimals. These are the same formats Set_TabData_Fsk uses, so a box shows its text as
    ''' it would after reloading, e.g. "3.14159" in slot 5 becomes "3.142".
    ''' </summary>
    Private Sub Leave_Txt_gm06(ByVal Index As Integer, ByVal Txt As TextBox)
        Select Case Index
            Case 0
                Txt.Text = Format(Val(Txt.Text), "0.00")
            Case 1 To 4, 7, 10
                Txt.Text = Format(Val(Txt.Text), "#0")
            Case Else
                Txt.Text = Format(Val(Txt.Text), "0.000")
        End Select
    End Sub

    ''' <summary>
    ''' Name digit 0 steps back and digit 1 steps forward, wrapping around. With four items,
    ''' stepping back from 0 gives 3 and stepping forward from 3 gives 0. With no selection (-1),
    ''' stepping back gives -2, which wraps to 3, and stepping forward gives 0.
    ''' </summary>
    Private Sub Btn_gm0600_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim Index As Integer = Val(Mid(CType(sender, Button).Name, 9, 2))
        Dim i As Integer

        i = Cmb_gm0600.SelectedIndex
        Select Case Index
            Case 0
                i = i - 1
                If i < 0 Then i = Cmb_gm0600.Items.Count - 1
            Case 1
                i = i + 1
                If i >= Cmb_gm0600.Items.Count Then i = 0
        End Select
        Cmb_gm0600.SelectedIndex = i

    End Sub

    ''' <summary>
    ''' For "Bt_Help0601", Mid(8,2) gives 6 and Mid(11,1) gives 1. These pick the HlpNm entry that
    ''' is passed as the argument when starting HlpEXE.
    ''' </summary>
    Private Sub Bt_Help_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bt_Help0600.Click, Bt_Help0601.Click
        Dim hdl As Button = sender
        Dim index1 As Integer = Val(Mid(hdl.Name, 8, 2))
        Dim index2 As Integer = Val(Mid(hdl.Name, 11, 1))

        Call System.Diagnostics.Process.Start(Hlp_Lst.HlpEXE, Hlp_Lst.HlpNm(index1, index2))

    End Sub
#End Region

    ''' <summary>
    ''' Stays Nothing until Set_Control_Fsk fills it; slot numbers match the box names.
    ''' </summary>
    Private Txt_gm060() As TextBox
    ''' <summary>
    ''' Indexed (row, column) as built in Set_Control_Fsk; it is Nothing until that runs.
    ''' </summary>
    Public GridofFsyk(,) As GARDENIA_GRID
    Public ToolStripStatusLabel1 As ToolStripStatusLabel

    '腐食グリッドの設定（Index 0:現況、1:耐用期間）
    Private Sub Set_Grid_Fsk(ByVal Grid As GARDENIA_GRID, ByVal Index As Integer)
        Dim i As Integer

        ' Columns 3 and 4 become combo boxes with the two method texts. These texts must match the
        ' strings Set_Grid_Fsk_Data writes and Get_Grid_Fsk_Data compares.
        Grid.Set_GridofRowCount_TxtAll(6)
        '防食方法（海側・中詰）
        Grid.Set_GridofCol_ComboBox(3, "電気防食|防食なし")
        Grid.Set_GridofCol_ComboBox(4, "電気防食|防食なし")

        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.DefaultCellStyle.Font = moFnt
        '列見出しはパネル（幅－1 が列幅）
        Grid.ColumnHeadersVisible = False
        Grid.RowHeadersWidth = 47
        For i = 0 To Grid.ColumnCount - 1
            Grid.Columns(i).Width = 76
        Next
        '現況は防食方法なし、中詰の防食方法は出さない
        Grid.Columns(3).Visible = (Index <> 0)
        Grid.Columns(4).Visible = False

        ' Nine rows always exist. This limits the Np that Set_Grid_Fsk_Data can display and the
        ' rows Get_Grid_Fsk_Data scans.
        Grid.RowCount = 9
        For i = 0 To Grid.RowCount - 1
            Grid.Rows(i).Height = 21
        Next

        '幅（表示列＋縦スクロールバー）と高さ（5行分）
        Dim tWidth As Long = Grid.RowHeadersWidth
        ' Width is the row header plus every visible column plus 18 for the vertical scroll bar.
        ' For example, with columns 0, 1, 2 and 5 visible: 47 + 4×76 + 18 = 369.
        For i = 0 To Grid.ColumnCount - 1
            If Grid.Columns(i).Visible = True Then
                tWidth = tWidth + Grid.Columns(i).Width
            End If
        Next
        Grid.BorderStyle = BorderStyle.None
        Grid.Width = CInt(tWidth) + 18
        ' 1 + 21×5 = 106 pixels shows five of the nine rows; the rest scroll.
        Grid.Height = 1 + Grid.Rows(0).Height * 5

        ' Set_Grid_Fsk_Data と同じ書式
        Grid.Set_KetaMoji(0, "#0.000", True)
        Grid.Set_KetaMoji(1, "#0.000", True)
        Grid.Set_KetaMoji(2, "#0.000", True)
        Grid.Set_KetaMoji(5, "#0", True)

        Grid.GARDENIA_LineNoFlag = True
        Grid.GARDENIA_EnterFlg = True
        Grid.GARDENIA_LineMenuFlag = True
    End Sub

End Class
