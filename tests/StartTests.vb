Imports VELRAVIA

''' <summary>
''' These tests share the single program instance that ProgramHost.Main starts once.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Start_shows_the_main_window_with_its_input_tabs_behind_the_licence_check()
        Dim f As FrmMain = ProgramHost.Main()
        ProgramHost.RunOnUi(
            Sub()
                Assert.True(f.Visible)
                Assert.StartsWith("二重矢板式係船岸 Ver2.0.32 - ", f.Text)
                ' Twelve input tabs, none missing, only one showing at start, and tab 8 sits
                ' directly on the main form.
                Assert.Equal(12, f.Tab_gm.Length)
                Assert.DoesNotContain(Nothing, f.Tab_gm)
                Assert.Same(f, f.Tab_gm(8).Parent)
                Assert.Single(f.Tab_gm, Function(t) t.Visible)
            End Sub)
        ' No protection key here: calculation and printing are locked, and the user is told so at the start.
        Assert.Equal(-1, KnyMain.SP_MODE)
        ' StartShown is a snapshot of the dialogs taken at start, so this holds even after other
        ' tests clear Shown.
        Assert.Contains(ProgramHost.StartShown, Function(s) s.Contains("プロテクトキーが見つかりません"))
    End Sub

    <Fact>
    Public Sub Forms_measure_their_font_as_designed()
        Dim f As FrmMain = ProgramHost.Main()
        ProgramHost.RunOnUi(
            Sub()
                ' The main form and a freshly made dialog both measure an 8x15 font unit.
                Assert.Equal(New SizeF(8, 15), f.CurrentAutoScaleDimensions)
                Using d As New frmAPDKouYaita
                    Assert.Equal(New SizeF(8, 15), d.CurrentAutoScaleDimensions)
                End Using
            End Sub)
    End Sub

End Class
