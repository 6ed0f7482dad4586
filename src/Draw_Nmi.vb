''' <summary>
''' Draws a cross-section diagram on a black background: a vertical wall with the seaward side on
''' the left and the harbor side on the right, plus water levels, filled pressure shapes and
''' labelled height arrows for one calculation method at a time. Draw_Hatsu is the entry point. It
''' clears the surface, sets one pixel geometry, and dispatches on sw to one Draw_* routine. It then
''' draws the wall frame, bed and still-water lines on top and invalidates the PictureBox. Each
''' Draw_* routine takes that geometry as Single parameters, marks its water levels with
''' Draw_Suii_mark, and creates and disposes its own fonts.
''' </summary>
Module Draw_Nmi
    ''' <summary>
    ''' Draws the water-level symbol centred on x = sx, with its apex one pixel above sy. It is a
    ''' downward triangle 10 px wide whose top edge sits 10 px above sy, followed by three shrinking
    ''' strokes below sy: 10, 6 and 2 px wide at sy + 3, sy + 6 and sy + 9. Callers pass the y of
    ''' the water line so the apex touches it. For example, sy = 94 puts the triangle between y 84
    ''' and 93.
    ''' </summary>
    Public Sub Draw_Suii_mark(ByVal sx As Single, ByVal sy As Single, ByVal Pic_bm As Graphics, ByVal Pn As Pen)
        Pic_bm.DrawLine(Pn, sx - 5, sy - 10, sx + 5, sy - 10)
        Pic_bm.DrawLine(Pn, sx - 5, sy - 10, sx, sy - 1)

        Pic_bm.DrawLine(Pn, sx + 5, sy - 10, sx, sy - 1)
        Pic_bm.DrawLine(Pn, sx - 5, sy + 3, sx + 5, sy + 3)

        Pic_bm.DrawLine(Pn, sx - 3, sy + 6, sx + 3, sy + 6)
        Pic_bm.DrawLine(Pn, sx - 1, sy + 9, sx + 1, sy + 9)
    End Sub

    ''' <summary>
    ''' Rebuilds the whole picture on every call. sw picks the method; values outside 0 to 7 draw
    ''' only the frame. hsw reaches only the sw 1 and 2 routines and adds a harbor-side structure.
    ''' ohsw reaches only the sw 4 to 6 routines and mirrors them. mj is a caption written under the
    ''' still-water line. Pic_gm is the only control invalidated afterwards.
    ''' </summary>
    Public Sub Draw_Hatsu(ByVal Pic_bm As Graphics, ByVal Pic_gm As PictureBox, ByVal sw As Integer, ByVal hsw As Integer, ByVal mj As String, ByVal ohsw As Integer)
        Dim gx, gy, hx, cy, ty, hy As Single
        Dim T_Font As New Font("ＭＳ ゴシック", 10)
        Pic_bm.Clear(Color.Black)

        ' PN is the pen for the still-water line drawn after the dispatch. Cases 4 to 6 leave it
        ' RoyalBlue; the other cases switch it to Cyan. It is passed as CPn2 to the Tanimoto
        ' routines before being reassigned, so their upper reference line is RoyalBlue.
        Dim PN As Pen = Pens.RoyalBlue
        ' gx and hx are the left and right wall faces, gy the bed, ty the wall top, cy the
        ' still-water level and hy the harbor-side structure level. y grows downward, so a smaller
        ' y is drawn higher.
        gx = 212
        hx = 287
        gy = 171
        ty = 62
        cy = 94
        hy = 116
        ' The method's own shapes are drawn first, so the white wall outline and the bed and
        ' still-water lines drawn below end up on top of them.
        Select Case sw
            Case 0
                Call Draw_Goda(gx, gy, ty, cy, Pic_bm, Brushes.DodgerBlue, Pens.DeepSkyBlue)
                PN = Pens.Cyan
            Case 1
                Call Draw_Tanimoto(gx, hx, gy, ty, cy, hy, hsw, Pic_bm, Brushes.DodgerBlue, Pens.DeepSkyBlue, Pens.Cyan, PN, sw)
                PN = Pens.Cyan
            Case 2
                Call Draw_Tanimoto_2(gx, hx, gy, ty, cy, hy, hsw, Pic_bm, Brushes.DodgerBlue, Pens.DeepSkyBlue, Pens.Cyan, PN, sw)
                PN = Pens.Cyan
            Case 3
                ' Case 3 reuses Draw_Tanimoto with hsw forced to 0, so no harbor structure is
                ' drawn. Passing sw as ssw selects its different title.
                Call Draw_Tanimoto(gx, hx, gy, ty, cy, hy, 0, Pic_bm, Brushes.DodgerBlue, Pens.DeepSkyBlue, Pens.Cyan, PN, sw)
                PN = Pens.Cyan
            Case 4
                ' Cases 4 to 6 pass hsw as 0. The side that holds the higher water level is chosen
                ' by ohsw inside the routine.
                Call Draw_SuiiSa(gx, hx, gy, ty, cy, hy, 0, Pic_bm, Brushes.DodgerBlue, Pens.DeepSkyBlue, Pens.Cyan, ohsw)
            Case 5
                Call Draw_SuiiSa_n(gx, hx, gy, ty, cy, hy, 0, Pic_bm, Brushes.DodgerBlue, Pens.DeepSkyBlue, Pens.Cyan, ohsw)
            Case 6
                Call Draw_Suikoken(gx, hx, gy, ty, cy, hy, 0, Pic_bm, Brushes.DodgerBlue, Pens.DeepSkyBlue, Pens.Cyan, ohsw)
            Case 7
                ' Draw_DosuiAts declares its parameters as gx, gy, hx rather than gx, hx, gy, and
                ' the arguments here follow that order.
                Call Draw_DosuiAts(gx, gy, hx, ty, cy, Pic_bm, Brushes.DodgerBlue, Pens.DeepSkyBlue)
                PN = Pens.Cyan
        End Select

        ' The frame uses x 213 and 286, one pixel inside the faces (212 and 287) that the coloured
        ' shapes are built against. The white outline therefore sits just inside the shapes'
        ' wall-side edges.
        gx = 213
        gy = 62
        hx = 286
        ty = 62
        ' The three glyphs are stacked on the wall's centre line, (213 + 286) / 2 - 8 = 241.5, at
        ' y 77, 94 and 111.
        Pic_bm.DrawString("直", T_Font, Brushes.White, (gx + hx) / 2 - 8, gy + 15)
        Pic_bm.DrawString("立", T_Font, Brushes.White, (gx + hx) / 2 - 8, gy + 32)
        Pic_bm.DrawString("壁", T_Font, Brushes.White, (gx + hx) / 2 - 8, gy + 49)

        ' The side labels sit at y 176, just under the bed line at 171. The left label starts 50
        ' px left of the wall and the right one 5 px past it.
        Pic_bm.DrawString("港外側", T_Font, Brushes.White, gx - 45 - 5, 176)
        Pic_bm.DrawString("港内側", T_Font, Brushes.White, hx + 5, 176)

        ' The wall top is a line at y 62. Below it, two pairs of verticals 4 px apart run down to
        ' y 188, past the bed at 171, giving each face a double edge.
        Pic_bm.DrawLine(Pens.White, gx, gy, hx, ty)
        ty = 188
        Pic_bm.DrawLine(Pens.White, gx, gy, gx, ty)
        Pic_bm.DrawLine(Pens.White, gx + 4, gy, gx + 4, ty)

        Pic_bm.DrawLine(Pens.White, hx, gy, hx, ty)
        Pic_bm.DrawLine(Pens.White, hx - 4, gy, hx - 4, ty)

        ' Bed lines are drawn at y 171 on both sides of the wall, and the still-water line at cy =
        ' 94. The seaward still-water line stops at gx - 1 = 212, the seaward face used by the
        ' shapes.
        gy = 171
        ty = 94
        Pic_bm.DrawLine(Pens.White, 1, gy, gx, gy)
        Pic_bm.DrawLine(Pens.White, 376, gy, hx, gy)
        Pic_bm.DrawLine(PN, 1, ty, gx - 1, ty)
        ' For sw 1 and 2, the harbor still-water line is drawn here only when hsw is nonzero, and
        ' then in RoyalBlue. In that case Draw_Tanimoto has moved its cyan harbor line to hy. With
        ' hsw = 0, Draw_Tanimoto has already drawn a cyan line at cy on that side.
        If sw = 1 Or sw = 2 Then
            If hsw <> 0 Then
                PN = Pens.RoyalBlue
                Pic_bm.DrawLine(PN, 376, ty, (hx + 1), ty)
            End If
        Else
            Pic_bm.DrawLine(PN, 376, ty, (hx + 1), ty)
        End If
        ' The caption goes in cyan at x 30, three pixels under the still-water line (y 97).
        Pic_bm.DrawString(mj, T_Font, Brushes.Cyan, 30, ty + 3)
        ' Requests a repaint of the PictureBox. The font is disposed only after every string using
        ' it has been drawn.
        Pic_gm.Invalidate()
        T_Font.Dispose()

    End Sub
    ''' <summary>
    ''' Fills a five-point pressure shape against the seaward face, then outlines it with one extra
    ''' vertex. With gx 212, ty 62, cy 94 and gy 171, the fill runs through (173,62), (141,94),
    ''' (173,171), (212,171) and (212,62). It is 71 px wide at the still-water level and 39 px wide
    ''' at both the wall top and the bed.
    ''' </summary>
    Public Sub Draw_Goda(ByVal gx As Single, ByVal gy As Single, ByVal ty As Single, ByVal cy As Single, ByVal Pic_bm As Graphics, _
                         ByVal Bs As Brush, ByVal Pn As Pen)
        Dim T_Font As New Font("ＭＳ ゴシック", 10)

        Dim pt(4) As Point
        Dim i As Integer
        i = 0

        pt(i).X = gx - 39
        pt(i).Y = ty
        i = i + 1

        pt(i).X = gx - 71
        pt(i).Y = cy
        i = i + 1

        pt(i).X = gx - 39
        pt(i).Y = gy
        i = i + 1

        pt(i).X = gx - 0
        pt(i).Y = gy
        i = i + 1

        pt(i).X = gx - 0
        pt(i).Y = ty
        i = i + 1
        Pic_bm.FillPolygon(Bs, pt)
        ' ReDim Preserve keeps the five filled points and adds (gx, ty - 39) = (212, 23) for the
        ' outline only. The outline therefore climbs 39 px above the wall top and closes
        ' diagonally back to (173, 62), leaving an unfilled triangle above the fill.
        ReDim Preserve pt(i)
        pt(i).X = gx - 0
        pt(i).Y = ty - 39
        Pic_bm.DrawPolygon(Pn, pt)

        ' Places the water-level mark at x 19 on the still-water line and the title in the
        ' top-right corner.
        Call Draw_Suii_mark(19, cy, Pic_bm, Pens.Cyan)
        Pic_bm.DrawString("合田式", T_Font, Brushes.White, 325, 5)
        T_Font.Dispose()
    End Sub
    ''' <summary>
    ''' Draws two mirrored curved shapes, one on each wall face, each running from the still-water
    ''' level cy down to the bed gy. On pass j = 0, px = gx and (-1)^0 = 1, so offsets extend left.
    ''' On pass j = 1, px = hx and the sign is -1, so offsets extend right. For example, the third
    ''' point for j = 1 is 287 - 12 * -1 = 299 at y cy + 2 = 96.
    ''' </summary>
    Public Sub Draw_DosuiAts(ByVal gx As Single, ByVal gy As Single, ByVal hx As Single, ByVal ty As Single, ByVal cy As Single, ByVal Pic_bm As Graphics, _
                        ByVal Bs As Brush, ByVal Pn As Pen)
        Dim T_Font As New Font("ＭＳ ゴシック", 10)

        ' All eight slots are rewritten on each pass, so one array serves both sides. The points
        ' run from the face outward along the curve, then back along the bed to the face, and the
        ' polygon closes up the face.
        Dim pt(7) As Point
        Dim i, j As Integer
        Dim px() As Single = {gx, hx}

        For j = 0 To 1

            i = 0

            ' From the face, the offsets are 0, 6, 12, 17, 26 and 33 px at depths 0, 0, 2, 5, 14
            ' and 26 px below cy, then 56 px at the bed. The shape widens quickly just below cy
            ' and more slowly toward the bed.
            pt(i).X = px(j) - (0 * (-1) ^ (j))
            pt(i).Y = cy + 0
            i = i + 1

            pt(i).X = px(j) - (6 * (-1) ^ (j))
            pt(i).Y = cy + 0
            i = i + 1

            pt(i).X = px(j) - (12 * (-1) ^ (j))
            pt(i).Y = cy + 2
            i = i + 1

            pt(i).X = px(j) - (17 * (-1) ^ (j))
            pt(i).Y = cy + 5
            i = i + 1

            pt(i).X = px(j) - (26 * (-1) ^ (j))
            pt(i).Y = cy + 14
            i = i + 1


            pt(i).X = px(j) - (33 * (-1) ^ (j))
            pt(i).Y = cy + 26
            i = i + 1

            pt(i).X = px(j) - (56 * (-1) ^ (j))
            pt(i).Y = gy
            i = i + 1

            pt(i).X = px(j)
            pt(i).Y = gy
            i = i + 1

            Pic_bm.FillPolygon(Bs, pt)
            Pic_bm.DrawPolygon(Pn, pt)
        Next

        Pic_bm.DrawString("動水圧", T_Font, Brushes.White, 325, 5)

        T_Font.Dispose()
    End Sub
    ''' <summary>
    ''' Draws the seaward pressure shape, two dimension arrows and a wave sketch, and optionally a
    ''' harbor-side structure. hsw = 0 leaves the harbor side as a plain cyan water line at cy. Any
    ''' other value draws a 12 px structure up to hy, with its own water line, mark and arrow. ssw
    ''' only selects the title; values other than 1, 2 and 3 draw none.
    ''' </summary>
    Public Sub Draw_Tanimoto(ByVal gx As Single, ByVal hx As Single, ByVal gy As Single, ByVal ty As Single, _
                             ByVal cy As Single, ByVal hy As Single, _
                             ByVal hsw As Integer, ByVal Pic_bm As Graphics, ByVal Bs As Brush, ByVal Pn As Pen, _
                             ByVal CPn As Pen, ByVal CPn2 As Pen, ByVal ssw As Integer)

        Dim T_Font As New Font("ＭＳ ゴシック", 10)
        Dim S_Font As New Font("ＭＳ ゴシック", 9)
        Dim s_Font2 As New Font("ＭＳ ゴシック", 8)
        Dim b_Font As New Font("Century", 7)
        Dim pt(4) As Point
        Dim msg As String
        Dim i As Integer
        Dim x1 As Single
        ' Draws an arrow at x gx - 60 = 152 from ty - 12 = 50 down to cy = 94, with a horizontal
        ' tick at y 50 reaching to the face. The tick's height equals the extra outline vertex
        ' added below. Wings drawn at +7 below the top end and -7 above the bottom end point the
        ' tips outward.
        Pic_bm.DrawLine(Pens.Lime, gx, ty - 12, gx - 70, ty - 12)
        Pic_bm.DrawLine(Pens.Lime, gx - 60, ty - 12, gx - 60, cy)
        Pic_bm.DrawLine(Pens.Lime, gx - 60, ty - 12, gx - 60 + 2, ty - 12 + 7)
        Pic_bm.DrawLine(Pens.Lime, gx - 60, ty - 12, gx - 60 - 2, ty - 12 + 7)

        Pic_bm.DrawLine(Pens.Lime, gx - 60, cy, gx - 60 + 2, cy - 7)
        Pic_bm.DrawLine(Pens.Lime, gx - 60, cy, gx - 60 - 2, cy - 7)
        msg = "η*"
        ' The label sits beside the arrow's midpoint, at y (50 + 94) / 2 - 6 = 66.
        Pic_bm.DrawString(msg, S_Font, Brushes.Yellow, gx - 60 + 2, (ty - 12 + cy) / 2 - 6)

        ' The upper reference line runs at ty + 3 = 65, from x 1 to gx - 72 = 140, so it ends
        ' before reaching the arrow at 152.
        Pic_bm.DrawLine(CPn2, 1, ty + 3, gx - 72, ty + 3)
        Call Draw_Suii_mark(19, cy, Pic_bm, Pens.Cyan)

        ' Two partial ellipse arcs in a 20 by 29 px box (height cy - ty - 3) form an S-curve
        ' between y 65 and 94. Angles run clockwise from the x axis. The first box's arcs sweep 0
        ' to 120 degrees, from its right side down past its bottom at y 94. The second box, 21 px
        ' further right, sweeps 180 to 300 degrees, from its left side up past its top at y 65.
        x1 = 80
        Pic_bm.DrawArc(Pens.LightCyan, x1, ty + 3, 20, cy - ty - 3, 90, 30)
        Pic_bm.DrawArc(Pens.LightCyan, x1, ty + 3, 20, cy - ty - 3, 0, 90)
        x1 = x1 + 21
        Pic_bm.DrawArc(Pens.LightCyan, x1, ty + 3, 20, cy - ty - 3, 180, 90)
        Pic_bm.DrawArc(Pens.LightCyan, x1, ty + 3, 20, cy - ty - 3, 270, 30)

        ' The caption is drawn in the 8-point font, 12 px above the upper reference line.
        msg = "シミュレーションの津波高さ"
        Pic_bm.DrawString(msg, s_Font2, Brushes.LightCyan, 2, ty + 3 - 12)


        ' Draws an arrow at x 60 between the upper line (65) and cy (94). Its label starts at y
        ' 73.5, and the small subscript is placed 16 px right of the label start.
        Pic_bm.DrawLine(Pens.Lime, 60, ty + 3, 60, cy)
        Pic_bm.DrawLine(Pens.Lime, 60, ty + 3, 60 + 2, ty + 3 + 7)
        Pic_bm.DrawLine(Pens.Lime, 60, ty + 3, 60 - 2, ty + 3 + 7)
        Pic_bm.DrawLine(Pens.Lime, 60, cy, 60 + 2, cy - 7)
        Pic_bm.DrawLine(Pens.Lime, 60, cy, 60 - 2, cy - 7)
        msg = "2α"
        Pic_bm.DrawString(msg, S_Font, Brushes.Yellow, 60 + 2, (ty + 3 + cy) / 2 - 6)
        msg = "I"
        Pic_bm.DrawString(msg, b_Font, Brushes.Yellow, 60 + 18, (ty + 3 + cy) / 2 - 4)

        ' The fill points with gx 212 are (201,62), (171,94), (171,171), (212,171) and (212,62).
        ' The shape is 11 px wide at the wall top, widens to 41 px at cy, and stays 41 px wide
        ' down to the bed.
        i = 0

        pt(i).X = gx - 11
        pt(i).Y = ty
        i = i + 1

        pt(i).X = gx - 41
        pt(i).Y = cy
        i = i + 1

        pt(i).X = gx - 41
        pt(i).Y = gy
        i = i + 1

        pt(i).X = gx - 0
        pt(i).Y = gy
        i = i + 1

        pt(i).X = gx - 0
        pt(i).Y = ty
        i = i + 1
        Pic_bm.FillPolygon(Bs, pt)
        ' As in Draw_Goda, the sixth vertex (212, 50) is for the outline only, which then closes
        ' diagonally back to (201, 62).
        ReDim Preserve pt(i)
        pt(i).X = gx - 0
        pt(i).Y = ty - 12
        Pic_bm.DrawPolygon(Pn, pt)

        ' ReDim without Preserve drops the seaward points. Four slots hold the harbor-side shape.
        ReDim pt(3)
        i = 0
        If hsw = 0 Then '透過以外

            Pic_bm.DrawLine(CPn, hx, cy, hx + 119, cy)
            Call Draw_Suii_mark(350, cy, Pic_bm, Pens.Cyan)

        Else
            ' With hx 287, the harbor structure is (287,94), (287,171), (299,171), (299,116). It
            ' is 12 px wide, and its top slopes from cy at the wall face down to hy at its outer
            ' edge.
            pt(i).X = hx
            pt(i).Y = cy
            i = i + 1

            pt(i).X = hx
            pt(i).Y = gy
            i = i + 1

            pt(i).X = hx + 12
            pt(i).Y = gy
            i = i + 1

            pt(i).X = hx + 12
            pt(i).Y = hy
            i = i + 1
            Pic_bm.FillPolygon(Bs, pt)
            Pic_bm.DrawPolygon(Pn, pt)
            ' The harbor water line and its mark move to hy = 116. The arrow at hx + 24 = 311
            ' spans cy to hy with tips at both ends, labelled η with subscript B.
            Pic_bm.DrawLine(CPn, hx, hy, hx + 119, hy)
            Call Draw_Suii_mark(350, hy, Pic_bm, Pens.Cyan)

            Pic_bm.DrawLine(Pens.Lime, hx + 24, hy, hx + 24, cy)
            Pic_bm.DrawLine(Pens.Lime, hx + 24, cy, hx + 24 + 2, cy + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 24, cy, hx + 24 - 2, cy + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 24, hy, hx + 24 + 2, hy - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 24, hy, hx + 24 - 2, hy - 7)
            msg = "η"
            Pic_bm.DrawString(msg, S_Font, Brushes.Yellow, hx + 24 + 2, (hy + cy) / 2 - 6)
            msg = "B"
            Pic_bm.DrawString(msg, b_Font, Brushes.Yellow, hx + 24 + 10 + 2, (hy + cy) / 2 - 4)
        End If

        ' Each title's x is 325, 298 or 180, moving left as the title gets longer.
        Select Case ssw
            Case 1
                Pic_bm.DrawString("谷本式", T_Font, Brushes.White, 325, 5)
            Case 2
                Pic_bm.DrawString("修正谷本式", T_Font, Brushes.White, 298, 5)
            Case 3
                Pic_bm.DrawString("谷本式（消波ブロック被覆堤）", T_Font, Brushes.White, 180, 5)
        End Select
        ' The four fonts are created per call and released here after their last use.
        T_Font.Dispose()
        S_Font.Dispose()
        s_Font2.Dispose()
        b_Font.Dispose()
    End Sub
    ''' <summary>
    ''' Same layout as Draw_Tanimoto with the seaward side raised. The outline's extra vertex and
    ''' the η* arrow start at ty - 39 = 23 instead of 50. The upper reference line sits at ty - 16 =
    ''' 46. The fill's top edge starts at gx - 23 = 189 instead of 201. The hsw harbor handling and
    ''' the ssw titles are the same.
    ''' </summary>
    Public Sub Draw_Tanimoto_2(ByVal gx As Single, ByVal hx As Single, ByVal gy As Single, ByVal ty As Single, _
                               ByVal cy As Single, ByVal hy As Single, _
                               ByVal hsw As Integer, ByVal Pic_bm As Graphics, ByVal Bs As Brush, ByVal Pn As Pen, _
                               ByVal CPn As Pen, ByVal CPn2 As Pen, ByVal ssw As Integer)

        Dim T_Font As New Font("ＭＳ ゴシック", 10)
        Dim S_Font As New Font("ＭＳ ゴシック", 9)
        Dim s_Font2 As New Font("ＭＳ ゴシック", 8)
        Dim b_Font As New Font("Century", 7)
        Dim pt(4) As Point
        Dim msg As String
        Dim i As Integer
        Dim x1 As Single
        ' The arrow at x 152 spans y 23 to 94, and its label sits at (23 + 94) / 2 - 6 = 52.5.
        Pic_bm.DrawLine(Pens.Lime, gx, ty - 39, gx - 70, ty - 39)
        Pic_bm.DrawLine(Pens.Lime, gx - 60, ty - 39, gx - 60, cy)
        Pic_bm.DrawLine(Pens.Lime, gx - 60, ty - 39, gx - 60 + 2, ty - 39 + 7)
        Pic_bm.DrawLine(Pens.Lime, gx - 60, ty - 39, gx - 60 - 2, ty - 39 + 7)

        Pic_bm.DrawLine(Pens.Lime, gx - 60, cy, gx - 60 + 2, cy - 7)
        Pic_bm.DrawLine(Pens.Lime, gx - 60, cy, gx - 60 - 2, cy - 7)
        msg = "η*"
        Pic_bm.DrawString(msg, S_Font, Brushes.Yellow, gx - 60 + 2, (ty - 39 + cy) / 2 - 6)

        Pic_bm.DrawLine(CPn2, 1, ty - 16, gx - 72, ty - 16)
        Call Draw_Suii_mark(19, cy, Pic_bm, Pens.Cyan)

        x1 = 80
        ' The arc box is cy - ty + 16 = 48 px tall, so the S-curve now joins the line at y 46 to
        ' cy at 94.
        Pic_bm.DrawArc(Pens.LightCyan, x1, ty - 16, 20, cy - ty + 16, 90, 30)
        Pic_bm.DrawArc(Pens.LightCyan, x1, ty - 16, 20, cy - ty + 16, 0, 90)
        x1 = x1 + 21
        Pic_bm.DrawArc(Pens.LightCyan, x1, ty - 16, 20, cy - ty + 16, 180, 90)
        Pic_bm.DrawArc(Pens.LightCyan, x1, ty - 16, 20, cy - ty + 16, 270, 30)

        msg = "シミュレーションの津波高さ"
        Pic_bm.DrawString(msg, s_Font2, Brushes.LightCyan, 2, ty - 16 - 12)


        Pic_bm.DrawLine(Pens.Lime, 60, ty - 16, 60, cy)
        Pic_bm.DrawLine(Pens.Lime, 60, ty - 16, 60 + 2, ty - 16 + 7)
        Pic_bm.DrawLine(Pens.Lime, 60, ty - 16, 60 - 2, ty - 16 + 7)
        Pic_bm.DrawLine(Pens.Lime, 60, cy, 60 + 2, cy - 7)
        Pic_bm.DrawLine(Pens.Lime, 60, cy, 60 - 2, cy - 7)
        msg = "2α"
        Pic_bm.DrawString(msg, S_Font, Brushes.Yellow, 60 + 2, (ty - 16 + cy) / 2 - 6)
        msg = "I"
        Pic_bm.DrawString(msg, b_Font, Brushes.Yellow, 60 + 18, (ty - 16 + cy) / 2 - 4)

        i = 0

        ' The fill is (189,62), (171,94), (171,171), (212,171), (212,62). The outline then adds
        ' (212,23) and closes back to (189,62).
        pt(i).X = gx - 23
        pt(i).Y = ty
        i = i + 1

        pt(i).X = gx - 41
        pt(i).Y = cy
        i = i + 1

        pt(i).X = gx - 41
        pt(i).Y = gy
        i = i + 1

        pt(i).X = gx - 0
        pt(i).Y = gy
        i = i + 1

        pt(i).X = gx - 0
        pt(i).Y = ty
        i = i + 1
        Pic_bm.FillPolygon(Bs, pt)
        ReDim Preserve pt(i)
        pt(i).X = gx - 0
        pt(i).Y = ty - 39
        Pic_bm.DrawPolygon(Pn, pt)

        ' From here on, the harbor side and titles repeat Draw_Tanimoto with the same coordinates.
        ReDim pt(3)
        i = 0
        If hsw = 0 Then '透過以外

            Pic_bm.DrawLine(CPn, hx, cy, hx + 119, cy)
            Call Draw_Suii_mark(350, cy, Pic_bm, Pens.Cyan)

        Else
            pt(i).X = hx
            pt(i).Y = cy
            i = i + 1

            pt(i).X = hx
            pt(i).Y = gy
            i = i + 1

            pt(i).X = hx + 12
            pt(i).Y = gy
            i = i + 1

            pt(i).X = hx + 12
            pt(i).Y = hy
            i = i + 1
            Pic_bm.FillPolygon(Bs, pt)
            Pic_bm.DrawPolygon(Pn, pt)
            Pic_bm.DrawLine(CPn, hx, hy, hx + 119, hy)
            Call Draw_Suii_mark(350, hy, Pic_bm, Pens.Cyan)

            Pic_bm.DrawLine(Pens.Lime, hx + 24, hy, hx + 24, cy)
            Pic_bm.DrawLine(Pens.Lime, hx + 24, cy, hx + 24 + 2, cy + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 24, cy, hx + 24 - 2, cy + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 24, hy, hx + 24 + 2, hy - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 24, hy, hx + 24 - 2, hy - 7)
            msg = "η"
            Pic_bm.DrawString(msg, S_Font, Brushes.Yellow, hx + 24 + 2, (hy + cy) / 2 - 6)
            msg = "B"
            Pic_bm.DrawString(msg, b_Font, Brushes.Yellow, hx + 24 + 10 + 2, (hy + cy) / 2 - 4)
        End If

        Select Case ssw
            Case 1
                Pic_bm.DrawString("谷本式", T_Font, Brushes.White, 325, 5)
            Case 2
                Pic_bm.DrawString("修正谷本式", T_Font, Brushes.White, 298, 5)
            Case 3
                Pic_bm.DrawString("谷本式（消波ブロック被覆堤）", T_Font, Brushes.White, 180, 5)
        End Select
        T_Font.Dispose() : S_Font.Dispose() : s_Font2.Dispose() : b_Font.Dispose()
    End Sub
    ''' <summary>
    ''' Draws a case with different water levels on the two sides, joined by a sloping surface over
    ''' the wall. With ohsw = 0, the high level ty - 39 = 23 is on the seaward side and the low
    ''' level ty + 14 = 76 on the harbor side. Any other value mirrors the shapes, surface, arrows
    ''' and title position. Both η arrows are measured from the still-water level cy.
    ''' </summary>
    Public Sub Draw_SuiiSa(ByVal gx As Single, ByVal hx As Single, ByVal gy As Single, ByVal ty As Single, ByVal cy As Single, _
                           ByVal hy As Single, _
                                ByVal hsw As Integer, ByVal Pic_bm As Graphics, ByVal Bs As Brush, ByVal Pn As Pen, _
                         ByVal CPn As Pen, ByVal ohsw As Integer)
        Dim T_Font As New Font("ＭＳ ゴシック", 10)
        Dim S_Font As New Font("ＭＳ ゴシック", 9)
        Dim s_Font2 As New Font("ＭＳ ゴシック", 8)
        Dim b_Font As New Font("Century", 7)
        Dim pt() As Point
        Dim i As Integer
        Dim msg As String

        ' The seaward fill is (190,62), (125,171), (212,171), (212,62): 22 px wide at the wall
        ' top, widening linearly to 87 px at the bed. The outline then adds (212,23), like the
        ' other shapes.
        If ohsw = 0 Then
            ReDim pt(3)
            i = 0
            pt(i).X = gx - 22
            pt(i).Y = ty
            i = i + 1

            pt(i).X = gx - 87
            pt(i).Y = gy
            i = i + 1

            pt(i).X = gx - 0
            pt(i).Y = gy
            i = i + 1

            pt(i).X = gx - 0
            pt(i).Y = ty
            i = i + 1
            Pic_bm.FillPolygon(Bs, pt)
            ReDim Preserve pt(i)
            pt(i).X = gx - 0
            pt(i).Y = ty - 39
            Pic_bm.DrawPolygon(Pn, pt)

            ' The surface is flat at y 23 from the left edge to gx + 27 = 239. It then drops
            ' diagonally across the wall top to (hx + 18 = 305, 76) and runs flat to x 406. One
            ' mark sits on each flat part.
            Pic_bm.DrawLine(CPn, 1, ty - 39, gx + 27, ty - 39)
            Pic_bm.DrawLine(CPn, gx + 27, ty - 39, hx + 18, ty + 14)
            Pic_bm.DrawLine(CPn, hx + 18, ty + 14, hx + 119, ty + 14)
            Call Draw_Suii_mark(19, ty - 39, Pic_bm, Pens.Cyan)
            Call Draw_Suii_mark(350, ty + 14, Pic_bm, Pens.Cyan)

            ' The harbor triangle is (287,76), (287,171), (343,171): zero width at the harbor
            ' level and 56 px wide at the bed.
            ReDim pt(2)
            i = 0
            pt(i).X = hx + 0
            pt(i).Y = ty + 14
            i = i + 1
            pt(i).X = hx + 0
            pt(i).Y = gy
            i = i + 1
            pt(i).X = hx + 56
            pt(i).Y = gy
            i = i + 1

            Pic_bm.FillPolygon(Bs, pt)
            Pic_bm.DrawPolygon(Pn, pt)

            ' The left arrow at x 60 spans 23 to 94, with the label η and subscript f at y (23 +
            ' 94) / 2 - 6 = 52.5.
            Pic_bm.DrawLine(Pens.Lime, 60, ty - 39, 60, cy)
            Pic_bm.DrawLine(Pens.Lime, 60, ty - 39, 60 + 2, ty - 39 + 7)
            Pic_bm.DrawLine(Pens.Lime, 60, ty - 39, 60 - 2, ty - 39 + 7)
            Pic_bm.DrawLine(Pens.Lime, 60, cy, 60 + 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, 60, cy, 60 - 2, cy - 7)
            msg = "η"
            Pic_bm.DrawString(msg, S_Font, Brushes.Yellow, 62, (ty - 39 + cy) / 2 - 6)
            msg = "f"
            Pic_bm.DrawString(msg, b_Font, Brushes.Yellow, 62 + 10, (ty - 39 + cy) / 2 - 4)


            '1

            Pic_bm.DrawLine(Pens.Lime, hx + 34, ty + 14, hx + 34, cy)
            ' The right arrow at hx + 34 = 321 spans the low level 76 to cy 94. Its label is η
            ' with subscript r.
            Pic_bm.DrawLine(Pens.Lime, hx + 34, cy, hx + 34 + 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34, cy, hx + 34 - 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34, ty + 14, hx + 34 + 2, ty + 14 + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34, ty + 14, hx + 34 - 2, ty + 14 + 7)
            msg = "η"
            Pic_bm.DrawString(msg, S_Font, Brushes.Yellow, hx + 36, (ty + 14 + cy) / 2 - 6)
            msg = "r"
            Pic_bm.DrawString(msg, b_Font, Brushes.Yellow, hx + 46, (ty + 14 + cy) / 2 - 4)
            ' The title is placed at x 230 here and at x 10 in the mirrored branch, so it always
            ' lands over the side opposite the high level.
            Pic_bm.DrawString("静水圧差による算定式", T_Font, Brushes.White, 230, 5)
        Else
            ' In the mirrored layout, the seaward triangle (212,76), (212,171), (156,171) sits at
            ' the low level. The surface is flat at 76 to gx - 18 = 194, rises to (hx - 27 = 260,
            ' 23), then runs flat to x 406. The trapezoid and its 39 px outline spike move to the
            ' harbor face.
            ReDim pt(2)
            i = 0
            pt(i).X = gx - 0
            pt(i).Y = ty + 14
            i = i + 1
            pt(i).X = gx - 0
            pt(i).Y = gy
            i = i + 1
            pt(i).X = gx - 56
            pt(i).Y = gy
            i = i + 1

            Pic_bm.FillPolygon(Bs, pt)
            Pic_bm.DrawPolygon(Pn, pt)

            Pic_bm.DrawLine(CPn, 1, ty + 14, gx - 18, ty + 14)
            Pic_bm.DrawLine(CPn, gx - 18, ty + 14, hx - 27, ty - 39)
            Pic_bm.DrawLine(CPn, hx - 27, ty - 39, hx + 119, ty - 39)
            Call Draw_Suii_mark(19, ty + 14, Pic_bm, Pens.Cyan)
            Call Draw_Suii_mark(350, ty - 39, Pic_bm, Pens.Cyan)

            ReDim pt(3)
            i = 0
            pt(i).X = hx + 22
            pt(i).Y = ty
            i = i + 1

            pt(i).X = hx + 87
            pt(i).Y = gy
            i = i + 1

            pt(i).X = hx + 0
            pt(i).Y = gy
            i = i + 1

            pt(i).X = hx + 0
            pt(i).Y = ty
            i = i + 1
            Pic_bm.FillPolygon(Bs, pt)
            ReDim Preserve pt(i)
            pt(i).X = hx + 0
            pt(i).Y = ty - 39
            Pic_bm.DrawPolygon(Pn, pt)

            ' The left arrow now spans the low level 76 to cy 94. The right arrow moves to hx + 44
            ' = 331, spans 23 to 94, and keeps subscript r.
            Pic_bm.DrawLine(Pens.Lime, 60, ty + 14, 60, cy)
            Pic_bm.DrawLine(Pens.Lime, 60, ty + 14, 60 + 2, ty + 14 + 7)
            Pic_bm.DrawLine(Pens.Lime, 60, ty + 14, 60 - 2, ty + 14 + 7)
            Pic_bm.DrawLine(Pens.Lime, 60, cy, 60 + 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, 60, cy, 60 - 2, cy - 7)
            msg = "η"
            Pic_bm.DrawString(msg, S_Font, Brushes.Yellow, 62, (ty + 14 + cy) / 2 - 6)
            msg = "f"
            Pic_bm.DrawString(msg, b_Font, Brushes.Yellow, 62 + 10, (ty + 14 + cy) / 2 - 4)

            '2
            Pic_bm.DrawLine(Pens.Lime, hx + 44, ty - 39, hx + 44, cy)
            Pic_bm.DrawLine(Pens.Lime, hx + 44, cy, hx + 44 + 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 44, cy, hx + 44 - 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 44, ty - 39, hx + 44 + 2, ty - 39 + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 44, ty - 39, hx + 44 - 2, ty - 39 + 7)
            msg = "η"
            Pic_bm.DrawString(msg, S_Font, Brushes.Yellow, hx + 46, (ty - 39 + cy) / 2 - 6)
            msg = "r"
            Pic_bm.DrawString(msg, b_Font, Brushes.Yellow, hx + 56, (ty - 39 + cy) / 2 - 4)
            Pic_bm.DrawString("静水圧差による算定式", T_Font, Brushes.White, 10, 5)
        End If

        T_Font.Dispose() : S_Font.Dispose() : s_Font2.Dispose() : b_Font.Dispose()
    End Sub

    ''' <summary>
    ''' Variant where both levels lie below still water. With ohsw = 0, the seaward level is ty + 58
    ''' = 120 and the harbor level ty + 71 = 133; any other value swaps them. Each level is a
    ''' separate flat line ending at its own wall face, with no surface drawn across the wall. Each
    ''' side gets a triangle that is zero at its level and widens down to the bed.
    ''' </summary>
    Public Sub Draw_SuiiSa_n(ByVal gx As Single, ByVal hx As Single, ByVal gy As Single, ByVal ty As Single, ByVal cy As Single, _
                           ByVal hy As Single, _
                                ByVal hsw As Integer, ByVal Pic_bm As Graphics, ByVal Bs As Brush, ByVal Pn As Pen, _
                         ByVal CPn As Pen, ByVal ohsw As Integer)
        Dim T_Font As New Font("ＭＳ ゴシック", 10)
        Dim S_Font As New Font("ＭＳ ゴシック", 9)
        Dim s_Font2 As New Font("ＭＳ ゴシック", 8)
        Dim b_Font As New Font("Century", 7)
        Dim pt() As Point
        Dim i As Integer
        Dim msg As String


        ' The seaward triangle is (212,120), (212,171), (183,171) and the harbor triangle is
        ' (287,133), (287,171), (309,171). The higher level gets the wider base, 29 px against 22
        ' px, in both branches.
        If ohsw = 0 Then
            ReDim pt(2)
            i = 0
            pt(i).X = gx
            pt(i).Y = ty + 58
            i = i + 1

            pt(i).X = gx
            pt(i).Y = gy
            i = i + 1

            pt(i).X = gx - 29
            pt(i).Y = gy
            i = i + 1

            Pic_bm.FillPolygon(Bs, pt)
            Pic_bm.DrawPolygon(Pn, pt)

            Pic_bm.DrawLine(CPn, 1, ty + 58, gx, ty + 58)
            Pic_bm.DrawLine(CPn, hx, ty + 71, hx + 119, ty + 71)
            Call Draw_Suii_mark(19, ty + 58, Pic_bm, Pens.Cyan)
            Call Draw_Suii_mark(350, ty + 71, Pic_bm, Pens.Cyan)

            ReDim pt(2)
            i = 0
            pt(i).X = hx + 0
            pt(i).Y = ty + 71
            i = i + 1
            pt(i).X = hx + 0
            pt(i).Y = gy
            i = i + 1
            pt(i).X = hx + 22
            pt(i).Y = gy
            i = i + 1

            Pic_bm.FillPolygon(Bs, pt)
            Pic_bm.DrawPolygon(Pn, pt)

            ' The arrows run from cy 94 down to each level, so the arrowheads are flipped compared
            ' with Draw_SuiiSa. Wings at level - 7 make the tip at the level point down, and wings
            ' at cy + 7 make the tip at cy point up. The left arrow moves to x 90.
            Pic_bm.DrawLine(Pens.Lime, 90, ty + 58, 90, cy)
            Pic_bm.DrawLine(Pens.Lime, 90, ty + 58, 90 + 2, ty + 58 - 7)
            Pic_bm.DrawLine(Pens.Lime, 90, ty + 58, 90 - 2, ty + 58 - 7)
            Pic_bm.DrawLine(Pens.Lime, 90, cy, 90 + 2, cy + 7)
            Pic_bm.DrawLine(Pens.Lime, 90, cy, 90 - 2, cy + 7)
            msg = "η"
            Pic_bm.DrawString(msg, S_Font, Brushes.Yellow, 92, (ty + 58 + cy) / 2 - 6)
            msg = "f"
            Pic_bm.DrawString(msg, b_Font, Brushes.Yellow, 92 + 10, (ty + 58 + cy) / 2 - 4)


            '1

            Pic_bm.DrawLine(Pens.Lime, hx + 34, ty + 71, hx + 34, cy)
            ' The harbor arrow at hx + 34 = 321 spans cy 94 to the harbor level 133.
            Pic_bm.DrawLine(Pens.Lime, hx + 34, cy, hx + 34 + 2, cy + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34, cy, hx + 34 - 2, cy + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34, ty + 71, hx + 34 + 2, ty + 71 - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34, ty + 71, hx + 34 - 2, ty + 71 - 7)
            msg = "η"
            Pic_bm.DrawString(msg, S_Font, Brushes.Yellow, hx + 36, (ty + 71 + cy) / 2 - 6)
            msg = "r"
            Pic_bm.DrawString(msg, b_Font, Brushes.Yellow, hx + 46, (ty + 71 + cy) / 2 - 4)


            ' The title position follows the same rule as Draw_SuiiSa: x 230 here, x 10 when
            ' mirrored.
            Pic_bm.DrawString("静水圧差による算定式", T_Font, Brushes.White, 230, 5)
        Else
            ' In the mirrored branch, the seaward side takes the lower level 133 with the 22 px
            ' triangle, and the harbor side takes 120 with the 29 px triangle.
            ReDim pt(2)
            i = 0
            pt(i).X = gx - 0
            pt(i).Y = ty + 71
            i = i + 1
            pt(i).X = gx - 0
            pt(i).Y = gy
            i = i + 1
            pt(i).X = gx - 22
            pt(i).Y = gy
            i = i + 1

            Pic_bm.FillPolygon(Bs, pt)
            Pic_bm.DrawPolygon(Pn, pt)

            Pic_bm.DrawLine(CPn, 1, ty + 71, gx, ty + 71)
            Pic_bm.DrawLine(CPn, hx, ty + 58, hx + 119, ty + 58)
            Call Draw_Suii_mark(19, ty + 71, Pic_bm, Pens.Cyan)
            Call Draw_Suii_mark(350, ty + 58, Pic_bm, Pens.Cyan)

            ReDim pt(2)
            i = 0
            pt(i).X = hx + 0
            pt(i).Y = ty + 58
            i = i + 1

            pt(i).X = hx + 0
            pt(i).Y = gy
            i = i + 1

            pt(i).X = hx + 29
            pt(i).Y = gy
            i = i + 1

            Pic_bm.FillPolygon(Bs, pt)
            Pic_bm.DrawPolygon(Pn, pt)

            ' The left arrow now spans cy 94 to 133, still at x 90 with subscript f.
            Pic_bm.DrawLine(Pens.Lime, 90, ty + 71, 90, cy)
            Pic_bm.DrawLine(Pens.Lime, 90, ty + 71, 90 + 2, ty + 71 - 7)
            Pic_bm.DrawLine(Pens.Lime, 90, ty + 71, 90 - 2, ty + 71 - 7)
            Pic_bm.DrawLine(Pens.Lime, 90, cy, 90 + 2, cy + 7)
            Pic_bm.DrawLine(Pens.Lime, 90, cy, 90 - 2, cy + 7)
            msg = "η"
            Pic_bm.DrawString(msg, S_Font, Brushes.Yellow, 92, (ty + 71 + cy) / 2 - 6)
            msg = "f"
            Pic_bm.DrawString(msg, b_Font, Brushes.Yellow, 92 + 10, (ty + 71 + cy) / 2 - 4)

            '2
            Pic_bm.DrawLine(Pens.Lime, hx + 34, ty + 58, hx + 34, cy)
            Pic_bm.DrawLine(Pens.Lime, hx + 34, cy, hx + 34 + 2, cy + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34, cy, hx + 34 - 2, cy + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34, ty + 58, hx + 34 + 2, ty + 58 - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34, ty + 58, hx + 34 - 2, ty + 58 - 7)
            msg = "η"
            Pic_bm.DrawString(msg, S_Font, Brushes.Yellow, hx + 36, (ty + 58 + cy) / 2 - 6)
            msg = "r"
            Pic_bm.DrawString(msg, b_Font, Brushes.Yellow, hx + 46, (ty + 58 + cy) / 2 - 4)
            Pic_bm.DrawString("静水圧差による算定式", T_Font, Brushes.White, 10, 5)
        End If

        T_Font.Dispose() : S_Font.Dispose() : s_Font2.Dispose() : b_Font.Dispose()
    End Sub
    ''' <summary>
    ''' Uses the same levels and mirroring as Draw_SuiiSa, with three differences. The sloping
    ''' segment over the wall is wider: it ends at hx + 32 = 319 instead of 305, or starts at gx -
    ''' 32 = 180 instead of 194. The harbor-side arrow's subscript is B and the seaward arrow's
    ''' subscript is a blank. A wedge is also drawn on top of the wall.
    ''' </summary>
    Public Sub Draw_Suikoken(ByVal gx As Single, ByVal hx As Single, ByVal gy As Single, ByVal ty As Single, ByVal cy As Single, _
                            ByVal hy As Single, _
                                ByVal hsw As Integer, ByVal Pic_bm As Graphics, ByVal Bs As Brush, ByVal Pn As Pen, _
                         ByVal CPn As Pen, ByVal ohsw As Integer)
        Dim T_Font As New Font("ＭＳ ゴシック", 10)
        Dim S_Font As New Font("ＭＳ ゴシック", 9)
        Dim s_Font2 As New Font("ＭＳ ゴシック", 8)
        Dim b_Font As New Font("Century", 7)
        Dim pt() As Point
        Dim i As Integer
        Dim msg As String

        If ohsw = 0 Then

            ReDim pt(3)
            i = 0
            pt(i).X = gx - 22
            pt(i).Y = ty
            i = i + 1

            pt(i).X = gx - 87
            pt(i).Y = gy
            i = i + 1

            pt(i).X = gx - 0
            pt(i).Y = gy
            i = i + 1

            pt(i).X = gx - 0
            pt(i).Y = ty
            i = i + 1
            Pic_bm.FillPolygon(Bs, pt)
            ReDim Preserve pt(i)
            pt(i).X = gx - 0
            pt(i).Y = ty - 39
            Pic_bm.DrawPolygon(Pn, pt)

            Pic_bm.DrawLine(CPn, 1, ty - 39, gx + 27, ty - 39)
            ' The surface drops from (239, 23) to (319, 76), then runs flat to x 406.
            Pic_bm.DrawLine(CPn, gx + 27, ty - 39, hx + 32, ty + 14)
            Pic_bm.DrawLine(CPn, hx + 32, ty + 14, hx + 119, ty + 14)
            Call Draw_Suii_mark(19, ty - 39, Pic_bm, Pens.Cyan)
            Call Draw_Suii_mark(350, ty + 14, Pic_bm, Pens.Cyan)

            ReDim pt(2)
            i = 0
            pt(i).X = hx + 0
            pt(i).Y = ty + 14
            i = i + 1
            pt(i).X = hx + 0
            pt(i).Y = gy
            i = i + 1
            pt(i).X = hx + 56
            pt(i).Y = gy
            i = i + 1

            Pic_bm.FillPolygon(Bs, pt)
            Pic_bm.DrawPolygon(Pn, pt)

            Pic_bm.DrawLine(Pens.Lime, 60, ty - 39, 60, cy)
            Pic_bm.DrawLine(Pens.Lime, 60, ty - 39, 60 + 2, ty - 39 + 7)
            Pic_bm.DrawLine(Pens.Lime, 60, ty - 39, 60 - 2, ty - 39 + 7)
            Pic_bm.DrawLine(Pens.Lime, 60, cy, 60 + 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, 60, cy, 60 - 2, cy - 7)
            msg = "η"
            Pic_bm.DrawString(msg, S_Font, Brushes.Yellow, 62, (ty - 39 + cy) / 2 - 6)
            msg = " "
            Pic_bm.DrawString(msg, b_Font, Brushes.Yellow, 62 + 10, (ty - 39 + cy) / 2 - 4)

            '1

            Pic_bm.DrawLine(Pens.Lime, hx + 34, ty + 14, hx + 34, cy)
            Pic_bm.DrawLine(Pens.Lime, hx + 34, cy, hx + 34 + 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34, cy, hx + 34 - 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34, ty + 14, hx + 34 + 2, ty + 14 + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34, ty + 14, hx + 34 - 2, ty + 14 + 7)
            msg = "η"
            Pic_bm.DrawString(msg, S_Font, Brushes.Yellow, hx + 36, (ty + 14 + cy) / 2 - 6)
            msg = "B"
            Pic_bm.DrawString(msg, b_Font, Brushes.Yellow, hx + 46, (ty + 14 + cy) / 2 - 4)

            ' The wedge spans the wall top from gx to hx, resting on y ty - 1 = 61. It is 22 px
            ' tall at the seaward face (top 39) and 3 px at the harbor face (top 58), so it slopes
            ' down toward the lower level.
            ReDim pt(3)
            i = 0
            pt(i).X = gx
            pt(i).Y = ty - 23
            i = i + 1

            pt(i).X = gx
            pt(i).Y = ty - 1
            i = i + 1

            pt(i).X = hx
            pt(i).Y = ty - 1
            i = i + 1

            pt(i).X = hx
            pt(i).Y = ty - 4
            i = i + 1
            Pic_bm.FillPolygon(Bs, pt)
            Pic_bm.DrawPolygon(Pn, pt)
            ' The title starts at x 285 here and at x 10 in the mirrored branch.
            Pic_bm.DrawString("水工研提案式", T_Font, Brushes.White, 285, 5)
        Else
            ReDim pt(2)
            i = 0
            pt(i).X = gx - 0
            pt(i).Y = ty + 14
            i = i + 1
            pt(i).X = gx - 0
            pt(i).Y = gy
            i = i + 1
            pt(i).X = gx - 56
            pt(i).Y = gy
            i = i + 1

            Pic_bm.FillPolygon(Bs, pt)
            Pic_bm.DrawPolygon(Pn, pt)

            ' In the mirrored surface, the water is flat at 76 to gx - 32 = 180, rises to (260,
            ' 23), then runs flat to x 406.
            Pic_bm.DrawLine(CPn, 1, ty + 14, gx - 32, ty + 14)
            Pic_bm.DrawLine(CPn, gx - 32, ty + 14, hx - 27, ty - 39)
            Pic_bm.DrawLine(CPn, hx - 27, ty - 39, hx + 119, ty - 39)

            Call Draw_Suii_mark(19, ty + 14, Pic_bm, Pens.Cyan)
            Call Draw_Suii_mark(350, ty - 39, Pic_bm, Pens.Cyan)

            ReDim pt(3)
            i = 0
            pt(i).X = hx + 22
            pt(i).Y = ty
            i = i + 1

            pt(i).X = hx + 87
            pt(i).Y = gy
            i = i + 1

            pt(i).X = hx + 0
            pt(i).Y = gy
            i = i + 1

            pt(i).X = hx + 0
            pt(i).Y = ty
            i = i + 1
            Pic_bm.FillPolygon(Bs, pt)
            ReDim Preserve pt(i)
            pt(i).X = hx + 0
            pt(i).Y = ty - 39
            Pic_bm.DrawPolygon(Pn, pt)

            Pic_bm.DrawLine(Pens.Lime, 60, ty + 14, 60, cy)
            Pic_bm.DrawLine(Pens.Lime, 60, ty + 14, 60 + 2, ty + 14 + 7)
            Pic_bm.DrawLine(Pens.Lime, 60, ty + 14, 60 - 2, ty + 14 + 7)
            Pic_bm.DrawLine(Pens.Lime, 60, cy, 60 + 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, 60, cy, 60 - 2, cy - 7)
            msg = "η"
            Pic_bm.DrawString(msg, S_Font, Brushes.Yellow, 62, (ty + 14 + cy) / 2 - 6)
            msg = " "
            Pic_bm.DrawString(msg, b_Font, Brushes.Yellow, 62 + 10, (ty + 14 + cy) / 2 - 4)


            '2
            Pic_bm.DrawLine(Pens.Lime, hx + 44, ty - 39, hx + 44, cy)
            Pic_bm.DrawLine(Pens.Lime, hx + 44, cy, hx + 44 + 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 44, cy, hx + 44 - 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 44, ty - 39, hx + 44 + 2, ty - 39 + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 44, ty - 39, hx + 44 - 2, ty - 39 + 7)
            msg = "η"
            Pic_bm.DrawString(msg, S_Font, Brushes.Yellow, hx + 46, (ty - 39 + cy) / 2 - 6)
            msg = "B"
            Pic_bm.DrawString(msg, b_Font, Brushes.Yellow, hx + 56, (ty - 39 + cy) / 2 - 4)

            ' The mirrored wedge is 3 px tall at the seaward face (58 to 61) and 22 px tall at the
            ' harbor face (39 to 61), sloping down toward the seaward side, which now holds the
            ' lower level.
            ReDim pt(3)
            i = 0
            pt(i).X = gx
            pt(i).Y = ty - 4
            i = i + 1

            pt(i).X = gx
            pt(i).Y = ty - 1
            i = i + 1

            pt(i).X = hx
            pt(i).Y = ty - 1
            i = i + 1

            pt(i).X = hx
            pt(i).Y = ty - 23
            i = i + 1
            Pic_bm.FillPolygon(Bs, pt)
            Pic_bm.DrawPolygon(Pn, pt)
            Pic_bm.DrawString("水工研提案式", T_Font, Brushes.White, 10, 5)
        End If
        T_Font.Dispose() : S_Font.Dispose() : s_Font2.Dispose() : b_Font.Dispose()
    End Sub
End Module
