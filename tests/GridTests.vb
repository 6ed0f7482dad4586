Imports VELRAVIA

' 入力グリッド（GARDENIA_GRID / AEC_GRID）と各フォームのグリッド設定の規則
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class GridTests

    '画面でセルに文字を打って確定する
    Private Shared Sub Edit(g As DataGridView, col As Integer, row As Integer, text As String)
        g.CurrentCell = g(col, row)
        g.BeginEdit(True)
        g.EditingControl.Text = text
        g.EndEdit()
    End Sub

    <Fact>
    Public Sub Jbk_EndEdit_FormatsNumber_BlankStaysBlank()
        Include.NORNELOR.Init()
        Using f As New FrmM_JbkSgn
            f.Set_Control_Jbk()
            f.Show()
            Edit(f.GridofJbk, 0, 0, "1.5")
            Edit(f.GridofJbk, 1, 0, "")
            Assert.Equal("1.500", f.GridofJbk(0, 0).Value)
            Assert.Equal("", f.GridofJbk(1, 0).Value)
        End Using
    End Sub

    <Fact>
    Public Sub Jbk_LoadFewerPoints_KeepsRows_AndReadsBackCount()
        Include.NORNELOR.Init()
        Include.NORNELOR.jbk.np = 2
        Include.NORNELOR.jbk.xx(1) = 4
        Using f As New FrmM_JbkSgn
            f.Set_Control_Jbk()
            f.Set_TabData_Jbk()
            Include.NORNELOR.jbk.np = 0
            f.Get_TabData_Jbk()
            Assert.Equal(20, f.GridofJbk.Rows.Count)
            Assert.Equal("4.000", f.GridofJbk(0, 1).Value)
            Assert.Equal(2, Include.NORNELOR.jbk.np)
        End Using
    End Sub

    <Fact>
    Public Sub Doso_SoilCombo_InGivenOrder_KhColumnsFollowSwitch()
        Include.Ds_SKj0_sw = 1
        Using f As New FrmM_DosJkn
            f.Set_Control_Dos()
            Dim c As DataGridViewComboBoxColumn = f.GridofDoso02.Columns(1)
            Assert.Equal(New Object() {"砂質土", "粘性土", "土圧 0"}, c.Items.Cast(Of Object).ToArray())
            Assert.Equal(12, f.GridofDoso00.ColumnCount)
            Assert.True(f.GridofDoso00.Columns(11).Visible)
            Assert.False(f.GridofDoso01.Columns(11).Visible)
        End Using
        Include.Ds_SKj0_sw = 0
    End Sub

    Private Class ClickGrid
        Inherits GARDENIA_GRID
        Public Sub ClickCell(row As Integer, col As Integer)
            OnCellClick(New DataGridViewCellEventArgs(col, row))
        End Sub
    End Class

    <Fact>
    Public Sub CheckGrid_ClickTogglesImgValue_HiddenColumnKeepsIt()
        Dim off As New Bitmap(8, 8), onImg As New Bitmap(8, 8)
        Dim g As New ClickGrid With {.AllowUserToAddRows = False}
        ' FrmM_CalJkn の Set_Grid_CalJoken と同じ手順
        g.Set_GridofRowCount_ImgAll(2, off)
        g.RowCount = 5
        For i As Integer = 0 To g.ColumnCount - 1
            g.Img_Val_False(i) = off
            g.Img_Val_True(i) = onImg
            g.Img_Enb_False(i) = off
        Next
        g.GARDENIA_SelectCellColor_Flg = True
        g.AEC_CellColorCheckOn = Color.SkyBlue

        g.ClickCell(2, 0)
        Assert.True(g.ImgValue(2, 0))
        Assert.Same(onImg, g(0, 2).Value)
        Assert.Equal(Color.SkyBlue, g(0, 2).Style.BackColor)
        g.ClickCell(2, 0)
        Assert.False(g.ImgValue(2, 0))
        Assert.Same(off, g(0, 4).Value)

        g.ImgValue(4, 1) = True
        g.Columns(1).Visible = False
        Assert.True(g.ImgValue(4, 1))
    End Sub

    <Fact>
    Public Sub KKYaita_NewRow_TypedThickness_SnapsToCatalogue()
        ' 鋼管矢板の一覧（外径 500: 厚さ 9, 12 / 外径 600: 厚さ 10）
        ReDim Include_KokanY.Ktg(1)
        For n As Integer = 0 To 1
            Include_KokanY.Ktg(n).Init(1)
            With Include_KokanY.Ktg(n)
                .Gk(0).Kei = 500 : .Gk(0).Nc = 2 : .Gk(0).Init(1)
                .Gk(0).Ats(0) = 9 : .Gk(0).Ats(1) = 12
                .Gk(0).Ikk(1, 3) = 123456
                .Gk(1).Kei = 600 : .Gk(1).Nc = 1 : .Gk(1).Init(0)
                .Gk(1).Ats(0) = 10
            End With
        Next
        Using f As New FrmM_YitSgn
            f.Set_Control_Yit()
            f.Show()
            Dim g As GARDENIA_GRID = f.GridofKKnYaita1
            g.Visible = True
            Assert.Equal(New Object() {"500.0", "600.0"}, CType(g.Columns(0), DataGridViewComboBoxColumn).Items.Cast(Of Object).ToArray())

            g(2, 0).Value = "パイプ型(P-T型) [φ165.2×t9.0]"
            '外径を選ぶと、厚さが空なので厚さ欄はコンボレスになる
            g.CurrentCell = g(0, 0)
            g.BeginEdit(True)
            CType(g.EditingControl, ComboBox).SelectedIndex = 0
            g.EndEdit()
            '厚さを手で打つと、一覧の厚さに合わせて断面性能が入る
            Edit(g, 1, 0, "12")
            Dim cb As DataGridViewComboBoxCell = g(1, 0)
            Assert.Equal("12.0", cb.Value)
            Assert.Equal(New Object() {"9.0", "12.0"}, cb.Items.Cast(Of Object).ToArray())
            Assert.Equal(Format(123456, "0.000E+0"), g(4, 0).Value)
        End Using
    End Sub

End Class
