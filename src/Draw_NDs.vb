''' <summary>
''' Draws a cross-section of a sheet pile wall and its 控え工 members into a PictureBox, fitting
''' elevations from NORNELOR.khn and member rows from AEC_GRID grids to pixels. Draw_Moshiki fixes
''' the pixel frame. Mk_MIN_MAX_X and Mk_MIN_MAX_Y find the data ranges. MK_Scl_Y and then MK_Scl_X
''' turn those ranges into pixels-per-unit scales, and Draw_Kozo and Draw_Kju paint using them. All
''' of these share the class-level frame, range and scale fields, so the order matters: the scale
''' methods read the frame and ranges, MK_Scl_X also reads y_scl, and each draw method returns
''' without drawing while the scale it checks is still 0.
''' </summary>
Public Class Draw_NDs

    Dim x_min, x_max As Double
    Dim y_min, y_max As Double
    Dim x_scl, y_scl As Double
    Dim zx_min, zx_max As Integer
    Dim zy_min, zy_max As Integer

    ''' <summary>
    ''' Typed as Object, so the .size reads in Draw_Kozo are late-bound at run time; size times
    ''' f_scl (11 × 1.33 ≈ 14.6) serves as the pixel height of one text line, and half of that as a
    ''' character width.
    ''' </summary>
    Dim obFnt As Object = New Font("ＭＳ ゴシック", 11)
    Dim f_scl As Double = 1.33

    Dim Dot_MPen As New Pen(Color.Magenta, 1)  'マゼンタ色のペン
    ''' <summary>
    ''' Alpha 178 of 255 lets lines drawn earlier show through the member fills from Draw_Kju;
    ''' Dos_Brsh below uses alpha 76 for the larger body polygon in Draw_Kozo.
    ''' </summary>
    Dim PDosBrsh As New SolidBrush(Color.FromArgb(178, Color.Orange.R, Color.Orange.G, Color.Orange.B)) ' 不透明
    Dim Dos_Brsh As New SolidBrush(Color.FromArgb(76, Color.Goldenrod.R, Color.Goldenrod.G, Color.Goldenrod.B)) ' 不透明
    '==========================================================
    '   Draw_Moshiki() ･･･  Pictureの作図設定  2016/03
    '==========================================================
    Public Sub Draw_Moshiki(ByVal Pic_gm As PictureBox)
        ' Keeps margins of 10 px left and right, 20 px at the top and 10 px at the bottom;
        ' ClientRectangle starts at 0,0, so Width and Height act as the right and bottom edges.
        zx_min = Pic_gm.ClientRectangle.Left + 10
        zx_max = Pic_gm.ClientRectangle.Width - 10
        zy_min = Pic_gm.ClientRectangle.Top + 20
        zy_max = Pic_gm.ClientRectangle.Height - 10

        ' Set once here; every level line in Draw_Kozo is drawn dashed with this pen.
        Dot_MPen.DashStyle = Drawing2D.DashStyle.Dash

    End Sub
    '==========================================================
    '   Mk_MIN_MAX_X() ･･･ X軸方向 Max/Min の検出 2016/04
    '==========================================================
    Public Sub Mk_MIN_MAX_X(ByVal Grid As AEC_GRID)

        ' Ken counts complete rows. w_max and w_min start at 0, so the range always includes 0:
        ' rows with 30/60 and 20/45 give w_min 0 and w_max 60.
        Dim Ken As Integer = 0
        Dim w_max As Double, w_min As Double
        For i As Integer = 0 To Grid.Rows.Count - 1
            ' Skips any row with an empty cell in columns 0 to 3, and rows after a gap
            ' are still measured.
            If Not (Grid.Rows(i).Cells(0).Value <> "" And Grid.Rows(i).Cells(1).Value <> "" And Grid.Rows(i).Cells(2).Value <> "" And Grid.Rows(i).Cells(3).Value <> "") Then
                Continue For
            Else
                ' Columns 2 and 3 are both horizontal positions and both feed the max and min; Val
                ' reads a leading number and gives 0 for text that does not start with one.
                If w_max < Val(Grid.Rows(i).Cells(2).Value) Then
                    w_max = Val(Grid.Rows(i).Cells(2).Value)
                End If

                If w_max < Val(Grid.Rows(i).Cells(3).Value) Then
                    w_max = Val(Grid.Rows(i).Cells(3).Value)
                End If

                If w_min > Val(Grid.Rows(i).Cells(2).Value) Then
                    w_min = Val(Grid.Rows(i).Cells(2).Value)
                End If

                If w_min > Val(Grid.Rows(i).Cells(3).Value) Then
                    w_min = Val(Grid.Rows(i).Cells(3).Value)
                End If

                Ken = Ken + 1
            End If
        Next
        ' With no complete row the range stays 0 to 0, which MK_Scl_X turns into x_scl 0, so
        ' Draw_Kju draws nothing.
        If Ken = 0 Then
            w_max = 0 : w_min = 0
        End If
        x_max = w_max : x_min = w_min

        ' Widens a small range to a maximum of 100: with w_max 60 and w_min 0, x_max becomes 100
        ' and x_min stays 0, giving the same scale as any data up to 100.
        If Ken > 0 Then
            If w_max < 100.0 Then
                x_max = 100.0
            End If
        End If

    End Sub
    '==========================================================
    '   Mk_MIN_MAX_Y() ･･･ Y軸方向 Max/Min の検出 2016/04
    '==========================================================
    Public Sub Mk_MIN_MAX_Y()

        ' The top elevation is chosen by the same switch test as in Draw_Kozo: yt_tnb only when
        ' sw_jbk and sw_ytb are both 0, otherwise ti_tnb; the bottom is always kgn_ps.
        If NORNELOR.khn.sw_jbk = 0 Then  'ブロック天端高
            If NORNELOR.khn.sw_ytb = 0 Then  '天端高
                y_max = NORNELOR.khn.yt_tnb
            Else '天端高(応急 = 0 ,暫定 = 1),水位(通常 = 1 ,災害 = 2)
                y_max = NORNELOR.khn.ti_tnb
            End If
        Else
            y_max = NORNELOR.khn.ti_tnb
        End If
        y_min = NORNELOR.khn.kgn_ps
        Dim w_max As Double
        Dim w_min As Double
        ' Pads the range so the end lines stay inside the picture. A span under 10 gets 1 unit on
        ' each side, so 2 and -5 become 3 and -6. A larger span gets 10% on each side, so 3 and
        ' -20 (span 23) become 5.3 and -22.3.
        If y_max = 0 And y_min = 0 Then  '天端高と矢板下端が 0 の場合の対策
            w_max = 0 : w_min = 0
        ElseIf y_max - y_min < 10 Then
            w_max = y_max + 1 : w_min = y_min - 1
        Else
            w_max = y_max + (y_max - y_min) * 0.1
            w_min = y_min - (y_max - y_min) * 0.1
        End If
        y_min = w_min
        y_max = w_max

    End Sub
    '==========================================================
    '   MK_Scl_X() ･･･ X軸方向スケール作成 2016/04
    '==========================================================
    Public Sub MK_Scl_X()

        ' Only half the frame width less 20 px is used, because Draw_Kju draws members outward
        ' from 20 px either side of the centre. A 600 px picture gives (590 - 10) / 2 - 20 = 270
        ' px, and a range of 0 to 100 gives x_scl 2.7.
        Dim w_Valu As Integer = (zx_max - zx_min) / 2 - 20
        Dim h_Valu As Double = x_max - x_min

        ' An empty range leaves x_scl at 0, which Draw_Kju checks to skip drawing.
        If h_Valu = 0 Then
            x_scl = 0
            Exit Sub
        Else
            x_scl = w_Valu / h_Valu
        End If

        ' Reads y_scl, so MK_Scl_Y must run first. Once it has set a nonzero y_scl, this rebuilds
        ' the same y_min and y_max, because the frame height divided by y_scl equals the span.
        Dim c_l As Double = (y_min + y_max) / 2
        ' 　描画領域半分を同スケールで広げる
        y_min = c_l - (zy_max - zy_min) / y_scl / 2
        y_max = c_l + (zy_max - zy_min) / y_scl / 2

    End Sub
    '==========================================================
    '   MK_Scl_Y() ･･･ Y軸方向スケール作成 2016/01
    '==========================================================
    Public Sub MK_Scl_Y()

        ' Uses the full frame height, unlike MK_Scl_X. A 400 px picture gives 390 - 20 = 370 px,
        ' and the padded span 5.3 to -22.3 (27.6) gives y_scl of about 13.4 px per unit.
        Dim w_Valu As Integer = (zy_max - zy_min)
        Dim h_Valu As Double = y_max - y_min

        ' A zero span leaves y_scl at 0, which makes Draw_Kozo skip drawing; Mk_MIN_MAX_Y produces
        ' this when the top level and kgn_ps are both 0.
        If h_Valu = 0 Then
            y_scl = 0
            Exit Sub
        Else
            y_scl = w_Valu / h_Valu
        End If

        ' 　中央を基準に変更した縮尺に合わせる
        Dim c_l As Double = (y_min + y_max) / 2
        y_min = c_l - w_Valu / y_scl / 2
        y_max = c_l + w_Valu / y_scl / 2

    End Sub
    '==========================================================
    '   Draw_Kozo()
    '==========================================================
    Public Sub Draw_Kozo(Pic_bm As Graphics)

        Dim cntD As Integer
        Dim h_level As Double
        Dim h_level2 As Double

        Dim Ys As Single
        Dim Ys2 As Single
        Dim Xs As Single
        Dim Xe As Single

        Dim Lbl_txt As String
        Dim DosPoint(5) As Point

        '  y_scl = 0 ･･･ 初期値の '0' から変更された場合は図を作成する
        If y_scl = 0 Then
            Exit Sub
        Else
            '================================================
            '   控え工有り･無しに関係なく矢板下端側の作図
            '================================================
            h_level = NORNELOR.khn.kgn_ps
            ' h_level2 equals h_level, so the first line runs horizontally across the whole frame
            ' at kgn_ps, and Ys2 keeps that row as the lower end of the wall lines drawn later.
            h_level2 = h_level
            ' Every elevation maps to a pixel row as Int((y_max - level) * y_scl), so higher
            ' levels are drawn higher and y_max lands on row 0; with y_max 5.3 and y_scl 13.4,
            ' level -20 gives row 339.
            Ys = Int((y_max - h_level) * y_scl)
            Ys2 = Int((y_max - h_level2) * y_scl)
            Xs = zx_min : Xe = zx_max
            Pic_bm.DrawLine(Pens.White, Xs, Ys, Xe, Ys2)

            '================================================
            '   上部工天端高の作図
            '================================================
            If NORNELOR.khn.sw_jbk = 0 Then  'ブロック天端高
                If NORNELOR.khn.sw_ytb = 0 Then  '天端高
                    h_level = NORNELOR.khn.yt_tnb
                Else '天端高(応急 = 0 ,暫定 = 1),水位(通常 = 1 ,災害 = 2)
                    h_level = NORNELOR.khn.ti_tnb
                End If
            Else
                h_level = NORNELOR.khn.ti_tnb
            End If
            Ys = Int((y_max - h_level) * y_scl)
            ' Xs is the frame centre; the wall faces are drawn 20 px either side of it, matching
            ' the Sxs origins used in Draw_Kju.
            Xs = zx_min + (zx_max - zx_min) / 2
            ''-----------------------------------
            '''  固定寸法 --> 切片の寸法幅設定場所
            ''-----------------------------------
            cntD = 0
            ' The six points run from kgn_ps at the left edge up to kt_lvl, across to the wall's
            ' left face, up to the top level, across to the right edge and back down to kgn_ps.
            ' The left side is therefore filled only below kt_lvl and the right side up to the top
            ' level; point 5 reuses point 0's Y.
            h_level = NORNELOR.khn.kgn_ps
            DosPoint(cntD).X = zx_min : DosPoint(cntD).Y = Int((y_max - h_level) * y_scl)
            cntD += 1
            h_level = NORNELOR.khn.kt_lvl
            DosPoint(cntD).X = zx_min : DosPoint(cntD).Y = Int((y_max - h_level) * y_scl)
            cntD += 1
            DosPoint(cntD).X = Xs - 20 : DosPoint(cntD).Y = Int((y_max - h_level) * y_scl)
            cntD += 1
            DosPoint(cntD).X = Xs - 20 : DosPoint(cntD).Y = Ys
            cntD += 1
            DosPoint(cntD).X = zx_max : DosPoint(cntD).Y = Ys
            cntD += 1
            DosPoint(cntD).X = zx_max : DosPoint(cntD).Y = DosPoint(0).Y

            Pic_bm.FillPolygon(Dos_Brsh, DosPoint)

            '================================================
            '   鉄筋バーの太さ分移動する
            '================================================
            Pic_bm.DrawLine(Pens.White, Xs - 20, Ys, Xs - 20, Ys2)
            ' With the line before it, draws the two wall faces 40 px apart from the top row down
            ' to the kgn_ps row; the next line caps the right side at the top level out to zx_max.
            Pic_bm.DrawLine(Pens.White, Xs + 20, Ys, Xs + 20, Ys2)
            Pic_bm.DrawLine(Pens.White, Xs - 20, Ys, Xe, Ys)

            ' h_level was overwritten with kgn_ps and kt_lvl for the polygon, so the top level is
            ' chosen again before labelling, while Ys still holds its row.
            If NORNELOR.khn.sw_jbk = 0 Then  'ブロック天端高
                If NORNELOR.khn.sw_ytb = 0 Then  '天端高
                    h_level = NORNELOR.khn.yt_tnb
                Else '天端高(応急 = 0 ,暫定 = 1),水位(通常 = 1 ,災害 = 2)
                    h_level = NORNELOR.khn.ti_tnb
                End If
            Else
                h_level = NORNELOR.khn.ti_tnb
            End If
            ''''-----------------------------------
            '''' 上部工天端高の文字列作成
            ''''-----------------------------------
            Lbl_txt = "上部工天端高"
            Pic_bm.DrawLine(Dot_MPen, zx_min, Ys, Xs - 25, Ys)
            ' Labels sit one text-line height above their dashed line, starting at zx_min.
            Pic_bm.DrawString(Lbl_txt, obFnt, Brushes.Lime, zx_min, Ys - obFnt.size * f_scl)

            Lbl_txt = Format(h_level, "#0.000")
            ' Right-aligns the value roughly at half a line height per character: "3.000" takes 5
            ' × 14.63 × 0.5 ≈ 36.6 px, so it starts about 46.6 px left of zx_max. The format gives
            ' three decimals and at least one integer digit, so -12.5 becomes -12.500.
            Pic_bm.DrawString(Lbl_txt, obFnt, Brushes.Lime, zx_max - Lbl_txt.Length * obFnt.size * f_scl * 0.5 - 10, Ys - obFnt.size * f_scl)

            ' The superstructure bottom is drawn only when it differs from the top level, and its
            ' label goes below its line rather than above.
            If h_level <> NORNELOR.khn.tn_tei Then
                ''''-----------------------------------
                '''' 上部工底面高の文字列作成
                ''''-----------------------------------
                Lbl_txt = "上部工底面高"
                h_level = NORNELOR.khn.tn_tei
                Ys = Int((y_max - h_level) * y_scl)
                ' Unlike the top and kgn_ps lines, which stop at Xs - 25 short of the wall, this
                ' line and the seabed line span the full frame width.
                Pic_bm.DrawLine(Dot_MPen, zx_min, Ys, zx_max, Ys)
                Pic_bm.DrawString(Lbl_txt, obFnt, Brushes.Lime, zx_min, Ys)
                Lbl_txt = Format(h_level, "#0.000")
                Pic_bm.DrawString(Lbl_txt, obFnt, Brushes.Lime, zx_max - Lbl_txt.Length * obFnt.size * f_scl * 0.5 - 10, Ys - obFnt.size * f_scl)
            End If
            ''''-----------------------------------
            '''' 海底面高の文字列作成
            ''''-----------------------------------
            Lbl_txt = "設計海底面高"
            h_level = NORNELOR.khn.kt_lvl
            Ys = Int((y_max - h_level) * y_scl)
            Pic_bm.DrawLine(Dot_MPen, zx_min, Ys, zx_max, Ys)
            Pic_bm.DrawString(Lbl_txt, obFnt, Brushes.Lime, zx_min, Ys - obFnt.size * f_scl)

            Lbl_txt = Format(h_level, "#0.000")
            Pic_bm.DrawString(Lbl_txt, obFnt, Brushes.Lime, zx_max - Lbl_txt.Length * obFnt.size * f_scl * 0.5 - 10, Ys - obFnt.size * f_scl)

            ''''-----------------------------------
            '''' 矢板下端高の文字列作成
            ''''-----------------------------------
            Lbl_txt = "矢板下端高"
            h_level = NORNELOR.khn.kgn_ps
            Ys = Int((y_max - h_level) * y_scl)
            ' Stops 5 px short of the left wall face, like the top-level line.
            Pic_bm.DrawLine(Dot_MPen, zx_min, Ys, Xs - 25, Ys)
            Pic_bm.DrawString(Lbl_txt, obFnt, Brushes.Lime, zx_min, Ys - obFnt.size * f_scl)
            Lbl_txt = Format(h_level, "#0.000")
            Pic_bm.DrawString(Lbl_txt, obFnt, Brushes.Lime, zx_max - Lbl_txt.Length * obFnt.size * f_scl * 0.5 - 10, Ys - obFnt.size * f_scl)
        End If
    End Sub
    '==========================================================
    '   Draw_Kju() ･･･ 控え工の作図 2016/04
    ' Index = 0(海側の 1本目), Index = 1(海側の 2本目), Index = 2(陸側の 1本目)
    '==========================================================
    Public Sub Draw_Kju(ByVal Pic_bm As Graphics, ByVal Grid As AEC_GRID, ByVal Index As Integer)

        Dim Ys As Double
        Dim Xs As Double, Xe As Double
        Dim Ye As Double
        Dim Xs_s As Single, Ys_s As Single
        Dim Xs_e As Single, Ye_s As Single
        Dim DosPoint(3) As Point
        Dim cntD As Integer
        Dim Sxs As Single  '座標[基準] Start
        Dim Ksx As Single  'Calc. x 方向

        ' Returns when x_scl is 0, which MK_Scl_X leaves for an empty x range.
        If x_scl = 0 Then
            Exit Sub
        Else
            ' Xs_s first holds the frame centre. Each Index sets an origin on a wall face 20 px
            ' from it, plus a direction: 0 grows left from the left face, 1 grows right from the
            ' left face, and 2 grows right from the right face.
            Xs_s = (zx_max + zx_min) / 2
            Select Case Index
                Case 0
                    Sxs = Xs_s - 20
                    Ksx = -1
                Case 1
                    Sxs = Xs_s - 20
                    Ksx = 1
                Case 2
                    Sxs = Xs_s + 20
                    Ksx = 1
            End Select
            ''''-----------------------------------
            '''' 控え工の図形の作成
            ''''-----------------------------------
            For i As Integer = 0 To Grid.Rows.Count - 1
                ' Uses the same complete-row test as Mk_MIN_MAX_X, so x_min and x_max cover
                ' exactly the rows drawn here; columns 0 and 1 are elevations, and columns 2 and 3
                ' are horizontal distances.
                If (Grid.Rows(i).Cells(0).Value <> "" And Grid.Rows(i).Cells(1).Value <> "" And Grid.Rows(i).Cells(2).Value <> "" And Grid.Rows(i).Cells(3).Value <> "") Then
                    Ys = Val(Grid.Rows(i).Cells(0).Value)
                    Ye = Val(Grid.Rows(i).Cells(1).Value)
                    Xs = Val(Grid.Rows(i).Cells(2).Value)
                    Xe = Val(Grid.Rows(i).Cells(3).Value)

                    ' Distances are scaled from x_min and mirrored by Ksx: with centre 300, x_min
                    ' 0, x_scl 2.7 and Xs 10, Index 0 gives Int(27) × -1 + 280 = 253.
                    Xs_s = Int((Xs - x_min) * x_scl) * Ksx + Sxs
                    Ys_s = Int((y_max - Ys) * y_scl)

                    Xs_e = Int((Xe - x_min) * x_scl) * Ksx + Sxs
                    Ye_s = Int((y_max - Ye) * y_scl)

                    ' The four points form a quadrilateral from the wall face out to Xs at the
                    ' column 0 elevation and out to Xe at the column 1 elevation, so differing Xs
                    ' and Xe give a sloped outer edge.
                    cntD = 0
                    DosPoint(cntD).X = Sxs : DosPoint(cntD).Y = Ys_s
                    cntD += 1
                    DosPoint(cntD).X = Xs_s : DosPoint(cntD).Y = Ys_s
                    cntD += 1
                    DosPoint(cntD).X = Xs_e : DosPoint(cntD).Y = Ye_s
                    cntD += 1
                    DosPoint(cntD).X = Sxs : DosPoint(cntD).Y = Ye_s

                    Pic_bm.FillPolygon(PDosBrsh, DosPoint)
                End If
            Next
        End If
    End Sub

End Class
