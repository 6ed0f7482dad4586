Imports System.IO
Imports VELRAVIA

''' <summary>
''' Checks the help menu, the help buttons and the update items, with openings recorded by
''' ProgramHost.
''' </summary>
Public Class HelpTests

    ''' <summary>
    ''' Runs the click on the UI thread.
    ''' </summary>
    Private Shared Sub Click(ByVal item As ToolStripItem)
        ProgramHost.RunOnUi(Sub() item.PerformClick())
    End Sub

    <Fact>
    Public Sub Manuals_open_in_the_desktops_program()
        Dim f As FrmMain = ProgramHost.Main()
        ' Opened is read once here to discard earlier openings, so the later read holds only this
        ' case's openings.
        ProgramHost.Opened()
        Click(f.MenuItem_HelpM)
        Click(f.MenuItem_HelpN)
        ' The two manuals open from the program folder, in the order they were clicked.
        Assert.Equal({Path.Combine(ProgramHost.ProgramDir, "操作説明.pdf"), Path.Combine(ProgramHost.ProgramDir, "商品概説.pdf")}, ProgramHost.Opened())
    End Sub

    <Fact>
    Public Sub Manual_with_no_program_to_open_it_gives_the_programs_message()
        Dim f As FrmMain = ProgramHost.Main()
        Dim path0 As String = Environment.GetEnvironmentVariable("PATH")
        ' With PATH pointing nowhere, the opener lookup finds no xdg-open and returns code 31, and
        ' the program then shows its own message.
        Environment.SetEnvironmentVariable("PATH", "/nonexistent")
        Try
            ProgramHost.Shown.Clear()
            Click(f.MenuItem_HelpM)
        Finally
            Environment.SetEnvironmentVariable("PATH", path0)
        End Try
        Assert.Contains(ProgramHost.Shown, Function(s) s.Contains("pdfファイルに関連づけられたアプリケーションが見つかりません"))
    End Sub

    <Fact>
    Public Sub Tab_help_button_opens_the_manual_page()
        Dim f As FrmMain = ProgramHost.Main()
        ProgramHost.Opened()
        ProgramHost.RunOnUi(Sub()
                                f.ToolBt(0).Checked = True
                                f.Bt_Help0000.PerformClick()
                            End Sub)
        ' The help button opens the manual as a file address with a page fragment. Because it
        ' contains "://", it skips the file-exists check.
        Assert.Equal({"file://" & ProgramHost.ProgramDir & "/操作説明.pdf#page=22"}, ProgramHost.Opened())
    End Sub

    <Fact>
    Public Sub Faq_and_change_history_open_the_address_from_AutoVerUp_inf()
        Dim f As FrmMain = ProgramHost.Main()
        ProgramHost.Opened()
        Click(f.MenuItem_FAQ_HP)
        Click(f.MenuItem_RevRec)
        ' The FAQ and change-history items open the two addresses in this order.
        Assert.Equal({"http://localhost/velravia/faq.htm", "http://localhost/velravia/rireki.php"}, ProgramHost.Opened())
    End Sub

    <Fact>
    Public Sub User_page_passes_the_stored_id_and_password()
        Dim f As FrmMain = ProgramHost.Main()
        ProgramHost.Opened()
        KnyMain.g_UserID = "U1"
        KnyMain.g_UserPass = "P1"
        Click(f.MenuItem_User_Page)
        ' With the password cleared, the second opening carries no ID or password at all.
        KnyMain.g_UserPass = ""
        Click(f.MenuItem_User_Page)
        Assert.Equal({"https://license.example/user/login.jsp?imp_Login_ID=U1&imp_PassWord=P1&auto",
                      "https://license.example/user/login.jsp"}, ProgramHost.Opened())
    End Sub

    <Fact>
    Public Sub Update_check_runs_the_updater_and_the_program_goes_on()
        Dim f As FrmMain = ProgramHost.Main()
        Dim updater As String = Path.Combine(ProgramHost.ProgramDir, "AutoVerUp.exe")
        Dim saved As String = updater & ".saved"
        File.Copy(updater, saved, True)
        ' The updater is replaced by a shell script that writes its arguments to a .args file and
        ' exits with 0. chmod makes it runnable, and the real file is restored afterwards.
        File.WriteAllText(updater, "#!/bin/sh" & vbLf & "echo ""$@"" > """ & updater & ".args""" & vbLf & "exit 0" & vbLf)
        Process.Start("chmod", "+x """ & updater & """").WaitForExit()
        Try
            Click(f.MenuItem_Update)
        Finally
            File.Copy(saved, updater, True)
        End Try
        ' The updater got only /update, and AUTO_SW stays false, so the program carries on.
        Assert.Equal("/update", File.ReadAllText(updater & ".args").Trim())
        Assert.False(f.AUTO_SW)
    End Sub

    <Fact>
    Public Sub Start_up_check_option_toggles_and_is_read_back_at_start()
        Dim f As FrmMain = ProgramHost.Main()
        ProgramHost.RunOnUi(
            Sub()
                Dim before As Boolean = g_VerCheckFlag
                ' Each click flips the start-up check flag, and the menu check mark follows it.
                f.MenuItem_NewVer.PerformClick()
                Assert.Equal(Not before, g_VerCheckFlag)
                Assert.Equal(g_VerCheckFlag, f.MenuItem_NewVer.Checked)
                ' Start_Setting reads the stored True back into the flag. The splash form left by
                ' Start_Setting is disposed after.
                SaveSetting("W2Y_KX", "Settings", "VerCheckFlag", CStr(True))
                g_VerCheckFlag = False
                VELRAVIA.My.MyApplication.Start_Setting(ProgramHost.ProgramDir)
                VELRAVIA.My.MyProject.Forms.frmSplash.Dispose()
                Assert.True(g_VerCheckFlag)
            End Sub)
    End Sub

    <Fact>
    Public Sub Version_information_shows_the_product_and_its_version()
        Dim f As FrmMain = ProgramHost.Main()
        ProgramHost.Shown.Clear()
        Click(f.MenuItem_HelpV)
        ' The About dialog names the product and its version.
        Assert.Contains(ProgramHost.Shown, Function(s) s.StartsWith("frmAbout") AndAlso s.Contains("二重矢板式係船岸") AndAlso s.Contains("2.0.32"))
    End Sub

End Class
