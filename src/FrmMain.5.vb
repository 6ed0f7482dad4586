Imports System
Imports Microsoft.Win32
Imports System.Runtime.InteropServices

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    '-----------------------------------------------------------------------
    ' フォーム・モジュール全体で使用する変数を宣言します
    '-----------------------------------------------------------------------

#Disable Warning BC42105
    '-----------------------------------------------------------------------
    'Begin   安定計算ボタン・クリック
    '-----------------------------------------------------------------------
#Disable Warning BC42105
    ''' <summary>
    ''' Runs a calculation from either the menu item or toolbar button 4. The current drive and
    ''' directory are set to NORNELOR_PATH first, so that every relative file name used later in the
    ''' run resolves there, including the deleted outputs, the saved data files and the external
    ''' programs.
    ''' </summary>
    Private Sub MenuItem_RunCal_Click(sender As Object, e As EventArgs) Handles MenuItem_RunCal.Click, ToolStripButton4.Click

        Dim i, j As Integer

        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        '使用登録のチェック()
        Chk_Protect_Attest()

        '================================================================================
2000:
        '================================================================================
        'データチェック
        '================================================================================
        'チェックロックされている場合は処理を行わない
        If (SP_MODE < 0) Then
            ' Chk_Protect_Attest is called just before this test, and a negative SP_MODE skips the
            ' whole run. Every non-negative value goes on to Run_Cal.
            GoTo 5000
            '使用者が制限されている場合は処理を行わない
        End If
        '================================================================================
        '================================================================================
        Call Run_Cal()
5000:
        Exit Sub

    End Sub

    '-----------------------------------------------------------------------
    ' 計算の実行（使用登録のチェックの後）
    '-----------------------------------------------------------------------
    Friend Sub Run_Cal()

100:
        '================================================================================
        'データチェック
        '================================================================================
        Call ChkNornelorData()
        ' Chk_Data returning 1 means an error: the error form is shown and the run stops.
        ' Returning 2 means a warning: the form is shown but the run continues. When the first
        ' result is not 1, Chk_Data is evaluated a second time by the ElseIf, so both calls must
        ' give the same answer.
        If Chk_Err_Data.Chk_Data() = 1 Then
            'エラー
            frmError.ShowDialog()
            Exit Sub
        ElseIf Chk_Err_Data.Chk_Data() = 2 Then
            '警告
            frmError.ShowDialog()
        End If
        '================================================================================

        '================================================================================
        'ファイルのチェック
        '================================================================================
#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります
        ' Outputs of any earlier run are deleted before the new run, so that the result file read
        ' at the end cannot be left over from a previous calculation. Each Dir check is needed
        ' because Kill raises an error when no file matches the wildcard.
        If Dir("*.csv", FileAttribute.Normal) <> "" Then
            Kill("*.csv")
        End If
        If Dir("*.pfm", FileAttribute.Normal) <> "" Then
            Kill("*.pfm")
        End If
        If Dir("*.pdt", FileAttribute.Normal) <> "" Then
            Kill("*.pdt")
        End If
        If Dir("*.pzk", FileAttribute.Normal) <> "" Then
            Kill("*.pzk")
        End If
        '================================================================================
        '================================================================================
#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります
        '================================================================================
        'Saveチェック（保存するか否か？）
        '================================================================================
        If CInt(SaveCheck()) = 2 Then
            'No(保存せず）
            GoTo 5000
        End If
        '================================================================================

        Call FILE_IO.Save_TIME_AND_CAL_DATA()

        '================================================================================
        '計算条件の保存
        '================================================================================
        Call FILE_IO.SaveFileAs("DYM_WIN.CAL", 1)
        '================================================================================
        'ユーザ作成工種の保存
        '================================================================================
        Call Include_NYaita.Save_Add_KoYit_Data("DYM_WIN.NKY")
        '================================================================================

        '================================================================================
        '変更部材
        '================================================================================
        Call Include_Hroks.Save_Add_Hroks_Data("DYM_WIN.HOS")
        '================================================================================

        '================================================================================
        'フォームの位置を保存する
        '================================================================================
        Call FILE_O_Calinfo.Save_MF_POS(Me, NORNELOR_PATH)
        '================================================================================

        Dim PrDlg As New ProgressDialog("二重矢板式係船岸", AddressOf ProgressDialog_DoWork, 100)
        ' ShowDialog blocks until ProgressDialog_DoWork has finished both external programs. The
        ' dialog is then disposed.
        PrDlg.ShowDialog(Me)
        PrDlg.Dispose()

        ' Cal_Flg is set by Open_Cal_Flg inside ProgressDialog_DoWork on the worker thread.
        ' Results are shown only when the calculation reported 0 and OpenFile_Rslt also returns 0.
        If Cal_Flg = 0 Then
            '================================================================================
            '結果表示
            '================================================================================
            If OpenFile_Rslt("dym_rslt_data.csv") = 0 Then
                frmRslt.ShowDialog()
            End If
        End If
        '================================================================================
