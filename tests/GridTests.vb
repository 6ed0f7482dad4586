Imports VELRAVIA

' 入力グリッド（GARDENIA_GRID / AEC_GRID）と各フォームのグリッド設定の規則。動いているプログラムの画面で確かめる。
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Checks the input grids on the running program's screens: cell formatting, row counts, combo
''' lists, widths and scrolling.
''' </summary>
Public Class GridTests

    Private Shared ReadOnly Forms As VELRAVIA.My.MyProject.MyForms = Nothing

    '入力画面を切り替える（ツールバーのボタン）
    Private Shared Sub ShowTab(f As FrmMain, n As Integer)
        ' Checking a toolbar button switches the input tab. DoEvents lets the switch show before
        ' anything is read from it.
        f.ToolBt(n).Checked = True
        Application.DoEvents()
    End Sub

    'グリッドの幅が行見出しと表示列をすべて収める（幅は列そのものから足し上げる）
    Private Shared Sub AssertShowsEveryVisibleColumn(g As DataGridView)
        ' The needed width is the row header plus every visible column. For example, a 40 row
        ' header with visible columns of 60 and 80 needs a grid at least 180 wide.
        Dim w As Integer = g.RowHeadersWidth + g.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Sum(Function(c) c.Width)
        Assert.True(g.Width >= w, g.Name & ": " & g.Width & " < " & w)
    End Sub

    <Fact>
    Public Sub Numeric_cells_are_reformatted_blank_stays_blank_and_combo_lists_its_items()
        Dim f As FrmMain = ProgramHost.Main()
        ProgramHost.RunOnUi(
            Sub()
                f.MenuItem_New.PerformClick()
                ShowTab(f, 11)      '他外力
                Dim g As AEC_GRID = VELRAVIA.My.MyProject.Forms.FrmM_OthGyk.GridofGryk00
                ' A number is rewritten with three decimals: 1.5 shows as 1.500. A cleared cell
                ' stays empty and does not become 0.000.
                ProgramHost.Edit(g, 1, 0, "1.5")
                ProgramHost.Edit(g, 2, 0, "")
                Assert.Equal("1.500", g(1, 0).Value)
                Assert.Equal("", g(2, 0).Value)
                ' Column 3 offers only these two items.
                Assert.Equal(New Object() {"×", "〇"}, CType(g.Columns(3), DataGridViewComboBoxColumn).Items.Cast(Of Object).ToArray())
                ' RowCount only records the filled count: the three rows stay.
                Assert.Equal(3, g.Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub Other_forces_keep_the_named_rows_and_a_deleted_row_counts_as_a_change()
        Dim f As FrmMain = ProgramHost.Main()
        ProgramHost.RunOnUi(
            Sub()
                f.MenuItem_New.PerformClick()
                ShowTab(f, 11)
                Dim frm = VELRAVIA.My.MyProject.Forms.FrmM_OthGyk
                Dim g As AEC_GRID = frm.GridofGryk00
                ' Rows 0 and 2 are filled and row 1 is left blank. The count is then 2 and row 2's
                ' values land at index 1, so the blank row between them is skipped.
                ProgramHost.Edit(g, 0, 0, "A") : ProgramHost.Edit(g, 1, 0, "10")
                ProgramHost.Edit(g, 0, 2, "B") : ProgramHost.Edit(g, 1, 2, "20")
                f.ChkNornelorData()
                Assert.Equal(2, Include.NORNELOR.Gyk.Gk.gcnt(0))
                Assert.Equal({"A", "B"}, {Include.NORNELOR.Gyk.Gk.gname(0, 0), Include.NORNELOR.Gyk.Gk.gname(0, 1)})
                Assert.Equal(20.0, Include.NORNELOR.Gyk.Gk.gh(0, 1))

                ' CDY takes a copy of the current data as the comparison point. Clearing row 2's
                ' name then drops the count to 1, and Chk_TabData_Gyk returns -1 against that
                ' copy.
                Include.CDY.Copy(Include.NORNELOR)
                ProgramHost.Edit(g, 0, 2, "")
                f.ChkNornelorData()
                Assert.Equal(1, Include.NORNELOR.Gyk.Gk.gcnt(0))
                Assert.Equal(-1, frm.Chk_TabData_Gyk())
            End Sub)
    End Sub

    <Fact>
    Public Sub Soil_kind_combo_offers_earth_pressure_zero_on_the_land_side_only()
        Dim f As FrmMain = ProgramHost.Main()
        ProgramHost.RunOnUi(
            Sub()
                ShowTab(f, 4)       '土質条件
                Dim frm = VELRAVIA.My.MyProject.Forms.FrmM_DosJkn
                ' Only GridofDoso02 offers the third soil kind. GridofDoso00, where the sea-side
                ' soil is entered, has just the two.
                Assert.Equal(New Object() {"砂質土", "粘性土", "土圧 0"}, CType(frm.GridofDoso02.Columns(1), DataGridViewComboBoxColumn).Items.Cast(Of Object).ToArray())
                Assert.Equal(New Object() {"砂質土", "粘性土"}, CType(frm.GridofDoso00.Columns(1), DataGridViewComboBoxColumn).Items.Cast(Of Object).ToArray())
                Assert.Equal(12, frm.GridofDoso00.ColumnCount)
                AssertShowsEveryVisibleColumn(frm.GridofDoso00)
                AssertShowsEveryVisibleColumn(frm.GridofDoso02)
            End Sub)
    End Sub

    <Fact>
    Public Sub Pipe_pile_typed_thickness_snaps_to_the_catalogue()
        Dim f As FrmMain = ProgramHost.Main()
        ProgramHost.RunOnUi(
            Sub()
                f.MenuItem_New.PerformClick()
                ShowTab(f, 2)       '矢板
                Dim frm = VELRAVIA.My.MyProject.Forms.FrmM_YitSgn
                Dim g As GARDENIA_GRID = frm.GridofKKnYaita1
                ' The grid is made visible so the width check and the edits act on a shown grid.
                g.Visible = True
                AssertShowsEveryVisibleColumn(g)
                Dim kky = Include_KokanY.Ktg(0)
                ' Column 0's list is the Ktg(0) outer diameters, formatted with one decimal.
                Assert.Equal(kky.Gk.Select(Function(k) Format(k.Kei, "#0.0")).ToArray(),
                             CType(g.Columns(0), DataGridViewComboBoxColumn).Items.Cast(Of Object).ToArray())
                g(2, 0).Value = "パイプ型(P-T型) [φ165.2×t9.0]"
                '外径を選ぶと、厚さが空なので厚さ欄はコンボレスになる
                g.CurrentCell = g(0, 0)
                g.BeginEdit(True)
                CType(g.EditingControl, ComboBox).SelectedIndex = 0
                g.EndEdit()
                '厚さを手で打つと、一覧の厚さに合わせて断面性能が入る
                ProgramHost.Edit(g, 1, 0, Format(kky.Gk(0).Ats(1), "0"))
                Dim cb As DataGridViewComboBoxCell = g(1, 0)
                Assert.Equal(Format(kky.Gk(0).Ats(1), "#0.0"), cb.Value)
                Assert.Equal(kky.Gk(0).Ats.Select(Function(t) Format(t, "#0.0")).ToArray(), cb.Items.Cast(Of Object).ToArray())
                Assert.Equal(Format(kky.Gk(0).Ikk(1, 3), "0.000E+0"), g(4, 0).Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub Corrosion_grid_stays_unscrolled_past_hidden_columns_and_keeps_both_rows()
        Dim f As FrmMain = ProgramHost.Main()
        ProgramHost.RunOnUi(
            Sub()
                f.MenuItem_New.PerformClick()
                ShowTab(f, 6)       '腐食
                Dim g As GARDENIA_GRID = VELRAVIA.My.MyProject.Forms.FrmM_FskSgn.GridofFsyk(0, 0)
                AssertShowsEveryVisibleColumn(g)
                ' ProcessDialogKey is protected, so reflection sends Enter through the grid's own
                ' key handling.
                Dim enter = GetType(DataGridView).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                For r As Integer = 0 To 1
                    ' Column 0 gets "0" in row 0 and "-1" in row 1. After the reopen they read
                    ' back as 0.000 and -1.000.
                    ProgramHost.Edit(g, 0, r, CStr(-r)) : ProgramHost.Edit(g, 1, r, "0.1") : ProgramHost.Edit(g, 2, r, "0.2")
                    '追加矢板低減率 (the last visible column, right of the hidden 防食方法 columns), ended with Enter as the user does
                    g.CurrentCell = g(5, r)
                    g.BeginEdit(True)
                    g.EditingControl.Text = CStr(50 + r)
                    enter.Invoke(g, {Keys.Enter})
                    Assert.Equal(0, g.HorizontalScrollingOffset)
                    Assert.Equal(New Point(5, r + 1), g.CurrentCellAddress)
                    'a click under the 海側 header (column 1) in the next row lands in column 1
                    Dim hit = g.HitTest(g.RowHeadersWidth + g.Columns(0).Width + g.Columns(1).Width \ 2, g.Rows(0).Height * (r + 1) + 10)
                    Assert.Equal({1, r + 1}, {hit.ColumnIndex, hit.RowIndex})
                Next
                ' The values are saved, the file is reopened, and tab 6 is shown again before the
                ' read-back.
                ProgramHost.SaveAndReopen(f, "fsk", 6)
                Assert.Equal({"0.000", "-1.000", "50", "51"}, {g(0, 0).Value, g(0, 1).Value, g(5, 0).Value, g(5, 1).Value})
            End Sub)
    End Sub

End Class
