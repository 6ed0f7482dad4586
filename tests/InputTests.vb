Imports System.IO
Imports VELRAVIA

''' <summary>
''' Checks input handling on the running program: added wales, change tracking, and opening designs
''' by drop, by dialog and from a damaged file.
''' </summary>
Public Class InputTests

    <Fact>
    Public Sub Wales_added_together_get_their_own_numbers_and_keep_them_in_the_file()
        Dim f As FrmMain = ProgramHost.Main()
        ' The handler fills two rows of the add-wale dialog and presses OK whenever that dialog
        ' opens.
        ProgramHost.OnDialog = Sub(d)
                                   Dim w = TryCast(d, frmAPDHaraOks)
                                   If w Is Nothing Then Return
                                   w.GridofAPDHrOks(0, 0).Value = "H-300" : w.GridofAPDHrOks(1, 0).Value = "9000" : w.GridofAPDHrOks(2, 0).Value = "600"
                                   w.GridofAPDHrOks(0, 1).Value = "H-350" : w.GridofAPDHrOks(1, 1).Value = "15000" : w.GridofAPDHrOks(2, 1).Value = "900"
                                   w.Btn_OK.PerformClick()
                               End Sub
        Try
            ProgramHost.RunOnUi(Sub()
                                    f.MenuItem_New.PerformClick()
                                    f.MenuItem_APD01.PerformClick()
                                End Sub)
        Finally
            ' The handler is cleared even on failure, so later dialogs are left alone.
            ProgramHost.OnDialog = Nothing
        End Try
        Dim hrs = Include.NORNELOR.Hrs
        ' Entries with dsw = 1 are the added ones. They must be numbered 1 and 2 in the order they
        ' were entered.
        Dim added = Enumerable.Range(0, hrs.count).Where(Function(i) hrs.dsw(i) = 1).Select(Function(i) hrs.no(i)).ToArray()
        Assert.Equal({1, 2}, added)

        Dim hos As String = Path.Combine(ProgramHost.ProgramDir, "test.hos")
        Include_Hroks.Save_Add_Hroks_Data(hos)
        Dim back As New Include_Hroks.Hroks_Data
        back.Init()
        ' The copy starts from the catalogue, so the added entries read from the file follow its
        ' entries. With 6 catalogue entries, they sit at indexes 6 and 7.
        back.Copy(Include_Hroks.KHS)
        Include_Hroks.Read_Add_Hroks_Data(hos, back)
        Assert.Equal({1, 2}, Enumerable.Range(Include_Hroks.KHS.count, 2).Select(Function(i) back.no(i)).ToArray())
    End Sub

    <Fact>
    Public Sub Editing_only_the_tie_point_level_marks_the_design_changed()
        Dim f As FrmMain = ProgramHost.Main()
        ProgramHost.RunOnUi(Sub()
                                f.MenuItem_New.PerformClick()
                                ' New starts clean, at 0. Changing only the tie-point level is
                                ' enough for ChkNornelorData to mark the design changed with -1.
                                Assert.Equal(0, FILE_IO.FState.Dirty)
                                ProgramHost.Box(f, "Txt_gm0002").Text = "1.500"
                                f.ChkNornelorData()
                                Assert.Equal(-1, FILE_IO.FState.Dirty)
                            End Sub)
    End Sub

    <Fact>
    Public Sub Dropping_a_design_file_on_the_window_opens_it()
        Dim f As FrmMain = ProgramHost.Main()
        Dim dmz As String = Path.Combine(ProgramHost.ProgramDir, "drop.dmz")
        ProgramHost.RunOnUi(Sub()
                                f.MenuItem_New.PerformClick()
                                Include.NORNELOR.khn.kt_lvl = -12.25
                                ' The design file is built by hand: the data is written into the
                                ' working folder and that folder is zipped into drop.dmz. The
                                ' second New resets the level, so only the drop can bring back
                                ' -12.25.
                                FILE_IO.SaveFileAs(Include.NORNELOR_CPATH & "WDM_Data.txt", 0)
                                FILE_IO_SUB.File_to_Zip(Include.NORNELOR_PATH, Include.NORNELOR_CPATH, dmz)
                                f.MenuItem_New.PerformClick()
                                Dim data As New DataObject(DataFormats.FileDrop, New String() {dmz})
                                ' OnDragDrop is protected, so reflection raises it with a FileDrop
                                ' object carrying the file's path.
                                Dim drop = GetType(Form).GetMethod("OnDragDrop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                drop.Invoke(f, {New DragEventArgs(data, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)})
                                Assert.Equal(-12.25, Include.NORNELOR.khn.kt_lvl)
                                Assert.EndsWith("drop", f.Text)
                                Assert.Equal("-12.250", ProgramHost.Box(f, "Txt_gm0004").Text)
                            End Sub)
    End Sub

    <Fact>
    Public Sub Opening_a_design_shows_its_values_whatever_box_held_the_cursor_and_says_when_it_cannot_read_one()
        Dim f As FrmMain = ProgramHost.Main()
        Dim dmz As String = Path.Combine(ProgramHost.ProgramDir, "quay1.dmz")
        ProgramHost.RunOnUi(Sub()
                                f.MenuItem_New.PerformClick()
                                FILE_IO.File_SaveData(dmz, 1, 0)
                                Dim box As Control = ProgramHost.Box(f, "Txt_gm0004")
                                ' The box holds the focus and an unsaved -9.000 while the file
                                ' opens. Opening must still show the file's -7.500.
                                box.Focus()
                                box.Text = "-9.000"
                                ' 開く: the file name typed into the open dialog.
                                ProgramHost.OnDialog = Sub(d)
                                                           ProgramHost.AllControls(d).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = dmz
                                                           ProgramHost.Answers.Enqueue("Open")
                                                       End Sub
                                f.MenuItem_Open.PerformClick()
                                ProgramHost.OnDialog = Nothing
                                Assert.Equal("-7.500", box.Text)
                                Assert.Equal(-7.5, Include.NORNELOR.khn.kt_lvl)
                                ' The caption names the file, not its folder.
                                Assert.Equal(Include.frmMainName & "quay1", f.Text)
                                ' A design file that has lost its data part: the program says it could not read it.
                                Dim work As String = Path.Combine(ProgramHost.ProgramDir, "lost") & Path.DirectorySeparatorChar
                                Directory.CreateDirectory(work)
                                ' The work folder holds only the .KYT and .hos files copied from
                                ' the current working folder, and lost.dmz is zipped from it
                                ' alone.
                                File.Copy(Include.NORNELOR_CPATH & "ApYkData.KYT", work & "ApYkData.KYT")
                                File.Copy(Include.NORNELOR_CPATH & "ApHsData.hos", work & "ApHsData.hos")
                                Dim lost As String = Path.Combine(ProgramHost.ProgramDir, "lost.dmz")
                                FILE_IO_SUB.File_to_Zip("", work, lost)
                                ProgramHost.Shown.Clear()
                                f.Set_FileOpen_Form(FILE_IO.File_Open(1, lost))
                                Assert.Contains(ProgramHost.Shown, Function(s) s.Contains("データを読み込めません"))
                            End Sub)
    End Sub

End Class