5000:
        Exit Sub

    End Sub

    ''' <summary>
    ''' Runs on the BackgroundWorker thread behind ProgressDialog. It starts the calculation
    ''' program, reads its status flags, and starts the report program only on success. Each
    ''' ReportProgress call sets the percentage and the stage text shown in the dialog.
    ''' </summary>
    Private Sub ProgressDialog_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Dim bw As System.ComponentModel.BackgroundWorker = CType(sender, System.ComponentModel.BackgroundWorker)

        bw.ReportProgress(0, "計算中")

#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります
        ' Cal_DYM.exe is started from the working directory set by the caller and is awaited, so
        ' it runs after all the data files saved in Run_Cal exist. The With block disposes the
        ' Process object once the program exits.
        With System.Diagnostics.Process.Start("Cal_DYM.exe")
            .WaitForExit()
            .Dispose()
        End With
#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります
        bw.ReportProgress(100, "計算中")

        '================================================================================
        '計算
        '================================================================================
        Call Open_Cal_Flg()
        ' A nonzero Cal_Flg takes the failure path: the error flags are read and checked. An
        ' Err_Flg of 99 ends the work silently, without showing the error form and without making
        ' reports.
        If Cal_Flg <> 0 Then
            Call Open_Err_Flg()
            Call Chck_Err_CPP()
            '================================================================================
            'エラー表示
            '================================================================================
            If Err_Flg <> 99 Then
                ' This code is not on the UI thread, so the error form is shown through Invoke on
                ' the main form. It is shown modally over the main form.
                Me.Invoke(New MethodInvoker(Sub() frmError.ShowDialog(Me)))
                Exit Sub
            End If
            '================================================================================
        Else
            ' The one-second pauses before and after the report step keep each stage message on
            ' screen for at least that long.
            System.Threading.Thread.Sleep(1000)
            bw.ReportProgress(0, "帳票作成中")


#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります
            ' Prn_DYM.exe runs only after a successful calculation, and it is awaited before
            ' DoWork returns.
            With System.Diagnostics.Process.Start("Prn_DYM.exe")
                .WaitForExit()
                .Dispose()
            End With
#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります
            bw.ReportProgress(100, "帳票作成中")
            System.Threading.Thread.Sleep(1000)
        End If
        '================================================================================
    End Sub

    ''' <summary>
    ''' Shows the results of the last run without recalculating. This works only if OpenFile_Rslt
    ''' returns 0 for the result file still in NORNELOR_PATH.
    ''' </summary>
    Private Sub MenuItem_RunDsp_Click(sender As Object, e As EventArgs) Handles MenuItem_RunDsp.Click
        '================================================================================
        '結果表示
        '================================================================================
        If OpenFile_Rslt("dym_rslt_data.csv") = 0 Then
            frmRslt.ShowDialog()
        End If
        '================================================================================


    End Sub


    Private Sub Cmb_gm0600_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label558_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label592_Click(sender As Object, e As EventArgs) Handles Label592.Click

    End Sub

    ''' <summary>
    ''' When AUTO_SW is False and SP_MODE is not -1, the user is asked whether to save. A SaveCheck
    ''' result of 2 cancels the close. AUTO_SW is set by the update handler so that exiting for an
    ''' update skips this prompt.
    ''' </summary>
    Private Sub FrmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim i As Integer

        If AUTO_SW = False Then

            '使用登録のチェック()
            If SP_MODE <> -1 Then
                '================================================================================
                'Saveチェック（保存するか否か？）
                '================================================================================
                Call ChkNornelorData()
                If CInt(SaveCheck()) = 2 Then
                    'No(保存せず）
                    e.Cancel = True
                    Exit Sub
                End If
                '================================================================================
                e.Cancel = False
            End If
        End If
    End Sub

    Private Sub FrmMain_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        ' SaveSetting stores the version-check toggle in the per-user Visual Basic registry
        ' settings, so the menu choice survives restarts.
        SaveSetting("W2Y_KX", "Settings", "VerCheckFlag", CStr(g_VerCheckFlag))
        GetRecentFile()

        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        Dim g_HasphelpChk_flg As Boolean

        Dim g_HasphelpChk_cnt As Long
        Dim g_HasphelpChk_msg As String = ""

        ' The license is released according to NetMode. Mode 1 logs out through funLogout. Modes 2
        ' and 99 act only when SP_MODE is positive, and both logout calls store their result in
        ' SP_MODE.
        If NetMode = 1 Then
            SP_MODE = funLogout()
        Else
            If NetMode = 2 Or NetMode = 99 Then
                If SP_MODE > 0 Then
                    If NetMode = 2 Then
                        ' In mode 2, after the web logout, a successful lock call leads to hms,
                        ' which fills the flag, count and message through its arguments.
                        ' NetKey_Create("0") runs only when hms returns True and the count is
                        ' below 600. A failed lock deletes NetKey.DAT when SP_MODE is 1.
                        SP_MODE = g_WebLicense.logout(224, "VELRAVIA", Srial_No, g_UserID, g_UserPass, g_UserName)
                        '計算書作成用担当者名(g_UserName)は
                        '　前回使用時の「計算書作成用担当者名」を表示させる
                        '参照する時は(g_UserName)
                        '終了する時は(g_UserName)
                        If g_WebLicense.lock(224, "VELRAVIA", Srial_No, g_UserID, g_UserPass, g_UserName) Then
                            g_HasphelpChk_flg = g_WebLicense.hms(224, "VELRAVIA", Srial_No, g_UserID, g_UserPass, g_UserName, g_HasphelpChk_cnt, g_HasphelpChk_msg, g_ModeFlag)
                            If g_HasphelpChk_flg = True And g_HasphelpChk_cnt < 600 Then
                                Call NetKey_Create("0")
                            End If
                        Else
                            If SP_MODE = 1 And Dir("NetKey.DAT", FileAttribute.Normal) <> "" Then
                                Kill("NetKey.DAT")
                            End If
                        End If
                    Else
                        ' In mode 99, g_HasphelpChk_flg is still False here, because only the mode
                        ' 2 branch assigns it. NetKey_Limit therefore always receives False on
                        ' this path.
                        Call NetKey_Create(NetKey_Limit(g_HasphelpChk_flg))
                    End If
                End If
            End If
        End If


