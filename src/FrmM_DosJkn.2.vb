' Drives the soil-layer input tab, with three grids that each pair with a picture box and a row of
' twelve header panels. Set_Control_Dos must run first: it builds the Pic_gm, Pic_bm, Pnl_gm040
' and GridofDoso arrays that every other method indexes by 0–2. Set_TabData_Dos pushes
' NORNELOR.Dos.Ds(0..2) into the grids and redraws each picture. Get_TabData_Dos and the
' CellEndEdit handler read the grids back into the model, and Chk_TabData_Dos compares that model
' against CDY.Dos. Option Strict Off lets Integer switches be assigned to Visible and lets cell
' values be compared with strings late-bound.
Option Strict Off
Option Explicit On
Imports GARDENIA
Imports GARDENIA.BaseWin10
Imports GARDENIA.WinAPI
Imports GARDENIA.Util
Imports GARDENIA.GardeniaUtil
Imports GARDENIA.Apps.Util


Partial Public Class FrmM_DosJkn
    Inherits System.Windows.Forms.Form

    Private Sub FrmM_DosJkn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    '---------------------------------------------------------------------
    '   コントロールの動的配置
    '---------------------------------------------------------------------
    Public Sub Set_Control_Dos()

        ' moFnt has to exist before Set_Grid_Doso uses it as the grids' default cell font, so it
        ' is created first.
        moFnt = New Font("ＭＳ ゴシック", 11)


        Btn_gm0400.Visible = False
        Btn_gm0401.Visible = False
        Btn_gm0402.Visible = False

        '描画位置の領域をイメージ配列にする
        Pic_gm = New PictureBox(2) {}
        Pic_bm = New Graphics(2) {}

        Pic_gm(0) = Pic_gm0400    'ピクチャーボックスコントロールを配列化
        Pic_gm(1) = Pic_gm0401    'ピクチャーボックスコントロールを配列化
        Pic_gm(2) = Pic_gm0402    'ピクチャーボックスコントロールを配列化

        Dim i, j As Integer
        For i = 0 To Pic_gm.Length - 1
            ' Each picture box gets its own bitmap at its current client size, and Pic_bm(i) draws
            ' into that bitmap, so drawing through Pic_bm shows up as the box's Image; later
            ' resizes do not change the bitmap.
            Pic_gm(i).Image = New Bitmap(Pic_gm(i).ClientRectangle.Width, Pic_gm(i).ClientRectangle.Height)
            Pic_bm(i) = Graphics.FromImage(Pic_gm(i).Image)
        Next i


        ' One row per grid and twelve panels per row; panel (i, j) acts as the header over grid
        ' i's column j, which is why Set_Grid_Doso can hide panels 8–11 together with columns
        ' 8–11.
        Pnl_gm040 = New Panel(2, 11) {}

        i = 0 : j = 0
        Pnl_gm040(i, j) = Pnl_gm04000 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04001 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04002 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04003 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04004 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04005 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04006 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04007 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04008 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04009 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04010 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04011

        i = 1 : j = 0
        Pnl_gm040(i, j) = Pnl_gm04100 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04101 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04102 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04103 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04104 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04105 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04106 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04107 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04108 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04109 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04110 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04111

        i = 2 : j = 0
        Pnl_gm040(i, j) = Pnl_gm04200 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04201 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04202 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04203 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04204 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04205 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04206 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04207 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04208 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04209 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04210 : j += 1
        Pnl_gm040(i, j) = Pnl_gm04211


        GridofDoso = New AEC_GRID(2) {}
        GridofDoso(0) = GridofDoso00
        GridofDoso(1) = GridofDoso01
        GridofDoso(2) = GridofDoso02

        ' Set_Grid_Doso reads Pnl_gm040 and moFnt, so it runs only after both are filled; grid 0
        ' starts with the kh columns shown, grid 1 without them, and grid 2's soil choices follow
        ' Ds_SKj0_sw.
        i = 0
        Set_Grid_Doso(GridofDoso(i), 0, 1, i)
        i = i + 1
        Set_Grid_Doso(GridofDoso(i), 0, 0, i)

        i = i + 1
        Set_Grid_Doso(GridofDoso(i), Ds_SKj0_sw, 0, i)

    End Sub


    Public Sub Set_TabData_Dos()
        Dim i, sw As Integer

        '広い面ある時
        i = 0
        ' Either switch being nonzero is enough, e.g. Cal_sw(3,0)=0 and Cal_sw(4,0)=2 gives sw=1.
        If NORNELOR.Cal.Cal_sw(3, 0) <> 0 Or NORNELOR.Cal.Cal_sw(4, 0) <> 0 Then
            sw = 1
        Else
            sw = 0
        End If

        ' Calling Set_Grid_Doso again resets the layout and the row count to 20 before the data
        ' fill below; grid 2 is not reconfigured here and keeps its setup from Set_Control_Dos.
        Set_Grid_Doso(GridofDoso(i), 0, sw, i)
        ' The Integer is converted to Boolean, so any nonzero sw shows the group box.
        Gpb_gm0410.Visible = sw

        '狭い面ある時
        i = 1
        ' Cal_sw(4,0) goes straight in as sw_kh, so any nonzero value shows grid 1's kh columns
        ' and its group box.
        Set_Grid_Doso(GridofDoso(i), 0, NORNELOR.Cal.Cal_sw(4, 0), i)
        Gpb_gm0411.Visible = NORNELOR.Cal.Cal_sw(4, 0)

        If NORNELOR.khn.sw_jbk = 0 Then
            Label544.Text = "矢板天端以降の土層を設定します"
            Label272.Text = "矢板天端以降の土層を設定します"
        Else
            Label544.Text = "上部工天端以降の土層を設定します"
            Label272.Text = "上部工底面以降の土層を設定します"
        End If

        For i = 0 To 2
            Dim sw_fap As Integer
            ' Only grid 1 is drawn with sw_fap=1; grids 0 and 2 pass 0.
            If i = 1 Then
                sw_fap = 1
            Else
                sw_fap = 0
            End If
            '2016.09.27 Moshiki変更
            Set_Grid_Doso_Data(GridofDoso(i), 0, i)

            '4:上部の断面フィックス、1:地下水位表示　非表示
            Draw_Gmn.Draw_Dos_Pos(Pic_bm(i), _
                                  Pic_gm(i), _
                                  NORNELOR.khn.sw_kzo, _
                                  i, sw_fap, NORNELOR.khn.sw_jbk)
        Next i
    End Sub


    Public Sub Get_TabData_Dos()
        ' sw=0 makes each read recount the layers from the filled rows, so Ds(i).count can change
        ' here.
        For i As Integer = 0 To 2
            'テーブルからデータを取得
            Get_Grid_Doso_Data(GridofDoso(i), 0, i)
        Next i
    End Sub
    '-----------------------------------------------------------------------
    '　データチェック（戻り値 0 = 正常　　-1 = 異常有り）
    '-----------------------------------------------------------------------
    Public Function Chk_TabData_Dos() As Integer
        Dim ertn As Integer = 0

        For jw As Integer = 0 To 2

            ' When the counts differ, that Ds is not compared row by row, but the remaining Ds
            ' entries are still checked.
            If NORNELOR.Dos.Ds(jw).count <> CDY.Dos.Ds(jw).count Then
                ertn = -1
            Else
                For jd As Integer = 0 To NORNELOR.Dos.Ds(jw).count - 1

                    If NORNELOR.Dos.Ds(jw).lv(jd) <> CDY.Dos.Ds(jw).lv(jd) Then
                        ertn = -1
                    End If
                    If NORNELOR.Dos.Ds(jw).mdsFlag(jd) <> CDY.Dos.Ds(jw).mdsFlag(jd) Then
                        ertn = -1
                    End If
                    If NORNELOR.Dos.Ds(jw).sgnm(jd) <> CDY.Dos.Ds(jw).sgnm(jd) Then
                        ertn = -1
                    End If
                    If NORNELOR.Dos.Ds(jw).hgnm(jd) <> CDY.Dos.Ds(jw).hgnm(jd) Then
                        ertn = -1
                    End If
                    If NORNELOR.Dos.Ds(jw).mfai(jd) <> CDY.Dos.Ds(jw).mfai(jd) Then
                        ertn = -1
                    End If
                    If NORNELOR.Dos.Ds(jw).c0(jd) <> CDY.Dos.Ds(jw).c0(jd) Then
                        ertn = -1
                    End If
                    If NORNELOR.Dos.Ds(jw).ck(jd) <> CDY.Dos.Ds(jw).ck(jd) Then
                        ertn = -1
                    End If

                    ' ksw, Nt, Kh and E0 are compared for Ds(0) alone; differences in those fields
                    ' in Ds(1) or Ds(2) leave ertn at 0.
                    If jw = 0 Then
                        If NORNELOR.Dos.Ds(jw).ksw(jd) <> CDY.Dos.Ds(jw).ksw(jd) Then
                            ertn = -1
                        End If
                        If NORNELOR.Dos.Ds(jw).Nt(jd) <> CDY.Dos.Ds(jw).Nt(jd) Then
                            ertn = -1
                        End If
                        If NORNELOR.Dos.Ds(jw).Kh(jd) <> CDY.Dos.Ds(jw).Kh(jd) Then
                            ertn = -1
                        End If
                        If NORNELOR.Dos.Ds(jw).E0(jd) <> CDY.Dos.Ds(jw).E0(jd) Then
                            ertn = -1
                        End If
                    End If

                Next jd
            End If

        Next jw

        ' All fields are checked with no early exit. Any difference between NORNELOR and CDY gives -1.
        Return ertn

    End Function
    '-----------------------------------------------------------------------
    '　grid表示（モデルテーブルへの転送）
    '-----------------------------------------------------------------------
    Private Sub Set_Grid_Doso_Data(ByVal Grid As GARDENIA_GRID, ByVal sw As Integer, ByVal Index As Integer)

        Dim i As Integer
        Dim cg_swn As Integer

        ' cg_swn selects the two-choice soil mapping (0) or the three-choice mapping that includes
        ' 土圧 0 (1); only grid 2 can get 1.
        If Index = 0 Or Index = 1 Then
            '中詰部、腹付部
            cg_swn = 0
        Else
            '背面地盤
            If Ds_SKj0_sw = 0 Then
                cg_swn = 0
            Else
                cg_swn = 1
            End If
        End If

        '---------------------------------------------------
        ' DataGridView1に初期データを追加する
        '---------------------------------------------------
        If sw Then
            i = 0
        End If

        ' Rows are indexed directly, so Ds(Index).count must not exceed the grid's row count,
        ' which Set_Grid_Doso sets to 20.
        For i = 0 To NORNELOR.Dos.Ds(Index).count - 1  'モデルデータ全面転送
            'ヘッダー行に行番号を表示 
            Grid.Rows(i).HeaderCell.Value = Format(i + 1, "")
            ' Levels are shown with three decimals, e.g. 3.5 becomes "3.500".
            Grid.Rows(i).Cells(0).Value = Format(NORNELOR.Dos.Ds(Index).lv(i), "#0.000")
            '粘性土フラグ追加
            If cg_swn = 0 Then
                If NORNELOR.Dos.Ds(Index).mdsFlag(i) = 0 Then
                    Grid.Rows(i).Cells(1).Value = "砂質土"
                Else
                    Grid.Rows(i).Cells(1).Value = "粘性土"
                End If
            ElseIf NORNELOR.Dos.Ds(Index).mdsFlag(i) = 0 Then
                Grid.Rows(i).Cells(1).Value = "砂質土"
            ElseIf NORNELOR.Dos.Ds(Index).mdsFlag(i) = 1 Then
                Grid.Rows(i).Cells(1).Value = "粘性土"
            Else
                ' Any flag other than 0 or 1 shows as 土圧 0, e.g. 3.
                Grid.Rows(i).Cells(1).Value = "土圧 0"
            End If
            Grid.Rows(i).Cells(2).Value = Format(NORNELOR.Dos.Ds(Index).sgnm(i), "#0.000")
            Grid.Rows(i).Cells(3).Value = Format(NORNELOR.Dos.Ds(Index).hgnm(i), "#0.000")
            Grid.Rows(i).Cells(4).Value = Format(NORNELOR.Dos.Ds(Index).mfai(i), "#0.0")
            Grid.Rows(i).Cells(5).Value = Format(NORNELOR.Dos.Ds(Index).c0(i), "#0.000")
            Grid.Rows(i).Cells(6).Value = Format(NORNELOR.Dos.Ds(Index).ck(i), "#0.000")

            'データがないときはデフォルトとして砂質土を
            If NORNELOR.Dos.Ds(Index).ksw(i) = 0 Then NORNELOR.Dos.Ds(Index).ksw(i) = 1
            ' A ksw of 0 has just been replaced by 1 in NORNELOR.Dos itself, so filling the grid
            ' changes the model and can make Chk_TabData_Dos report a difference from CDY.Dos.
            Grid.Rows(i).Cells(8).Value = Format(NORNELOR.Dos.Ds(Index).ksw(i), "0")
            Grid.Rows(i).Cells(9).Value = Format(NORNELOR.Dos.Ds(Index).Nt(i), "#0.0")
            Grid.Rows(i).Cells(10).Value = Format(NORNELOR.Dos.Ds(Index).Kh(i), "#0.0")
            ' Values are shown rounded and Get_Grid_Doso_Data stores what is shown, so after any
            ' cell edit an E0 of 12.6 comes back as 13 and an mfai of 30.25 as 30.3.
            Grid.Rows(i).Cells(11).Value = Format(NORNELOR.Dos.Ds(Index).E0(i), "0")

        Next

        '余分な行をクリア
        For i = NORNELOR.Dos.Ds(Index).count To Grid.RowCount - 1
            ' Rows past the data are blanked so values from an earlier fill do not remain; the
            ' blank cell 0 is also what ends the layer count in Get_Grid_Doso_Data.
            Grid.Rows(i).HeaderCell.Value = " "
            For j As Integer = 0 To Grid.ColumnCount - 1
                Grid.Rows(i).Cells(j).Value = ""
            Next j
        Next i

        Grid.Set_GridofCellEditData()
        Grid.ClearSelection()
        ' Any exception raised while moving the current cell to (0,0) and clearing its selection
        ' is ignored.
        Try
            Grid.CurrentCell = Grid(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False

        Catch ex As Exception

        End Try


        ' The grid's GARDENIA_RowCount is kept equal to the model's layer count.
        Grid.GARDENIA_RowCount = NORNELOR.Dos.Ds(Index).count
    End Sub
    '-----------------------------------------------------------------------
    ' Sub Get_Grid_Doso_Data（）　データグリッドビュー内のデータ読み込み処理
    '-----------------------------------------------------------------------
    Private Sub Get_Grid_Doso_Data(ByVal Grid As GARDENIA_GRID, ByVal sw As Integer, ByVal Index As Integer)

        Dim i, k, cg_swn As Integer

        If Index = 0 Or Index = 1 Then
            '中詰部、腹付部
            cg_swn = 0
        Else
            '背面地盤
            If Ds_SKj0_sw = 0 Then
                cg_swn = 0
            Else
                cg_swn = 1
            End If
        End If

        k = 0
        ' EndEdit commits a cell still being edited, so the value just typed is the one that gets
        ' read.
        Grid.EndEdit()

        If sw = 0 Then
            'データの最終行を求める
            For i = 0 To Grid.RowCount - 1
                ' Counting stops at the first empty level cell; with rows 0 and 1 filled, row 2
                ' blank and row 3 filled, count becomes 2 and row 3 is dropped.
                If Grid.Rows(i).Cells(0).Value <> "" Then
                    k += 1
                Else
                    Exit For
                End If
            Next i

            If k <> NORNELOR.Dos.Ds(Index).count Then
                NORNELOR.Dos.Ds(Index).count = k
            End If
        Else
            ' A nonzero sw forces exactly one layer to be read, whatever the grid holds.
            NORNELOR.Dos.Ds(Index).count = 1
        End If

        For i = 0 To NORNELOR.Dos.Ds(Index).count - 1
            ' Val reads the leading number of the text, so "" gives 0 and "1.5m" gives 1.5.
            NORNELOR.Dos.Ds(Index).lv(i) = Val(Grid.Rows(i).Cells(0).Value)
            '粘性土フラグ追加
            If cg_swn = 0 Then
                ' In the two-choice mapping, anything other than 砂質土, including an empty cell,
                ' becomes flag 1.
                If Grid.Rows(i).Cells(1).Value = "砂質土" Then
                    NORNELOR.Dos.Ds(Index).mdsFlag(i) = 0
                Else
                    NORNELOR.Dos.Ds(Index).mdsFlag(i) = 1
                End If
            ElseIf Grid.Rows(i).Cells(1).Value = "砂質土" Then
                NORNELOR.Dos.Ds(Index).mdsFlag(i) = 0
            ElseIf Grid.Rows(i).Cells(1).Value = "粘性土" Then
                NORNELOR.Dos.Ds(Index).mdsFlag(i) = 1
            Else
                ' 土圧 0 and any other text are stored as 3, so a model flag of 2 shows as 土圧 0 and
                ' is written back as 3.
                NORNELOR.Dos.Ds(Index).mdsFlag(i) = 3
            End If
            NORNELOR.Dos.Ds(Index).sgnm(i) = Val(Grid.Rows(i).Cells(2).Value)
            NORNELOR.Dos.Ds(Index).hgnm(i) = Val(Grid.Rows(i).Cells(3).Value)
            NORNELOR.Dos.Ds(Index).mfai(i) = Val(Grid.Rows(i).Cells(4).Value)
            NORNELOR.Dos.Ds(Index).c0(i) = Val(Grid.Rows(i).Cells(5).Value)
            NORNELOR.Dos.Ds(Index).ck(i) = Val(Grid.Rows(i).Cells(6).Value)

            ' Columns 8–11 are read even when hidden, so their displayed values overwrite the
            ' model each time.
            NORNELOR.Dos.Ds(Index).ksw(i) = Val(Grid.Rows(i).Cells(8).Value)
            NORNELOR.Dos.Ds(Index).Nt(i) = Val(Grid.Rows(i).Cells(9).Value)
            NORNELOR.Dos.Ds(Index).Kh(i) = Val(Grid.Rows(i).Cells(10).Value)
            NORNELOR.Dos.Ds(Index).E0(i) = Val(Grid.Rows(i).Cells(11).Value)

        Next i

    End Sub


    '-----------------------------------------------------------------------
    ' Sub Btn_gm0400_Click（）データコピー
    '-----------------------------------------------------------------------
    Private Sub Btn_gm0400_Click(
                    ByVal sender As System.Object,
                    ByVal e As System.EventArgs _
              ) Handles Btn_gm0400.Click _
                      , Btn_gm0401.Click _
                      , Btn_gm0402.Click

        Dim sMsg As String
        Dim iNo As Integer
        Dim iCopyID(1) As Integer

        ' ボタンのインデックスを取得
        iNo = Val(Mid(CType(sender, Button).Name, 9, 2))

        '表示部データを、転送先を変えて代入
        sMsg = ("現在表示している土層データを")

        ' iNo comes from the button name's characters 9–10, e.g. Btn_gm0402 gives "02", which is
        ' 2; iCopyID lists the two other grids as copy targets.
        Select Case iNo
            Case 0
                sMsg = sMsg & vbCr & "中詰・陸側の土層データにコピーします" &
                    vbCr & "よろしいですか？"
                iCopyID(0) = 1
                iCopyID(1) = 2
            Case 1
                sMsg = sMsg & vbCr & "海側・陸側の土層データにコピーします" &
                    vbCr & "よろしいですか？"
                iCopyID(0) = 0
                iCopyID(1) = 2
            Case 2
                sMsg = sMsg & vbCr & "海側・中詰の土層データにコピーします" &
                    vbCr & "よろしいですか？"
                iCopyID(0) = 0
                iCopyID(1) = 1
        End Select


        ' Nothing is copied unless the user answers Yes.
        If AS_MSG(sMsg, vbQuestion + vbYesNo, "データのコピー", Nothing) = vbYes Then

            ' Every row is copied, blank ones included, so target rows below the source's data are
            ' cleared too, along with hidden columns; only grid cells change, and NORNELOR.Dos is
            ' left as it was.
            For irow As Integer = 0 To GridofDoso(iNo).RowCount - 1

                For idev As Integer = 0 To iCopyID.Length - 1
                    GridofDoso(iCopyID(idev)).Rows(irow).HeaderCell.Value = GridofDoso(iNo).Rows(irow).HeaderCell.Value
                Next

                For i As Integer = 0 To GridofDoso(iNo).ColumnCount - 1
                    For idev As Integer = 0 To iCopyID.Length - 1
                        GridofDoso(iCopyID(idev)).Rows(irow).Cells(i).Value = GridofDoso(iNo).Rows(irow).Cells(i).Value
                    Next
                Next
            Next

            ' Each target grid gets Set_GridofCellEditData after the copy, the same call
            ' Set_Grid_Doso_Data makes after filling a grid.
            For idev As Integer = 0 To iCopyID.Length - 1
                GridofDoso(iCopyID(idev)).Set_GridofCellEditData()
            Next

        End If

    End Sub
    '-----------------------------------------------------------------------
    ' Sub Bt_Help_Click（）ヘルプ選択サブルーチン
    '-----------------------------------------------------------------------
    Private Sub Bt_Help_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
             Handles Bt_Help0400.Click,
             Bt_Help0401.Click,
             Bt_Help0402.Click

        Dim Bt As Button = CType(sender, Button)

        ' The help indices come from the button name, e.g. Bt_Help0402 gives ik=4 from characters
        ' 8–9 and jk=2 from character 11.
        Dim ik As Integer = Val(Mid(Bt.Name, 8, 2))
        Dim jk As Integer = Val(Mid(Bt.Name, 11, 1))
        ' ヘルプを表示する
        Process.Start(Hlp_Lst.HlpEXE, Hlp_Lst.HlpNm(ik, jk))
    End Sub

    Private Sub GridofDoso00_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles GridofDoso00.CellContentClick

    End Sub

    Private Sub GridofDoso00_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles GridofDoso00.CellEndEdit, GridofDoso01.CellEndEdit, GridofDoso02.CellEndEdit
        Dim Grid As GARDENIA_GRID = sender
        ' The grid index comes from name characters 11–12, e.g. GridofDoso02 gives 2.
        Dim Index As Integer = Val(Mid(Grid.Name, 11, 2))

        ' Every finished cell edit rewrites that grid's layers in NORNELOR.Dos at once, recounting
        ' rows as in Get_TabData_Dos.
        Get_Grid_Doso_Data(Grid, 0, Index)

        ' When Tab_C007.Tag on FrmM_MskDat is nonzero, the flag is set and that form rereads its
        ' data after the soil layers change.
        If FrmM_MskDat.Tab_C007.Tag <> 0 Then
            File_Moshiki_Flg = True
            FrmM_MskDat.Get_Moshiki_Data()
        End If
    End Sub


    '-----------------------------------------------------------------------
    ' Sub Set_Grid_Doso（）土層グリッドの設定
    '   sw_kind : 0=砂質土・粘性土、それ以外=土圧 0 も選べる（陸側）
    '   sw_kh   : 0 以外で kh値の計算方法・N値・kh・E0 の列（と見出しパネル）を表示
    '-----------------------------------------------------------------------
    Private Sub Set_Grid_Doso(ByVal Grid As GARDENIA_GRID, ByVal sw_kind As Integer, ByVal sw_kh As Integer, ByVal Index As Integer)
        Dim i As Integer

        ' Columns 0–11 are addressed below, and column 1 holds the soil-type combo whose choices
        ' depend on sw_kind.
        Grid.Set_GridofRowCount_TxtAll(12)
        '土質
        If sw_kind = 0 Then
            Grid.Set_GridofCol_ComboBox(1, "砂質土|粘性土")
        Else
            Grid.Set_GridofCol_ComboBox(1, "砂質土|粘性土|土圧 0")
        End If

        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.DefaultCellStyle.Font = moFnt
        '列見出しはパネル（幅－1 が列幅）
        Grid.ColumnHeadersHeight = 5

        ' Every column starts at 76 wide, and the soil-type column is then narrowed to 62.
        For i = 0 To Grid.ColumnCount - 1
            Grid.Columns(i).Width = 76
        Next
        Grid.Columns(1).Width = 62
        '列7は使わない
        Grid.Columns(7).Visible = False
        ' Columns 8–11 and their header panels in row Index are shown or hidden together, so
        ' Pnl_gm040 must already be filled.
        For i = 8 To 11
            Grid.Columns(i).Visible = (sw_kh <> 0)
            Pnl_gm040(Index, i).Visible = (sw_kh <> 0)
        Next

        ' Twenty rows exist, and Set_Grid_Doso_Data requires the layer count to fit within them.
        Grid.RowCount = 20
        For i = 0 To Grid.RowCount - 1
            Grid.Rows(i).Height = 21
        Next
        Grid.RowHeadersWidth = 49

        '幅（表示列＋縦スクロールバー）と高さ（10行分）
        Dim tWidth As Long = Grid.RowHeadersWidth
        For i = 0 To Grid.ColumnCount - 1
            If Grid.Columns(i).Visible = True Then
                tWidth = tWidth + Grid.Columns(i).Width
            End If
        Next
        Grid.BorderStyle = BorderStyle.None
        ' With sw_kh=0 the width is 49 + 76 + 62 + 5×76 = 567, plus 18 gives 585; with sw_kh
        ' nonzero columns 8–11 add 304, giving 889.
        Grid.Width = CInt(tWidth) + 18
        ' 5 + 21×10 = 215, so ten of the twenty rows are visible and the rest scroll.
        Grid.Height = Grid.ColumnHeadersHeight + Grid.Rows(0).Height * 10

        ' Set_Grid_Doso_Data と同じ書式
        Grid.Set_KetaMoji(0, "#0.000", True)
        Grid.Set_KetaMoji(2, "#0.000", True)
        Grid.Set_KetaMoji(3, "#0.000", True)
        Grid.Set_KetaMoji(4, "#0.0", True)
        Grid.Set_KetaMoji(5, "#0.000", True)
        Grid.Set_KetaMoji(6, "#0.000", True)
        Grid.Set_KetaMoji(8, "0", True)
        Grid.Set_KetaMoji(9, "#0.0", True)
        Grid.Set_KetaMoji(10, "#0.0", True)
        Grid.Set_KetaMoji(11, "0", True)

        Grid.GARDENIA_LineNoFlag = True
        Grid.GARDENIA_EnterFlg = True
        Grid.GARDENIA_LineMenuFlag = True
    End Sub

End Class
