' Builds and sizes the pass/fail summary grid of the results form and routes clicks on it.
' Set_Grid_RsltLst reads the shared Rst result data and shows one column for each point listed in
' Rst.ktj. For each point it counts the flagged checks and writes a mark into the single row, then
' fits the control to its columns and rows. The click handler maps the clicked row to an argument
' for Dsp_GridofRslt, and the OK button closes the form.
Option Explicit On

Partial Public Class frmRslt
    Inherits System.Windows.Forms.Form

    '画面フォント
#Region "計算結果表示関係FUNCTION "
    ''' <summary>
    ''' 計算結果一覧表示にグリッドをセットする（タイトルカラム）
    ''' </summary>
    ''' <param name="Grid">グリッドのポインタ</param>
    ''' <param name="psw">0:一覧、1:コーナー部（旧）</param>
    ''' <remarks></remarks>
    Private Sub Set_Grid_RsltLst(ByVal Grid As AEC_GRID, ByVal psw As Integer)

        Dim i As Integer
        Dim j As Integer
        Dim gCnt As Integer
        Dim kskal As Integer
        Dim ctlWidth As Single
        Dim cp As Integer
        Dim gFont As Font
        ' This 20-point font is set on each row's own style, so it overrides the moFnt grid
        ' default assigned below.
        gFont = New System.Drawing.Font("MS UI Gothic", 20)

        Grid.BorderStyle = BorderStyle.None

        ' psw 0 gives three 148-wide columns counted by Rst.wcnt, and any other value gives four
        ' 111-wide columns counted by Rst.vcnt. Rst.sw_kjn = 0 only changes the wording of the
        ' first two headers.
        Select Case psw
            Case 0
                Grid.Set_GridofRowCount_TxtAll(3)
                ctlWidth = 148
                cp = Rst.wcnt
                If Rst.sw_kjn = 0 Then  '暫定モード
                    Grid.Columns(0).HeaderCell.Value = "永続状態"
                    Grid.Columns(1).HeaderCell.Value = "L1地震動"
                    Grid.Columns(2).HeaderCell.Value = "津波引波時"
                Else
                    Grid.Columns(0).HeaderCell.Value = "常時"
                    Grid.Columns(1).HeaderCell.Value = "地震時"
                    Grid.Columns(2).HeaderCell.Value = "津波引波時"
                End If

            Case Else
                Grid.Set_GridofRowCount_TxtAll(4)
                ctlWidth = 111
                cp = Rst.vcnt
                If Rst.sw_kjn = 0 Then    '暫定モード
                    Grid.Columns(0).HeaderCell.Value = "永続状態"
                    Grid.Columns(1).HeaderCell.Value = "L1地震動"
                    Grid.Columns(2).HeaderCell.Value = "津波引波時"
                    Grid.Columns(3).HeaderCell.Value = "船舶牽引時"
                Else
                    Grid.Columns(0).HeaderCell.Value = "常時"
                    Grid.Columns(1).HeaderCell.Value = "地震時"
                    Grid.Columns(2).HeaderCell.Value = "津波引波時"
                    Grid.Columns(3).HeaderCell.Value = "船舶牽引時"
                End If
        End Select

        Grid.DefaultCellStyle.Font = moFnt
        Grid.RowHeadersWidth = 179

        ' The grid keeps exactly one row, which holds the mark for every column, so the font loop
        ' below touches only that row.
        Grid.RowCount = 1

        For j = 0 To Grid.Rows.Count - 1
            Grid.Rows(j).DefaultCellStyle.Font = gFont
        Next

        ' Every column starts hidden, so only the columns named in Rst.ktj for the current results
        ' end up visible.
        For i = 0 To Grid.ColumnCount - 1
            Grid.Columns(i).Visible = False
            Grid.Columns(i).Width = ctlWidth
        Next

        For i = 0 To cp - 1 '照査結果枚数分ループ
            'Rst.ktj(i) = 着目点NO 1オリジン
            gCnt = 0
            ' The value from Rst.ktj is used directly as the column index, so it must lie within
            ' the column count set above.
            kskal = Rst.ktj(i)

            Grid.Columns(kskal).Visible = True

            ' gCnt counts flagged checks for result i. With psw 0 it adds one for each of the four
            ' cases enabled in Cal_sw whose ohnt flag is set. It adds one for chnt when cl_sw is
            ' on and hFlg(i) is 0. It adds one for each of the two cases with sg_H above zero
            ' whose khnt flag is set.
            Select Case psw
                Case 0
                    For j = 0 To 2
                        Select Case j
                            Case 0
                                For k As Integer = 0 To 3
                                    If Rst.Cal_sw(k) <> 0 Then
                                        If Rst.ohnt(k, i) <> 0 Then
                                            gCnt += 1
                                        End If
                                    End If
                                Next
                            Case 1
                                If Rst.cl_sw <> 0 Then
                                    If Rst.hFlg(i) = 0 Then
                                        If Rst.chnt(i) <> 0 Then
                                            gCnt += 1
                                        End If
                                    End If
                                End If
                            Case 2
                                For k As Integer = 0 To 1
                                    If Rst.sg_H(k, i) > 0 Then
                                        If Rst.khnt(k, i) <> 0 Then
                                            gCnt += 1
                                        End If
                                    End If
                                Next
                        End Select
                    Next

                Case Else
                    ' In the other layout only the thnt and hhnt flags of result i count.
                    For j = 0 To 1
                        Select Case j
                            Case 0		        ''01/06/15　船舶荷重の照査結果判定抜け修正--->>>
                                If Rst.thnt(i) <> 0 Then
                                    gCnt += 1
                                End If
                            Case 1
                                If Rst.hhnt(i) <> 0 Then
                                    gCnt += 1
                                End If			'<<<---
                        End Select
                    Next
            End Select
            ' A point with no flagged checks gets a sky-blue 〇, while even one flagged check gives
            ' a tomato-coloured ×.
            If gCnt = 0 Then							'決定
                Grid.Rows(0).Cells(kskal).Value = "〇"
                Grid.Rows(0).Cells(kskal).Style.BackColor = Color.DeepSkyBlue
            Else										'決定
                Grid.Rows(0).Cells(kskal).Value = "×"
                Grid.Rows(0).Cells(kskal).Style.BackColor = Color.Tomato
            End If
            Grid.Rows(0).Cells(kskal).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            Grid.Rows(0).Cells(kskal).Style.ForeColor = Color.White
            Grid.Rows(0).Cells(kskal).ReadOnly = True
        Next

        ' ヘッダーの高さを調節可能にする
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing

        Grid.BorderStyle = BorderStyle.None
        Grid.ColumnHeadersHeight = 52
        Grid.RowHeadersVisible = False

        'コントロールの幅を算出
        Dim ctlW As Single

        ctlW = 1

        ' ctlWidth is reused here to accumulate the height, starting from the 52-pixel header.
        ctlWidth = Grid.ColumnHeadersHeight()

        ' The width sums every column, hidden ones included, plus one: 1 + 3 × 148 = 445 in one
        ' layout and 1 + 4 × 111 = 445 in the other.
        For i = 0 To Grid.Columns.Count - 1
            ctlW += Grid.Columns(i).Width
        Next

        ' With the single visible row set to 41 pixels, the height comes to 52 + 41 = 93.
        For i = 0 To Grid.Rows.Count - 1
            Grid.Rows(i).Height = 41
            If Grid.Rows(i).Visible = True Then ctlWidth += Grid.Rows(i).Height
        Next

        Grid.Width = ctlW
        Grid.Height = ctlWidth

        '   20100319 -->
        Try
            ' Making the first cell current and then clearing the selection leaves no highlighted
            ' cell. Any exception, such as one raised when column 0 is hidden, is swallowed.
            Grid.CurrentCell = Grid.Item(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False
        Catch ex As Exception
        End Try
        '   <---------------------


    End Sub

#End Region
    Private Sub GridofRslt0_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofRslt0.CellContentClick, GridofRslt0.CellClick

        ' 計算結果一覧のクリックイベント
        Dim gGrd As AEC_GRID
        gGrd = CType(sender, AEC_GRID)

        Dim r As Integer
        Dim c As Integer

        ' Rows 2 and 3 call Dsp_GridofRslt with 1, and every other row calls it with 0.
        r = gGrd.CurrentCell.RowIndex()
        c = gGrd.CurrentCell.ColumnIndex()

        If r >= 0 Then
            Select Case r
                Case 2 'グリッドその１
                    Dsp_GridofRslt(1)
                Case 3 'グリッドその２
                    Dsp_GridofRslt(1)
                Case Else  '個別結果出力
                    Dsp_GridofRslt(0)
            End Select
        End If

    End Sub
    Private Sub Btn_gm_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_gm_OK.Click
        Me.Close()
    End Sub
End Class
