' Draws explanatory diagrams for a sheet-pile structure onto a Graphics supplied by the caller,
' then invalidates the PictureBox passed with it so the picture is repainted. Every drawing Sub
' except Draw_Arrow clears the surface and builds its picture in pixel coordinates. Most of them
' multiply by a local scale of 1.25. Each disposes the fonts it created, so a call leaves nothing
' behind except on the shared pens and brushes. Set_Jbk_And_Dos_Brush must run before Draw_JBK,
' Draw_Dos_Pos and Draw_Gyk_Pos, because those fill with Jbk_Brush or Dos_Brush, which stay
' Nothing until then. Draw_Jsn_CD and Draw_Jsn_CD_h call Draw_Arrow for their red arrows, while
' Draw_JBK and Draw_Dos_Pos plot values read from Include.NORNELOR.
Option Explicit On
Imports System.Drawing.Drawing2D

Module Draw_Gmn
    ''' <summary>
    ''' Nothing until Set_Jbk_And_Dos_Brush runs; Draw_JBK fills the grid-defined polygon with it.
    ''' </summary>
    Dim Jbk_Brush As SolidBrush
    ''' <summary>
    ''' Nothing until Set_Jbk_And_Dos_Brush runs; Draw_Dos_Pos and Draw_Gyk_Pos use it for every
    ''' ground area that is not highlighted.
    ''' </summary>
    Dim Dos_Brush As SolidBrush

    ''' <summary>
    ''' These two pens are shared by all callers. Draw_JBK and Draw_Dos_Pos set their DashStyle to
    ''' Dash on each call, so they draw solid until one of those methods has run once.
    ''' </summary>
    Dim Dot_BPen As New Pen(Color.Blue, 1)
    Dim Dot_MPen As New Pen(Color.Magenta, 1)
    ''' <summary>
    ''' Module-wide scale of 1.33. Most Subs declare a local f_scl! of 1.25 that hides this field.
    ''' Draw_JBK has no local copy and so spaces its labels with 1.33, and Draw_Khn reaches this
    ''' field explicitly as Draw_Gmn.f_scl when it centres one label.
    ''' </summary>
    Private f_scl# = 1.33

    ''' <summary>
    ''' Creates the two module brushes; call it once before any method that fills with Jbk_Brush or
    ''' Dos_Brush. Calling it again replaces both brushes with new objects.
    ''' </summary>
    Public Sub Set_Jbk_And_Dos_Brush()
        ' Alpha 128 makes this gray half transparent, so in Draw_JBK the grid lines drawn before
        ' the polygon still show through its fill.
        Jbk_Brush = New SolidBrush(Color.FromArgb(128, 128, 128, 128))
        ' Opaque brown with the same RGB that Draw_Khn uses to clear its background, so ground
        ' areas look alike in both pictures.
        Dos_Brush = New SolidBrush(Color.FromArgb(255, 165, 82, 25))
    End Sub

    ''' <summary>
    ''' Draws a labelled cross-section anchored to the right edge of Pic_gm. B adds the gray polygon
    ''' and its two extra level labels. sw picks the label set: 0 gives structural levels and the
    ''' width dimension, 1 gives design water levels, and any other value gives the second
    ''' water-level set with a different title.
    ''' </summary>
    Public Sub Draw_Khn(Pic_bm As Graphics, Pic_gm As PictureBox, B As Boolean, sw%)
        Dim s$
        Dim i&, ix&, iy&
        Dim y As Long
        Dim px(6) As Point
        Dim x1&, y1&, x2&
        Dim KX&, KY&
        Dim f_scl! = 1.25

        ' KX places the drawing a fixed distance from the right edge, so the picture follows the
        ' box width. Example: a width of 400 gives 400 - 327.5 = 72.5, which Long conversion
        ' rounds to 72. KY = 112.5 rounds to even, giving 112.
        x2 = Pic_gm.ClientRectangle.Width
        KX = x2 - 262 * f_scl!
        KY = 90 * f_scl!

        ' Fills the seven vertices of the outline used when B is True. Each offset is multiplied
        ' by 1.25 and shifted by KX,KY; assigning to Point.X/Y rounds to whole pixels.
        i = 0
        px(i).X = 70 * f_scl! + KX : px(i).Y = KY - 40 * f_scl!
        i = i + 1
        px(i).X = 70 * f_scl! + KX : px(i).Y = KY + 18 * f_scl!
        i = i + 1
        px(i).X = 75 * f_scl! + KX : px(i).Y = KY + 18 * f_scl!
        i = i + 1
        px(i).X = 194 * f_scl! + KX : px(i).Y = KY + 18 * f_scl!
        i = i + 1
        px(i).X = 194 * f_scl! + KX : px(i).Y = KY - 13 * f_scl!
        i = i + 1
        px(i).X = 117 * f_scl! + KX : px(i).Y = KY - 13 * f_scl!
        i = i + 1
        px(i).X = 90 * f_scl! + KX : px(i).Y = KY - 40 * f_scl!
        i = i + 1

        Dim f_14 As New Font("ＭＳ ゴシック", 12)
        Dim f_12 As New Font("ＭＳ ゴシック", 12)
        Dim f_11 As New Font("ＭＳ ゴシック", 11)

        ' Clears to the same brown as Dos_Brush. The black fills that follow leave brown only
        ' below and to the right of the structure.
        Pic_bm.Clear(Color.FromArgb(165, 82, 25))
        x2 = Pic_gm.ClientRectangle.Width

        Pic_bm.DrawLine(Pens.White, 75 * f_scl! + KX, y, 261 * f_scl! + KX, y)

        ' Blacks out the top band down to KY+1, then a block left of the front sheet down to about
        ' 101*1.25 below KY. The ground therefore appears only under that block and right of it.
        Pic_bm.FillRectangle(Brushes.Black, 0, 0!, CSng(x2), KY + 1)
        Pic_bm.FillRectangle(Brushes.Black, 0, KY, 77 * f_scl! + KX, 101 * f_scl!)

        ' x1,y1 mark the top of the front sheet. ix,iy keep the front-sheet x and the sheet
        ' bottom, because x1 is later moved to the rear sheet; the width dimension then spans ix
        ' to x1.
        x1 = 77 * f_scl! + KX               '矢板組天端高の基準線
        y1 = KY
        ix = 77 * f_scl! + KX               '矢板組下端高の基準線
        iy = KY + 248 * f_scl!

        ' The gray polygon and its white outline are drawn after the black fills and before the
        ' sheets, so the sheets overlap its lower edge.
        If (B = True) Then
            Pic_bm.FillPolygon(Brushes.Gray, px)
            Pic_bm.DrawPolygon(Pens.White, px)
        End If

        '矢板組(2Sheets)の描画
        Pic_bm.FillRectangle(Brushes.LightSkyBlue, x1, y1 + 9 * f_scl!, 109 * f_scl!, 3 * f_scl!)
        Pic_bm.DrawRectangle(Pens.White, x1, y1 + 9 * f_scl!, 109 * f_scl!, 3)
        ' Each sheet is a 5-pixel-wide bar centred on its reference x (x1-2 to x1+2), 249*1.25
        ' tall from the top line.
        Pic_bm.FillRectangle(Brushes.DodgerBlue, x1 - 2, y1, 5, 249 * f_scl!)
        Pic_bm.DrawRectangle(Pens.White, x1 - 2, y1, 5, 249 * f_scl!)
        ' Moves x1 to the rear sheet; from here on x1 is the rear-sheet x for the rest of the
        ' method.
        x1 = 186 * f_scl! + KX
        Pic_bm.FillRectangle(Brushes.DodgerBlue, x1 - 2, y1, 5, 249 * f_scl!)
        Pic_bm.DrawRectangle(Pens.White, x1 - 2, y1, 5, 249 * f_scl!)

        ' Each label in this branch is drawn 15*1.25 pixels above the y of its lime leader line,
        ' and the leader runs from the left margin to just short of the structure.
        If (sw = 0) Then                        '主構造名の描画
            If (B = True) Then
                s = "上部工天端高"
                ' These two levels are labelled only when B is True, which is also when the gray
                ' polygon is present to point at.
                Pic_bm.DrawString(s, f_12, Brushes.Cyan, 15 * f_scl!, y1 - 15 * f_scl! - 40 * f_scl!)
                Pic_bm.DrawLine(Pens.Lime, 10 * f_scl!, y1 - 40 * f_scl!, 65 * f_scl! + KX, y1 - 40 * f_scl!)

                s = "上部工底面高"
                ' The bottom-level leader is a dog-leg: level at y1+36*1.25 to 50*1.25+KX, then up
                ' to y1+18*1.25, then across to 65*1.25+KX, so it ends beside the polygon.
                Pic_bm.DrawString(s, f_12, Brushes.Cyan, 15 * f_scl!, y1 + 18 * f_scl! * 2 - 15 * f_scl!)
                Pic_bm.DrawLine(Pens.Lime, 10 * f_scl!, y1 + 18 * f_scl! * 2, 50 * f_scl! + KX, y1 + 18 * f_scl! * 2)
                Pic_bm.DrawLine(Pens.Lime, 50 * f_scl! + KX, y1 + 18 * f_scl! * 2, 60 * f_scl! + KX, y1 + 18 * f_scl! * 1)
                Pic_bm.DrawLine(Pens.Lime, 60 * f_scl! + KX, y1 + 18 * f_scl! * 1, 65 * f_scl! + KX, y1 + 18 * f_scl! * 1)
            End If

            s = "矢板天端高"
            Pic_bm.DrawString(s, f_12, Brushes.Cyan, 15 * f_scl!, y1 + 0 - 15 * f_scl!)
            Pic_bm.DrawLine(Pens.Lime, 10 * f_scl!, y1 + 0, 65 * f_scl! + KX, y1 + 0)

            s = "タイ材取付点高"
            Pic_bm.DrawString(s, f_12, Brushes.Cyan, 15 * f_scl!, y1 + 18 * f_scl! * 1 - 15 * f_scl!)
            ' Same dog-leg pattern, from y1+18*1.25 up to y1+9*1.25, which is the row of the
            ' light-blue tie bar drawn above.
            Pic_bm.DrawLine(Pens.Lime, 10 * f_scl!, y1 + 18 * f_scl! * 1, 55 * f_scl! + KX, y1 + 18 * f_scl! * 1)
            Pic_bm.DrawLine(Pens.Lime, 55 * f_scl! + KX, y1 + 18 * f_scl! * 1, 60 * f_scl! + KX, y1 + 9 * f_scl! * 1)
            Pic_bm.DrawLine(Pens.Lime, 60 * f_scl! + KX, y1 + 9 * f_scl! * 1, 65 * f_scl! + KX, y1 + 9 * f_scl! * 1)

            s = "設計海底面高"
            Pic_bm.DrawString(s, f_12, Brushes.Cyan, 15 * f_scl!, KY + 100 * f_scl! - 15 * f_scl!)
            Pic_bm.DrawLine(Pens.Lime, 10, KY + 100 * f_scl!, 65 * f_scl! + KX, KY + 100 * f_scl!)

            s = "海底面傾斜角"
            Pic_bm.DrawString(s, f_12, Brushes.Cyan, 55 * f_scl!, KY + 100 * f_scl! + 25 * f_scl!)
            ' The slope line starts at the front sheet at the seabed level and runs 66*1.25 left
            ' and 18*1.25 down. The arc below, radius 30*1.25 about the same point, sweeps 15
            ' degrees starting at 165 degrees to mark the angle.
            Pic_bm.DrawLine(Pens.Yellow, 77 * f_scl! + KX - 2, KY + 101 * f_scl!, 77 * f_scl! + KX - 2 - 66 * f_scl!, KY + 101 * f_scl! + 18 * f_scl!)

            Pic_bm.DrawArc(Pens.Yellow, 77 * f_scl! + KX - 2 - 30 * f_scl!, KY + 101 * f_scl! - 30 * f_scl!, 60 * f_scl!, 60 * f_scl!, 180 - 15, 15)

            s = "矢板設置幅"
            ' Centres the label between ix and x1 by subtracting StrTool.Char_Length(s)/4 × font
            ' size 12 × Draw_Gmn.f_scl (1.33, the module field, not the local 1.25).
            Pic_bm.DrawString(s, f_12, Brushes.Cyan, (x1 + ix) / 2 - StrTool.Char_Length(s$) / 4 * f_12.Size * Draw_Gmn.f_scl, y1 + 270 * f_scl! - 15 * f_scl!)
            Pic_bm.DrawLine(Pens.Lime, ix, y1 + 270 * f_scl! - 10 * f_scl!, ix, y1 + 270 * f_scl! + 10 * f_scl!)
            Pic_bm.DrawLine(Pens.Lime, x1, y1 + 270 * f_scl! - 10 * f_scl!, x1, y1 + 270 * f_scl! + 10 * f_scl!)
            Pic_bm.DrawLine(Pens.Lime, ix, y1 + 270 * f_scl!, x1, y1 + 270 * f_scl!)

            ' Arrowheads are 5-pixel strokes spreading 2 pixels up and down from each end,
            ' pointing outward at the ticks.
            Pic_bm.DrawLine(Pens.Lime, ix, y1 + 270 * f_scl!, ix + 5, y1 + 270 * f_scl! + 2)
            Pic_bm.DrawLine(Pens.Lime, ix, y1 + 270 * f_scl!, ix + 5, y1 + 270 * f_scl! - 2)
            Pic_bm.DrawLine(Pens.Lime, x1, y1 + 270 * f_scl!, x1 - 5, y1 + 270 * f_scl! + 2)
            Pic_bm.DrawLine(Pens.Lime, x1, y1 + 270 * f_scl!, x1 - 5, y1 + 270 * f_scl! - 2)

            s = "矢板下端高"
            Pic_bm.DrawString(s, f_12, Brushes.Cyan, 15 * f_scl!, iy - 15 * f_scl!)
            Pic_bm.DrawLine(Pens.Lime, 10 * f_scl!, iy + 1, x1 + 2, iy + 1)

            Pic_bm.DrawString("前列", f_11, Brushes.White, 40 * f_scl! + KX, 130 * f_scl!)
            Pic_bm.DrawString("後列", f_11, Brushes.White, 194 * f_scl! + KX, 130 * f_scl!)

        ElseIf (sw = 1) Then
            ' Water levels use fixed rows (100, 150 and 130 times 1.25) rather than y1 from the
            ' structure. Only the x positions follow KX, so these lines stay put when the box
            ' height changes.
            s = "設計潮位・水位"
            Pic_bm.DrawString(s, f_14, Brushes.White, 5, 5)

            y1 = 100 * f_scl!
            s = "H.W.L."
            Pic_bm.DrawString(s, f_11, Brushes.Aqua, 15 * f_scl!, y1 - 15 * f_scl!)
            Pic_bm.DrawLine(Pens.DeepSkyBlue, 10 * f_scl!, y1, 65 * f_scl! + KX, y1)

            y1 = 150 * f_scl!
            s = "L.W.L."
            Pic_bm.DrawString(s, f_11, Brushes.Aqua, 15 * f_scl!, y1 - 15 * f_scl!)
            Pic_bm.DrawLine(Pens.DeepSkyBlue, 10 * f_scl!, y1, 65 * f_scl! + KX, y1)

            y1 = 130 * f_scl!
            s = "残留水位"
            ' The rear-side level label sits right of the rear sheet (196*1.25+KX), and the inner
            ' level sits between the sheets at 85 to 180 times 1.25 past KX.
            Pic_bm.DrawString(s, f_11, Brushes.Aqua, 196 * f_scl! + KX, y1 - 15 * f_scl!)
            Pic_bm.DrawLine(Pens.DeepSkyBlue, 196 * f_scl! + KX, y1, 251 * f_scl! + KX, y1)

            y1 = 130 * f_scl!
            s = "中詰水位"
            Pic_bm.DrawString(s, f_11, Brushes.Aqua, 96 * f_scl! + KX, y1 - 15 * f_scl!)
            Pic_bm.DrawLine(Pens.DeepSkyBlue, 85 * f_scl! + KX, y1, 180 * f_scl! + KX, y1)

        Else
            ' The fallback for any sw other than 0 or 1 draws the same three rows as sw = 1 except
            ' the first. Front level at 150*1.25, rear and inner at 130*1.25.
            s = "津波引波時"
            Pic_bm.DrawString(s, f_14, Brushes.White, 5, 5)

            y1 = 150 * f_scl!                    '潮位
            s = "前面水位"
            Pic_bm.DrawString(s, f_11, Brushes.Aqua, 15 * f_scl!, y1 - 15 * f_scl!)
            Pic_bm.DrawLine(Pens.DeepSkyBlue, 10 * f_scl!, y1, 65 * f_scl! + KX, y1)

            y1 = 130 * f_scl!                    '残留水位
            s = "背面水位"
            Pic_bm.DrawString(s, f_11, Brushes.Aqua, 196 * f_scl! + KX, y1 - 15 * f_scl!)
            Pic_bm.DrawLine(Pens.DeepSkyBlue, 196 * f_scl! + KX, y1, 251 * f_scl! + KX, y1)

            y1 = 130 * f_scl!                    '中詰水位
            s = "中詰水位"
            Pic_bm.DrawString(s, f_11, Brushes.Aqua, 96 * f_scl! + KX, y1 - 15 * f_scl!)
            Pic_bm.DrawLine(Pens.DeepSkyBlue, 85 * f_scl! + KX, y1, 180 * f_scl! + KX, y1)
        End If

        ' Fonts are created per call, so they are disposed before the repaint request.
        f_14.Dispose()
        f_12.Dispose()
        f_11.Dispose()

        ' Queues a repaint of Pic_gm so the drawing just made becomes visible.
        Pic_gm.Invalidate()
    End Sub

    ''' <summary>
    ''' Fills a red double-headed arrow whose first vertex is (sx, sy). Vertices are built as
    ''' relative steps, so the shape is the same wherever it is placed. The shape is about 32 pixels
    ''' long and 16 pixels tall.
    ''' </summary>
    Public Sub Draw_Arrow(Pic_bm As Graphics, sx!, sy!)
        Dim i%, kk%
        Dim poly() As Point
        Dim fx(13), fy(13) As Single

        '部品のその１（片矢印／左向き）
        i = 0
        ' Seven relative steps trace the left half. The x steps sum to 0+8-3+0+3+8+0 = 16 and the
        ' y steps sum to -2+0-4-3+0+8+1 = 0.
        fx(i) = 0 : fy(i) = -2 : i = i + 1
        fx(i) = 8 : fy(i) = 0 : i = i + 1
        fx(i) = -3 : fy(i) = -4 : i = i + 1
        fx(i) = 0 : fy(i) = -3 : i = i + 1
        fx(i) = 3 : fy(i) = 0 : i = i + 1
        fx(i) = 8 : fy(i) = 8 : i = i + 1
        fx(i) = 0 : fy(i) = 1 : i = i + 1

        '部品のその２(右向きの写し)(左向き写し)
        For kk = 0 To i - 1
            ' Appends the first seven steps in reverse order with x negated, filling fx/fy(7..13).
            ' Example: fx(7) = -fx(6) = 0 and fx(8) = -fx(5) = -8. The x total drops back by 16
            ' and y again nets 0, so the last vertex returns to (sx, sy).
            fx(i + kk) = -fx(i - kk - 1) : fy(i + kk) = fy(i - kk - 1)
        Next

        '実際のデータ化(現在中心を0,0としている)
        ReDim poly(14)
        ' poly has 15 vertices (0..14). Vertex 0 is the start point, and each later vertex adds
        ' one of the 14 steps to the one before it.
        i = 0
        poly(i).X = sx : poly(i).Y = sy
        ' Runs i from 0 to 13, reading exactly the 14 entries of fx/fy, so vertex 14 coincides
        ' with vertex 0 and closes the outline.
        For i = 0 To poly.Length - 2                     '最後の点のため－２、iプラス１
            poly(i + 1).X = poly(i).X + fx(i)
            poly(i + 1).Y = poly(i).Y + fy(i)
        Next

        '矢印の塗りつぶし
        Pic_bm.FillPolygon(Brushes.Red, poly)       'poly_v 頂点配列
    End Sub


    ''' <summary>
    ''' Draws side-by-side layered soil columns explaining a calculation step, with red arrows
    ''' between columns and explanatory text on the right. tsw (0 to 3) picks the scenario. Column 1
    ''' is the same for every value; any other tsw leaves only column 1, the arrows and the circled
    ''' numbers.
    ''' </summary>
    Public Sub Draw_Jsn_CD(Pic_bm As Graphics, Pic_gm As PictureBox, tsw%)
        Dim x1!, x2!, y1!, y2!, gw!, gh!
        Dim ix!, iy!
        Dim px(2) As Point
        Dim yl!
        Dim f_scl! = 1.25
        Dim f_11 As New Font("ＭＳ ゴシック", 11)
        Dim f_9 As New Font("ＭＳ ゴシック", 9)

        gw = Pic_gm.ClientRectangle.Width
        gh = Pic_gm.ClientRectangle.Height
        ' yl is a fixed left margin of 10 pixels added to most x positions.
        yl = 10
        Pic_bm.Clear(Color.Black)

        ' Column 1 starts at x = 25 and is 100 pixels wide. Its bands start at 23, 56 and 112
        ' (times 1.25), leaving a 2*1.25 gap after each band's height of 31, 54 and 47.
        x1 = 12 * f_scl! + yl : y1 = 23 * f_scl!
        Pic_bm.FillRectangle(Brushes.Aquamarine, x1, y1, 80 * f_scl!, 31 * f_scl!)

        y1 = 56 * f_scl!
        Pic_bm.FillRectangle(Brushes.LemonChiffon, x1, y1, 80 * f_scl!, 54 * f_scl!)

        y1 = 112 * f_scl!
        Pic_bm.FillRectangle(Brushes.Aquamarine, x1, y1, 80 * f_scl!, 47 * f_scl!)

        Pic_bm.DrawString("砂質土", f_11, Brushes.Black, 30 * f_scl! + yl, 33 * f_scl!)

        Pic_bm.DrawString("粘性土", f_11, Brushes.Black, 30 * f_scl! + yl, 78 * f_scl!)

        Pic_bm.DrawString("砂質土", f_11, Brushes.Black, 30 * f_scl! + yl, 130 * f_scl!)

        Pic_bm.DrawString("DL", f_11, Brushes.White, 74 * f_scl! + yl, 10 * f_scl!)
        Pic_bm.DrawString("DL-10.0 m", f_11, Brushes.White, 34 * f_scl! + yl, 160 * f_scl!)

        ' The arrows sit between columns. The first starts at 131.25, just past column 1's right
        ' edge at 125, and ends about 16 pixels later, before column 2 starts at 25 + 132.5 =
        ' 157.5.
        Draw_Arrow(Pic_bm, 97 * f_scl! + yl, 81 * f_scl!)
        Draw_Arrow(Pic_bm, 203 * f_scl! + yl, 81 * f_scl!)

        ' Circled numbers are centred over columns 2 and 3. Each is 40*1.25 into its column, and
        ' columns are spaced 106*1.25 = 132.5 apart.
        Pic_bm.DrawString("①", f_11, Brushes.White, x1 + 40 * f_scl! + 106 * f_scl! * 1 - 8, 10 * f_scl!)
        Pic_bm.DrawString("②", f_11, Brushes.White, x1 + 40 * f_scl! + 106 * f_scl! * 2 - 8, 10 * f_scl!)
        Select Case tsw%
            Case 0          '弾性床反力係数の決定時　①
                ' Column 2 repeats column 1's three bands. y2 is set here but this case does not
                ' use it.
                x1 = x1 + 106 * f_scl! : y1 = 23 * f_scl! : y2 = y1
                Pic_bm.FillRectangle(Brushes.Aquamarine, x1, y1, 80 * f_scl!, 31 * f_scl!)

                y1 = 56 * f_scl!
                Pic_bm.FillRectangle(Brushes.LemonChiffon, x1, y1, 80 * f_scl!, 54 * f_scl!)

                y1 = 112 * f_scl!
                Pic_bm.FillRectangle(Brushes.Aquamarine, x1, y1, 80 * f_scl!, 47 * f_scl!)

                ' Subscripted labels: a size-11 letter with a size-9 digit drawn 5 pixels right
                ' and 5 pixels lower, placed at the band boundaries 55 and 111 (times 1.25).
                ix = 140 * f_scl! + yl : iy = 55 * f_scl!
                Pic_bm.DrawString("k", f_11, Brushes.Black, ix - 12, iy - 1 - 15)
                Pic_bm.DrawString("1", f_9, Brushes.Black, ix - 7, iy - 1 - 10)

                ix = 140 * f_scl! + yl : iy = 111 * f_scl!
                Pic_bm.DrawString("k", f_11, Brushes.Black, ix - 12, y1 - 1 - 15)
                Pic_bm.DrawString("2", f_9, Brushes.Black, ix - 7, y1 - 1 - 10)

                ' Column 3 advances x1 another 132.5 pixels, and the arrow marks below are placed
                ' relative to it.
                x1 = x1 + 106 * f_scl! : y1 = 23 * f_scl!
                Pic_bm.FillRectangle(Brushes.Aquamarine, x1, y1, 80 * f_scl!, 31 * f_scl!)

                y1 = 56 * f_scl!
                Pic_bm.FillRectangle(Brushes.LemonChiffon, x1, y1, 80 * f_scl!, 54 * f_scl!)

                y1 = 112 * f_scl!
                Pic_bm.FillRectangle(Brushes.Aquamarine, x1, y1, 80 * f_scl!, 47 * f_scl!)

                '地表面,矢印付きの架空線の描画
                y1 = 56 * f_scl! : x2 = x1 : y2 = y1 - 2
                ' Each mark is a 3-pixel-tall bar from the column's left edge plus a triangle
                ' head. The head's base is 8 pixels tall at the bar end, and its tip lies 6*1.25
                ' further right, on the band boundary row y1-1.
                px(0).X = x1 + 38 * f_scl! : px(0).Y = y1 - 1 - 4
                px(1).X = x1 + 38 * f_scl! : px(1).Y = y1 - 1 + 4
                px(2).X = x1 + 44 * f_scl! : px(2).Y = y1 - 1
                Pic_bm.FillRectangle(Brushes.OrangeRed, x2, y2, 38 * f_scl!, 3)
                Pic_bm.FillPolygon(Brushes.OrangeRed, px)

                Pic_bm.DrawString("k", f_11, Brushes.Black, x1 + 2, y1 - 1 - 15 * f_scl!)
                Pic_bm.DrawString("1", f_9, Brushes.Black, x1 + 7, y1 - 1 - 10 * f_scl!)

                ' The blue arrow character between the letter label and the P label shows that one
                ' value feeds the other.
                Pic_bm.DrawString("→", f_11, Brushes.Blue, x1 + 11, y1 - 1 - 15 * f_scl!)

                Pic_bm.DrawString("P", f_11, Brushes.OrangeRed, x1 + 25 * f_scl!, y1 - 1 - 15 * f_scl!)
                Pic_bm.DrawString("1", f_9, Brushes.OrangeRed, x1 + 30 * f_scl!, y1 - 1 - 10 * f_scl!)

                '地表面,矢印付きの架空線の描画（後列側）
                y1 = 112 * f_scl! : x2 = x1 : y2 = y1 - 2
                px(0).X = x1 + 49 * f_scl! : px(0).Y = y1 - 1 - 4
                px(1).X = x1 + 49 * f_scl! : px(1).Y = y1 - 1 + 4
                px(2).X = x1 + 55 * f_scl! : px(2).Y = y1 - 1
                Pic_bm.FillRectangle(Brushes.OrangeRed, x2, y2, 49 * f_scl!, 3)
                Pic_bm.FillPolygon(Brushes.OrangeRed, px)

                Pic_bm.DrawString("k", f_11, Brushes.Black, x1 + 2, y1 - 1 - 15 * f_scl!)
                Pic_bm.DrawString("2", f_9, Brushes.Black, x1 + 7, y1 - 1 - 10 * f_scl!)

                Pic_bm.DrawString("→", f_11, Brushes.Blue, x1 + 11, y1 - 1 - 15 * f_scl!)

                Pic_bm.DrawString("P", f_11, Brushes.OrangeRed, x1 + 25 * f_scl!, y1 - 1 - 15 * f_scl!)
                Pic_bm.DrawString("2", f_9, Brushes.OrangeRed, x1 + 30 * f_scl!, y1 - 1 - 10 * f_scl!)

                '注意書きの追加
                x1 = gw / 2 + yl - 20 : y1 = 20 * f_scl!
                ' Note text starts near mid-width (gw/2 + 10 - 20). The circled number sits
                ' 20*1.25 to its left, and the second note is 50*1.25 lower.
                Pic_bm.DrawString("①", f_11, Brushes.White, x1 - 20 * f_scl!, y1)
                Pic_bm.DrawString("粘性土層の上限・下限でみかけの震度を算出します", f_11, Brushes.White, x1, y1)

                y1 = y1 + 50 * f_scl!
                Pic_bm.DrawString("②", f_11, Brushes.White, x1 - 20 * f_scl!, y1)
                Pic_bm.DrawString("①で算出したみかけの震度を用いて土圧強度を算定します", f_11, Brushes.White, x1, y1)

            Case 1          '粘性土層の計算時（DL～DL-10.0の間を粘土層とする）②
                ' Column 2 in this case has a clay-coloured third band and two arrows. The second
                ' arrow is drawn at the bottom edge of the third band (y1 + 47*1.25 + 1) in
                ' cornflower blue.
                x1 = x1 + 106 * f_scl! : y1 = 23 * f_scl!
                Pic_bm.FillRectangle(Brushes.Aquamarine, x1, y1, 80 * f_scl!, 31 * f_scl!)

                y1 = 56 * f_scl!
                Pic_bm.FillRectangle(Brushes.LemonChiffon, x1, y1, 80 * f_scl!, 54 * f_scl!)

                '地表面,矢印付きの架空線の描画
                y1 = 56 * f_scl! : x2 = x1 : y2 = y1 - 2
                px(0).X = x1 + 28 * f_scl! : px(0).Y = y1 - 1 - 4
                px(1).X = x1 + 28 * f_scl! : px(1).Y = y1 - 1 + 4
                px(2).X = x1 + 34 * f_scl! : px(2).Y = y1 - 1
                Pic_bm.FillRectangle(Brushes.OrangeRed, x2, y2, 28 * f_scl!, 3 * f_scl!)
                Pic_bm.FillPolygon(Brushes.OrangeRed, px)

                Pic_bm.DrawString("P", f_11, Brushes.OrangeRed, x1 + 10 * f_scl!, y1 - 1 - 15 * f_scl!)
                Pic_bm.DrawString("1", f_9, Brushes.OrangeRed, x1 + 15 * f_scl!, y1 - 1 - 10 * f_scl!)

                '第１契約のラインを描画
                y1 = 112 * f_scl!
                Pic_bm.FillRectangle(Brushes.LemonChiffon, x1, y1, 80 * f_scl!, 47 * f_scl!)

                '地表面,矢印付きの架空線の描画（後列側）
                x2 = x1 : y2 = y1 - 2 + 47 * f_scl! + 1
                px(0).X = x1 + 48 * f_scl! : px(0).Y = y1 - 1 - 4 + 47 * f_scl! + 1
                px(1).X = x1 + 48 * f_scl! : px(1).Y = y1 - 1 + 4 + 47 * f_scl! + 1
                px(2).X = x1 + 54 * f_scl! : px(2).Y = y1 - 1 + 47 * f_scl! + 1
                Pic_bm.FillRectangle(Brushes.CornflowerBlue, x2, y2, 48 * f_scl!, 3)
                Pic_bm.FillPolygon(Brushes.CornflowerBlue, px)

                '前列側2本目を書く
                x1 = x1 + 106 * f_scl! : y1 = 23 * f_scl!
                ' Column 3 keeps sand at the bottom. The tip of its upper arrow is stored in
                ' ix,iy, and later the blue line starts there.
                Pic_bm.FillRectangle(Brushes.Aquamarine, x1, y1, 80 * f_scl!, 31 * f_scl!)

                y1 = 56 * f_scl!
                Pic_bm.FillRectangle(Brushes.LemonChiffon, x1, y1, 80 * f_scl!, 54 * f_scl!)

                '地表面,矢印付きの架空線の描画
                y1 = 56 * f_scl! : x2 = x1 : y2 = y1 - 2
                px(0).X = x1 + 28 * f_scl! : px(0).Y = y1 - 1 - 4
                px(1).X = x1 + 28 * f_scl! : px(1).Y = y1 - 1 + 4
                px(2).X = x1 + 34 * f_scl! : px(2).Y = y1 - 1
                Pic_bm.FillRectangle(Brushes.OrangeRed, x2, y2, 28 * f_scl!, 3)
                Pic_bm.FillPolygon(Brushes.OrangeRed, px)

                Pic_bm.DrawString("P", f_11, Brushes.OrangeRed, x1 + 10 * f_scl!, y1 - 1 - 15 * f_scl!)
                Pic_bm.DrawString("1", f_9, Brushes.OrangeRed, x1 + 15 * f_scl!, y1 - 1 - 10 * f_scl!)

                '第１契約のラインを描画
                ix = px(2).X : iy = px(2).Y

                y1 = 112 * f_scl!
                Pic_bm.FillRectangle(Brushes.Aquamarine, x1, y1, 80 * f_scl!, 47 * f_scl!)

                '地表面,矢印付きの架空線の描画（後列側）
                x2 = x1 : y2 = y1 - 2 + 47 * f_scl! + 1
                px(0).X = x1 + 48 * f_scl! : px(0).Y = y1 - 1 - 4 + 47 * f_scl! + 1
                px(1).X = x1 + 48 * f_scl! : px(1).Y = y1 - 1 + 4 + 47 * f_scl! + 1
                px(2).X = x1 + 54 * f_scl! : px(2).Y = y1 - 1 + 47 * f_scl! + 1
                ' Gray marks the arrow whose value is not drawn as input. Its tip becomes the
                ' other end of the blue line, drawn next.
                Pic_bm.FillRectangle(Brushes.Gray, x2, y2, 48 * f_scl!, 3)
                Pic_bm.FillPolygon(Brushes.Gray, px)

                x2 = px(2).X : y2 = px(2).Y
                ' The blue line runs from the upper arrow's tip to the lower gray arrow's tip,
                ' matching the note text about linear interpolation.
                Pic_bm.DrawLine(Pens.Blue, ix, iy, x2, y2)

                '地表面,矢印付きの架空線の描画（後列側）
                y1 = 112 * f_scl! : x2 = x1 : y2 = y1 - 2
                px(0).X = x1 + 39 * f_scl! : px(0).Y = y1 - 1 - 4
                px(1).X = x1 + 39 * f_scl! : px(1).Y = y1 - 1 + 4
                px(2).X = x1 + 45 * f_scl! : px(2).Y = y1 - 1
                ' This arrow is drawn after the gray one, so on its row the orange-red mark
                ' overlaps anything beneath it.
                Pic_bm.FillRectangle(Brushes.OrangeRed, x2, y2, 39 * f_scl!, 3)
                Pic_bm.FillPolygon(Brushes.OrangeRed, px)

                Pic_bm.DrawString("P", f_11, Brushes.OrangeRed, x1 + 20 * f_scl!, y1 - 1 - 15 * f_scl!)
                Pic_bm.DrawString("2", f_9, Brushes.OrangeRed, x1 + 25 * f_scl!, y1 - 1 - 10 * f_scl!)

                '注意書きの追加
                x1 = gw / 2 + yl - 20 * f_scl! : y1 = 20 * f_scl!
                Pic_bm.DrawString("①", f_11, Brushes.White, x1 - 20, y1)
                Pic_bm.DrawString("DL～DL-10.0m間の粘性土層の上限位置はそのままで", f_11, Brushes.White, x1, y1)

                y1 = y1 + 16 * f_scl!
                Pic_bm.DrawString("下限位置のみDL-10.0とし、その間を同一の粘性土層として", f_11, Brushes.White, x1, y1)

                y1 = y1 + 16 * f_scl!
                Pic_bm.DrawString("みかけの震度および土圧強度を計算します", f_11, Brushes.White, x1, y1)

                y1 = y1 + 50 * f_scl!
                Pic_bm.DrawString("②", f_11, Brushes.White, x1 - 20 * f_scl!, y1)
                Pic_bm.DrawString("①で計算した土圧強度を元に直線補間を行い", f_11, Brushes.White, x1, y1)

                y1 = y1 + 16 * f_scl!
                Pic_bm.DrawString("粘性土層の下限位置での土圧強度を算出します", f_11, Brushes.White, x1, y1)

            Case 2          '粘性土層の計算時（DL～DL-10.0の間を粘土層とする）②
                ' In this case column 2 is clay in all three bands. Cornflower arrows mark its top
                ' edge and its bottom edge.
                x1 = x1 + 106 * f_scl! : y1 = 23 * f_scl!
                Pic_bm.FillRectangle(Brushes.LemonChiffon, x1, y1, 80 * f_scl!, 31 * f_scl!)

                x2 = x1 : y2 = y1 - 2
                px(0).X = x1 + 21 * f_scl! : px(0).Y = y1 - 1 - 4
                px(1).X = x1 + 21 * f_scl! : px(1).Y = y1 - 1 + 4
                px(2).X = x1 + 27 * f_scl! : px(2).Y = y1 - 1
                Pic_bm.FillRectangle(Brushes.CornflowerBlue, x2, y2, 21 * f_scl!, 3)
                Pic_bm.FillPolygon(Brushes.CornflowerBlue, px)

                y1 = 56 * f_scl!
                Pic_bm.FillRectangle(Brushes.LemonChiffon, x1, y1, 80 * f_scl!, 54 * f_scl!)
                y1 = 112 * f_scl!
                Pic_bm.FillRectangle(Brushes.LemonChiffon, x1, y1, 80 * f_scl!, 47 * f_scl!)

                x2 = x1 : y2 = y1 - 2 + 47 * f_scl! + 1
                px(0).X = x1 + 48 * f_scl! : px(0).Y = y1 - 1 - 4 + 47 * f_scl! + 1
                px(1).X = x1 + 48 * f_scl! : px(1).Y = y1 - 1 + 4 + 47 * f_scl! + 1
                px(2).X = x1 + 54 * f_scl! : px(2).Y = y1 - 1 + 47 * f_scl! + 1
                Pic_bm.FillRectangle(Brushes.CornflowerBlue, x2, y2, 48 * f_scl!, 3)
                Pic_bm.FillPolygon(Brushes.CornflowerBlue, px)

                ' Column 3 takes its top arrow in gray and stores the tip in ix,iy before the
                ' bands are filled. The later blue line therefore runs from the top edge to the
                ' bottom edge.
                x1 = x1 + 106 * f_scl! : y1 = 23 * f_scl!
                Pic_bm.FillRectangle(Brushes.Aquamarine, x1, y1, 80 * f_scl!, 31 * f_scl!)

                x2 = x1 : y2 = y1 - 2
                px(0).X = x1 + 21 * f_scl! : px(0).Y = y1 - 1 - 4
                px(1).X = x1 + 21 * f_scl! : px(1).Y = y1 - 1 + 4
                px(2).X = x1 + 27 * f_scl! : px(2).Y = y1 - 1
                Pic_bm.FillRectangle(Brushes.Gray, x2, y2, 21 * f_scl!, 3)
                Pic_bm.FillPolygon(Brushes.Gray, px)

                ix = px(2).X : iy = px(2).Y

                y1 = 56 * f_scl!
                Pic_bm.FillRectangle(Brushes.LemonChiffon, x1, y1, 80 * f_scl!, 54 * f_scl!)

                y1 = 112 * f_scl!
                Pic_bm.FillRectangle(Brushes.Aquamarine, x1, y1, 80 * f_scl!, 47 * f_scl!)

                x2 = x1 : y2 = y1 - 2 + 47 * f_scl! + 1
                px(0).X = x1 + 48 * f_scl! : px(0).Y = y1 - 1 - 4 + 47 * f_scl! + 1
                px(1).X = x1 + 48 * f_scl! : px(1).Y = y1 - 1 + 4 + 47 * f_scl! + 1
                px(2).X = x1 + 54 * f_scl! : px(2).Y = y1 - 1 + 47 * f_scl! + 1
                Pic_bm.FillRectangle(Brushes.Gray, x2, y2, 48 * f_scl!, 3)
                Pic_bm.FillPolygon(Brushes.Gray, px)

                x2 = px(2).X : y2 = px(2).Y
                Pic_bm.DrawLine(Pens.Blue, ix, iy, x2, y2)

                ' The orange-red arrows for P1 and P2 are drawn last, on the 56 and 112 (times
                ' 1.25) boundaries of column 3.
                y1 = 56 * f_scl!
                x2 = x1 : y2 = y1 - 2
                px(0).X = x1 + 28 * f_scl! : px(0).Y = y1 - 1 - 4
                px(1).X = x1 + 28 * f_scl! : px(1).Y = y1 - 1 + 4
                px(2).X = x1 + 34 * f_scl! : px(2).Y = y1 - 1
                Pic_bm.FillRectangle(Brushes.OrangeRed, x2, y2, 28 * f_scl!, 3)
                Pic_bm.FillPolygon(Brushes.OrangeRed, px)

                Pic_bm.DrawString("P", f_11, Brushes.OrangeRed, x1 + 10 * f_scl!, y1 - 1 - 15 * f_scl!)
                Pic_bm.DrawString("1", f_9, Brushes.OrangeRed, x1 + 15 * f_scl!, y1 - 1 - 10 * f_scl!)

                y1 = 112 * f_scl!
                x2 = x1 : y2 = y1 - 2
                px(0).X = x1 + 39 * f_scl! : px(0).Y = y1 - 1 - 4
                px(1).X = x1 + 39 * f_scl! : px(1).Y = y1 - 1 + 4
                px(2).X = x1 + 45 * f_scl! : px(2).Y = y1 - 1
                Pic_bm.FillRectangle(Brushes.OrangeRed, x2, y2, 39 * f_scl!, 3)
                Pic_bm.FillPolygon(Brushes.OrangeRed, px)

                Pic_bm.DrawString("P", f_11, Brushes.OrangeRed, x1 + 20 * f_scl!, y1 - 1 - 15 * f_scl!)
                Pic_bm.DrawString("2", f_9, Brushes.OrangeRed, x1 + 25 * f_scl!, y1 - 1 - 10 * f_scl!)

                '注意書きの追加
                x1 = gw / 2 + yl - 20 * f_scl! : y1 = 20 * f_scl!
                Pic_bm.DrawString("①", f_11, Brushes.White, x1 - 20, y1)
                Pic_bm.DrawString("DL～DL-10.0m間を同一の粘性土層として", f_11, Brushes.White, x1, y1)

                y1 = y1 + 16 * f_scl!
                Pic_bm.DrawString("みかけの震度および土圧強度を計算します", f_11, Brushes.White, x1, y1)

                y1 = y1 + 50 * f_scl!
                Pic_bm.DrawString("②", f_11, Brushes.White, x1 - 20, y1)
                Pic_bm.DrawString("①で計算した土圧強度を元に直線補間を行い", f_11, Brushes.White, x1, y1)

                y1 = y1 + 16 * f_scl!
                Pic_bm.DrawString("粘性土層の下限位置での土圧強度を算出します", f_11, Brushes.White, x1, y1)

            Case 3          '粘性土層の上限・下限での比較（弾性床反力係数の決定:下限優先）②
                ' y2 keeps the top row 23*1.25 for the diagonal drawn after the three bands.
                x1 = x1 + 106 * f_scl! : y1 = 23 * f_scl! : y2 = y1
                Pic_bm.FillRectangle(Brushes.Aquamarine, x1, y1, 80 * f_scl!, 31 * f_scl!)

                y1 = 56 * f_scl!
                Pic_bm.FillRectangle(Brushes.LemonChiffon, x1, y1, 80 * f_scl!, 54 * f_scl!)

                y1 = 112 * f_scl!
                Pic_bm.FillRectangle(Brushes.Aquamarine, x1, y1, 80 * f_scl!, 47 * f_scl!)

                ' The blue diagonal runs from 61*1.25 along column 2's top edge down to its
                ' bottom-left corner (x1, 159*1.25), with a 5-pixel gray dot on each end.
                x2 = x1 + 61 * f_scl!
                ix = x1 : iy = y1 + 47 * f_scl!
                Pic_bm.DrawLine(Pens.Blue, x2, y2, ix, iy)
                Pic_bm.FillEllipse(Brushes.Gray, x2 - 2, y2 - 2, 5, 5)
                Pic_bm.FillEllipse(Brushes.Gray, ix - 2, iy - 2, 5, 5)

                ' Column 2 gets orange dots with subscripted labels at fixed points (165*1.25+yl,
                ' 55*1.25) and (140*1.25+yl, 111*1.25). These points do not follow x1.
                x2 = 165 * f_scl! + yl : y2 = 55 * f_scl!
                Pic_bm.FillEllipse(Brushes.OrangeRed, x2 - 2, y2 - 2, 5, 5)
                Pic_bm.DrawString("k", f_11, Brushes.Black, x2 - 12 * f_scl!, y2 - 1 - 15 * f_scl!)
                Pic_bm.DrawString("1", f_9, Brushes.Black, x2 - 7, y2 - 1 - 10 * f_scl!)

                ix = 140 * f_scl! + yl : iy = 111 * f_scl!
                Pic_bm.FillEllipse(Brushes.OrangeRed, ix - 2, iy - 2, 5, 5)
                Pic_bm.DrawString("k", f_11, Brushes.Black, ix - 12 * f_scl!, y1 - 1 - 15 * f_scl!)
                Pic_bm.DrawString("2", f_9, Brushes.Black, ix - 7, y1 - 1 - 10 * f_scl!)

                ' Column 3 is the same as column 3 in case 0, with a mark on each of the two
                ' boundaries.
                x1 = x1 + 106 * f_scl! : y1 = 23 * f_scl!
                Pic_bm.FillRectangle(Brushes.Aquamarine, x1, y1, 80 * f_scl!, 31 * f_scl!)

                y1 = 56 * f_scl!
                Pic_bm.FillRectangle(Brushes.LemonChiffon, x1, y1, 80 * f_scl!, 54 * f_scl!)

                y1 = 112 * f_scl!
                Pic_bm.FillRectangle(Brushes.Aquamarine, x1, y1, 80 * f_scl!, 47 * f_scl!)

                y1 = 56 * f_scl! : x2 = x1 : y2 = y1 - 2
                px(0).X = x1 + 38 * f_scl! : px(0).Y = y1 - 1 - 4
                px(1).X = x1 + 38 * f_scl! : px(1).Y = y1 - 1 + 4
                px(2).X = x1 + 44 * f_scl! : px(2).Y = y1 - 1
                Pic_bm.FillRectangle(Brushes.OrangeRed, x2, y2, 38 * f_scl!, 3)
                Pic_bm.FillPolygon(Brushes.OrangeRed, px)

                Pic_bm.DrawString("k", f_11, Brushes.Black, x1 + 2, y1 - 1 - 15 * f_scl!)
                Pic_bm.DrawString("1", f_9, Brushes.Black, x1 + 7, y1 - 1 - 10 * f_scl!)

                Pic_bm.DrawString("→", f_11, Brushes.Blue, x1 + 11 * f_scl!, y1 - 1 - 15 * f_scl!)

                Pic_bm.DrawString("P", f_11, Brushes.OrangeRed, x1 + 25 * f_scl!, y1 - 1 - 15 * f_scl!)
                Pic_bm.DrawString("1", f_9, Brushes.OrangeRed, x1 + 30 * f_scl!, y1 - 1 - 10 * f_scl!)

                y1 = 112 * f_scl! : x2 = x1 : y2 = y1 - 2
                px(0).X = x1 + 49 * f_scl! : px(0).Y = y1 - 1 - 4
                px(1).X = x1 + 49 * f_scl! : px(1).Y = y1 - 1 + 4
                px(2).X = x1 + 55 * f_scl! : px(2).Y = y1 - 1
                Pic_bm.FillRectangle(Brushes.OrangeRed, x2, y2, 49 * f_scl!, 3)
                Pic_bm.FillPolygon(Brushes.OrangeRed, px)

                Pic_bm.DrawString("k", f_11, Brushes.Black, x1 + 2, y1 - 1 - 15 * f_scl!)
                Pic_bm.DrawString("2", f_9, Brushes.Black, x1 + 7, y1 - 1 - 10 * f_scl!)

                Pic_bm.DrawString("→", f_11, Brushes.Blue, x1 + 11, y1 - 1 - 15 * f_scl!)

                Pic_bm.DrawString("P", f_11, Brushes.OrangeRed, x1 + 25 * f_scl!, y1 - 1 - 15 * f_scl!)
                Pic_bm.DrawString("2", f_9, Brushes.OrangeRed, x1 + 30 * f_scl!, y1 - 1 - 10 * f_scl!)

                '注意書きの追加
                x1 = gw / 2 + yl - 20 * f_scl! : y1 = 20 * f_scl!
                Pic_bm.DrawString("①", f_11, Brushes.White, x1 - 20 * f_scl!, y1)
                Pic_bm.DrawString("粘性土層の上限でみかけの震度を算出し", f_11, Brushes.White, x1, y1)

                y1 = y1 + 16 * f_scl!
                Pic_bm.DrawString("DL位置のみかけの震度を上限のみかけの震度", f_11, Brushes.White, x1, y1)

                y1 = y1 + 16 * f_scl!
                Pic_bm.DrawString("DL-10m位置のみかけの震度を0.0と仮定して直線補間を行い", f_11, Brushes.White, x1, y1)

                y1 = y1 + 16 * f_scl!
                Pic_bm.DrawString("粘性土層の上限位置・下限位置でのみかけの震度を計算します", f_11, Brushes.White, x1, y1)

                y1 = y1 + 50 * f_scl!
                Pic_bm.DrawString("②", f_11, Brushes.White, x1 - 20 * f_scl!, y1)
                Pic_bm.DrawString("①で算出したみかけの震度を用いて土圧強度を算定します", f_11, Brushes.White, x1, y1)
        End Select

        ' Both fonts are released before the repaint is queued.
        f_11.Dispose() : f_9.Dispose()

        Pic_gm.Invalidate()
    End Sub

    ''' <summary>
    ''' Draws two columns of stacked quadrilaterals that show pressure shapes per soil layer. The
    ''' left column is fixed, and the right column changes with the flags. ssw and csw set the width
    ''' of the second layer's lower edge and whether interpolation lines are drawn. tsw sets the
    ''' bottom layer's lower width and adds a second text block. When ssw is not 0, csw picks the
    ''' upper text.
    ''' </summary>
    Public Sub Draw_Jsn_CD_h(Pic_bm As Graphics, Pic_gm As PictureBox, csw%, ssw%, tsw%)
        Dim px(2) As Point, i%
        Dim gw!, gh!, yl!, x1!, y1!, ax1!, ay1!, y2!, bx1!, by1!

        Dim ipx(3) As Point
        Dim f_scl! = 1.25
        Dim icn% = 0

        Dim f_9 As New Font("ＭＳ ゴシック", 9)
        Dim f_8 As New Font("ＭＳ ゴシック", 8)

        gw = Pic_gm.ClientRectangle.Width
        gh = Pic_gm.ClientRectangle.Height
        yl = 10
        Pic_bm.Clear(Color.Black)

        ' ax1 starts as the column spacing, 168*1.25 = 210, and is later reused as a point x. The
        ' left column's x1 is 6 + 10 = 16.
        ax1 = 168 * f_scl! : x1 = 6 + yl : y1 = 21 * f_scl!
        i = 0
        ' Each layer is four vertices: top-left, bottom-left, bottom-right, top-right. Unequal top
        ' and bottom widths give the slanted right edge. Layer heights are 23, 33, 29, 21 and 30
        ' (times 1.25), and each next layer starts 3*1.25 below the previous one's bottom.
        ipx(i).X = x1 : ipx(i).Y = y1
        i = i + 1
        ipx(i).X = x1 : ipx(i).Y = y1 + 23 * f_scl!
        i = i + 1
        ipx(i).X = x1 + 80 * f_scl! : ipx(i).Y = y1 + 23 * f_scl!
        i = i + 1
        ipx(i).X = x1 + 69 * f_scl! : ipx(i).Y = y1
        i = i + 1
        Pic_bm.FillPolygon(Brushes.Aquamarine, ipx)

        y1 = y1 + 26 * f_scl!
        i = 0
        ipx(i).X = x1 : ipx(i).Y = y1
        i = i + 1
        ipx(i).X = x1 : ipx(i).Y = y1 + 33 * f_scl!
        i = i + 1
        ipx(i).X = x1 + 52 * f_scl! : ipx(i).Y = y1 + 33 * f_scl!
        i = i + 1
        ipx(i).X = x1 + 63 * f_scl! : ipx(i).Y = y1
        i = i + 1
        Pic_bm.FillPolygon(Brushes.LemonChiffon, ipx)

        y1 = y1 + 36 * f_scl!
        i = 0
        ipx(i).X = x1 : ipx(i).Y = y1
        i = i + 1
        ipx(i).X = x1 : ipx(i).Y = y1 + 29 * f_scl!
        i = i + 1
        ipx(i).X = x1 + 99 * f_scl! : ipx(i).Y = y1 + 29 * f_scl!
        i = i + 1
        ipx(i).X = x1 + 82 * f_scl! : ipx(i).Y = y1
        i = i + 1
        Pic_bm.FillPolygon(Brushes.Aquamarine, ipx)

        y1 = y1 + 32 * f_scl!
        i = 0
        ipx(i).X = x1 : ipx(i).Y = y1
        i = i + 1
        ipx(i).X = x1 : ipx(i).Y = y1 + 21 * f_scl!
        i = i + 1
        ipx(i).X = x1 + 122 * f_scl! : ipx(i).Y = y1 + 21 * f_scl!
        i = i + 1
        ipx(i).X = x1 + 109 * f_scl! : ipx(i).Y = y1
        i = i + 1
        Pic_bm.FillPolygon(Brushes.LemonChiffon, ipx)

        y1 = y1 + 24 * f_scl!
        i = 0
        ipx(i).X = x1 : ipx(i).Y = y1
        i = i + 1
        ipx(i).X = x1 : ipx(i).Y = y1 + 30 * f_scl!
        i = i + 1
        ipx(i).X = x1 + 112 * f_scl! : ipx(i).Y = y1 + 30 * f_scl!
        i = i + 1
        ipx(i).X = x1 + 139 * f_scl! : ipx(i).Y = y1
        i = i + 1
        Pic_bm.FillPolygon(Brushes.LemonChiffon, ipx)

        Pic_bm.DrawString("砂土層 土圧", f_9, Brushes.Black, 12 * f_scl! + yl, 91 * f_scl!)
        Pic_bm.DrawString("粘土層 土圧", f_9, Brushes.Black, 12 * f_scl! + yl, 148 * f_scl!)

        ' The arrow starts at 123*1.25+10 = 163.75, to the right of the second layer's edge (at
        ' most 16 + 63*1.25 ≈ 95) on its row, and ends before the right column at 226.
        Draw_Arrow(Pic_bm, 123 * f_scl! + yl, 58 * f_scl!)

        '２段目の地層断面図
        x1 = x1 + ax1!
        ' The right column starts at x1 = 16 + 210 = 226 and repeats the same top layer.
        y1 = 21 * f_scl!
        Pic_bm.DrawString("DL", f_8, Brushes.White, 50 * f_scl! + yl, 8)
        Pic_bm.DrawString("DL-10.0 m", f_8, Brushes.White, 108 * f_scl! + yl, 102 * f_scl!)

        i = 0
        ipx(i).X = x1 : ipx(i).Y = y1
        i = i + 1
        ipx(i).X = x1 : ipx(i).Y = y1 + 23 * f_scl!
        i = i + 1
        ipx(i).X = x1 + 80 * f_scl! : ipx(i).Y = y1 + 23 * f_scl!
        i = i + 1
        ipx(i).X = x1 + 69 * f_scl! : ipx(i).Y = y1
        ' ax1,ay1 store the top layer's top-right corner, shifted 4 pixels right. This is where
        ' the red and orange interpolation lines and the arrowhead meet.
        ax1 = ipx(i).X + 4 : ay1 = ipx(i).Y
        i = i + 1
        Pic_bm.FillPolygon(Brushes.Aquamarine, ipx)

        y1 = y1 + 26 * f_scl!
        i = 0
        ipx(i).X = x1 : ipx(i).Y = y1
        i = i + 1
        ipx(i).X = x1 : ipx(i).Y = y1 + 33 * f_scl!
        i = i + 1
        icn = 0
        ' The second layer's lower-right x depends on the flags: 52*1.25 when ssw is 0, 63*1.25
        ' for csw 0 or 1, and 73*1.25 for csw 2 or 3, which also sets icn. For any other csw with
        ' ssw non-zero, the slot keeps 80*1.25, left by the previous polygon.
        If (ssw% = 0) Then              '地表面に土間がある場合の処理
            ipx(i).X = x1 + 52 * f_scl!
        Else
            Select Case csw%
                Case 0          '弾性床反力係数の決定時：①
                    ipx(i).X = x1 + 63 * f_scl!
                Case 1          '粘性土層の計算時（DL～DL-10.0の間を粘土層とする）：②
                    ipx(i).X = x1 + 63 * f_scl!
                Case 2          '粘性土層の計算時（DL～DL-10.0の間を粘土層とする）：②
                    ipx(i).X = x1 + 73 * f_scl!
                    icn = 1
                Case 3          '弾性床反力係数の決定(粘性土層を複数層とした場合)
                    '粘性土層の上限と下限の土圧強度を比較し、比較値の小さい方を採用する。
                    ipx(i).X = x1 + 73 * f_scl!
                    icn = 1
            End Select
        End If
        ipx(i).Y = y1 + 33 * f_scl!
        ' bx1,by1 store the lower-right corner just chosen, so the red line below ends at the
        ' width the flags selected.
        bx1 = ipx(i).X : by1 = ipx(i).Y
        i = i + 1
        ' The top-right x for this layer follows the same flags. For csw 0 to 3 with ssw non-zero
        ' it equals the lower-right x, giving a vertical edge; with ssw 0 it is 63*1.25 against
        ' 52, giving a slant.
        If (ssw% = 0) Then              '地表面に土間がある場合の処理
            ipx(i).X = x1 + 63 * f_scl!
        Else
            Select Case csw%
                Case 0          '弾性床反力係数の決定時：①
                    ipx(i).X = x1 + 63 * f_scl!
                Case 1          '粘性土層の計算時（DL～DL-10.0の間を粘土層とする）：②
                    ipx(i).X = x1 + 63 * f_scl!
                Case 2          '粘性土層の計算時（DL～DL-10.0の間を粘土層とする）：②
                    ipx(i).X = x1 + 73 * f_scl!
                Case 3          '弾性床反力係数の決定(粘性土層を複数層とした場合)
                    ipx(i).X = x1 + 73 * f_scl!
            End Select
        End If
        ipx(i).Y = y1
        i = i + 1
        Pic_bm.FillPolygon(Brushes.LemonChiffon, ipx)

        y1 = y1 + 36 * f_scl!
        i = 0
        ipx(i).X = x1 : ipx(i).Y = y1
        i = i + 1
        ipx(i).X = x1 : ipx(i).Y = y1 + 29 * f_scl!
        ' y2 stores the third layer's bottom row for the orange line's end point.
        y2 = ipx(i).Y
        i = i + 1
        ipx(i).X = x1 + 99 * f_scl! : ipx(i).Y = y1 + 29 * f_scl!
        i = i + 1
        ipx(i).X = x1 + 82 * f_scl! : ipx(i).Y = y1
        i = i + 1
        Pic_bm.FillPolygon(Brushes.Aquamarine, ipx)

        y1 = y1 + 32 * f_scl!
        i = 0
        ipx(i).X = x1 : ipx(i).Y = y1
        i = i + 1
        ipx(i).X = x1 : ipx(i).Y = y1 + 21 * f_scl!
        i = i + 1
        ipx(i).X = x1 + 122 * f_scl! : ipx(i).Y = y1 + 21 * f_scl!
        i = i + 1
        ipx(i).X = x1 + 109 * f_scl! : ipx(i).Y = y1
        i = i + 1
        Pic_bm.FillPolygon(Brushes.LemonChiffon, ipx)

        y1 = y1 + 24 * f_scl!
        i = 0
        ipx(i).X = x1 : ipx(i).Y = y1
        i = i + 1
        ipx(i).X = x1 : ipx(i).Y = y1 + 30 * f_scl!
        i = i + 1
        ' tsw 0 narrows the bottom layer's lower edge to 112*1.25, the same shape as the left
        ' column. Any other value makes the right edge vertical at 139*1.25.
        If (tsw% = 0) Then              '粘性土層が複数あり、DL～DL-10.0迄を調査したので5m以深の計算はしない
            ipx(i).X = x1 + 112 * f_scl!
        Else
            ipx(i).X = x1 + 139 * f_scl!
        End If
        ipx(i).Y = y1 + 30 * f_scl!
        i = i + 1
        ipx(i).X = x1 + 139 * f_scl! : ipx(i).Y = y1
        i = i + 1
        Pic_bm.FillPolygon(Brushes.LemonChiffon, ipx)

        ' Only csw 2 or 3 with ssw non-zero set icn. In that case red and orange lines fan out
        ' from ax1,ay1, and a left-pointing double red line ends in a four-point arrowhead at ax1.
        If (icn = 1) Then
            '直線補間を行った部分を色変えして描画
            Pic_bm.DrawLine(Pens.Red, ax1, ay1, bx1, by1)           '補間した粘土層の上限位置での土圧
            ' The orange line ends 40*1.25 into the column on the third layer's bottom row, which
            ' is stored in y2.
            Pic_bm.DrawLine(Pens.Orange, ax1, ay1, x1 + 40 * f_scl!, y2)  '補間した粘土層の下限位置での土圧

            Pic_bm.DrawLine(Pens.Red, ax1, ay1, ax1 - 73 * f_scl!, ay1)    '補間した粘土層の上限位置での土圧
            Pic_bm.DrawLine(Pens.Red, ax1, ay1 + 1, ax1 - 73 * f_scl!, ay1 + 1)    '補間した粘土層の上限位置での土圧

            ' The arrowhead's tip is on ax1. Its back corners are 5 pixels left, 3 pixels up and 4
            ' pixels down, and together with the fourth point it covers both one-pixel rows of the
            ' double line.
            i = 0
            ipx(i).X = ax1 : ipx(i).Y = ay1
            i = i + 1
            ipx(i).X = ax1 - 5 : ipx(i).Y = ay1 - 3
            i = i + 1
            ipx(i).X = ax1 - 5 : ipx(i).Y = ay1 + 4
            i = i + 1
            ipx(i).X = ax1 : ipx(i).Y = ay1 + 1
            i = i + 1
            Pic_bm.FillPolygon(Brushes.Red, ipx)

        End If

        ' The upper text block starts near mid-width at 20*1.25 from the top. The first step down
        ' is a plain 16 pixels and later steps are 16*1.25, so the spacing is uneven.
        If (ssw% <> 0) Then
            '文章を追加
            '弾性床反力係数の決定（２層構造の場合）
            yl = 10 * f_scl!
            x1 = gw / 2 + yl - 20 * f_scl!
            y1 = 20 * f_scl!
            Pic_bm.DrawString("(DL～DL-10m)", f_9, Brushes.White, x1, y1)

            y1 = y1 + 16               '次の段
            ' csw 0 or 1 and csw 2 or 3 each get their own wording. Any other csw draws only the
            ' heading at the top.
            Select Case csw%
                Case 0, 1          '弾性床反力係数の決定時：①
                    Pic_bm.DrawString("土圧上限と下限の土圧強度を比較し", f_9, Brushes.White, x1, y1)
                Case 2, 3          '弾性床反力係数の決定時：②
                    Pic_bm.DrawString("土圧上限・下限と直線補間で用いたDL位置の土圧強度を比較し", f_9, Brushes.White, x1, y1)
            End Select

            y1 = y1 + 16 * f_scl!     '次の段
            Select Case csw%
                Case 0, 1          '弾性床反力係数の決定時：①
                    Pic_bm.DrawString("下限値の土圧強度が小さくなる場合", f_9, Brushes.White, x1, y1)
                Case 2, 3          '弾性床反力係数の決定時：②
                    Pic_bm.DrawString("上限／下限の土圧強度が小さくなる場合", f_9, Brushes.White, x1, y1)
            End Select

            y1 = y1 + 16 * f_scl!     '次の段
            Select Case csw%
                Case 0, 1          '弾性床反力係数の決定時：①
                    Pic_bm.DrawString("下限値に上限値の値を採用します", f_9, Brushes.White, x1, y1)
                Case 2, 3          '弾性床反力係数の決定時：②
                    ' The csw 2/3 wording needs an extra line, so y1 moves down a further 16
                    ' pixels before the last string.
                    Pic_bm.DrawString("上限／下限の該当する土圧強度に直線補間で用いた", f_9, Brushes.White, x1, y1)

                    y1 = y1 + 16              '次の段
                    Pic_bm.DrawString("DL位置の土圧強度を採用します", f_9, Brushes.White, x1, y1)
            End Select
        End If

        ' The lower block starts 16*1.25 below the vertical middle of the box, so it does not
        ' collide with the upper block on a tall enough box.
        If (tsw% <> 0) Then
            '文章を追加
            '弾性床反力係数の決定（２層構造の場合）
            yl = 10 * f_scl!
            x1 = gw / 2 + yl - 20 * f_scl!
            y1 = gh / 2 + 16 * f_scl!
            Pic_bm.DrawString("(DL-10m以深)", f_9, Brushes.White, x1, y1)

            y1 = y1 + 16               '次の段
            Pic_bm.DrawString("土圧上限と下限の土圧強度を比較し", f_9, Brushes.White, x1, y1)

            y1 = y1 + 16               '次の段
            Pic_bm.DrawString("下限値の土圧強度が小さくなる場合", f_9, Brushes.White, x1, y1)

            y1 = y1 + 16                '次の段
            Pic_bm.DrawString("下限値に上限値の値を採用します", f_9, Brushes.White, x1, y1)
        End If

        ' The two fonts are released before the repaint is queued.
        f_9.Dispose() : f_8.Dispose()

        Pic_gm.Invalidate()
    End Sub

    ''' <summary>
    ''' Draws three stacked gold quadrilaterals, each 42 pixels tall, growing rightward from x = 86,
    ''' and marks two levels on them. Example: bands span y 32 to 74, 74 to 116 and 116 to 158; the
    ''' cyan line is at 74 and the white line is at 158.
    ''' </summary>
    Public Sub Draw_RWL(Pic_bm As Graphics, Pic_gm As PictureBox, tsw%)
        Dim x1 As Single, y1 As Single
        Dim px(3) As Point
        Dim f_11 As New Font("ＭＳ ゴシック", 9)

        Pic_bm.Clear(Color.Black)

        'DLの書き込み
        x1 = 86 : y1 = 32
        px(0).X = x1 : px(0).Y = y1
        px(1).X = x1 : px(1).Y = y1 + 42
        ' With tsw non-zero the first band's lower edge (x1+45) meets the second band's upper edge
        ' (also x1+45), so the outline is continuous. With 0 it stops at x1+36 and leaves a step.
        If (tsw% = 0) Then           '残留水位
            px(2).X = x1 + 36
        Else
            px(2).X = x1 + 45
        End If
        px(2).Y = px(1).Y
        px(3).X = x1 + 26 : px(3).Y = px(0).Y
        Pic_bm.FillPolygon(Brushes.Gold, px)
        Pic_bm.DrawPolygon(Pens.White, px)

        ' The next band starts at the previous band's bottom row, so the three bands stack without
        ' gaps.
        y1 = px(1).Y
        '残留水位の書き込み
        px(0).X = x1 : px(0).Y = y1
        px(1).X = x1 : px(1).Y = y1 + 42
        px(2).X = x1 + 56 : px(2).Y = px(1).Y
        px(3).X = x1 + 45 : px(3).Y = px(0).Y
        Pic_bm.FillPolygon(Brushes.Gold, px)
        Pic_bm.DrawPolygon(Pens.White, px)

        Pic_bm.DrawLine(Pens.Cyan, x1!, y1, x1 + 100, y1)
        ' Draw_Suii_mark gets a point 80 pixels along the cyan line, the Graphics and the same
        ' pen.
        Draw_Nmi.Draw_Suii_mark(x1 + 80, y1, Pic_bm, Pens.Cyan)

        Pic_bm.DrawString("R.W.L.", f_11, Brushes.Cyan, x1 + 110, y1 - 10)

        ' The third band widens from 66 to 76 pixels, continuing the widening of the bands above.
        y1 = px(1).Y
        '潮位の書き込み
        px(0).X = x1 : px(0).Y = y1
        px(1).X = x1 : px(1).Y = y1 + 42
        px(2).X = x1 + 76 : px(2).Y = px(1).Y
        px(3).X = x1 + 66 : px(3).Y = px(0).Y
        Pic_bm.FillPolygon(Brushes.Gold, px)
        Pic_bm.DrawPolygon(Pens.White, px)

        y1 = px(1).Y
        Pic_bm.DrawLine(Pens.White, x1!, y1, x1 + 100, y1)
        Pic_bm.DrawString("DL", f_11, Brushes.White, x1 + 110, y1 - 10)

        f_11.Dispose()
        Pic_gm.Invalidate()
    End Sub

    ''' <summary>
    ''' Mirror image of Draw_RWL, anchored at x = 218 and growing leftward. The first band is a
    ''' triangle, because its top-right and top-left vertices are both (218, 32). The DL line is at
    ''' its top (32) and the cyan line is at 74.
    ''' </summary>
    Public Sub Draw_LWL(Pic_bm As Graphics, Pic_gm As PictureBox, tsw%)
        Dim x1 As Single, y1 As Single
        Dim px(3) As Point
        Dim f_11 As New Font("ＭＳ ゴシック", 9)

        Pic_bm.Clear(Color.Black)

        'DLの書き込み
        x1 = 218 : y1 = 32
        px(0).X = x1 : px(0).Y = y1
        px(1).X = x1 : px(1).Y = y1 + 42
        px(2).X = x1 - 40 : px(2).Y = px(1).Y
        px(3).X = x1 : px(3).Y = px(0).Y
        Pic_bm.FillPolygon(Brushes.Gold, px)
        Pic_bm.DrawPolygon(Pens.White, px)

        Pic_bm.DrawLine(Pens.White, x1!, y1, x1 - 100, y1)
        Pic_bm.DrawString("DL", f_11, Brushes.White, x1 - 120, y1 - 10)

        y1 = px(1).Y
        '残留水位の書き込み
        px(0).X = x1 : px(0).Y = y1
        px(1).X = x1 : px(1).Y = y1 + 42
        px(2).X = x1 - 58 : px(2).Y = px(1).Y
        ' With tsw non-zero the second band's top edge starts at x1-40, where the first band's
        ' bottom edge ended. With 0 it starts at x1-32 and leaves a step.
        If (tsw% = 0) Then                  '残留水位
            px(3).X = x1 - 32
        Else
            px(3).X = x1 - 40
        End If
        px(3).Y = px(0).Y
        Pic_bm.FillPolygon(Brushes.Gold, px)
        Pic_bm.DrawPolygon(Pens.White, px)

        Pic_bm.DrawLine(Pens.Cyan, x1!, y1, x1 - 100, y1)
        ' The mark is drawn 80 pixels left of x1 on the cyan line.
        Draw_Nmi.Draw_Suii_mark(x1 - 80, y1, Pic_bm, Pens.Cyan)

        Pic_bm.DrawString("L.W.L.", f_11, Brushes.Cyan, x1 - 150, y1 - 10)

        y1 = px(1).Y
        '潮位の書き込み
        px(0).X = x1 : px(0).Y = y1
        px(1).X = x1 : px(1).Y = y1 + 42
        px(2).X = x1 - 88 : px(2).Y = px(1).Y
        px(3).X = x1 - 66 : px(3).Y = px(0).Y
        Pic_bm.FillPolygon(Brushes.Gold, px)
        Pic_bm.DrawPolygon(Pens.White, px)

        f_11.Dispose()
        Pic_gm.Invalidate()
    End Sub

    ''' <summary>
    ''' Plots the outline typed into Grid (column 0 = x, column 1 = y) with a whole-unit grid behind
    ''' it. It also draws level lines and both walls taken from Include.NORNELOR, all at one scale,
    ''' centred on the data extent.
    ''' </summary>
    Public Sub Draw_JBK(Pic_bm As Graphics, Pic_gm As PictureBox, Grid As AEC_GRID)
        Dim i%, k%
        Dim Num%
        Dim min_x1#, max_x1#, min_y1#, max_y1#
        Dim s$
        Dim f_9 As New Font("ＭＳ ゴシック", 9)
        Dim om!, dim1#, dim2#, daido#
        Dim x0!, y0!, x1!, y1!
        Dim gw!, gh!, hx!, hy!, xx!, yy!
        Dim j_x#(), j_y#()
        Dim ipnt() As Point

        Dim px!, py2!

        'セルに設定した矢板図を描画する

        'ペンの宣言
        Dot_BPen.DashStyle = DashStyle.Dash
        Dot_MPen.DashStyle = DashStyle.Dash

        ' Reads rows until the first row with both cells empty, so j_x/j_y fill from index 0 with
        ' no holes and Num is the row count. Starting max at -1 and min at 1 forces max ≥ -1 and
        ' min ≤ 1.
        Num = 0
        ReDim j_x(0) : ReDim j_y(0)
        max_x1 = -1 : min_x1 = 1 : max_y1 = -1 : min_y1 = 1
        For k = 0 To Grid.Rows.Count - 1
            If (Grid.Rows(k).Cells(0).Value <> "" Or Grid.Rows(k).Cells(1).Value <> "") Then
                ReDim Preserve j_x(k) : ReDim Preserve j_y(k)
                j_x(k) = Val(Grid.Rows(k).Cells(0).Value)
                j_y(k) = Val(Grid.Rows(k).Cells(1).Value)
                Num = Num + 1
                If (j_x(k) > max_x1) Then max_x1 = j_x(k)
                If (j_x(k) < min_x1) Then min_x1 = j_x(k)
                If (j_y(k) > max_y1) Then max_y1 = j_y(k)
                If (j_y(k) < min_y1) Then min_y1 = j_y(k)
            Else
                Exit For
            End If
        Next

        ' Widening max_y to ti_tnb and max_x to tn_hba keeps the top level and the rear wall
        ' inside the scaled view.
        If (Include.NORNELOR.khn.ti_tnb > max_y1) Then max_y1 = Include.NORNELOR.khn.ti_tnb
        If (Include.NORNELOR.khn.tn_hba > max_x1) Then max_x1 = Include.NORNELOR.khn.tn_hba

        ' Units per pixel on each axis, leaving a 200-pixel margin. Example: an x span of 20 on a
        ' 600-wide box gives 20/400 = 0.05, and a y span of 12 on a 500-tall box gives 12/300 =
        ' 0.04.
        dim1 = Math.Abs(max_x1 - min_x1) / (Pic_gm.ClientRectangle.Width - Pic_gm.ClientRectangle.Left - 200)
        dim2 = Math.Abs(max_y1 - min_y1) / (Pic_gm.ClientRectangle.Height - Pic_gm.ClientRectangle.Top - 200)
        ' Comparing a Double with Nothing tests for 0. A zero span on either axis leaves before
        ' any clearing, so the previous picture stays and no reciprocal of zero is taken.
        If (dim1 = Nothing Or dim2 = Nothing) Then f_9.Dispose() : Exit Sub

        ' The larger units-per-pixel wins, so both spans fit. In the example daido = 0.05.
        If (dim1 > dim2) Then
            daido = dim1
        Else
            daido = dim2
        End If

        ' om is pixels per unit, rounded to an integer. Example: 1/0.05 = 20; with daido 0.03,
        ' 1/0.03 = 33.3 rounds to 33.
        om = CInt(1 / daido)
        daido = 1 / om

        ' gw,gh are the box centre in pixels and hx,hy the data centre. A value v maps to gw +
        ' (v-hx)*om across, and to gh - (v-hy)*om down, because screen y grows downward.
        gw = Pic_gm.ClientRectangle.Width / 2
        gh = Pic_gm.ClientRectangle.Height / 2
        hx = (min_x1 + max_x1) / 2
        hy = (min_y1 + max_y1) / 2

        Pic_bm.Clear(Color.Black)

        'ドットの描画
        For i = Int(min_x1) - 10 To Int(max_x1) + 10
            ' One dashed vertical line per whole unit, from 10 units left of the data to 10 units
            ' right of it. Only lines that land within 0 to the box width are drawn.
            xx = gw + CInt((i - hx) * om)
            If (xx >= 0 And xx <= gw * 2) Then
                Pic_bm.DrawLine(Dot_BPen, xx, CSng(Pic_gm.ClientRectangle.Top + 1), xx, CSng(Pic_gm.ClientRectangle.Height - 1))
            End If
        Next

        ' Horizontal grid lines use solid Pens.Blue, one per whole unit, with the same 10-unit
        ' overhang and on-screen check.
        For i = Int(min_y1) - 10 To Int(max_y1) + 10
            yy = gh - CInt((i - hy) * om)
            If (yy >= 0 And yy <= gh * 2) Then
                Pic_bm.DrawLine(Pens.Blue, CSng(Pic_gm.ClientRectangle.Left + 1), yy, CSng(Pic_gm.ClientRectangle.Width + 1), yy)
            End If
        Next

        ' With two or fewer points no polygon can be filled, so only the grid is shown.
        If (Num > 2) Then
            ' Level 0 is the reference row. Example: hy = 5, om = 20, gh = 200 gives y = 200 + 100
            ' = 300. The other two levels are plotted relative to tn_tei.
            x1 = 0 : y1 = gh - CInt((0! - hy) * om)
            x0 = gw * 2!
            Pic_bm.DrawLine(Dot_MPen, x1, y1, x0, y1)
            s = "上部工底面高"
            x1 = 5 : y1 = y1 + 2
            Pic_bm.DrawString(s, f_9, Brushes.Magenta, x1, y1)
            ' py2 is midway between the reference row and the box bottom. The wall labels and the
            ' width label share it.
            py2 = (y1 + Pic_gm.ClientRectangle.Height) / 2


            x1 = 0 : y1 = gh - CInt((Include.NORNELOR.khn.tz_tnb - Include.NORNELOR.khn.tn_tei - hy) * om)
            x0 = gw * 2!
            Pic_bm.DrawLine(Dot_MPen, x1, y1, x0, y1)

            s = "タイ材取付点高"
            ' Labels are drawn 9 × 1.33 pixels above their dashed line, because this method reads
            ' the module's f_scl#.
            x1 = 5 : y1 = y1 - 9 * f_scl#
            Pic_bm.DrawString(s, f_9, Brushes.Magenta, x1, y1)

            x1 = 0 : y1 = gh - CInt((Include.NORNELOR.khn.ti_tnb - Include.NORNELOR.khn.tn_tei - hy) * om)
            x0 = gw * 2!
            Pic_bm.DrawLine(Dot_MPen, x1, y1, x0, y1)

            s = "上部工天端高"
            x1 = 5 : y1 = y1 - 9 * f_scl#
            Pic_bm.DrawString(s, f_9, Brushes.Magenta, x1, y1)

            ' The front wall is a vertical line at x = yit_ps and the rear wall is at yit_ps +
            ' tn_hba. Both run from the tz_tnb level to the box bottom.
            x0 = gw + CInt((Include.NORNELOR.jbk.yit_ps - hx) * om)
            y0 = gh - CInt((Include.NORNELOR.khn.tz_tnb - Include.NORNELOR.khn.tn_tei - hy) * om)
            x1 = x0 : y1 = gh * 2!

            Pic_bm.DrawLine(Pens.Yellow, x0, y0, x1, y1)
            s = "前列"
            ' The text width is estimated as 9 × 1.2 pixels per character, so the front label ends
            ' about 12 pixels left of the wall.
            Pic_bm.DrawString(s, f_9, Brushes.White, x0 - s.Length * 9 * 1.2 - 12, py2)

            ' The front wall's x is kept in px so the dashed width line and the centred label can
            ' span both walls.
            px = x0!

            x0 = gw + CInt((Include.NORNELOR.jbk.yit_ps + Include.NORNELOR.khn.tn_hba - hx) * om)
            y0 = gh - CInt((Include.NORNELOR.khn.tz_tnb - Include.NORNELOR.khn.tn_tei - hy) * om)
            x1 = x0 : y1 = gh * 2!

            Pic_bm.DrawLine(Pens.Yellow, x0, y0, x1, y1)
            s = "後列"
            Pic_bm.DrawString(s, f_9, Brushes.White, x0 + 5, py2)

            Pic_bm.DrawLine(Dot_MPen, px, py2 + 12, x1, py2 + 12)

            '矢板設置幅を求める
            px = (px + x0) / 2

            ' px now holds the midpoint of the two walls, and the label is shifted left by half
            ' its estimated width.
            s = "矢板設置幅"
            Pic_bm.DrawString(s, f_9, Brushes.Magenta, px - s.Length * 9 * 1.2 / 2, py2)

            ' Points are scaled with the same mapping as the grid. CInt rounding makes each vertex
            ' land on a whole pixel.
            ReDim ipnt(Num - 1)
            'データを書きこむ
            For i = 0 To Num - 1
                x0 = gw + CInt((j_x(i) - hx) * om)
                y0 = gh - CInt((j_y(i) - hy) * om)
                ipnt(i).X = x0 : ipnt(i).Y = y0
            Next

            '文字列の描画
            Pic_bm.FillPolygon(Jbk_Brush, ipnt)
            ' The outline is drawn over the half-transparent fill, then each vertex is numbered
            ' from 1. The number is shifted left 5 pixels per digit and up 10 pixels.
            Pic_bm.DrawPolygon(Pens.Cyan, ipnt)
            For i = 0 To ipnt.Length - 1
                Pic_bm.DrawString((i + 1).ToString, f_9, Brushes.Yellow, ipnt(i).X - 5 * Len((i + 1).ToString), ipnt(i).Y - 10)
            Next

            '海側、陸側の文字列
            Pic_bm.DrawString("海側", f_9, Brushes.White, 5, 5)
            ' The right-side label is placed 36 pixels in from the box width.
            Pic_bm.DrawString("陸側", f_9, Brushes.White, Pic_gm.ClientRectangle.Width - 36, 5)
        End If

        f_9.Dispose()
        Pic_gm.Invalidate()
    End Sub

    ''' <summary>
    ''' Draws a position diagram: ground on the left, the sheet-pile pair in the middle and ground
    ''' on the right. sw (0, 1 or 2) picks which of the three areas is yellow, and the others use
    ''' Dos_Brush. B sets the ground surface shape; dsw and jsw pick the top-level caption.
    ''' </summary>
    Public Sub Draw_Dos_Pos(Pic_bm As Graphics, Pic_gm As PictureBox, B As Boolean, sw%, dsw%, jsw%)
        Dim i!, x1!, y1!, x2!, yh!
        Dim px(6) As Point
        Dim f_scl! = 1.25

        Dim f_11 As New Font("ＭＳ ゴシック", 11)
        Dim f_14 As New Font("ＭＳ ゴシック", 12)

        Dot_BPen.DashStyle = DashStyle.Dash
        Dot_MPen.DashStyle = DashStyle.Dash

        x2 = Pic_gm.ClientRectangle.Width
        ' yh is half the box width, rounded. The sheet pair sits at yh-57*1.25 and yh+52*1.25, so
        ' the picture stays centred.
        yh = CInt(x2 / 2)
        Pic_bm.Clear(Color.Black)

        ' The seven-vertex outline uses the same offsets as the one in Draw_Khn, but anchored at
        ' yh - 64*1.25. It is filled only when B is True.
        x1 = yh - 64 * f_scl! : y1 = 50 * f_scl!
        i = 0
        px(i).X = x1 : px(i).Y = y1 - 40 * f_scl!
        i = i + 1
        px(i).X = x1 : px(i).Y = y1 + 18 * f_scl!
        i = i + 1
        px(i).X = x1 + 5 : px(i).Y = y1 + 18 * f_scl!
        i = i + 1
        px(i).X = x1 + 124 * f_scl! : px(i).Y = y1 + 18 * f_scl!
        i = i + 1
        px(i).X = x1 + 124 * f_scl! : px(i).Y = y1 - 13 * f_scl!
        i = i + 1
        px(i).X = x1 + 47 * f_scl! : px(i).Y = y1 - 13 * f_scl!
        i = i + 1
        px(i).X = x1 + 20 * f_scl! : px(i).Y = y1 - 40 * f_scl!
        i = i + 1

        '地盤の表示
        x1 = 0 : y1 = 50 * f_scl! + 85 * f_scl!

        ' The left ground block starts at the seabed row, 135*1.25, is 81*1.25 deep, and stops
        ' 58*1.25 left of the middle.
        If (sw% = 0) Then
            '地表面に土間がある場合の地盤
            Pic_bm.FillRectangle(Brushes.Yellow, x1, y1, yh - 58 * f_scl!, 81 * f_scl!)
        Else
            '地表面に土間がない場合の地盤
            Pic_bm.FillRectangle(Dos_Brush, x1, y1, yh - 58 * f_scl!, 81 * f_scl!)
        End If

        ' Between the sheets the fill starts at the top row when B is False and is 166*1.25 deep.
        ' When B is True it starts 18*1.25 lower and reaches the box bottom.
        If (Not B) Then         '地表面に土間がある場合（矢板組の上載荷重）
            x1 = yh - 57 * f_scl! : y1 = 50 * f_scl!
            If (sw% = 1) Then             'フーチンング部の上が黄色の場合
                Pic_bm.FillRectangle(Brushes.Yellow, x1, y1, 109 * f_scl!, 166 * f_scl!)
            Else
                Pic_bm.FillRectangle(Dos_Brush, x1, y1, 109 * f_scl!, 166 * f_scl!)
            End If

        Else        '地表面に土間がない場合
            x1 = yh - 57 * f_scl! : y1 = 50 * f_scl! + 18 * f_scl!
            If (sw% = 1) Then             'フーチンング部の上が黄色の場合
                Pic_bm.FillRectangle(Brushes.Yellow, x1, y1, 109 * f_scl!, Pic_gm.ClientRectangle.Height - y1)
            Else
                Pic_bm.FillRectangle(Dos_Brush, x1, y1, 109 * f_scl!, Pic_gm.ClientRectangle.Height - y1)
            End If
        End If

        ' The right block touches the rear sheet. When B is False it starts at the top row and is
        ' 166*1.25 deep; when B is True it starts at the seabed row like the left block.
        If (Not B) Then         '地表面に土間がある場合（土間コンクリートの上載荷重）
            x1 = yh + 56 * f_scl! - 1 : y1 = 50 * f_scl!
            If (sw% = 2) Then             '土間コンクリートの上が黄色の場合
                Pic_bm.FillRectangle(Brushes.Yellow, x1, y1, yh - 55 * f_scl!, 166 * f_scl!)
            Else
                Pic_bm.FillRectangle(Dos_Brush, x1, y1, yh - 55 * f_scl!, 166 * f_scl!)
            End If
        Else        'あげドコンの場合
            x1 = yh + 56 * f_scl! : y1 = 50 * f_scl! + 85 * f_scl!
            If (sw% = 2) Then             '土間コンクリートの上が黄色の場合
                Pic_bm.FillRectangle(Brushes.Yellow, x1, y1, yh - 55 * f_scl!, 81 * f_scl!)
            Else
                Pic_bm.FillRectangle(Dos_Brush, x1, y1, yh - 55 * f_scl!, 81 * f_scl!)
            End If
        End If

        '矢板組を描画
        x1 = yh - 57 * f_scl! : y1 = 50 * f_scl!
        ' Drawn over the fills: the light-blue tie bar when B is False, the gray outline when it
        ' is True.
        If (Not B) Then         '地表面に土間がある場合（矢板組の描画）
            Pic_bm.FillRectangle(Brushes.LightSkyBlue, x1, y1 + 18 * f_scl!, 109 * f_scl!, 3)
            Pic_bm.DrawRectangle(Pens.White, x1, y1 + 18 * f_scl!, 109 * f_scl!, 3)
        Else        '地表面以深に土間がある場合
            Pic_bm.FillPolygon(Brushes.Gray, px)
            Pic_bm.DrawPolygon(Pens.White, px)
        End If

        '２つ目の矢板を描画
        Pic_bm.FillRectangle(Brushes.DodgerBlue, x1 - 2, y1, 5, 200 * f_scl!)
        ' Both sheets are 5-pixel bars 200*1.25 tall from the top row, centred on their x.
        Pic_bm.DrawRectangle(Pens.White, x1 - 2, y1, 5, 200 * f_scl!)
        x1 = yh + 52 * f_scl!
        Pic_bm.FillRectangle(Brushes.DodgerBlue, x1 - 2, y1, 5, 200 * f_scl!)
        Pic_bm.DrawRectangle(Pens.White, x1 - 2, y1, 5, 200 * f_scl!)

        '６０，ピッチの錨体線を描画
        y1 = 50 * f_scl!

        ' The dashed top line spans the full width. Its caption is the sheet top level when jsw is
        ' 0, otherwise the top or bottom level chosen by dsw, each formatted by StrTool.ValToStr.
        Pic_bm.DrawLine(Dot_MPen, 0, y1, yh * 2, y1)
        If (jsw% = 0) Then      '矢板組の表示
            ' The caption is lifted by 1.4 × the font size so it sits just above the line.
            Pic_bm.DrawString("矢板天端高" & StrTool.ValToStr(Include.NORNELOR.khn.yt_tnb, "##0.000", 11), f_11, Brushes.Lime, 5, y1 - f_11.Size * 1.4)
        Else
            If (dsw% = 0) Then
                Pic_bm.DrawString("上部工天端高" & StrTool.ValToStr(Include.NORNELOR.khn.ti_tnb, "##0.000", 11), f_11, Brushes.Lime, 5, y1 - f_11.Size * 1.4)
            Else
                Pic_bm.DrawString("上部工底面高" & StrTool.ValToStr(Include.NORNELOR.khn.tn_tei, "##0.000", 11), f_11, Brushes.Lime, 5, y1 - f_11.Size * 1.4)
            End If
        End If

        ' The second dashed line is at the seabed row 135*1.25, the same row where the left ground
        ' block starts.
        y1 = 50 * f_scl! + 85 * f_scl!
        Pic_bm.DrawLine(Dot_MPen, 0, y1, yh * 2, y1)

        Pic_bm.DrawString("設計海底面高" & StrTool.ValToStr(Include.NORNELOR.khn.kt_lvl, "##0.000", 11), f_11, Brushes.Lime, 5, y1 - f_11.Size * 1.4)

        '海側・陸側の文字列
        Pic_bm.DrawString("海側", f_14, Brushes.White, 5, 5)
        ' The right label is placed 5 + 36*1.25 pixels in from the box width.
        Pic_bm.DrawString("陸側", f_14, Brushes.White, x2 - 5 - 36 * f_scl!, 5)

        f_11.Dispose()
        f_14.Dispose()
        Pic_gm.Invalidate()
    End Sub

    ''' <summary>
    ''' Draws ground and the sheet pair with a caption for the sign of horizontal force. B False
    ''' fills from near the top on both sides of the left wall. B True splits the middle at the
    ''' 100*1.25 row, lowers the right side, and labels both directions.
    ''' </summary>
    Public Sub Draw_Gyk_Pos(Pic_bm As Graphics, Pic_gm As PictureBox, B As Boolean)
        Dim x1!, y1!, x2!, gh!, yh!
        Dim s$
        Dim f_10 As New Font("ＭＳ ゴシック", 10)
        Dim f_scl! = 1.25

        x2 = Pic_gm.ClientRectangle.Width
        gh = Pic_gm.ClientRectangle.Height
        ' yh is half the box width. The sheets are placed at yh - 57*1.25 and yh + 55*1.25.
        yh = CInt(x2 / 2)
        Pic_bm.Clear(Color.Black)

        '地盤の表示
        x1 = 0 : y1 = 100 * f_scl!
        ' The left ground always starts at 100*1.25 and reaches one pixel past the box bottom (gh
        ' - y1 + 1).
        Pic_bm.FillRectangle(Dos_Brush, x1, y1, yh - 58 * f_scl!, gh - y1 + 1)

        ' With B True the middle is filled as two blocks that meet exactly at 100*1.25: 15 + 85 =
        ' 100.
        If (B = False) Then
            x1 = yh - 57 * f_scl! : y1 = 15 * f_scl!
            Pic_bm.FillRectangle(Dos_Brush, x1, y1, 116 * f_scl!, gh - y1 + 1)
        Else
            x1 = yh - 57 * f_scl! : y1 = 15 * f_scl!
            Pic_bm.FillRectangle(Dos_Brush, x1, y1, 116 * f_scl!, 85 * f_scl!)

            x1 = yh - 57 * f_scl! : y1 = 100 * f_scl!
            Pic_bm.FillRectangle(Dos_Brush, x1, y1, 116 * f_scl!, gh - y1 + 1)
        End If

        ' The right ground starts at 15*1.25 when B is False and at 100*1.25 when it is True,
        ' 59*1.25 right of centre.
        If (B = False) Then
            x1 = yh + 59 * f_scl! : y1 = 15 * f_scl!
            Pic_bm.FillRectangle(Dos_Brush, x1, y1, yh - 60 * f_scl!, gh - y1 + 1)
        Else
            x1 = yh + 59 * f_scl! : y1 = 100 * f_scl!
            Pic_bm.FillRectangle(Dos_Brush, x1, y1, yh - 60 * f_scl!, gh - y1 + 1)
        End If

        x1 = yh - 57 * f_scl! : y1 = 15 * f_scl!
        Pic_bm.FillRectangle(Brushes.LightSkyBlue, x1, y1 + 18 * f_scl!, 112 * f_scl!, 3)
        Pic_bm.DrawRectangle(Pens.White, x1, y1 + 18 * f_scl!, 109 * f_scl!, 3)

        '２つ目の矢板を描画
        Pic_bm.FillRectangle(Brushes.DodgerBlue, x1 - 2, y1, 5, gh - y1 + 1)
        ' The sheet fills reach the box bottom, while their white outlines stop at 200*1.25.
        Pic_bm.DrawRectangle(Pens.White, x1 - 2, y1, 5, 200 * f_scl!)
        x1 = yh + 55 * f_scl!
        Pic_bm.FillRectangle(Brushes.DodgerBlue, x1 - 2, y1, 5, gh - y1 + 1)
        Pic_bm.DrawRectangle(Pens.White, x1 - 2, y1, 5, 200 * f_scl!)

        ' B False shows a single positive-leftward caption above the left ground, centred by an
        ' offset of 30*1.25 pixels.
        If (B = False) Then
            s = "水平力：＋　←"
            x1 = (yh - 58 * f_scl!) / 2 - 30 * f_scl! : y1 = 10 * f_scl!
            Pic_bm.DrawString(s, f_10, Brushes.Yellow, x1 - 30 * f_scl!, y1)
        Else
            s = "水平力：＋　→"
            ' This y is a plain 10 pixels, not 10*1.25. Three labels follow, each stepped down by
            ' 20 and then 15 (times 1.25).
            x1 = (yh - 58 * f_scl!) / 2 - 30 * f_scl! : y1 = 10
            Pic_bm.DrawString(s, f_10, Brushes.Yellow, x1 - 30 * f_scl!, y1)

            s = "波の山"
            y1 = y1 + 20 * f_scl!
            Pic_bm.DrawString(s, f_10, Brushes.Yellow, x1, y1)

            s = "港外側"
            y1 = y1 + 15 * f_scl!
            Pic_bm.DrawString(s, f_10, Brushes.Yellow, x1, y1)

            s = "押波側"
            y1 = y1 + 15 * f_scl!
            Pic_bm.DrawString(s, f_10, Brushes.Yellow, x1, y1)

            s = "←　水平力：－"
            ' The right caption block is placed past the right sheet. The three labels below it
            ' are indented a further 27*1.25.
            x1 = (yh - 58 * f_scl!) / 2 + 58 * f_scl! + yh - 41 * f_scl! : y1 = 10 * f_scl!
            Pic_bm.DrawString(s, f_10, Brushes.Yellow, x1, y1)

            x1 = x1 + 27 * f_scl!

            s = "波の谷"
            y1 = y1 + 20 * f_scl!
            Pic_bm.DrawString(s, f_10, Brushes.Yellow, x1, y1)

            s = "港内側"
            y1 = y1 + 15 * f_scl!
            Pic_bm.DrawString(s, f_10, Brushes.Yellow, x1, y1)

            s = "引波側"
            y1 = y1 + 15 * f_scl!
            Pic_bm.DrawString(s, f_10, Brushes.Yellow, x1, y1)
        End If

        f_10.Dispose()
        Pic_gm.Invalidate()
    End Sub

End Module
