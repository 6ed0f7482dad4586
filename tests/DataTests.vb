Imports VELRAVIA

''' <summary>
''' Checks the data the program loads from its files at start and the values New puts in.
''' </summary>
Public Class DataTests

    <Fact>
    Public Sub Catalogues_load_at_start_with_what_the_files_hold()
        ProgramHost.Main()
        ' Catalogue sizes as loaded: 14 and 6 entries, four groups of 8, 5, 4 and 4, and three
        ' entries in each of two lists. The table's angles run from 15 to 40 degrees.
        Assert.Equal(14, Include_NYaita.KNy.count)
        Assert.Equal(6, Include_Hroks.KHS.count)
        Assert.Equal({8, 5, 4, 4}, Include.NORNELOR.Tzi.Select(Function(t) t.count).ToArray())
        Assert.Equal(3, Include_KokanY.Ktg(0).Gk.Length)
        Assert.Equal(3, Include_KokanY.Ktg(1).Gk.Length)
        Assert.Equal(15.0, Include_NrNq.Nrq.Ph(0))
        Assert.Equal(40.0, Include_NrNq.Nrq.Ph(Include_NrNq.Nrq.n - 1))
    End Sub

    <Fact>
    Public Sub New_gives_the_templates_values()
        Dim f As FrmMain = ProgramHost.Main()
        ProgramHost.RunOnUi(
            Sub()
                ' kt_lvl is first set to -20, so reading -7.5 afterwards shows File_Open_New
                ' really overwrote it from the template.
                Include.NORNELOR.khn.kt_lvl = -20
                FILE_IO.File_Open_New()
                Assert.Equal(-7.5, Include.NORNELOR.khn.kt_lvl)
                Assert.Equal(3.0, Include.NORNELOR.khn.ti_tnb)
                Assert.Equal("-7.500", ProgramHost.Box(f, "Txt_gm0004").Text)
                ' R.W.L. by the template's rule (2/3) from its HWL and LWL; Young's modulus in kN/mm².
                Assert.Equal({1.2, 1.2, 1.2}, Include.NORNELOR.khn.rwl.Take(3).ToArray())
                Assert.Equal("1.200", ProgramHost.Box(f, "Txt_gm0011").Text)
                Assert.Equal(200.0, Include.NORNELOR.Kzi.Es)
                ' A new design's caption ends in the untitled name.
                Assert.EndsWith("無題", f.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Recent_files_are_listed_newest_first_and_the_first_opens_the_newest()
        Dim f As FrmMain = ProgramHost.Main()
        Dim names = {"a", "b", "c"}.Select(Function(n) IO.Path.Combine(ProgramHost.ProgramDir, n & ".dmz")).ToArray()
        ProgramHost.RunOnUi(Sub()
                                f.MenuItem_New.PerformClick()
                                For Each n As String In names
                                    ' Each save puts its file at the top of the recent list.
                                    ' Saving a, b, c gives c, b, a in the three menu items.
                                    FILE_IO.File_SaveData(n, 1, 1)
                                Next
                                Assert.Equal(names.Reverse(), {f.MenuItem_RecentFile01, f.MenuItem_RecentFile02, f.MenuItem_RecentFile03}.Select(Function(m) m.Text))
                                f.MenuItem_New.PerformClick()
                                ' After New, the first recent item opens c, the newest.
                                f.MenuItem_RecentFile01.PerformClick()
                                Assert.EndsWith("c", f.Text)
                            End Sub)
    End Sub

End Class