#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります
        ' NetKey.DAT is removed on exit for modes 0 and 1. For modes 2 and 99 it is left to the
        ' branches above.
        If NetMode = 0 And Dir("NetKey.DAT", FileAttribute.Normal) <> "" Then
            Kill("NetKey.DAT")
        End If
#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります

#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります
        If NetMode = 1 And Dir("NetKey.DAT", FileAttribute.Normal) <> "" Then
            Kill("NetKey.DAT")
        End If
#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります

        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Limits the column 0 text of any row to 8 units, as measured by Char_Length, by cutting it
    ''' with LeftB and writing it back. An empty cell, or a cell whose value is Nothing, compares
    ''' equal to "" and is left alone. Header rows (index -1) are skipped.
    ''' </summary>
    Private Sub GridofJoken_CellEndEdit(ByVal sender As Object,
                                        ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Dim MyGrid1 As GARDENIA_GRID
        Dim intRow As Integer
        Dim intCol As Integer
        Dim strData As String

        MyGrid1 = sender
        intRow = e.RowIndex
        intCol = e.ColumnIndex

        If intRow >= 0 And intCol = 0 Then
            strData = MyGrid1.Rows(intRow).Cells(intCol).Value
            If strData <> "" Then
                If Char_Length(strData) > 8 Then
                    strData = LeftB(strData, 8)
                    MyGrid1.Rows(intRow).Cells(intCol).Value = strData
                End If
            End If
        End If
    End Sub


    Private Sub MenuItem_HelpV_Click(sender As Object, e As EventArgs) Handles MenuItem_HelpV.Click

        frmAbout.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens a manual document from NORNELOR_PATH through the shell "open" verb, with show command
    ''' 5 (SW_SHOW). ShellExecute returns a value of 31 or less on failure, including when no
    ''' program is associated with the file type, and that case shows a message instead.
    ''' </summary>
    Private Sub MenuItem_HelpM_Click(sender As Object, e As EventArgs) Handles MenuItem_HelpM.Click, ToolStripButton6.Click

        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        Dim pdf_path As String
        Dim ExecFile = "操作説明.pdf"
