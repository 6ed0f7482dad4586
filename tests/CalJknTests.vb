Imports System.IO
Imports VELRAVIA

''' <summary>
''' Each case drives the running program on its UI thread and checks the calculation-conditions
''' form, FrmM_CalJkn, through its controls and grid, as a user would.
''' </summary>
Public Class CalJknTests

    <Fact>
    Public Sub Calculation_conditions_open_from_menu_and_button_and_come_back_from_the_design_file()
        Dim f As FrmMain = ProgramHost.Main()
        Dim dmz As String = Path.Combine(ProgramHost.ProgramDir, "caljkn.dmz")
        ProgramHost.RunOnUi(
            Sub()
                ' The form comes from the project's default form instances, so it is the same
                ' object the main window shows when its tab is chosen.
                Dim cal = VELRAVIA.My.MyProject.Forms.FrmM_CalJkn
                f.MenuItem_New.PerformClick()
                f.MenuItem_Input008.PerformClick()
                Application.DoEvents()
                ' Both the menu item and toolbar button 08 must bring this tab up; checking
                ' toolbar button 0 in between hides it, so the second check proves the button
                ' works and not just the menu.
                Assert.True(cal.Tab_C008.Visible)
                f.ToolBt(0).Checked = True
                Application.DoEvents()
                Assert.False(cal.Tab_C008.Visible)
                f.Tool_Bt08.PerformClick()
                Application.DoEvents()
                Assert.True(cal.Tab_C008.Visible)
                ' The rows are the five methods and the columns are the two checks, read from the
                ' header cells.
                Dim g As GARDENIA_GRID = cal.GridofCalJoken
                Assert.Equal({"フリーアースサポート法", "たわみ曲線法", "ロウの方法", "セルの計算法(矢板変位)", "大堀らの方法"},
                             g.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.HeaderCell.Value)).ToArray())
                Assert.Equal({"根入れの検討", "応力の検討"}, g.Columns.Cast(Of DataGridViewColumn).Select(Function(c) CStr(c.HeaderCell.Value)).ToArray())

                ' The user's entries: たわみ曲線法 switched, rounding unit, a seismic coefficient, clay options, a tie level.
                Dim want As Boolean = Not g.ImgValue(1, 0)
                ' OnCellClick is protected, so reflection raises a real click on column 0, row 1.
                ' That is the cell the code reads as ImgValue(1, 0), and `want` holds its flipped
                ' value.
                GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(0, 1)})
                cal.Txt_gm0807.Text = "0.250"
                cal.Txt_gm0840.Text = "0.22"
                cal.Opt_gm0832.Checked = True
                cal.Cmb_gm0800.SelectedIndex = 2
                cal.Opt_gm0863.Checked = True
                cal.Opt_gm0817.Checked = True
                cal.Txt_gm0812.Text = "-3.250"
                ' ChkNornelorData takes the form's entries into the design data. Dirty at -1 shows
                ' they count as a change before the save.
                f.ChkNornelorData()
                Assert.Equal(-1, FILE_IO.FState.Dirty)
                FILE_IO.File_SaveData(dmz, 1, 0)

                ' New loads the template, so the 0.15 that follows shows the entered values are
                ' gone from memory and must come back from the file.
                f.MenuItem_New.PerformClick()
                Assert.Equal(0.15, Include.NORNELOR.Cal.snd)     ' the New template
                f.Set_FileOpen_Form(FILE_IO.File_Open(1, dmz))
                ' The tab is opened again after loading, so the checks read what the form shows
                ' for the reopened design.
                f.Tool_Bt08.PerformClick()
                Application.DoEvents()
                Assert.Equal(want, g.ImgValue(1, 0))
                Assert.Equal("0.250", cal.Txt_gm0807.Text)
                Assert.Equal("0.22", cal.Txt_gm0840.Text)
                Assert.True(cal.Opt_gm0832.Checked)
                ' Index 2 of the combo reads back as this item text.
                Assert.Equal("常時土圧式", cal.Cmb_gm0800.Text)
                Assert.True(cal.Opt_gm0863.Checked)
                Assert.True(cal.Opt_gm0817.Checked)
                Assert.Equal("-3.250", cal.Txt_gm0812.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Bearing_factors_come_from_the_whole_degree_below_and_stop_at_the_last_row()
        ProgramHost.Main()
        ProgramHost.RunOnUi(
            Sub()
                Dim cal = VELRAVIA.My.MyProject.Forms.FrmM_CalJkn
                cal.Txt_gm0859.Text = "32.7"
                GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(cal.Btn_gm0800, {EventArgs.Empty})
                Assert.Equal("22.022", cal.Txt_gm0860.Text)
                Assert.Equal("23.177", cal.Txt_gm0861.Text)
                ' Typing only refreshes the chart values; the boxes change with the button.
                cal.Txt_gm0859.Text = "45"
                Assert.Equal("93.691", cal.Lbl_gm0800.Text)
                Assert.Equal("22.022", cal.Txt_gm0860.Text)
                cal.Txt_gm0859.Text = "5"
                Assert.Equal("1.129", cal.Lbl_gm0800.Text)
                Assert.Equal("3.941", cal.Lbl_gm0801.Text)
            End Sub)
    End Sub

End Class
