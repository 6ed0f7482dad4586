' Edits the list of extra waling sections in a grid, working on the HOS copy and updating
' NORNELOR.Hrs from it. On load, entries of NORNELOR.Hrs with dsw = 1 and a positive number are
' copied into HOS and shown in the grid. Import replaces HOS from a .hos file and redraws the
' grid. OK reads the grid back into HOS and matches HOS to NORNELOR.Hrs by name. Entries of Hrs
' whose name is gone have their number negated, and new names get the lowest free number from 1 to
' 100. Hrs is then copied to KHS, HOS rows are appended, and the list on FrmM_TziSgn is refreshed.
Option Strict Off
Option Explicit On
''' <summary>
''' Dialog for editing the extra waling sections. Edits and imports go into HOS, and NORNELOR.Hrs changes
''' only when OK is pressed.
''' </summary>
Public Class frmAPDHaraOks

    Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化処理を追加します。
        'グリッドの設定
        Call Set_Grid_APDHrOks(GridofAPDHrOks)
    End Sub

    Private Sub frmAPDHaraOks_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim i As Integer
        '計算データを追加腹起こしデータにコピー
        HOS.count = 0
        Call HOS.Init()
        For i = 0 To NORNELOR.Hrs.count - 1
            ' A negative number marks an entry removed by an earlier OK, so such entries are left
            ' out of the copy.
            If NORNELOR.Hrs.dsw(i) = 1 And NORNELOR.Hrs.no(i) > 0 Then
                HOS.no(HOS.count) = NORNELOR.Hrs.no(i)
                HOS.hnm(HOS.count) = NORNELOR.Hrs.hnm(i)
                HOS.nam(HOS.count) = NORNELOR.Hrs.nam(i)
                HOS.ii(HOS.count) = NORNELOR.Hrs.ii(i)
                HOS.zz(HOS.count) = NORNELOR.Hrs.zz(i)
                HOS.fg(HOS.count) = NORNELOR.Hrs.fg(i)
                HOS.dsw(HOS.count) = NORNELOR.Hrs.dsw(i)
                HOS.count += 1
            End If
        Next

        '腹起こし
        Call Set_Grid_APDHrOks_Data(GridofAPDHrOks)

    End Sub

    '-----------------------------------------------------------------------
    '[ 機能 ]
    '           腹起こしグリッドの設定
    '[ 引数 ]  Grid As GARDENIA_GRID       : グリッド変数
    '[ 戻値 ]  なし
    '-----------------------------------------------------------------------
    Private Sub Set_Grid_APDHrOks(ByVal Grid As GARDENIA_GRID)
        Dim i As Integer
        Dim lngGridWidth As Long
        Dim lngGridHeght As Long

        'グリッドの行数
        Grid.Set_GridofRowCount_TxtAll(3)

        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' The header height and grid top follow Pnl_gm0200, so the header lines up with that
        ' panel.
        Grid.ColumnHeadersHeight = Pnl_gm0200.Height
        Grid.Top = Pnl_gm0200.Top

        i = 0
        '列幅
        Grid.Columns(i).Width = 252
        i = i + 1
        '列幅
        Grid.Columns(i).Width = 109
        i = i + 1
        '列幅
        Grid.Columns(i).Width = 109
        i = i + 1

        'グリッドの行数
        Grid.RowCount = 30

        '行幅
        For i = 0 To Grid.RowCount - 1
            Grid.Rows(i).Height = 21
        Next i

        '行ヘッダー幅
        Grid.RowHeadersWidth = Pnl_gm0200.Width

        'セルの書式設定
        Call Grid.Set_KetaMoji(1, "#0", True)
        Call Grid.Set_KetaMoji(2, "#0", True)

        '<グリッド幅の算出>
        '行ヘッダー幅
        lngGridWidth = Grid.RowHeadersWidth
        '列ヘッダー高さ
        lngGridHeght = Grid.ColumnHeadersHeight
        ' Only visible columns count toward the width: the row header width plus 252 + 109 + 109,
        ' plus 18.
        For i = 0 To Grid.ColumnCount - 1
            If Grid.Columns(i).Visible = True Then
                lngGridWidth = lngGridWidth + Grid.Columns(i).Width
            End If
        Next i
        i = 0
        ' Only 10 rows are sized into the height, so the height is the column header height + 21 ×
        ' 10 = header + 210, and the other 20 of the 30 rows need scrolling.
        lngGridHeght = lngGridHeght + (Grid.Rows(i).Height * 10)

        Grid.BorderStyle = BorderStyle.None
        Grid.Width = lngGridWidth + 18
        Grid.Height = lngGridHeght
        Grid.GARDENIA_LineNoFlag = True

        'エンター移動
        Grid.GARDENIA_EnterFlg = True
        Grid.GARDENIA_LineMenuFlag = True

    End Sub

    '-----------------------------------------------------------------------
    '[ 機能 ]
    '           腹起こしグリッドデータの設定
    '[ 引数 ]  Grid As GARDENIA_GRID       : グリッド変数
    '[ 戻値 ]  なし
    '-----------------------------------------------------------------------
    Private Sub Set_Grid_APDHrOks_Data(ByVal Grid As GARDENIA_GRID)
        Dim intRow As Integer

        '追加腹起こしデータのグリッドへの書き込み
        For intRow = 0 To HOS.count - 1
            '行ヘッダーに行番号を書き込む
            Grid.Rows(intRow).HeaderCell.Value = CStr(intRow + 1)

            '腹起こし名
            Grid.Rows(intRow).Cells(0).Value = HOS.hnm(intRow)
            '断面２次ﾓｰﾒﾝﾄ
            Grid.Rows(intRow).Cells(1).Value = Format(HOS.ii(intRow), "##0")
            '断面係数
            Grid.Rows(intRow).Cells(2).Value = Format(HOS.zz(intRow), "##0")

        Next intRow

        '残り桁を空白にする
        For intRow = HOS.count To Grid.RowCount - 1
            '行ヘッダーに行番号を書き込む
            Grid.Rows(intRow).HeaderCell.Value = ""
            For i As Integer = 0 To Grid.ColumnCount - 1
                Grid.Rows(intRow).Cells(i).Value = ""
            Next i
        Next intRow

        'アクティブセル
        Grid.GARDENIA_RowCount = HOS.count
        ' Any exception raised while setting the current cell or clearing its selection is
        ' ignored.
        Try
            Grid.CurrentCell = Grid.Item(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False

        Catch ex As Exception

        End Try

    End Sub

    '-----------------------------------------------------------------------
    '[ 機能 ]
    '           腹起こしグリッドデータの取り込み
    '[ 引数 ]  Grid As GARDENIA_GRID       : グリッド変数
    '[ 戻値 ]  なし
    '-----------------------------------------------------------------------
    Private Sub Get_Grid_APDHrOks_Data(ByVal Grid As GARDENIA_GRID)
        Dim i, j As Integer
        Dim r_data(1) As Double
        Dim Wrk As String

        '行数
        For j = 0 To Grid.RowCount - 1
            '列数
            i = 0
            ' A row counts only if it has a name and Val gives a value above zero for both the
            ' second moment and the section modulus. Text that Val cannot read becomes 0 and fails
            ' the test.
            If Trim(Grid.Rows(j).Cells(0).Value) <> "" Then
                '断面２次ﾓｰﾒﾝﾄｶｳﾝｾﾄ
                r_data(0) = Val(Grid.Rows(j).Cells(1).Value)
                '断面係数リンジセット
                r_data(1) = Val(Grid.Rows(j).Cells(2).Value)

                If r_data(0) > 0 And r_data(1) > 0 Then
                    i = i + 1
                End If
            End If
            ' Reading stops at the first row that fails, so HOS.count becomes that row's index,
            ' and valid rows below a gap are dropped. If every row passes, the loop runs out and j
            ' equals Grid.RowCount.
            If i = 0 Then Exit For
        Next j

        '腹起こし数
        HOS.count = j

        '追加された資料データを腹起こしデータに設定
        '行数
        For j = 0 To HOS.count - 1
            '腹起こし名称
            HOS.hnm(j) = Grid.Rows(j).Cells(0).Value
            '断面２次ﾓｰﾒﾝﾄ
            HOS.ii(j) = Val(Grid.Rows(j).Cells(1).Value)
            '断面係数リンジセット
            HOS.zz(j) = Val(Grid.Rows(j).Cells(2).Value)

            ' nam is built from four parts that addspace produces in turn into Wrk, with widths
            ' 40, 10, 10 and 13. The two values are formatted with one decimal, so 1234 becomes
            ' "1234.0".
            Wrk = ""
            HOS.nam(j) = ""
            Call addspace("     " & HOS.hnm(j), 40, 1, Wrk)
            HOS.nam(j) = HOS.nam(j) + Wrk
            Call addspace(Format(HOS.ii(j), "0.0"), 10, 2, Wrk)
            HOS.nam(j) = HOS.nam(j) + Wrk
            Call addspace(Format(HOS.zz(j), "0.0"), 10, 2, Wrk)
            HOS.nam(j) = HOS.nam(j) + Wrk
            Call addspace("Ｈ形鋼", 13, 2, Wrk)
            HOS.nam(j) = HOS.nam(j) + Wrk

        Next

    End Sub

    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click

        Dim L As Integer
        Dim i, j As Integer
        Dim no As Integer
        Dim nn As Integer

        '<< グリッドデータの取り込み >>
        Call Get_Grid_APDHrOks_Data(GridofAPDHrOks)

        '<< 削除された腹起こし >>
        For i = 0 To NORNELOR.Hrs.count - 1
            ' Hrs entries are matched to HOS by name only. If no HOS row has the same hnm, j ends
            ' at HOS.count, and the entry is marked removed by negating its number.
            If NORNELOR.Hrs.dsw(i) = 1 And NORNELOR.Hrs.no(i) > 0 Then
                For j = 0 To HOS.count - 1
                    If NORNELOR.Hrs.hnm(i) = HOS.hnm(j) Then Exit For
                Next j
                If j = HOS.count Then
                    NORNELOR.Hrs.no(i) = -NORNELOR.Hrs.no(i)
                End If
            End If
        Next i

        '<< 追加された腹起こし >>
        For i = 0 To HOS.count - 1
            '新規追加
            For j = 0 To NORNELOR.Hrs.count - 1
                If NORNELOR.Hrs.dsw(j) = 1 And NORNELOR.Hrs.no(j) > 0 Then
                    If HOS.hnm(i) = NORNELOR.Hrs.hnm(j) Then Exit For
                End If
            Next j
            ' The name matched no live Hrs entry, so it gets a new number. The search takes no
            ' from 1 to 100 and stops at the first number not held by any dsw = 1 entry. Math.Abs
            ' counts negated numbers as taken. For example, if 1, −2 and 4 are held, 3 is chosen.
            ' If all 100 are held, nothing is added and HOS.no(i) is left unchanged.
            If j = NORNELOR.Hrs.count Then
                For no = 1 To 100
                    For nn = 0 To NORNELOR.Hrs.count - 1
                        If NORNELOR.Hrs.dsw(nn) = 1 Then
                            If no = Math.Abs(NORNELOR.Hrs.no(nn)) Then Exit For
                        End If
                    Next nn
                    If nn = NORNELOR.Hrs.count Then
                        L = no
                        HOS.no(i) = L
                        HOS.dsw(i) = 1
                        NORNELOR.Hrs.Copy(NORNELOR.Hrs.count, i, HOS)
                        NORNELOR.Hrs.count += 1
                        Exit For
                    End If
                Next no
            Else
                ' An existing name keeps the number of its live Hrs entry.
                HOS.no(i) = NORNELOR.Hrs.no(j)
                HOS.dsw(i) = 1
            End If
        Next i

        '腹起こしデータのバックアップ
        NORNELOR.Hrs.Copy(KHS)
        '入力された腹起こしを設定値セット
        For i = 0 To HOS.count - 1
            ' Every HOS row, including the ones appended in the loop above, is appended again at
            ' the end of Hrs with its number and dsw = 1.
            NORNELOR.Hrs.Copy(NORNELOR.Hrs.count, i, HOS)
            NORNELOR.Hrs.count += 1
        Next i

        'リストセット
        FrmM_TziSgn.Set_List_Hara_Okos(1)
        'ウィンドウを閉じる
        Me.Close()

    End Sub

    Private Sub Btn_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_Cancel.Click
        ' Closing here leaves NORNELOR.Hrs as it was, since all edits stayed in HOS.
        Me.Close()
    End Sub

    Private Sub Btn_Import_Click(sender As Object, e As EventArgs) Handles Btn_Import.Click

        Dim sFname As String = ""

        With OpenFileDialog1
            .FileName = ""
            .Filter = "追加腹起こしデータファイル(*.hos)|*.hos"
            .InitialDirectory = NORNELOR_FPath
        End With

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then

            sFname = OpenFileDialog1.FileName

            ' HOS is cleared before the read, and the grid is then redrawn from HOS. NORNELOR.Hrs
            ' is not changed until OK.
            HOS.Init()

            Call Read_Add_Hroks_Data(sFname, HOS)

            Call Set_Grid_APDHrOks_Data(GridofAPDHrOks)

        End If

    End Sub
End Class