#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります

        pdf_path = ExecFile
        Dim hwnd As Integer = GetDesktopWindow()


        Dim proc = ShellExecute(hwnd, "open", pdf_path, Nothing, Nothing, 5)

        If proc <= 31 Then
            'Windowsが積んであるソフトで関連付けされていない場合
            AS_MSG("pdfファイルに関連づけられたアプリケーションが見つかりません", MsgBoxStyle.Exclamation, "メッセージ", Nothing)
            Exit Sub
        End If

    End Sub

    Private Sub MenuItem_HelpN_Click(sender As Object, e As EventArgs) Handles MenuItem_HelpN.Click

        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        Dim pdf_path As String
        Dim ExecFile = "商品概説.pdf"
#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります

        pdf_path = ExecFile
        Dim hwnd As Integer = GetDesktopWindow()


        Dim proc = ShellExecute(hwnd, "open", pdf_path, Nothing, Nothing, 5)

        If proc <= 31 Then
            'Windowsが積んであるソフトで関連付けされていない場合
            AS_MSG("pdfファイルに関連づけられたアプリケーションが見つかりません", MsgBoxStyle.Exclamation, "メッセージ", Nothing)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Reads AutoVerUp.inf from NORNELOR_PATH, discards its first six lines, and opens the seventh
    ''' line through the shell. The file must have at least seven lines, or LineInput raises an
    ''' end-of-file error. The ShellExecute result is not checked here.
    ''' </summary>
    Private Sub MenuItem_RevRec_Click(sender As Object, e As EventArgs) Handles MenuItem_RevRec.Click

        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        FileOpen(1, "AutoVerUp.inf", OpenMode.Input)
        LineInput(1)
        LineInput(1)
        LineInput(1)
        LineInput(1)
        LineInput(1)
        LineInput(1)

        Dim pdf_path As String = LineInput(1)
        FileClose(1)

        Dim hwnd As Integer = GetDesktopWindow()
        Dim proc = ShellExecute(hwnd, "open", pdf_path, Nothing, Nothing, 5)

    End Sub


    Private Sub MenuItem_Update_Click(sender As Object, e As EventArgs) Handles MenuItem_Update.Click

        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        ' When SP_MODE is not -1, the user gets the usual save prompt before updating. Its result
        ' is not used, so choosing not to save does not stop the update.
        If SP_MODE <> -1 Then
            ChkNornelorData()

#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります
            SaveCheck()
        End If

        ' The updater's exit code decides what happens next. Code 0 and any unlisted code just
        ' release the process. Code 259 is treated as a cancel and does nothing. Code 3 sets
        ' AUTO_SW, so FormClosing skips the save prompt, then exits the application and ends the
        ' program at once with End.
        With System.Diagnostics.Process.Start("AutoVerUp.exe", "/update")
            .WaitForExit()
            If .ExitCode = 0 Then
                .Close()
                .Dispose()
            Else
                If .ExitCode = 259 Then
                    'キャンセル
                Else
                    If .ExitCode = 3 Then
                        .Close()
                        .Dispose()
                        'アプリケーション終了
                        AUTO_SW = True
                        Windows.Forms.Application.Exit()
                        End
                    Else
                        .Close()
                        .Dispose()
                    End If
                End If
            End If
        End With

    End Sub

    ''' <summary>
    ''' Flips the version-check flag and mirrors it on the menu check mark. The flag is written to
    ''' the registry in FrmMain_FormClosed.
    ''' </summary>
    Private Sub MenuItem_NewVer_Click(sender As Object, e As EventArgs) Handles MenuItem_NewVer.Click

        If g_VerCheckFlag = True Then
            g_VerCheckFlag = False
        Else
            g_VerCheckFlag = True
        End If

        MenuItem_NewVer.Checked = g_VerCheckFlag
    End Sub


    ''' <summary>
    ''' Counts checked image cells in rows 0 to 3 and grid columns 3 to 8. Column offsets 0–1 go to
    ''' wCnt(0), 2–3 to wCnt(1), and 4–5 to wCnt(2). For example, a check at row 2, column 7 gives j
    ''' = 4, so rNo and wCnt(2) each rise by 1.
    ''' </summary>
    Private Sub Enabled_Tab_Cntrl(ByVal Grid As GARDENIA_GRID)
