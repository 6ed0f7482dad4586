Imports System.IO
Imports VELRAVIA

''' <summary>
''' The calculation, results and report jobs. There is no protection key here, so the menu items stop
''' at the licence check; these tests begin behind it, at Run_Cal and Print_View.
''' </summary>
Public Class CalcTests

    ' Enters levels on the 基本条件 tab of the New design, as a user would, then runs the calculation.
    Private Shared Sub Calculate(ByVal f As FrmMain, ByVal seabed As String, Optional ByVal tieLevel As String = "2.000", Optional ByVal lowerLimit As String = "-18.000")
        ProgramHost.RunOnUi(
            Sub()
                f.MenuItem_New.PerformClick()
                ProgramHost.Box(f, "Txt_gm0004").Text = seabed
                ProgramHost.Box(f, "Txt_gm0002").Text = tieLevel
                ProgramHost.Box(f, "Txt_gm0006").Text = lowerLimit
                ' The sea-side soil starts at the sea bed (土質条件).
                f.ToolBt(4).Checked = True
                ProgramHost.Edit(VELRAVIA.My.MyProject.Forms.FrmM_DosJkn.GridofDoso00, 0, 0, seabed)
                ProgramHost.Shown.Clear()
                ProgramHost.Answers.Enqueue("No")
                f.Run_Cal()
                ProgramHost.Answers.Clear()
            End Sub)
    End Sub

    <Fact>
    Public Sub Calculation_results_follow_the_input_and_show_on_the_results_screen()
        Dim f As FrmMain = ProgramHost.Main()
        Calculate(f, "-7.000")
        Assert.True(ProgramHost.Shown.Any(Function(s) s.StartsWith("frmRslt")), String.Join(" ; ", ProgramHost.Shown))
        Assert.Equal(0, Include.Cal_Flg)
        Dim tie1 As Double = Rst.tsgm(0), pile1 As Double = Rst.ysgm(0, 0)
        Assert.True(tie1 > 0 AndAlso pile1 > 0)

        Calculate(f, "-9.000")
        Assert.True(Rst.tsgm(0) > tie1, "a deeper sea bed pulls harder on the tie")
        Assert.True(File.Exists(Path.Combine(ProgramHost.ProgramDir, "DYM_WIN.CAL")))
    End Sub

    <Fact>
    Public Sub Results_screen_steps_wall_and_tie_cases_apart_and_shows_the_last_results_again()
        Dim f As FrmMain = ProgramHost.Main()
        Dim wall As String = "", tie As String = ""
        ProgramHost.OnDialog = Sub(d)
                                   Dim r = TryCast(d, frmRslt)
                                   If r Is Nothing Then Return
                                   r.Btn_gm12.PerformClick()   ' next tie / wale case
                                   r.Btn_gm02.PerformClick()   ' next wall case
                                   wall = r.Lbl_gm00.Text
                                   tie = r.Lbl_gm01.Text
                               End Sub
        Try
            Calculate(f, "-7.500")
            Assert.Equal("2/" & Rst.wcnt, wall)
            Assert.Equal("2/" & Rst.vcnt, tie)
            ' 結果表示 opens the same results again.
            wall = ""
            ProgramHost.RunOnUi(Sub() f.MenuItem_RunDsp.PerformClick())
            Assert.Equal("2/" & Rst.wcnt, wall)
        Finally
            ProgramHost.OnDialog = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub Levels_in_the_wrong_order_stop_the_calculation_with_the_error_dialog()
        Dim f As FrmMain = ProgramHost.Main()
        File.Delete(Path.Combine(ProgramHost.ProgramDir, "DYM_WIN.CAL"))
        ' The tie point above the pile top.
        Calculate(f, "-7.500", tieLevel:="5.000")
        Assert.Contains(ProgramHost.Shown, Function(s) s.StartsWith("frmError") AndAlso s.Contains("次の形状寸法が正しく入力されていません"))
        Assert.False(File.Exists(Path.Combine(ProgramHost.ProgramDir, "DYM_WIN.CAL")))
    End Sub

    <Fact>
    Public Sub Engine_error_code_shows_its_message()
        Dim f As FrmMain = ProgramHost.Main()
        ' The earth-pressure range ends above any balance point of the wall.
        Calculate(f, "-7.500", lowerLimit:="-8.000")
        Assert.True(Include.Cal_Flg <> 0, String.Join(" ; ", ProgramHost.Shown))
        Assert.Contains(ProgramHost.Shown, Function(s) s.StartsWith("frmError") AndAlso s.Contains("主働土圧と受働土圧とのつり合い位置がありませんでした"))
        Assert.DoesNotContain(ProgramHost.Shown, Function(s) s.StartsWith("frmRslt"))
    End Sub

    <Fact>
    Public Sub Report_opens_in_the_viewer()
        Dim f As FrmMain = ProgramHost.Main()
        Calculate(f, "-7.500")
        Dim report As String = Path.Combine(ProgramHost.ProgramDir, "DYM_WIN.pdt")
        Assert.True(File.Exists(report))
        Dim printing = Threading.Tasks.Task.Run(Sub() ProgramHost.RunOnUi(Sub() f.Print_View()))
        ' The viewer runs until it is closed; find it, then close it for the user.
        Dim viewer As Process = Nothing
        For i As Integer = 1 To 100
            viewer = Process.GetProcesses().FirstOrDefault(Function(p) CommandLine(p).Contains("VIEWAEC2007.EXE"))
            If viewer IsNot Nothing Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.NotNull(viewer)
        Assert.Contains("/NotEdit", CommandLine(viewer))
        Assert.Contains("/PDTOPEN", CommandLine(viewer))
        Threading.Thread.Sleep(500)
        Assert.False(viewer.HasExited)
        viewer.Kill()
        Assert.True(printing.Wait(10000))
    End Sub

    Private Shared Function CommandLine(ByVal p As Process) As String
        Try
            Return File.ReadAllText("/proc/" & p.Id & "/cmdline").Replace(ChrW(0), " ")
        Catch ex As Exception
            Return ""
        End Try
    End Function

End Class
