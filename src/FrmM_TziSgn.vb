''' <summary>
''' Shows and edits the NORNELOR.Tai settings: Set_Control_Tzi gathers the designer controls into
''' index arrays, Set_Lst_Tzi and Set_List_Hara_Okos fill the checked lists with names,
''' Set_TabData_Tzi copies NORNELOR values into the controls, Get_TabData_Tzi copies them back, and
''' Chk_TabData_Tzi compares NORNELOR with CDY. Set_Control_Tzi must run first, and the lists must
''' be filled before Set_TabData_Tzi runs. Event handlers keep panels enabled or visible in step
''' with the radio buttons, and make row 0 of each checked list act as a select-all row. Several
''' handlers read digits out of the control's own Name, so renaming controls changes which index
''' they use.
''' </summary>
Public Class FrmM_TziSgn
    ''' <summary>
    ''' Slot n holds Opt_gm03nn; tai_sw uses slots 0–3, tirdd_sw 4–9, tdist_sw 10–11, the two swTr
    ''' pairs 12–15 and sw_TysTyk 16–17.
    ''' </summary>
    Dim Opt_gm03() As RadioButton
    ''' <summary>
    ''' Slot 0 holds tdist, 1 tymsu, 2–4 sgmT, 5–7 sgmH and 8–13 sgsT.
    ''' </summary>
    Dim Txt_gm03() As TextBox

    ''' <summary>
    ''' Index i matches NORNELOR.Tzi(i) and Tai.Tz(i); a list is shown while its Opt_gm0300–0303
    ''' button is checked.
    ''' </summary>
    Public ChkLst_Tzi() As CheckedListBox

    Dim moFnt As Font
    ''' <summary>
    ''' Empty arguments for calling the list handler directly from code.
    ''' </summary>
    ReadOnly dmye As New EventArgs

    ''' <summary>
    ''' Public and assigned from outside; the focus and mouse handlers write to it, so it must be
    ''' set before the user reaches those controls.
    ''' </summary>
    Public ToolStripStatusLabel1 As ToolStripStatusLabel

    Private Sub FrmM_TziSgn_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Must run before any other method here, because the arrays it fills are indexed by
    ''' Set_TabData_Tzi, Get_TabData_Tzi and the handlers.
    ''' </summary>
    Public Sub Set_Control_Tzi()
        moFnt = New Font("ＭＳ ゴシック", 11)

        ChkLst_Tzi = New CheckedListBox(3) {}
        Dim i As Integer = 0
        ChkLst_Tzi(i) = ChkLst_gm02A
        i = i + 1
        ChkLst_Tzi(i) = ChkLst_gm02B
        i = i + 1
        ChkLst_Tzi(i) = ChkLst_gm02C
        i = i + 1
        ChkLst_Tzi(i) = ChkLst_gm02D

        moFnt = New Font("ＭＳ ゴシック", 11)
        ' All four lists share one position and start hidden; Opt_gm0_Tzi_CheckedChanged later
        ' shows the one whose button is checked.
        For i = 0 To ChkLst_Tzi.Length - 1
            ChkLst_Tzi(i).Left = 15
            ChkLst_Tzi(i).Top = 34
            ChkLst_Tzi(i).Visible = False
            ChkLst_Tzi(i).CheckOnClick = True
        Next
        ' ChkLst_gm02H is not in ChkLst_Tzi, so it needs its own CheckOnClick.
        ChkLst_gm02H.CheckOnClick = True

        ' ReDim with upper bound 17 gives 18 slots, 0 to 17.
        ReDim Opt_gm03(17)
        i = 0
        Opt_gm03(i) = Opt_gm0300
        i = i + 1
        Opt_gm03(i) = Opt_gm0301
        i = i + 1
        Opt_gm03(i) = Opt_gm0302
        i = i + 1
        Opt_gm03(i) = Opt_gm0303
        i = i + 1
        Opt_gm03(i) = Opt_gm0304
        i = i + 1
        Opt_gm03(i) = Opt_gm0305
        i = i + 1
        Opt_gm03(i) = Opt_gm0306
        i = i + 1
        Opt_gm03(i) = Opt_gm0307
        i = i + 1
        Opt_gm03(i) = Opt_gm0308
        i = i + 1
        Opt_gm03(i) = Opt_gm0309
        i = i + 1
        Opt_gm03(i) = Opt_gm0310
        i = i + 1
        Opt_gm03(i) = Opt_gm0311
        i = i + 1
        Opt_gm03(i) = Opt_gm0312
        i = i + 1
        Opt_gm03(i) = Opt_gm0313
        i = i + 1
        Opt_gm03(i) = Opt_gm0314
        i = i + 1
        Opt_gm03(i) = Opt_gm0315
        i = i + 1
        Opt_gm03(i) = Opt_gm0316
        i = i + 1
        Opt_gm03(i) = Opt_gm0317
        i = i + 1

        ' Upper bound 13 gives 14 slots; the loop below applies the font to every one.
        ReDim Txt_gm03(13)
        i = 0
        Txt_gm03(i) = Txt_gm0300
        i = i + 1
        Txt_gm03(i) = Txt_gm0301
        i = i + 1
        Txt_gm03(i) = Txt_gm0302
        i = i + 1
        Txt_gm03(i) = Txt_gm0303
        i = i + 1
        Txt_gm03(i) = Txt_gm0304
        i = i + 1
        Txt_gm03(i) = Txt_gm0305
        i = i + 1
        Txt_gm03(i) = Txt_gm0306
        i = i + 1
        Txt_gm03(i) = Txt_gm0307
        i = i + 1
        Txt_gm03(i) = Txt_gm0308
        i = i + 1
        Txt_gm03(i) = Txt_gm0309
        i = i + 1
        Txt_gm03(i) = Txt_gm0310
        i = i + 1
        Txt_gm03(i) = Txt_gm0311
        i = i + 1
        Txt_gm03(i) = Txt_gm0312
        i = i + 1
        Txt_gm03(i) = Txt_gm0313
        For i = 0 To Txt_gm03.Length - 1
            Txt_gm03(i).Font = moFnt
        Next

    End Sub
    Private Sub Set_Dsp()
        Dim idx As Integer
        Dim cap(3) As String
        ' idx is 0 only when sw_kjn and sw_BKS are both 0; sw_kjn = 0 with sw_BKS = 2 gives 1.
        If (NORNELOR.khn.sw_kjn = 0) Then
            If (NORNELOR.khn.sw_BKS = 0) Then
                idx = 0
            Else
                idx = 1
            End If
        Else
            idx = 1
        End If
        If (idx = 0) Then
            cap(0) = "永続状態"
            cap(1) = "L1地震動"
            cap(2) = "永続状態"
            cap(3) = "L1地震動"

        Else
            cap(0) = "常時"
            cap(1) = "地震時"
            cap(2) = "　常時　"
            cap(3) = " 地震時 "
        End If
        'タイロッド諸元　許容応力度
        Gpb_gm0306.Enabled = idx
        ' Integer idx converts to Boolean (0 False, 1 True), so each pair is enabled opposite
        ' ways: with idx = 1 Gpb_gm0306 is on and Gpb_gm0307 off.
        Gpb_gm0307.Enabled = (idx = 0)
        'タイロッド諸元　降伏応力度
        Gpb_gm0308.Enabled = idx
        Gpb_gm0309.Enabled = (idx = 0)
        '腹起し
        Pnl_gm0304.Enabled = idx
        Pnl_gm0305.Enabled = (idx = 0)
    End Sub

    ''' <summary>
    ''' Needs Set_Control_Tzi and Set_Lst_Tzi to have run, since it indexes the arrays and checks
    ''' list rows by position.
    ''' </summary>
    Public Sub Set_TabData_Tzi()
        Dim i As Integer

        Call Set_Dsp()
        ' Both panels occupy one spot, so when Set_Opt_gm_Tzd_Enabled shows one and hides the
        ' other they swap in place.
        Pnl_gm0306.Location = Pnl_gm0307.Location

        ' Same formats as Leave_Txt_gm03, so values look alike whether loaded or typed.
        Txt_gm0300.Text = Format(NORNELOR.Tai.tdist, "#0.000")
        Txt_gm0301.Text = Format(NORNELOR.Tai.tymsu, "#0")

        For i = 0 To 2
            Txt_gm03(i + 2).Text = Format(NORNELOR.Tai.sgmT(i), "##0.0")
            Txt_gm03(i + 5).Text = Format(NORNELOR.Tai.sgmH(i), "##0.0")
        Next i
        For i = 0 To 5
            Txt_gm03(i + 8).Text = Format(NORNELOR.Tai.sgsT(i), "##0.0")
        Next i

        For i = 0 To 1
            ' swTr(i) picks within its pair: i = 0 gives 12 or 13, and swTr(1) = 1 gives 1 + 2 +
            ' 12 = 15.
            Opt_gm03(NORNELOR.Tai.swTr(i) + 2 * i + 12).Checked = True
        Next i

        Opt_gm03(NORNELOR.Tai.sw_TysTyk + 16).Checked = True

        ' Argument 1 rebuilds the waling list and also restores its checks.
        Call Set_List_Hara_Okos(1)

        Opt_gm03(NORNELOR.Tai.tai_sw + 0).Checked = True
        Opt_gm03(NORNELOR.Tai.tirdd_sw + 4).Checked = True
        Opt_gm03(NORNELOR.Tai.tdist_sw + 10).Checked = True

        ' Setting Checked to the value it already holds raises no CheckedChanged, so these
        ' refreshes run explicitly.
        Call Set_Opt_gm_Tz_Enabled()
        Call Set_Opt_gm_Tzd_Enabled()
        Call Set_Opt_gm_Tzr_Enabled()
        ' Set_List_Taizai_Data checks rows 1..count, which exist only after Set_Lst_Tzi filled the
        ' lists.
        For i = 0 To 3
            Call Set_List_Taizai_Data(ChkLst_Tzi(i), i)
        Next
    End Sub

    ''' <summary>
    ''' Reverse of Set_TabData_Tzi; Val reads only the leading number, so "12abc" stores 12 and ""
    ''' stores 0.
    ''' </summary>
    Public Sub Get_TabData_Tzi()
        Dim i As Integer
        NORNELOR.Tai.tdist = Val(Txt_gm0300.Text)
        NORNELOR.Tai.tymsu = Val(Txt_gm0301.Text)

        For i = 0 To 2
            NORNELOR.Tai.sgmT(i) = Val(Txt_gm03(i + 2).Text)
            NORNELOR.Tai.sgmH(i) = Val(Txt_gm03(i + 5).Text)
        Next i
        For i = 0 To 5
            NORNELOR.Tai.sgsT(i) = Val(Txt_gm03(i + 8).Text)
        Next
        Call Get_List_Hroks_Data(ChkLst_gm02H)

        ' If no button in a range is checked the stored value keeps its old value; if several are,
        ' the last wins.
        For i = 0 To 3
            If Opt_gm03(i + 0).Checked = True Then NORNELOR.Tai.tai_sw = i
        Next i
        For i = 0 To 5
            If Opt_gm03(i + 4).Checked = True Then NORNELOR.Tai.tirdd_sw = i
        Next i
        For i = 0 To 1
            If Opt_gm03(i + 10).Checked = True Then NORNELOR.Tai.tdist_sw = i
        Next i
        For i = 0 To 1
            ' Only the first button of each pair is tested: checked gives 0, anything else 1.
            If Opt_gm03(2 * i + 12).Checked = True Then NORNELOR.Tai.swTr(i) = 0 Else NORNELOR.Tai.swTr(i) = 1
        Next i
        For i = 0 To 1
            ' Exit For keeps the first match; with neither checked sw_TysTyk is unchanged.
            If Opt_gm03(i + 16).Checked = True Then
                NORNELOR.Tai.sw_TysTyk = i
                Exit For
            End If
        Next
        ' Writes one flag per row, row 0 included, into Tz(i).sw.
        For i = 0 To 3
            Call Get_List_Taizai_Data(ChkLst_Tzi(i), i)
        Next


    End Sub


    ''' <summary>
    ''' Returns -1 when any compared value in NORNELOR differs from CDY, otherwise 0. It reads NORNELOR, not
    ''' the controls, so Get_TabData_Tzi must run first for screen edits to count.
    ''' </summary>
    Public Function Chk_TabData_Tzi() As Integer
        Dim err As Integer
        Dim i As Integer

        err = 0

        If NORNELOR.Tai.tdist <> CDY.Tai.tdist Then err = -1
        If NORNELOR.Tai.tymsu <> CDY.Tai.tymsu Then err = -1

        For i = 0 To 2
            If NORNELOR.Tai.sgmT(i) <> CDY.Tai.sgmT(i) Then err = -1
            If NORNELOR.Tai.sgmH(i) <> CDY.Tai.sgmH(i) Then err = -1
        Next

        For i = 0 To 5
            If NORNELOR.Tai.sgsT(i) <> CDY.Tai.sgsT(i) Then err = -1
        Next

        For i = 0 To 1
            If NORNELOR.Tai.swTr(i) <> CDY.Tai.swTr(i) Then err = -1
        Next
        If NORNELOR.Tai.sw_TysTyk <> CDY.Tai.sw_TysTyk Then err = -1

        If NORNELOR.Tai.tai_sw <> CDY.Tai.tai_sw Then err = -1
        If NORNELOR.Tai.tirdd_sw <> CDY.Tai.tirdd_sw Then err = -1
        If NORNELOR.Tai.tdist_sw <> CDY.Tai.tdist_sw Then err = -1

        For i = 0 To 3
            ' Runs to count inclusive because sw(0) is the select-all row and sw(1..count) the
            ' items.
            For j = 0 To NORNELOR.Tzi(i).count
                If NORNELOR.Tai.Tz(i).sw(j) <> CDY.Tai.Tz(i).sw(j) Then err = -1
            Next
        Next
        ' Same layout as above: Hrs.sw(0) is the select-all row.
        For j = 0 To NORNELOR.Hrs.count
            If NORNELOR.Tai.Hrs.sw(j) <> CDY.Tai.Hrs.sw(j) Then err = -1
        Next
        Return (err)
    End Function

    ''' <summary>
    ''' Row 0 is the select-all entry and nm(i) lands on row i + 1, so a row index equals the sw
    ''' index the data routines use.
    ''' </summary>
    Private Sub Set_List_Taizai(ByVal Lst As CheckedListBox, ByVal sw As Integer)
        Lst.Items.Clear()

        Lst.Items.Clear()
        Lst.Items.Add("    全選択")
        For i = 0 To NORNELOR.Tzi(sw).count - 1
            Lst.Items.Add(NORNELOR.Tzi(sw).nm(i))
        Next
    End Sub

    Private Sub Set_List_Taizai_Data(ByVal Lst As CheckedListBox, ByVal sw As Integer)
        Dim i As Integer
        ' Selecting row 0 first makes the direct handler call below take its select-all branch, so
        ' sw(0) <> 0 leaves every row checked whatever sw(1..count) held. The list needs count + 1
        ' rows.
        Lst.SelectedIndex = 0
        For i = 1 To NORNELOR.Tzi(sw).count
            If NORNELOR.Tai.Tz(sw).sw(i) <> 0 Then
                Lst.SetItemChecked(i, True)
            Else
                Lst.SetItemChecked(i, False)
            End If
        Next
        If NORNELOR.Tai.Tz(sw).sw(0) <> 0 Then
            Lst.SetItemChecked(0, True)
            Call ChkLst_gm02_SelectedValueChanged(Lst, dmye)
        Else
            Lst.SetItemChecked(0, False)
        End If
    End Sub

    ''' <summary>
    ''' The row count comes from the list, so it must have been built from the same Tzi(sw).count.
    ''' </summary>
    Private Sub Get_List_Taizai_Data(ByVal Lst As CheckedListBox, ByVal sw As Integer)
        For i = 0 To Lst.Items.Count - 1
            If Lst.GetItemChecked(i) = False Then
                NORNELOR.Tai.Tz(sw).sw(i) = 0
            Else
                NORNELOR.Tai.Tz(sw).sw(i) = 1
            End If
        Next
    End Sub


    ''' <summary>
    ''' A nonzero sw also restores checks; zero only rebuilds the rows, which start unchecked.
    ''' </summary>
    Public Sub Set_List_Hara_Okos(ByVal sw As Integer)

        Call Set_List_Hroks(ChkLst_gm02H)
        If sw Then Call Set_List_Hroks_Data(ChkLst_gm02H)
    End Sub
    Private Sub Set_List_Hroks(ByVal Lst As CheckedListBox)
        Lst.Items.Clear()
        Lst.Items.Add("                 全 選 択")
        For i = 0 To NORNELOR.Hrs.count - 1
            Lst.Items.Add(NORNELOR.Hrs.nam(i))
        Next

    End Sub

    ''' <summary>
    ''' Same steps as Set_List_Taizai_Data, applied to Hrs.count and Tai.Hrs.sw.
    ''' </summary>
    Private Sub Set_List_Hroks_Data(ByVal Lst As CheckedListBox)
        Dim i As Integer

        Lst.SelectedIndex = 0
        For i = 1 To NORNELOR.Hrs.count
            If NORNELOR.Tai.Hrs.sw(i) <> 0 Then
                Lst.SetItemChecked(i, True)
            Else
                Lst.SetItemChecked(i, False)
            End If
        Next
        If NORNELOR.Tai.Hrs.sw(0) <> 0 Then
            Lst.SetItemChecked(0, True)
            Call ChkLst_gm02_SelectedValueChanged(Lst, dmye)
        Else
            Lst.SetItemChecked(0, False)
        End If
    End Sub

    Public Sub Get_List_Hroks_Data(ByVal Lst As CheckedListBox)
        Dim i As Integer

        For i = 0 To Lst.Items.Count - 1
            If Lst.GetItemChecked(i) = False Then
                NORNELOR.Tai.Hrs.sw(i) = 0
            Else
                NORNELOR.Tai.Hrs.sw(i) = 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Shared by all five lists and also called directly by the Set_List_*_Data routines.
    ''' </summary>
    Private Sub ChkLst_gm02_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        ChkLst_gm02A.SelectedValueChanged, ChkLst_gm02A.Click, ChkLst_gm02A.DoubleClick,
        ChkLst_gm02B.SelectedValueChanged, ChkLst_gm02B.Click, ChkLst_gm02B.DoubleClick,
        ChkLst_gm02C.SelectedValueChanged, ChkLst_gm02C.Click, ChkLst_gm02C.DoubleClick,
        ChkLst_gm02D.SelectedValueChanged, ChkLst_gm02D.Click, ChkLst_gm02D.DoubleClick,
        ChkLst_gm02H.SelectedValueChanged, ChkLst_gm02H.Click, ChkLst_gm02H.DoubleClick
        Dim ChkList As CheckedListBox = DirectCast(sender, CheckedListBox)
        ' SelectedIndex is -1 when no row is selected, and then nothing changes.
        If ChkList.SelectedIndex < 0 Then Exit Sub
        '全選択
        If ChkList.SelectedIndex = 0 Then
            For i = 1 To ChkList.Items.Count - 1
                ChkList.SetItemChecked(i, ChkList.GetItemChecked(ChkList.SelectedIndex))
            Next
            Dim dmy = ChkList.GetItemChecked(ChkList.SelectedIndex)
        Else
            ' Unchecking any item clears row 0; checking the last unchecked item does not set row
            ' 0 again.
            If ChkList.GetItemChecked(ChkList.SelectedIndex) = False Then
                ChkList.SetItemChecked(0, False)
            End If
        End If


    End Sub

    ''' <summary>
    ''' Only Opt_gm0310 is wired, but the called method reads Opt_gm0310 and Opt_gm0311 together.
    ''' </summary>
    Private Sub Opt_gm0310_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0310.CheckedChanged
        Call Set_Opt_gm_Tz_Enabled()
    End Sub
    Private Sub Set_Opt_gm_Tz_Enabled()

        ' tdist_sw 0 enables Pnl_gm0300 and 1 enables Pnl_gm0301.
        Pnl_gm0300.Enabled = Opt_gm0310.Checked '負担幅(直接入力値)
        Pnl_gm0301.Enabled = Opt_gm0311.Checked '負担幅(枚数)

    End Sub
    Private Sub Set_Opt_gm_Tzd_Enabled()
        ' Both panels are usable only while the tai_sw = 0 button is checked.
        Pnl_gm0306.Enabled = Opt_gm0300.Checked
        Pnl_gm0307.Enabled = Opt_gm0300.Checked

        ' tirdd_sw 0 or 1 shows Pnl_gm0307; the other four values show Pnl_gm0306.
        If Opt_gm0304.Checked Or Opt_gm0305.Checked Then
            Pnl_gm0306.Visible = False
            Pnl_gm0307.Visible = True
        Else
            Pnl_gm0306.Visible = True
            Pnl_gm0307.Visible = False
        End If

    End Sub
    Private Sub Set_Opt_gm_Tzr_Enabled()
        Dim idx As Integer
        If (NORNELOR.khn.sw_kjn = 0) Then
            If (NORNELOR.khn.sw_BKS = 0) Then
                idx = 0
            Else
                idx = 1
            End If
        Else
            idx = 1
        End If
        ' With Opt_gm0300 checked both are off; otherwise idx picks one, e.g. sw_kjn = 0, sw_BKS =
        ' 0 and Opt_gm0302 enable only Gpb_gm0310.
        Pnl_gm0308.Enabled = (Opt_gm0300.Checked = False) And (idx <> 0)
        Gpb_gm0310.Enabled = (Opt_gm0300.Checked = False) And (idx = 0)
    End Sub

    Private Sub Opt_TaiRodd_CheckedChanged(sender As Object, e As EventArgs) Handles _
        Opt_gm0304.CheckedChanged,
        Opt_gm0305.CheckedChanged,
        Opt_gm0306.CheckedChanged,
        Opt_gm0307.CheckedChanged,
        Opt_gm0308.CheckedChanged,
        Opt_gm0309.CheckedChanged
        ' These buttons are tirdd_sw choices 0–5, which decide the Pnl_gm0306/0307 swap.
        Call Set_Opt_gm_Tzd_Enabled()
    End Sub

    Private Sub Opt_gm0_Tzi_CheckedChanged(sender As Object, e As EventArgs) Handles _
    Opt_gm0300.CheckedChanged,
    Opt_gm0301.CheckedChanged,
    Opt_gm0302.CheckedChanged,
    Opt_gm0303.CheckedChanged
        ' Fires for both the button being cleared and the one being set, so the old list hides and
        ' the new one shows.
        Call Set_Opt_gm_Tzd_Enabled()
        Call Set_Opt_gm_Tzr_Enabled()

        Dim Rbtn As RadioButton = DirectCast(sender, RadioButton)

        ' Characters 9–10 of the name give the list: "Opt_gm0302" gives "02", so list 2.
        Dim i As Integer = Val(Mid(Rbtn.Name, 9, 2))
        ChkLst_Tzi(i).Visible = Rbtn.Checked

        Gpb_gm0302.Enabled = Opt_gm0300.Checked
        ' Only the checked button writes its name onto Gpb_gm0303.Name.
        If Rbtn.Checked Then Gpb_gm0303.Name = Rbtn.Name

        ' The caption changes with Opt_gm0300, the same button that enables Gpb_gm0302.
        If Opt_gm0300.Checked Then
            Lbl_gm0300.Text = "選択    径"
        Else
            Lbl_gm0300.Text = "選択   型番"
        End If
    End Sub
    ''' <summary>
    ''' Run after Set_Control_Tzi and before Set_TabData_Tzi, and again whenever Tzi names change.
    ''' </summary>
    Public Sub Set_Lst_Tzi()
        Dim i As Integer
        For i = 0 To ChkLst_Tzi.Length - 1
            Call Set_List_Taizai(ChkLst_Tzi(i), i)
        Next
    End Sub


    Private Sub Txt_gm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Txt_gm0300.Click, Txt_gm0301.Click, Txt_gm0302.Click, Txt_gm0303.Click, Txt_gm0304.Click,
        Txt_gm0305.Click, Txt_gm0306.Click, Txt_gm0307.Click, Txt_gm0308.Click, Txt_gm0309.Click,
        Txt_gm0310.Click, Txt_gm0311.Click, Txt_gm0312.Click, Txt_gm0313.Click
        Dim Txt As TextBox = DirectCast(sender, TextBox)
        ' Txt_Enter_Flg is reset by Txt_gm_Enter, so only the first click after focus selects all
        ' text; later clicks place the caret normally.
        If Txt_Enter_Flg = 0 Then
            Txt.SelectAll()
            Txt_Enter_Flg = 1
        End If
    End Sub
    Private Sub Txt_gm_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Txt_gm0300.Enter, Txt_gm0301.Enter, Txt_gm0302.Enter, Txt_gm0303.Enter, Txt_gm0304.Enter,
        Txt_gm0305.Enter, Txt_gm0306.Enter, Txt_gm0307.Enter, Txt_gm0308.Enter, Txt_gm0309.Enter,
        Txt_gm0310.Enter, Txt_gm0311.Enter, Txt_gm0312.Enter, Txt_gm0313.Enter
        Dim Txt As TextBox = DirectCast(sender, TextBox)
        ' "Txt_gm0305" gives Kbn 3 from characters 7–8 and Index 5 from 9–10.
        Dim Index As Integer = Val(Mid(Txt.Name, 9, 2))
        Dim Kbn As Integer = Val(Mid(Txt.Name, 7, 2))
        ToolStripStatusLabel1.Text = Disp_Msg(Kbn, Set_Type_Number(sender), Index)
        Txt.SelectAll()
        Txt_Enter_Flg = 0
    End Sub
    Private Sub Txt_gm_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles Txt_gm0300.MouseEnter, Txt_gm0301.MouseEnter, Txt_gm0302.MouseEnter, Txt_gm0303.MouseEnter, Txt_gm0304.MouseEnter,
        Txt_gm0305.MouseEnter, Txt_gm0306.MouseEnter, Txt_gm0307.MouseEnter, Txt_gm0308.MouseEnter, Txt_gm0309.MouseEnter,
        Txt_gm0310.MouseEnter, Txt_gm0311.MouseEnter, Txt_gm0312.MouseEnter, Txt_gm0313.MouseEnter
        Dim Txt As TextBox = DirectCast(sender, TextBox)
        ' Same name decoding as Txt_gm_Enter, shown on hover without changing selection.
        Dim Index As Integer = Val(Mid(Txt.Name, 9, 2))
        Dim Kbn As Integer = Val(Mid(Txt.Name, 7, 2))
        ToolStripStatusLabel1.Text = Disp_Msg(Kbn, Set_Type_Number(sender), Index)

    End Sub

    Private Sub Txt_gm_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Txt_gm0300.Leave, Txt_gm0301.Leave, Txt_gm0302.Leave, Txt_gm0303.Leave, Txt_gm0304.Leave,
        Txt_gm0305.Leave, Txt_gm0306.Leave, Txt_gm0307.Leave, Txt_gm0308.Leave, Txt_gm0309.Leave,
        Txt_gm0310.Leave, Txt_gm0311.Leave, Txt_gm0312.Leave, Txt_gm0313.Leave
        Dim Txt As TextBox = DirectCast(sender, TextBox)
        ' Index is the Txt_gm03 slot, which picks the format.
        Dim Index As Integer = Val(Mid(Txt.Name, 9, 2))
        Call Leave_Txt_gm03(Index, Txt)
    End Sub
    Private Sub Leave_Txt_gm03(ByVal Index As Integer, ByVal Txt As TextBox)

        Select Case Index
            Case 0
                ' Index 0 turns "12.5" into "12.500"; index 1 turns "3.6" into "4"; text Val
                ' cannot read becomes 0.
                Txt.Text = Format(Val(Txt.Text), "#0.000")
            Case 1
                Txt.Text = Format(Val(Txt.Text), "#0")
            Case Else
                Txt.Text = Format(Val(Txt.Text), "##0.0")
        End Select
    End Sub
    Private Sub Opt_gm_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Opt_gm0300.Enter, Opt_gm0301.Enter, Opt_gm0302.Enter, Opt_gm0303.Enter, Opt_gm0304.Enter,
        Opt_gm0305.Enter, Opt_gm0306.Enter, Opt_gm0307.Enter, Opt_gm0308.Enter, Opt_gm0309.Enter,
        Opt_gm0310.Enter, Opt_gm0311.Enter

        ' sender is Object, so Name is resolved late-bound at run time.
        Dim Index As Integer = Val(Mid(sender.Name, 9, 2))
        Dim Kbn As Integer = Val(Mid(sender.Name, 7, 2))
        ' The twelve wired names all give "03" here, so this branch is not taken for them;
        ' "Opt_gm5123" would give Kbn 5 and Index 123 + 100 = 223.
        If (Kbn >= 50) Then
            Kbn = Val(Mid(sender.Name, 7, 1))
            Index = Val(Mid(sender.Name, 8, 3))
            Index = Index + 100
        End If

        ToolStripStatusLabel1.Text = Disp_Msg(Kbn, Set_Type_Number(sender), Index)
    End Sub
    Private Sub Bt_Help_Click(sender As Object, e As EventArgs) Handles Bt_Help0300.Click,
       Bt_Help0301.Click
        Dim Bt As Button = DirectCast(sender, Button)

        ' "Bt_Help0301" gives iKbn 3 from characters 8–9 and idx 1 from character 11; HlpEXE
        ' starts with HlpNm's result as its argument.
        Dim iKbn As Integer = Val(Mid(Bt.Name, 8, 2))
        Dim idx As Integer = Val(Mid(Bt.Name, 11, 1))
        Call Process.Start(HlpEXE, HlpNm(iKbn, idx))
    End Sub

End Class