#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります
        Dim i, j As Integer, rNo As Integer
        Dim wCnt(2) As Integer

        rNo = 0

        For j = 0 To 2
            wCnt(j) = 0
        Next

        For i = 0 To 3
            For j = 0 To 5
                If Grid.ImgValue(i, j + 3) = True Then  'check=True
                    rNo = rNo + 1
#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります
#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります
                    Select Case j
                        Case 0, 1
                            wCnt(0) += 1
                        Case 2, 3
                            wCnt(1) += 1
                        Case 4
                            wCnt(2) += 1
                        Case 5
                            wCnt(2) += 1
                    End Select
#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります

                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' Passes the clicked grid to Enabled_Tab_Cntrl, which recounts the checked cells after every
    ''' click.
    ''' </summary>
    Private Sub GridofJoken_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        Dim MyGrid As GARDENIA_GRID
        MyGrid = sender

        Call Enabled_Tab_Cntrl(MyGrid)

    End Sub

    Private Sub FrmMain_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
    End Sub

    ''' <summary>
    ''' Shows a status-line help message for a checked list. The message is chosen by master index
    ''' 3, a number from Set_Type_Number for the control, and a sub index that differs per list: A =
    ''' 0, B = 1, C = 2, D = 3 and H = 4.
    ''' </summary>
    Private Sub ChkLst_gm02A_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

        'ChkLst_gm02Aにフォーカスが入ったら、ステータス・ラインにメッセージを表示する
#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります
        Dim idMst, idNum, idSub As Integer
        idMst = 3           ' Master index
        idSub = 0           ' Sub index
        idNum = Set_Type_Number(sender)
        ToolStripStatusLabel1.Text = Disp_Msg(idMst, idNum, idSub)
    End Sub

    Private Sub ChkLst_gm02B_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります
        Dim idMst, idNum, idSub As Integer
        idMst = 3           ' Master index
        idSub = 1           ' Sub index
        idNum = Set_Type_Number(sender)
        ToolStripStatusLabel1.Text = Disp_Msg(idMst, idNum, idSub)
    End Sub

    ''' <summary>
    ''' The two help indexes come from fixed positions in the button name. For Bt_Help0003, Mid(…,
    ''' 8, 2) is "00", giving i = 0, and Mid(…, 11, 1) is "3", giving j = 3. HlpNm(0, 3) is then
    ''' passed as the argument to HlpEXE. Renaming these buttons changes which help topic opens.
    ''' </summary>
    Private Sub Bt_Help_Click(sender As Object, e As EventArgs) Handles Bt_Help0000.Click, Bt_Help0001.Click, Bt_Help0002.Click, Bt_Help0003.Click
        Dim Btn As Button
