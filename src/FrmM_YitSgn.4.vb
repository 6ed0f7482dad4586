' Shows status-bar help, selects and reformats text, opens help and switches panels for controls
' whose names hold numbers that the handlers parse. Each handler parses fixed character positions
' of the sender's Name to get a group number and a cell or help index, then passes them to
' Disp_Msg, Leave_Txt_gm02 or HlpNm. The text boxes share Txt_Enter_Flg: Enter clears it and the
' first Click sets it.
Partial Public Class FrmM_YitSgn
    Inherits System.Windows.Forms.Form

#Region "意匠記号_画面共通"

    '******************************************************************************
    '　関数名：Opt_gm_Enter
    '　機能　：フォーカスが来た時のヘルプメッセージ表示共通処理（データ）
    '******************************************************************************
    Private Sub Opt_gm_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                      Handles Opt_gm0220.Enter, Opt_gm0221.Enter, Opt_gm0222.Enter, Opt_gm0223.Enter, Opt_gm0224.Enter, Opt_gm0225.Enter, Opt_gm0226.Enter, _
                              Opt_gm0210.Enter, Opt_gm0211.Enter, Opt_gm0212.Enter, Opt_gm0200.Enter, Opt_gm0201.Enter, Opt_gm0202.Enter, Opt_gm0203.Enter, Opt_gm0204.Enter, _
                              Opt_gm0230.Enter, Opt_gm0231.Enter, Opt_gm0232.Enter
        Dim Cell_adr As Integer
        Dim mj_number As Integer

        ' Characters 9 and 10 of the name give the cell address, and characters 7 and 8 give the
        ' group number. For Opt_gm0220 that is cell 20 in group 2, so renaming a control changes
        ' which message it shows.
        Cell_adr = Val(Mid(sender.Name, 9, 2))
        mj_number = Val(Mid(sender.Name, 7, 2))

        ' The status-bar text comes from Disp_Msg, using the group, the type that Set_Type_Number
        ' gives for this sender, and the cell address.
        ToolStripStatusLabel1.Text = Disp_Msg(mj_number, Set_Type_Number(sender), Cell_adr)

    End Sub

    '******************************************************************************
    '　関数名：Txt_gm_Enter
    '　機能　：フォーカスが来た時のヘルプメッセージ表示共通処理（直入力）
    '******************************************************************************
    Private Sub Txt_gm_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                                   Handles Txt_gm0200.Enter, Txt_gm0201.Enter, Txt_gm0202.Enter, Txt_gm0203.Enter

        Dim Txt As TextBox = sender
        Dim Cell_adr As Integer
        Dim mj_number As Integer

        ' For Txt_gm0203, characters 9 and 10 give cell 3 and characters 7 and 8 give group 2.
        Cell_adr = Val(Mid(Txt.Name, 9, 2))
        mj_number = Val(Mid(Txt.Name, 7, 2))

        ToolStripStatusLabel1.Text = Disp_Msg(mj_number, Set_Type_Number(sender), Cell_adr)

        ' Clearing the flag here lets the first Click after focus arrives select all the text
        ' again.
        Txt.SelectAll()
        Txt_Enter_Flg = 0

    End Sub

    '******************************************************************************
    '　関数名：Txt_gm_MouseEnter
    '　機能　：マウスが来た時のヘルプメッセージ表示共通処理（直入力）
    '******************************************************************************
    Private Sub Txt_gm_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                                   Handles Txt_gm0200.MouseEnter, Txt_gm0201.MouseEnter, Txt_gm0202.MouseEnter, Txt_gm0203.MouseEnter

        Dim Txt As TextBox = sender
        Dim Cell_adr As Integer
        Dim mj_number As Integer

        ' This uses the same name parsing as the Enter handler, so hovering shows the same message
        ' as focusing.
        Cell_adr = Val(Mid(Txt.Name, 9, 2))
        mj_number = Val(Mid(Txt.Name, 7, 2))

        ToolStripStatusLabel1.Text = Disp_Msg(mj_number, Set_Type_Number(sender), Cell_adr)

    End Sub

#Region "直入力　クリックでテキストを全選択する"
    '******************************************************************************
    '　関数名：Txt_gm_Click
    '　機能　：テキスト"クリック"で全選択
    '　備考　：直入力
    '******************************************************************************
    Private Sub Txt_gm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                            Handles Txt_gm0200.Click, Txt_gm0201.Click, Txt_gm0202.Click, Txt_gm0203.Click

        Dim Txt As TextBox = sender

        ' Only the first click after Enter reselects the text; later clicks leave the caret where
        ' the user clicks.
        If Txt_Enter_Flg = 0 Then
            Txt.SelectAll()
            Txt_Enter_Flg = 1
        End If

    End Sub
#End Region

    '******************************************************************************
    '　関数名：Txt_gm_Leave
    '　機能　：レイブ時のフォーマット、再表示
    '******************************************************************************
    Private Sub Txt_gm_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                         Handles Txt_gm0200.Leave, Txt_gm0201.Leave, Txt_gm0202.Leave, Txt_gm0203.Leave

        Dim Txt As TextBox = sender
        Dim Cell_adr As Integer

        ' The cell number from the name picks the display format in Leave_Txt_gm02.
        Cell_adr = Val(Mid(Txt.Name, 9, 2))
        Leave_Txt_gm02(Cell_adr, Txt)

    End Sub

    '******************************************************************************
    '　関数名：Leave_Txt_gm02
    '　機能　：表示を三位対応に
    '******************************************************************************
    Private Sub Leave_Txt_gm02(ByVal Index As Integer, ByVal Txt As TextBox)

        ' Cells 0 to 2 get one decimal place and any other index gets three. For example, "12.34"
        ' in cell 0 becomes "12.3", and "1.23456" in cell 3 becomes "1.235". Text that Val cannot
        ' read becomes 0 and shows as "0.0" or "0.000".
        Select Case Index
            Case 0, 1, 2
                Txt.Text = Format(Val(Txt.Text), "##0.0")
            Case Else
                Txt.Text = Format(Val(Txt.Text), "##0.000")
        End Select

    End Sub

    '******************************************************************************
    '　関数名：Bt_Help_Click
    '　機能　：ヘルプ表示
    '******************************************************************************
    Private Sub Bt_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                          Handles Bt_Help0200.Click, Bt_Help0201.Click, Bt_Help0202.Click

        Dim Bt As Button = sender
        Dim Hjnum As Integer
        Dim Idx As Integer

        ' For Bt_Help0201, characters 8 and 9 give Hjnum 2 and character 11 gives Idx 1.
        Hjnum = Val(Mid(Bt.Name, 8, 2))
        Idx = Val(Mid(Bt.Name, 11, 1))

        ' Starts the program named in HlpEXE with the argument found in HlpNm for this button's
        ' numbers.
        Process.Start(HlpEXE, HlpNm(Hjnum, Idx))

    End Sub

    '******************************************************************************
    '　関数名：RadioButton32_CheckedChanged
    '　機能　：Excel入力、直入力　表示切替
    '******************************************************************************
    Private Sub RadioButton32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles RadioButton32.CheckedChanged, RadioButton31.CheckedChanged

        ' Both radio buttons run this handler, and each panel's visibility follows its own button,
        ' so only the checked side's controls are shown.
        Tab_Cgm01.Visible = RadioButton31.Checked
        Panel57.Visible = RadioButton32.Checked

    End Sub
#End Region

End Class
