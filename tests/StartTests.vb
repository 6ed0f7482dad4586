Imports VELRAVIA

Public Class StartTests

    <Fact>
    Public Sub Start_shows_the_main_window_with_its_input_tabs_behind_the_licence_check()
        Dim f As FrmMain = ProgramHost.Main()
        ProgramHost.RunOnUi(
            Sub()
                Assert.True(f.Visible)
                Assert.StartsWith("二重矢板式係船岸 Ver2.0.32 - ", f.Text)
                Assert.Equal(12, f.Tab_gm.Length)
                For Each tab As TabControl In f.Tab_gm
                    Assert.Same(f, tab.Parent)
                Next
                Assert.True(f.Tab_gm(0).Visible)
            End Sub)
        ' No protection key here: calculation and printing are locked, and the user is told so at the start.
        Assert.Equal(-1, KnyMain.SP_MODE)
        Assert.Contains(ProgramHost.Shown, Function(s) s.Contains("プロテクトキーが見つかりません"))
    End Sub

End Class