#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります
        Dim i As Integer, j As Integer
        Btn = sender
        i = Val(Mid(Btn.Name, 8, 2))
        j = Val(Mid(Btn.Name, 11, 1))
        Call Process.Start(HlpEXE, HlpNm(i, j))
    End Sub


    Private Sub ChkLst_gm02C_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります
        Dim idMst, idNum, idSub As Integer
        idMst = 3           ' Master index
        idSub = 2           ' Sub index
        idNum = Set_Type_Number(sender)
        ToolStripStatusLabel1.Text = Disp_Msg(idMst, idNum, idSub)
    End Sub

    ''' <summary>
    ''' Opens the user page URL in the default handler. The login ID and password are added as query
    ''' parameters only when both are non-empty. Otherwise the bare page is opened.
    ''' </summary>
    Private Sub MenuItem_User_Page_Click(sender As Object, e As EventArgs) Handles MenuItem_User_Page.Click

        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        Dim Log_ID = g_UserID
        Dim Pass_ID = g_UserPass
        Dim HTML_PATH As String
        Dim ExecFile As String = "?imp_Login_ID=" & Log_ID & "&imp_PassWord=" & Pass_ID & "&auto"

        If Log_ID = "" Or Pass_ID = "" Then
            ExecFile = ""
        End If

        HTML_PATH = "https://license.example/user/login.jsp" + ExecFile
        Dim hwnd As Integer = GetDesktopWindow()
        Dim proc = ShellExecute(hwnd, "open", HTML_PATH, Nothing, Nothing, 5)

    End Sub


    ''' <summary>
    ''' Kbn is 1 when Opt_gm0010 is checked, 2 when Opt_gm0011 is checked, and -1 otherwise. For 1
    ''' or 2, field 11 is locked and filled from Cal_RWL with the values of fields 8 and 9,
    ''' formatted to three decimals: a result of 1.5 shows as "1.500". For -1, field 11 is unlocked
    ''' for manual entry. Val turns non-numeric text into 0.
    ''' </summary>
    Private Sub Set_Cal_RWL() '2019.11.20
        Dim Iwl As Double
        Dim j As Integer
        Dim Kbn As Integer

        If Opt_gm0010.Checked = True Then
            Kbn = 1
        Else
            If Opt_gm0011.Checked = True Then
                Kbn = 2
            Else
                Kbn = -1
            End If
        End If

        If Kbn > 0 Then
            Dim MHWL As Double
            Dim MWL As Double

            MHWL = Val(Txt_gm000(8).Text)
            MWL = Val(Txt_gm000(9).Text)

            Txt_gm000(11).Enabled = False
            Txt_gm000(11).Text = Format(Cal_RWL(MHWL, MWL, Kbn), "#0.000")

        Else
            Txt_gm000(11).Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The computed field is refreshed whenever the choice changes, and when either input box is
    ''' left (the Txt_gm_RWL_Leave handler below), so it never lags behind its inputs.
    ''' </summary>
    Private Sub Opt_gm_RWL_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0012.CheckedChanged, Opt_gm0011.CheckedChanged, Opt_gm0010.CheckedChanged

        Call Set_Cal_RWL()

    End Sub

    Private Sub Txt_gm_RWL_Leave(sender As Object, e As EventArgs) Handles Txt_gm0008.Leave, Txt_gm0009.Leave

        Call Set_Cal_RWL()

    End Sub

    Private Sub Chk_gm0000_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_gm0000.CheckedChanged


    End Sub

    Private Sub Txt_BKS015_TextChanged(sender As Object, e As EventArgs) Handles Txt_BKS015.TextChanged

    End Sub

    Private Sub Txt_gm0030_TextChanged(sender As Object, e As EventArgs) Handles Txt_gm0014.TextChanged

    End Sub

    ''' <summary>
    ''' Gpb_gm0009 is enabled only while Opt_gm0001 and Chk_gm0002 are both checked.
    ''' </summary>
    Private Sub Chk_gm0002_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_gm0002.CheckedChanged
        Gpb_gm0009.Enabled = Opt_gm0001.Checked And Chk_gm0002.Checked
    End Sub

    Private Sub ChkLst_gm02D_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります
        Dim idMst, idNum, idSub As Integer
        idMst = 3           ' Master index
        idSub = 3           ' Sub index
        idNum = Set_Type_Number(sender)
        ToolStripStatusLabel1.Text = Disp_Msg(idMst, idNum, idSub)
    End Sub

    ''' <summary>
    ''' Chk_gm0010 is usable only with Opt_gm0008. Label1 and Txt_gm0001 are enabled either with
    ''' Opt_gm0009, or with Opt_gm0008 while Chk_gm0010 is unchecked; for example, Opt_gm0008 with
    ''' the box checked disables both. Both picture pairs, index 0 and index 1, are then redrawn for
    ''' the chosen option. Chk_gm0010_CheckedChanged repeats the same enable rule, so the two must
    ''' be changed together.
    ''' </summary>
    Private Sub Opt_gm0035_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0009.CheckedChanged, Opt_gm0008.CheckedChanged

        Chk_gm0010.Enabled = Opt_gm0008.Checked

        Label1.Enabled = Opt_gm0009.Checked Or (Chk_gm0010.Enabled And Chk_gm0010.Checked = False)
        Txt_gm0001.Enabled = Opt_gm0009.Checked Or (Chk_gm0010.Enabled And Chk_gm0010.Checked = False)
        Label102.Enabled = Opt_gm0009.Checked
        Txt_gm0003.Enabled = Opt_gm0009.Checked

        Draw_Gmn.Draw_Khn(Pic_bm(0), Pic_gm(0), Opt_gm0009.Checked, 0)
        Draw_Gmn.Draw_Khn(Pic_bm(1), Pic_gm(1), Opt_gm0009.Checked, 1)

    End Sub

    ''' <summary>
    ''' Takes the same seventh line of AutoVerUp.inf that the revision-history item opens. Any
    ''' "rireki.php" in it is replaced with "faq.htm" before it is opened. If the text is absent,
    ''' the line is opened unchanged.
    ''' </summary>
    Private Sub MenuItem_FAQ_HP_Click(sender As Object, e As EventArgs) Handles MenuItem_FAQ_HP.Click

        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        FileOpen(1, "AutoVerUp.inf", OpenMode.Input)
        LineInput(1)
        LineInput(1)
        LineInput(1)
        LineInput(1)
        LineInput(1)
        LineInput(1)

        Dim pdf_path As String = LineInput(1)
        FileClose(1)

        pdf_path = pdf_path.Replace("rireki.php", "faq.htm")

        Dim hwnd As Integer = GetDesktopWindow()
        Dim proc = ShellExecute(hwnd, "open", pdf_path, Nothing, Nothing, 5)

    End Sub


    Private Sub Txt_gm0000_TextChanged(sender As Object, e As EventArgs) Handles Txt_gm0000.TextChanged

    End Sub

    Private Sub Pic_gm0700_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ChkLst_gm02H_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim idMst, idNum, idSub As Integer
        idMst = 3           ' Master index
        idSub = 4           ' Sub index
        idNum = Set_Type_Number(sender)
        ToolStripStatusLabel1.Text = Disp_Msg(idMst, idNum, idSub)

    End Sub

    Private Sub Tab_P022_Click(sender As Object, e As EventArgs)

    End Sub
#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります

    '----------------------------------------------------------------------------
    '   ボタンにフォーカスが入ったら、ステータス・ラインにメッセージを表示する
    '----------------------------------------------------------------------------
    Private Sub Btn_gm08_Enter(sender As Object, e As EventArgs)
#Disable Warning BC42105 ' 関数は、すべてのコード パスで値を返さないため、使用されない可能性があります
        Dim Btn As Button
        Dim idMst, idNum, idSub As Integer

        Btn = sender

        idMst = Val(Mid(Btn.Name, 8, 1))     ' Master index
        idSub = Val(Mid(Btn.Name, 10, 1))    ' Sub index
        idNum = Set_Type_Number(sender)
        ToolStripStatusLabel1.Text = Disp_Msg(idMst, idNum, idSub)
    End Sub

    ''' <summary>
    ''' Keeps the window at least 960 by 720 while it is not minimized. When File_Moshiki_Flg is
    ''' set, it also redraws the picture on frmM_MskDat to match the new size.
    ''' </summary>
    Private Sub FrmMain_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        If Me.WindowState <> FormWindowState.Minimized Then
            If Me.Height < 720 Then
                Me.Height = 720
            End If
            If Me.Width < 960 Then
                Me.Width = 960
            End If

            If File_Moshiki_Flg = True Then
                Draw_Moshiki(frmM_MskDat.Pic_bm, frmM_MskDat.Pic_gm)

                frmM_MskDat.Pic_gm.Refresh()
                frmM_MskDat.Pic_gm.Invalidate()
            End If
        End If
    End Sub

    Private Sub Chk_gm0010_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_gm0010.CheckedChanged

        Label1.Enabled = Opt_gm0009.Checked Or (Chk_gm0010.Enabled And Chk_gm0010.Checked = False)
        Txt_gm0001.Enabled = Opt_gm0009.Checked Or (Chk_gm0010.Enabled And Chk_gm0010.Checked = False)

    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the components
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
