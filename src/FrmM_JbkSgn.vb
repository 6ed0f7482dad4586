' Edits the superstructure data held in NORNELOR.jbk: outline points in a two-column X/Y grid and
' three numeric values in text boxes. Set_Control_Jbk must run first, because it creates the font,
' the drawing bitmap and the text box array that every other routine uses. Set_TabData_Jbk copies
' the model into the controls and Get_TabData_Jbk copies them back. In between, leaving a text box
' writes its value into the model at once, and leaving the last box or editing the grid redraws
' the model figure through Draw_Gmn.Draw_JBK. Focus and mouse-over events show a status-bar
' message chosen from digits inside each text box name.
Option Strict Off
Option Explicit On
Imports System.Windows.Forms

Public Class FrmM_JbkSgn

    ''' <summary>
    ''' Filled by Set_Control_Jbk with the three boxes in name order, so positions 0 to 2 match the
    ''' last two digits of each box name.
    ''' </summary>
    Private Txt_gm01() As TextBox           'テキストボックス配列
    ''' <summary>
    ''' Graphics over Pic_gm's bitmap; Draw_Gmn.Draw_JBK receives it together with the picture box.
    ''' </summary>
    Public Pic_bm As Graphics           'Picture描画エリア
    Public Pic_gm As PictureBox         'Pictureオブジェクト
    ''' <summary>
    ''' One font shared by the text boxes and the grid cells.
    ''' </summary>
    Private moFnt As Font               'フォント格納
    ''' <summary>
    ''' The Enter and MouseEnter handlers write to this label, so it must be assigned before those
    ''' events fire.
    ''' </summary>
    Public ToolStripStatusLabel1 As ToolStripStatusLabel

    ''' <summary>
    ''' Empty; nothing is prepared at load, so callers must run Set_Control_Jbk before any other
    ''' routine here.
    ''' </summary>
    Private Sub FrmM_JbkSgn_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    '''=========================================================================
    '''<summary>上部工タブ用コントロール設定処理</summary>
    ''' <remarks></remarks>
    '''=========================================================================
    Public Sub Set_Control_Jbk()
        '(Text)フォント設定
        moFnt = New System.Drawing.Font("ＭＳ ゴシック", 11)        'メイリオ,MS PGothic,MS UI Gothicも可
        '描画エリア設定
        Pic_gm = Pic_gm0100                                                 'Pictureオブジェクト
        ' The bitmap takes the picture box's client size at the moment of this call and is not
        ' resized with it afterwards.
        Pic_gm.Image = New Bitmap(Pic_gm.ClientRectangle.Width, Pic_gm.ClientRectangle.Height)
        Pic_bm = Graphics.FromImage(Pic_gm.Image)                           '描画エリア設定
        'テキストボックス配列
        ReDim Txt_gm01(2)                                                   'TEXT_BOXの配列
        ' This order gives Txt_gm0100, 0101 and 0102 the indexes 0, 1 and 2, the same indexes the
        ' event handlers parse from the names.
        Txt_gm01(0) = Txt_gm0100
        Txt_gm01(1) = Txt_gm0101
        Txt_gm01(2) = Txt_gm0102
        '上部工タブのテキストボックスの書式設定
        For i = 0 To Txt_gm01.Length - 1                                    '上部工タブのテキストボックスの書式設定
            Txt_gm01(i).Font = moFnt
        Next i
        ' Runs after moFnt is created because the grid setup assigns the same font to its cells.
        Call Set_Grid_Jbk(GridofJbk)                                        '上部工タブのグリッド書式設定
    End Sub

    '''=========================================================================
    '''<summary>  上部工タブへのデータセット処理 </summary>
    ''' <remarks></remarks>
    '''=========================================================================
    Public Sub Set_TabData_Jbk()
        ' The grid is filled first, then the boxes. Boxes 0 and 1 show gm(0) and gm(1), and box 2
        ' shows yit_ps, all with three decimals, e.g. 18 shows as 18.000.
        Call Set_Grid_Jbk_Data(GridofJbk)               '上部工の描画データをセット
        For i = 0 To 1
            Txt_gm01(i).Text = Format(NORNELOR.jbk.gm(i), "#0.000")
        Next i
        Txt_gm01(2).Text = Format(NORNELOR.jbk.yit_ps, "#0.000")
    End Sub

    '''=========================================================================
    '''<summary>  上部工タブからのデータ取得処理 </summary>
    ''' <remarks></remarks>
    '''=========================================================================
    Public Sub Get_TabData_Jbk()
        ' Reading the grid also resets np, so the point count follows what the grid holds. Values
        ' go through Val, so non-numeric text gives 0.
        Call Get_Grid_Jbk_Data(GridofJbk)               '上部工の描画データを取得
        For i = 0 To 1
            NORNELOR.jbk.gm(i) = Val(Txt_gm01(i).Text)
        Next i
        NORNELOR.jbk.yit_ps = Val(Txt_gm01(2).Text)
    End Sub

    '''=========================================================================
    '''<summary>上部工グリッド表等への描画処理 </summary>
    ''' <remarks></remarks>
    '''=========================================================================
    Private Sub Set_Grid_Jbk_Data(ByVal Grid As AEC_GRID)
        Dim i As Integer
        ' np must not exceed the grid's row count, which Set_Grid_Jbk sets to 20.
        For i = 0 To NORNELOR.jbk.np - 1
            Grid.Rows(i).HeaderCell.Value = CStr(i + 1)
            Grid.Rows(i).Cells(0).Value = Format(NORNELOR.jbk.xx(i), "##0.000")
            Grid.Rows(i).Cells(1).Value = Format(NORNELOR.jbk.yy(i), "##0.000")
        Next i
        ' Rows past np are blanked so leftover points from an earlier, longer list do not show.
        ' Get_Grid_Jbk_Data also treats this blank X cell as the end of the list.
        For i = NORNELOR.jbk.np To Grid.Rows.Count - 1
            Grid.Rows(i).HeaderCell.Value = ""
            Grid.Rows(i).Cells(0).Value = ""
            Grid.Rows(i).Cells(1).Value = ""
        Next i
        Grid.AEC_RowCount = NORNELOR.jbk.np
    End Sub

    '''=========================================================================
    '''<summary>上部工グリッドからのデータ取得処理 </summary>
    ''' <remarks></remarks>
    '''=========================================================================
    Private Sub Get_Grid_Jbk_Data(ByVal Grid As AEC_GRID)
        Dim Cnt As Integer
        Dim i As Integer
        ' Commits the cell still being edited, so its typed value is counted and read below.
        Grid.EndEdit()
        Cnt = 0
        ' Counts filled rows from the top and stops at the first blank X cell. With rows 1 to 3
        ' filled, row 4 blank and row 5 filled, Cnt is 3 and row 5 is ignored.
        For i = 0 To Grid.RowCount - 1
            If Grid.Rows(i).Cells(0).Value <> "" Then
            Else
                Exit For
            End If
            Cnt = Cnt + 1
        Next i
        If NORNELOR.jbk.np <> Cnt Then NORNELOR.jbk.np = Cnt
        For i = 0 To NORNELOR.jbk.np - 1
            ' A blank or non-numeric Y cell beside a filled X cell gives 0 through Val.
            NORNELOR.jbk.xx(i) = Val(Grid.Rows(i).Cells(0).Value)            '構成点座標
            NORNELOR.jbk.yy(i) = Val(Grid.Rows(i).Cells(1).Value)            '構成点座標
        Next i
    End Sub

    '''=========================================================================
    '''<summary>上部工Txtボックスクリック後の全選択処理 </summary>
    ''' <remarks></remarks>
    '''=========================================================================
    Private Sub Txt_gm_Click(ByVal sender As Object, ByVal e As EventArgs) _
        Handles Txt_gm0100.Click, Txt_gm0101.Click, Txt_gm0102.Click
        Dim TextBox1 As TextBox
        TextBox1 = CType(sender, TextBox)
        ' Txt_gm_Enter selects all and resets the flag to 0. The first click after focus would
        ' otherwise drop that selection, so the text is selected again once. Setting the flag to 1
        ' lets later clicks place the caret normally.
        If Txt_Enter_Flg = 0 Then
            TextBox1.SelectAll()
            Txt_Enter_Flg = 1
        End If
    End Sub

    '''=========================================================================
    '''<summary>上部工Txtボックスエンター処理</summary>
    ''' <remarks></remarks>
    '''=========================================================================
    Private Sub Txt_gm_Enter(ByVal sender As Object, ByVal e As EventArgs) _
        Handles Txt_gm0100.Enter, Txt_gm0101.Enter, Txt_gm0102.Enter
        Dim TextBox1 As TextBox
        Dim index As Integer
        Dim cMsg_No As Integer                                          'ﾒｯｾｰｼﾞ№
        TextBox1 = CType(sender, TextBox)
        ' For Txt_gm0102, characters 9-10 are "02", giving index 2, and characters 7-8 are "01",
        ' giving message number 1. Renaming a box changes both values.
        index = CInt(Val(Mid(TextBox1.Name, 9, 2)))                     ' Index を取得
        cMsg_No = CInt(Val(Mid(TextBox1.Name, 7, 2)))                   ' Msg_No を取得
        'ﾒｯｾｰｼﾞ表示
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(cMsg_No,
                            Msg_Lst.Set_Type_Number(sender), index)
        '----- Enter時文字列選択
        TextBox1.SelectAll()                                            'すべて選択
        ' Arms the one-time reselect in Txt_gm_Click.
        Txt_Enter_Flg = 0
    End Sub

    '''=========================================================================
    '''<summary>上部工Txtボックス上部工MouseEnter時処理</summary>
    ''' <remarks></remarks>
    '''=========================================================================
    Private Sub Txt_gm_MouseEnter(ByVal sender As Object, _
                        ByVal e As EventArgs) Handles Txt_gm0100.MouseEnter, Txt_gm0101.MouseEnter, Txt_gm0102.MouseEnter
        ' Shows the same status message as Txt_gm_Enter when the pointer passes over a box,
        ' without touching the selection or the click flag.
        Dim TextBox1 As TextBox
        Dim index As Integer
        Dim cMsg_No As Integer                                          'ﾒｯｾｰｼﾞ№
        TextBox1 = CType(sender, TextBox)
        index = CInt(Val(Mid(TextBox1.Name, 9, 2)))                     ' Index を取得
        cMsg_No = CInt(Val(Mid(TextBox1.Name, 7, 2)))                   ' Msg_No を取得
        'ﾒｯｾｰｼﾞ表示
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(cMsg_No,
                            Msg_Lst.Set_Type_Number(sender), index)
    End Sub

    '''=========================================================================
    '''<summary>上部工Txtボックス上部工Leave時処理</summary>
    ''' <remarks></remarks>
    '''=========================================================================
    Private Sub Txt_gm_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_gm0100.Leave, Txt_gm0101.Leave, Txt_gm0102.Leave
        Dim TextBox1 As TextBox
        Dim index As Integer
        TextBox1 = CType(sender, TextBox)
        index = CInt(Val(Mid(TextBox1.Name, 9, 2)))                     ' Index を取得
        ' The box is reformatted first, so the model receives the rounded displayed value, e.g.
        ' 12.34567 becomes "12.346" and 12.346 is stored.
        Call Leave_Txt_gm01(index, TextBox1)
        '***** Indexによる分岐処理 *****
        Select Case index
            Case 0, 1                                                   '上部工
                NORNELOR.jbk.gm(index) = Val(Txt_gm01(index).Text)           '単位体積重量
            ' Only the last box redraws the figure; changes in boxes 0 and 1 are stored without a
            ' redraw.
            Case 2                                                      '上部工
                NORNELOR.jbk.yit_ps = Val(Txt_gm01(index).Text)              '矢板位置
                Call Draw_Gmn.Draw_JBK(Pic_bm, Pic_gm, GridofJbk)     'モデル図描画処理
        End Select
    End Sub

    '''=========================================================================
    '''<summary>上部工Txtボックス上部工から外れた時の書式設定処理</summary>
    ''' <remarks></remarks>
    '''=========================================================================
    Private Sub Leave_Txt_gm01(ByVal Index As Integer, ByVal Txt As TextBox)
        Select Case Index
            Case 2                                                      '上部工-2
                ' Every index gets the same three-decimal format; text that Val cannot read, such
                ' as "abc", becomes "0.000".
                Txt.Text = Format(Val(Txt.Text), "#0.000")
            Case Else
                Txt.Text = Format(Val(Txt.Text), "#0.000")
        End Select
    End Sub

    '''=========================================================================
    '''<summary>上部工Txtボックス矢板ｸﾞﾘｯﾄﾞEvent時処理</summary>
    ''' <remarks></remarks>
    '''=========================================================================
    Private Sub GridofJbk_Event(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
        Handles GridofJbk.CellEndEdit, GridofJbk.CellValueChanged
        ' CellValueChanged also fires when Set_Grid_Jbk_Data writes cells from code, so filling
        ' the grid redraws once per changed cell. Pic_bm must already exist from Set_Control_Jbk.
        Call Draw_Gmn.Draw_JBK(Pic_bm, Pic_gm, GridofJbk)               'モデル図描画処理
    End Sub

    '''=========================================================================
    '''<summary>上部工グリッド（構成点座標 X,Y 最大20点）の書式設定 </summary>
    '''=========================================================================
    Private Sub Set_Grid_Jbk(ByVal Grid As GARDENIA_GRID)
        Dim i As Integer

        Grid.Set_GridofRowCount_TxtAll(2)
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.DefaultCellStyle.Font = moFnt
        Grid.Columns(0).HeaderCell.Value = "X(m)"
        Grid.Columns(1).HeaderCell.Value = "Y(m)"
        Grid.ColumnHeadersHeight = 26
        Grid.RowHeadersWidth = 49
        Grid.Columns(0).Width = 81
        Grid.Columns(1).Width = 81

        ' Twenty rows is the most points the grid can hold, and Set_Grid_Jbk_Data relies on this
        ' count.
        Grid.RowCount = 20
        For i = 0 To Grid.RowCount - 1
            Grid.Rows(i).Height = 21
        Next

        '幅（縦スクロールバー込み）と高さ（16行分）
        Grid.Width = Grid.RowHeadersWidth + Grid.Columns(0).Width + Grid.Columns(1).Width + 18
        ' 26 + 21 × 16 = 362 pixels, so 16 of the 20 rows show and the rest scroll.
        Grid.Height = Grid.ColumnHeadersHeight + Grid.Rows(0).Height * 16

        ' Set_Grid_Jbk_Data と同じ書式
        Grid.Set_KetaMoji(0, "##0.000", True)
        Grid.Set_KetaMoji(1, "##0.000", True)

        Grid.GARDENIA_LineNoFlag = True
        Grid.GARDENIA_EnterFlg = True
        Grid.GARDENIA_LineMenuFlag = True
    End Sub

End Class
