Imports System.IO
Imports VELRAVIA

''' <summary>
''' Unlike the other test classes, these tests call the program's calculation, file and licence
''' routines directly, without going through ProgramHost or the UI thread.
''' </summary>
Public Class RuleTests

    <Fact>
    Public Sub Residual_water_level_follows_the_rule_the_option_names()
        ' Option 1 adds two thirds of the gap to the second argument, e.g. 2/3*(2.0-0.5)+0.5 =
        ' 1.5; option 2 returns the first argument unchanged.
        Assert.Equal(2.0 / 3.0 * (1.8 - 0.0) + 0.0, CalTool.Cal_RWL(1.8, 0.0, 1), 9)
        Assert.Equal(1.8, CalTool.Cal_RWL(1.8, 0.0, 2), 9)
        Assert.Equal(1.5, CalTool.Cal_RWL(2.0, 0.5, 1), 9)
    End Sub

    <Fact>
    Public Sub Layer_edge_crosses_the_slope_line_only_within_both_segments()
        Dim cx, cy As Double
        ' The flat edge y=10 meets the slope line from (20,0) to (60,40), which is y=x-20, at
        ' x=30; a nonzero return means they cross, and the point comes back through cx and cy.
        Assert.NotEqual(0, CalTool.funCal_ktn(0, 10, 100, 10, 20, 0, 60, 40, cx, cy))
        Assert.Equal(30.0, cx, 9)
        Assert.Equal(10.0, cy, 9)
        ' The slope line ends before it reaches the edge.
        Assert.Equal(0, CalTool.funCal_ktn(0, 50, 100, 50, 20, 0, 60, 40, cx, cy))
        ' Parallel lines never cross.
        Assert.Equal(0, CalTool.funCal_ktn(0, 10, 100, 10, 0, 20, 100, 20, cx, cy))
    End Sub

    <Fact>
    Public Sub Design_file_packs_the_work_files_and_unpacks_them_again()
        ' The trailing separator is kept because the work folder path has file names appended
        ' straight onto it.
        Dim work As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(work)
        File.WriteAllText(work & "WDM_Data.txt", "data")
        File.WriteAllText(work & "ApYkData.KYT", "piles")
        File.WriteAllText(work & "ApHsData.hos", "wales")
        Dim dmz As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".dmz")
        File.WriteAllText(dmz, "an older file is replaced")

        FILE_IO_SUB.File_to_Zip("", work, dmz)
        ' Deleting the folder makes sure the contents read back come from unpacking the archive.
        FILE_IO_SUB.DeleteFolder(work)
        FILE_IO_SUB.Zip_to_File("", work, dmz)

        Assert.Equal("data", File.ReadAllText(work & "WDM_Data.txt"))
        Assert.Equal("piles", File.ReadAllText(work & "ApYkData.KYT"))
        Assert.Equal("wales", File.ReadAllText(work & "ApHsData.hos"))
    End Sub

    <Fact>
    Public Sub Licence_check_finds_no_key_and_locks_calculation_and_printing()
        ' SP_MODE is reset to 0 first, so the -1 must come from the check itself.
        KnyMain.SP_MODE = 0
        KnyMain.Chk_Protect_Attest()
        Assert.Equal(-1, KnyMain.SP_MODE)
        Assert.Equal(0, KnyMain.NetMode)
    End Sub

End Class
