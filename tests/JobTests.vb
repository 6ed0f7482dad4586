Imports VELRAVIA

Public Class JobTests

    <Fact>
    Public Sub Exit_with_an_unsaved_edit_asks_to_save_and_cancel_or_a_failed_save_keeps_the_edit()
        Dim f As FrmMain = ProgramHost.Main()
        ProgramHost.RunOnUi(
            Sub()
                f.MenuItem_New.PerformClick()
                Dim box As Control = ProgramHost.Box(f, "Txt_gm0004")
                box.Text = "-9.000"
                ' 終了 behind the licence check: the tab is read back, then the save question; the user cancels.
                f.ChkNornelorData()
                ProgramHost.Shown.Clear()
                ProgramHost.Answers.Enqueue("Cancel")
                Dim answer As Integer = FILE_IO.SaveCheck()
                ProgramHost.Answers.Clear()
                Assert.Equal(2, answer)
                Assert.Contains(ProgramHost.Shown, Function(s) s.Contains("保存確認") AndAlso s.Contains("保存しますか"))
                Assert.Equal("-9.000", box.Text)
                Assert.Equal(-9.0, Include.NORNELOR.khn.kt_lvl)
                Assert.Equal(-1, FILE_IO.FState.Dirty)
                ' Saved once, edited, then Yes to the question while the work file cannot be written: the
                ' program says so, the design file stays as it was and the edit counts as unsaved.
                Dim dmz As String = IO.Path.Combine(ProgramHost.ProgramDir, "kept.dmz")
                FILE_IO.File_SaveData(dmz, 1, 0)
                Dim saved() As Byte = IO.File.ReadAllBytes(dmz)
                box.Text = "-8.000"
                f.ChkNornelorData()
                Dim wdm As String = Include.NORNELOR_CPATH & "WDM_Data.txt"
                IO.File.Delete(wdm) : IO.Directory.CreateDirectory(wdm)
                Try
                    ProgramHost.Answers.Enqueue("Yes")
                    answer = FILE_IO.SaveCheck()
                Finally
                    ProgramHost.Answers.Clear()
                    IO.Directory.Delete(wdm)
                End Try
                Assert.Equal(1, answer)
                Assert.Contains(ProgramHost.Shown, Function(s) s.Contains("データを保存できません"))
                Assert.Equal(saved, IO.File.ReadAllBytes(dmz))
                Assert.Equal(-1, FILE_IO.FState.Dirty)
            End Sub)
    End Sub

    <Fact>
    Public Sub Tie_size_ticked_and_wale_unticked_come_back_from_the_design_file()
        Dim f As FrmMain = ProgramHost.Main()
        ProgramHost.RunOnUi(
            Sub()
                Dim tzi = VELRAVIA.My.MyProject.Forms.FrmM_TziSgn
                f.MenuItem_New.PerformClick()
                f.Tool_Bt03.PerformClick()
                Application.DoEvents()
                ' The New design ticks tie rods 2-4 and every wale; the user ticks rod 6 and unticks wale 1.
                Dim rods As CheckedListBox = tzi.ChkLst_gm02A, wales As CheckedListBox = tzi.ChkLst_gm02H
                Assert.False(rods.GetItemChecked(6))
                Assert.True(wales.GetItemChecked(1))
                rods.SetItemChecked(6, True) : rods.SelectedIndex = 6
                wales.SetItemChecked(1, False) : wales.SelectedIndex = 1
                ProgramHost.SaveAndReopen(f, "tie", 3)
                Assert.Equal({2, 3, 4, 6}, Enumerable.Range(1, rods.Items.Count - 1).Where(Function(i) rods.GetItemChecked(i)).ToArray())
                Assert.False(wales.GetItemChecked(1))
                Assert.False(wales.GetItemChecked(0))
                Assert.True(wales.GetItemChecked(2))
            End Sub)
    End Sub

    <Fact>
    Public Sub User_earth_pressure_takes_levels_from_the_soil_layers_and_comes_back_from_the_design_file()
        Dim f As FrmMain = ProgramHost.Main()
        ProgramHost.RunOnUi(
            Sub()
                f.MenuItem_New.PerformClick()
                f.Tool_Bt05.PerformClick()
                Application.DoEvents()
                ' 海側, first case page: する, then 高さ取得 and a pressure at the top of the first row.
                Dim page As TabPage = ProgramHost.AllControls(VELRAVIA.My.MyProject.Forms.FrmM_NinDos.Tab_C005.TabPages(0)).OfType(Of TabControl)().First().TabPages(0)
                Dim g As GARDENIA_GRID = ProgramHost.AllControls(page).OfType(Of GARDENIA_GRID)().First()
                CType(ProgramHost.AllControls(page).First(Function(c) c.Name = "Opt_gm051"), RadioButton).Checked = True
                ' A third row typed before 高さ取得 is blanked, as the soil has two layers.
                ProgramHost.Edit(g, 0, 2, "-20.0")
                ProgramHost.Edit(g, 1, 2, "-25.0")
                CType(ProgramHost.AllControls(page).First(Function(c) c.Name = "Btn_gm0400"), Button).PerformClick()
                ' The sea-side layers of the New design start at -7.5 and -12.0; the last row ends at 矢板下端高 -18.0.
                Assert.Equal({"-7.500", "-12.000", "-12.000", "-18.000", ""}, {g(0, 0).Value, g(1, 0).Value, g(0, 1).Value, g(1, 1).Value, g(0, 2).Value})
                ProgramHost.Edit(g, 2, 0, "12.5")
                ProgramHost.SaveAndReopen(f, "nindos", 5)
                Assert.Equal({"-7.500", "-12.000", "12.500", "-18.000"}, {g(0, 0).Value, g(1, 0).Value, g(2, 0).Value, g(1, 1).Value})
                Assert.Equal(2, Include.NORNELOR.NDs.NLt(0).Dkt(0).count)
            End Sub)
    End Sub

    <Fact>
    Public Sub Model_diagram_steps_its_cases_and_detaches_into_its_own_window_and_back()
        Dim f As FrmMain = ProgramHost.Main()
        ProgramHost.RunOnUi(
            Sub()
                Dim msk = VELRAVIA.My.MyProject.Forms.FrmM_MskDat
                f.MenuItem_New.PerformClick()
                f.Tool_Bt07.PerformClick()
                Application.DoEvents()
                msk.Btn_gm0700.PerformClick()      ' <<
                Dim first As String = Pixels(msk.Pic_gm0700)
                Assert.Equal("永続状態", msk.Cmb_gm0700.Text)
                msk.Btn_gm0702.PerformClick()      ' >
                Assert.Equal("L1地震動", msk.Cmb_gm0700.Text)
                Assert.NotEqual(first, Pixels(msk.Pic_gm0700))
                msk.Btn_gm0701.PerformClick()      ' <
                Assert.Equal("永続状態", msk.Cmb_gm0700.Text)
                Assert.Equal(first, Pixels(msk.Pic_gm0700))
                ' The wheel zooms about the point under the pointer: the layer boundary there stays in its row.
                Dim r As Integer = Boundary(msk.Pic_gm0700, 120, msk.Pic_gm0700.Image.Height \ 2)
                Raise(msk.Pic_gm0700, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 120, r, 120))
                Assert.InRange(Boundary(msk.Pic_gm0700, 120, r), r - 2, r + 2)
                ' 拡大, a first corner and the pointer moved on, then All: the whole diagram again, with no rectangle left on it.
                msk.Opt_gm0700.Checked = True
                Raise(msk.Pic_gm0700, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 30, 30, 0))
                Raise(msk.Pic_gm0700, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 90, 90, 0))
                msk.Btn_gm0710.PerformClick()
                Assert.Equal(first, Pixels(msk.Pic_gm0700))
                ' A double-click on the page detaches it into its own window; closing that window docks it back.
                Raise(msk.Tab_P070, "OnDoubleClick", EventArgs.Empty)
                Dim w = VELRAVIA.My.MyProject.Forms.frmMSK
                Assert.True(w.Visible)
                Assert.Same(w, msk.Tab_C007.Parent)
                w.Close()
                Application.DoEvents()
                Assert.Same(f, msk.Tab_C007.Parent)
                Assert.Equal(0, CInt(msk.Tab_C007.Tag))
            End Sub)
    End Sub

    Private Shared Sub Raise(ByVal c As Control, ByVal handler As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ' The row, nearest to near, where column x of the picture changes colour.
    Private Shared Function Boundary(ByVal p As PictureBox, ByVal x As Integer, ByVal near As Integer) As Integer
        Dim b As Bitmap = CType(p.Image, Bitmap)
        Dim best As Integer = -1
        For y As Integer = 1 To b.Height - 1
            If b.GetPixel(x, y) <> b.GetPixel(x, y - 1) AndAlso (best < 0 OrElse Math.Abs(y - near) < Math.Abs(best - near)) Then best = y
        Next
        Return best
    End Function

    Private Shared Function Pixels(ByVal p As PictureBox) As String
        Dim b As Bitmap = CType(p.Image, Bitmap)
        Dim sb As New Text.StringBuilder
        For y As Integer = 0 To b.Height - 1 Step 3
            For x As Integer = 0 To b.Width - 1 Step 3
                sb.Append(b.GetPixel(x, y).ToArgb().ToString("x"))
            Next
        Next
        Return sb.ToString()
    End Function

    <Fact>
    Public Sub Pile_added_in_the_settings_dialog_is_listed_with_its_number_and_comes_back_from_the_design_file()
        Dim f As FrmMain = ProgramHost.Main()
        ProgramHost.OnDialog = Sub(d)
                                   Dim w = TryCast(d, frmAPDKouYaita)
                                   If w Is Nothing Then Return
                                   Dim g = w.GridofAPDKKnY
                                   g(0, 0).Value = "SP-TEST" : g(1, 0).Value = "Ｚ形矢板" : g(2, 0).Value = "500" : g(3, 0).Value = "40000" : g(4, 0).Value = "2000"
                                   w.Btn_OK.PerformClick()
                               End Sub
        Try
            ProgramHost.RunOnUi(Sub()
                                    f.MenuItem_New.PerformClick()
                                    f.MenuItem_APD00.PerformClick()
                                End Sub)
        Finally
            ProgramHost.OnDialog = Nothing
        End Try
        ProgramHost.RunOnUi(
            Sub()
                Dim lst As CheckedListBox = VELRAVIA.My.MyProject.Forms.FrmM_YitSgn.ChkLst_gm01
                ' 矢板 tab, 任意 list: the added pile after the 14 catalogue piles, marked *, numbered 1.
                Dim listed As Action = Sub()
                                           Assert.Equal(15, lst.Items.Count)
                                           Assert.StartsWith("SP-TEST", CStr(lst.Items(14)))
                                           Assert.Contains("*Ｚ形", CStr(lst.Items(14)))
                                           With Include.NORNELOR.Nya
                                               Assert.Equal({1.0, 1.0, 2000.0}, {.no(14), .dsw(14), .ZZ(14)})
                                           End With
                                       End Sub
                f.Tool_Bt02.PerformClick()
                Application.DoEvents()
                listed()
                ' 矢板任意指定, then choosing the pile in the list shows its sketch.
                Dim yit = VELRAVIA.My.MyProject.Forms.FrmM_YitSgn
                yit.Opt_gm0202.PerformClick()
                yit.Tab_C002.SelectedTab = yit.Tab_P021
                lst.SelectedIndex = 14
                Assert.True(yit.Pic_gm0201.Visible)
                ProgramHost.SaveAndReopen(f, "pile", 2)
                listed()
            End Sub)
    End Sub

End Class
