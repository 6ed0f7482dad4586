Imports VELRAVIA

Public Class DataTests

    <Fact>
    Public Sub Catalogues_load_at_start_with_what_the_files_hold()
        ProgramHost.Main()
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
                Include.NORNELOR.khn.kt_lvl = -20
                FILE_IO.File_Open_New()
                Assert.Equal(-7.5, Include.NORNELOR.khn.kt_lvl)
                Assert.Equal(3.0, Include.NORNELOR.khn.ti_tnb)
                Assert.Equal("-7.500", ProgramHost.Box(f, "Txt_gm0004").Text)
                Assert.EndsWith("無題", f.Text)
            End Sub)
    End Sub

End Class
