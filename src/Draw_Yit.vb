''' <summary>
''' Draws preview pictures of sheet-pile cross sections onto a Graphics supplied by the caller, then
''' asks the PictureBox that shows them to repaint. Draw_Yt is the entry point. It picks a profile,
''' gets an outline from one of the Set_Pnt_ builders, fills and outlines it, writes the title, and
''' then draws a second copy of the same profile so that two neighbouring piles appear. Every
''' builder works the same way: a start point plus a table of relative steps, where each point is
''' the previous point moved by one step. Pipe piles take their own path through Draw_KKYit and
''' Set_Draw_KKYit, which draw rings and joint shapes directly. The module has no fields, so nothing
''' is kept between calls.
''' </summary>
Module Draw_Yit
    ''' <summary>
    ''' sw chooses the profile: 0 is U-shaped, 1 is Z-shaped, 2 is hat-shaped and 4 is steel pipe.
    ''' Any other value, including 3, clears the surface, hides the control and returns. usw only
    ''' changes the U title (improved, general or wide type); the geometry is the same for all
    ''' three. A non-empty ynm is put in front of the title, so ynm "A" with sw 1 gives "A - "
    ''' followed by the Z title.
    ''' </summary>
    Public Sub Draw_Yt(ByVal Pic_bm As Graphics, Pic_gm As PictureBox, ByVal sw As Integer, usw As Integer, ynm As String)
        ' Starts with one element. Each builder resizes it through ByRef, so the same variable
        ' serves both drawing passes.
        Dim Pt(0) As Point
        ' Disposed on every path through the first Select. It is released before the second pass
        ' because that pass draws no text.
        Dim Fonts As New Font("ＭＳ ゴシック", 11)
        Dim Ttl As String

        ' Made visible first so the cleared image shows. The unknown-profile branch below turns it
        ' off again.
        Pic_gm.Visible = True
        '描画領域のクリア
        Pic_bm.Clear(Color.Black)
        Ttl = ""
        Select Case sw
            Case 0
                ' A usw outside 0 to 2 leaves Ttl empty. Only ynm and the separator are then
                ' written, or nothing at all if ynm is also empty.
                Select Case usw
                    Case 0
                        Ttl = "Ｕ形矢板〔改良型〕"
                    Case 1
                        Ttl = "Ｕ形矢板〔一般型〕"
                    Case 2
                        Ttl = "Ｕ形矢板〔広幅型〕"
                End Select
                ' First pass: the left pile, in DodgerBlue. ysw 0 keeps the steps as written; the
                ' partner in the second pass is flipped.
                Call Set_Pnt_UGata(101, 40, Pt, 0)
                Pic_bm.FillPolygon(Brushes.DodgerBlue, Pt)
                Pic_bm.DrawPolygon(Pens.White, Pt)
            Case 1
                Ttl = "Ｚ形矢板"
                Call Set_Pnt_ZGata(138, 95, Pt, 0)
                Pic_bm.FillPolygon(Brushes.DodgerBlue, Pt)
                Pic_bm.DrawPolygon(Pens.White, Pt)
            Case 2
                Ttl = "ハット形矢板"
                Call Set_Pnt_HatG(102, 50, Pt)
                Pic_bm.FillPolygon(Brushes.DodgerBlue, Pt)
                Pic_bm.DrawPolygon(Pens.White, Pt)
            Case 4
                Ttl = "鋼管矢板"
                ' Draw_KKYit clears the surface itself, so the title has to be drawn after it
                ' returns. This branch adds no ynm prefix and returns before the second pass. tsw
                ' 3 selects the plain bar joints.
                Call Draw_KKYit(Pic_bm, Pic_gm, 3, -1)
                Pic_bm.DrawString(Ttl, Fonts, Brushes.White, 10, 5)
                Fonts.Dispose()
                Exit Sub
            Case Else
                ' Unknown profile: the surface stays black and the control is hidden.
                Pic_gm.Visible = False
                Fonts.Dispose()
                Exit Sub
        End Select
        If ynm <> "" Then
            Ttl = ynm + " - " + Ttl
        End If
        '文字列の描画
        Pic_bm.DrawString(Ttl, Fonts, Brushes.White, 10, 5)
        Fonts.Dispose()

        ' Second pass: the partner pile, in Cyan. U and Z are rebuilt with ysw 1, so their steps
        ' are mirrored top to bottom. The hat is reused unflipped, 185 px to the right of the
        ' first (287 - 102).
        Select Case sw
            Case 0
                ' This start is 177 px right of and 111 px below the first U. Because of the
                ' vertical flip, the partner opens the opposite way.
                Call Set_Pnt_UGata(278, 151, Pt, 1)
                Pic_bm.FillPolygon(Brushes.Cyan, Pt)
                Pic_bm.DrawPolygon(Pens.White, Pt)
            Case 1
                ' This start is 114 px right of and 2 px below the first Z, also flipped
                ' vertically.
                Call Set_Pnt_ZGata(252, 97, Pt, 1)
                Pic_bm.FillPolygon(Brushes.Cyan, Pt)
                Pic_bm.DrawPolygon(Pens.White, Pt)
            Case 2
                Call Set_Pnt_HatG(287, 50, Pt)
                Pic_bm.FillPolygon(Brushes.Cyan, Pt)
                Pic_bm.DrawPolygon(Pens.White, Pt)
            Case Else
                Pic_gm.Visible = False
                Exit Sub
        End Select

        ' Visibility is restored and a repaint requested only after both piles and the title are
        ' on the surface.
        Pic_gm.Visible = True
        '描画領域に再描画
        Pic_gm.Invalidate()
    End Sub
    ''' <summary>
    ''' Draws two pipe piles side by side on a cleared surface, then requests a repaint. tsw picks
    ''' both the joint style passed to Set_Draw_KKYit and the spacing Kx.
    ''' </summary>
    Public Sub Draw_KKYit(ByVal Pic_bm As Graphics, Pic_gm As PictureBox, ByVal tsw As Integer, msw As Integer)
        Dim Kx As Single

        '描画領域のクリア
        Pic_bm.Clear(Color.Black)
        ' The first pipe's bounding square has its top-left corner at (75,52). sw 0 means its ring
        ' and joints are filled.
        Call Set_Draw_KKYit(75, 52, Pic_bm, Brushes.DodgerBlue, tsw, 0)
        ' Kx is the distance between the left edges of the two 97-px circles. For tsw 0 the second
        ' circle starts at 75 + 111 = 186, leaving a 14-px gap after the first circle ends at 172.
        ' tsw 1 leaves 29 px, and every other value leaves 46 px.
        Select Case tsw
            Case 0
                Kx = 6 + 105
            Case 1
                Kx = 6 + 120
            Case 2
                Kx = 6 + 137
            Case 3
                Kx = 6 + 137
            Case Else
                Kx = 6 + 137
        End Select
        ' With tsw 3, the first pipe's right bar ends at 75 + 121 = 196 and this pipe's left bar
        ' starts at 218 - 23 = 195, so the two bars overlap by one pixel.
        Call Set_Draw_KKYit(75 + Kx, 52, Pic_bm, Brushes.Cyan, tsw, 0)
        '描画領域に再描画
        Pic_gm.Invalidate()
    End Sub
    ''' <summary>
    ''' Builds the hat outline into Pnt from 42 relative steps starting at (x,y), giving 43 points.
    ''' The steps end 46 px right of the start on the same row (x steps sum to 46, y steps to 0).
    ''' The closing edge that FillPolygon and DrawPolygon add is therefore a horizontal line on the
    ''' start row. There is no flip option.
    ''' </summary>
    Public Sub Set_Pnt_HatG(ByVal x As Double, ByVal y As Double, ByRef Pnt() As Point)
        Dim lx() As Single, ly() As Single, i As Integer, io As Integer

        ' Pnt has one more element than the step arrays, because point i+1 is point i moved by
        ' step i.
        ReDim Pnt(42)
        ReDim lx(41), ly(41)
        io = 0
        ' Positive ly moves down the screen, so the outline hangs below the start row.
        lx(io) = -46 : ly(io) = 0
        io = io + 1
        lx(io) = -35 : ly(io) = 54
        io = io + 1
        lx(io) = -7 : ly(io) = 0
        io = io + 1
        lx(io) = -2 : ly(io) = 5
        io = io + 1
        lx(io) = -3 : ly(io) = 0
        io = io + 1
        lx(io) = -1 : ly(io) = -1
        io = io + 1
        lx(io) = 0 : ly(io) = -1
        io = io + 1
        lx(io) = 1 : ly(io) = -1
        io = io + 1
        lx(io) = 1 : ly(io) = 0
        io = io + 1
        lx(io) = 1 : ly(io) = -1
        io = io + 1
        lx(io) = 0 : ly(io) = -1
        io = io + 1
        lx(io) = -1 : ly(io) = -1
        io = io + 1
        lx(io) = -3 : ly(io) = 0
        io = io + 1
        lx(io) = -2 : ly(io) = 2
        io = io + 1
        lx(io) = 0 : ly(io) = 5
        io = io + 1
        lx(io) = 2 : ly(io) = 2
        io = io + 1
        lx(io) = 6 : ly(io) = 0
        io = io + 1
        lx(io) = 4 : ly(io) = -4
        io = io + 1
        lx(io) = 6 : ly(io) = 0
        io = io + 1
        lx(io) = 35 : ly(io) = -54
        io = io + 1
        ' The two 44-px steps run along y+4, four pixels below the start row, so the centre plate
        ' is drawn 4 px thick.
        lx(io) = 44 : ly(io) = 0
        io = io + 1
        lx(io) = 44 : ly(io) = 0
        io = io + 1
        lx(io) = 35 : ly(io) = 54
        io = io + 1
        lx(io) = 9 : ly(io) = 0
        io = io + 1
        lx(io) = 0 : ly(io) = -3
        io = io + 1
        lx(io) = 2 : ly(io) = -2
        io = io + 1
        lx(io) = 3 : ly(io) = 0
        io = io + 1

        lx(io) = 1 : ly(io) = 1
        io = io + 1
        lx(io) = 0 : ly(io) = 1
        io = io + 1
        lx(io) = -1 : ly(io) = 1
        io = io + 1
        lx(io) = -1 : ly(io) = 0
        io = io + 1
        lx(io) = -1 : ly(io) = 1
        io = io + 1
        lx(io) = 0 : ly(io) = 1
        io = io + 1
        lx(io) = 1 : ly(io) = 1
        io = io + 1
        lx(io) = 3 : ly(io) = 0
        io = io + 1
        lx(io) = 2 : ly(io) = -2
        io = io + 1
        lx(io) = 0 : ly(io) = -5
        io = io + 1
        lx(io) = -2 : ly(io) = -2
        io = io + 1
        lx(io) = -6 : ly(io) = 0
        io = io + 1
        lx(io) = -4 : ly(io) = 4
        io = io + 1
        lx(io) = -4 : ly(io) = 0
        io = io + 1
        lx(io) = -35 : ly(io) = -54
        io = io + 1

        ' CInt rounds only the start point. Every later point adds a whole-number step to the
        ' previous one, so no rounding error builds up along the walk.
        Pnt(0).X = CInt(x) : Pnt(0).Y = CInt(y)
        For i = 0 To lx.Length - 1
            Pnt(i + 1).X = Pnt(i).X + lx(i)
            Pnt(i + 1).Y = Pnt(i).Y + ly(i)
        Next
    End Sub
    ''' <summary>
    ''' Builds the U outline. Only the first 22 steps are written out; the loop below produces the
    ''' rest as their mirror image, so the two sides stay symmetric by construction. A nonzero ysw
    ''' negates every vertical step, which mirrors the whole shape top to bottom about the start
    ''' row.
    ''' </summary>
    Public Sub Set_Pnt_UGata(ByVal x As Double, ByVal y As Double, ByRef Pnt() As Point, ysw As Integer)
        Dim lx() As Single, ly() As Single, i As Integer, io As Integer, si As Integer

        ReDim Pnt(45)
        ReDim lx(44), ly(44)
        io = 0
        ' Step 0 is the half of the top edge left of the start, and it is not mirrored. The walk
        ' ends at (x+51, y), so the closing edge back to the start supplies the other half.
        lx(io) = -51 : ly(io) = 0
        io = io + 1
        lx(io) = -24 : ly(io) = 37
        io = io + 1
        lx(io) = -9 : ly(io) = 18
        io = io + 1
        lx(io) = 0 : ly(io) = 2
        io = io + 1
        lx(io) = -2 : ly(io) = 2
        io = io + 1
        lx(io) = -3 : ly(io) = 0
        io = io + 1
        lx(io) = -1 : ly(io) = -1
        io = io + 1
        lx(io) = 0 : ly(io) = -1
        io = io + 1
        lx(io) = 1 : ly(io) = -1
        io = io + 1
        lx(io) = 1 : ly(io) = 0
        io = io + 1
        lx(io) = 1 : ly(io) = -1
        io = io + 1
        lx(io) = 0 : ly(io) = -1
        io = io + 1
        lx(io) = -1 : ly(io) = -1
        io = io + 1
        lx(io) = -3 : ly(io) = 0
        io = io + 1
        lx(io) = -2 : ly(io) = 2
        io = io + 1
        lx(io) = 0 : ly(io) = 5
        io = io + 1
        lx(io) = 2 : ly(io) = 2
        io = io + 1
        lx(io) = 6 : ly(io) = 0
        io = io + 1
        lx(io) = 4 : ly(io) = -4
        io = io + 1

        lx(io) = 8 : ly(io) = -17
        io = io + 1
        lx(io) = 24 : ly(io) = -37
        io = io + 1
        lx(io) = 49 : ly(io) = 0
        io = io + 1
        ' Copies steps io down to 1 into the slots from io+1 upward, in reverse order with the
        ' vertical part negated. This walks the first half again, mirrored left to right. lx(22)
        ' is never assigned, so slots 22 and 23 are zero steps that only repeat a point. Example:
        ' lx(24) = lx(21) = 49 with ly(24) = 0, and lx(44) = lx(1) = -24 with ly(44) = -ly(1) =
        ' -37.
        For si = 0 To io - 1
            lx(si + io + 1) = lx(io - si)
            ly(si + 1 + io) = ly(io - si) * -1
        Next
        ' Any nonzero ysw counts as true.
        If ysw Then
            For i = 0 To ly.Length - 1
                ly(i) *= -1
            Next
        End If

        Pnt(0).X = CInt(x) : Pnt(0).Y = CInt(y)
        For i = 0 To lx.Length - 1
            Pnt(i + 1).X = Pnt(i).X + lx(i)
            Pnt(i + 1).Y = Pnt(i).Y + ly(i)
        Next
    End Sub
    ''' <summary>
    ''' Builds the Z outline from 51 explicit steps, starting at (x,y) and going 52 px straight down
    ''' first; the 52nd slot stays a zero step. Unlike the U, there is no mirroring loop, so the
    ''' joints at both ends are written out separately. ysw flips the outline top to bottom in the
    ''' same way as Set_Pnt_UGata.
    ''' </summary>
    Public Sub Set_Pnt_ZGata(ByVal x As Double, ByVal y As Double, ByRef Pnt() As Point, ysw As Integer)
        Dim lx() As Single, ly() As Single, i As Integer, io As Integer

        ReDim Pnt(52)
        ReDim lx(51), ly(51)
        io = 0
        lx(io) = 0 : ly(io) = 52
        io = io + 1
        lx(io) = -4 : ly(io) = 4
        io = io + 1
        lx(io) = -35 : ly(io) = 0
        io = io + 1
        lx(io) = -8 : ly(io) = -8
        io = io + 1
        lx(io) = -12 : ly(io) = 0
        io = io + 1
        lx(io) = -2 : ly(io) = 2
        io = io + 1
        lx(io) = 0 : ly(io) = 5
        io = io + 1
        lx(io) = 2 : ly(io) = 2
        io = io + 1
        lx(io) = 3 : ly(io) = 0
        io = io + 1
        lx(io) = 1 : ly(io) = -1
        io = io + 1
        lx(io) = 0 : ly(io) = -1
        io = io + 1
        lx(io) = -1 : ly(io) = -1
        io = io + 1
        lx(io) = -1 : ly(io) = 0
        io = io + 1
        lx(io) = -1 : ly(io) = -1
        io = io + 1
        lx(io) = 0 : ly(io) = -1
        io = io + 1
        lx(io) = 1 : ly(io) = -1
        io = io + 1
        lx(io) = 3 : ly(io) = 0
        io = io + 1
        lx(io) = 2 : ly(io) = 2
        io = io + 1
        lx(io) = 0 : ly(io) = 5
        io = io + 1
        lx(io) = -1 : ly(io) = 1
        io = io + 1
        lx(io) = 0 : ly(io) = 1
        io = io + 1
        lx(io) = 1 : ly(io) = 1
        io = io + 1
        lx(io) = 1 : ly(io) = 0
        io = io + 1
        lx(io) = 5 : ly(io) = -5
        io = io + 1
        lx(io) = 4 : ly(io) = 4
        io = io + 1
        lx(io) = 40 : ly(io) = 0
        io = io + 1
        lx(io) = 6 : ly(io) = -6
        io = io + 1
        ' This is the single long vertical run, 104 px, twice the 52-px opening drop.
        lx(io) = 0 : ly(io) = -104
        io = io + 1
        lx(io) = 4 : ly(io) = -4
        io = io + 1
        lx(io) = 35 : ly(io) = 0
        io = io + 1
        lx(io) = 9 : ly(io) = 9
        io = io + 1
        lx(io) = 1 : ly(io) = 0
        io = io + 1
        lx(io) = 1 : ly(io) = -1
        io = io + 1
        lx(io) = 0 : ly(io) = -1
        io = io + 1
        lx(io) = -1 : ly(io) = -1
        io = io + 1
        lx(io) = 0 : ly(io) = -5
        io = io + 1

        lx(io) = 2 : ly(io) = -2
        io = io + 1
        lx(io) = 3 : ly(io) = 0
        io = io + 1
        lx(io) = 1 : ly(io) = 1
        io = io + 1
        lx(io) = 0 : ly(io) = 1
        io = io + 1
        lx(io) = -1 : ly(io) = 1
        io = io + 1
        lx(io) = -1 : ly(io) = 0
        io = io + 1
        lx(io) = -1 : ly(io) = 1
        io = io + 1
        lx(io) = 0 : ly(io) = 1
        io = io + 1
        lx(io) = 1 : ly(io) = 1
        io = io + 1
        lx(io) = 3 : ly(io) = 0
        io = io + 1
        lx(io) = 2 : ly(io) = -2
        io = io + 1
        lx(io) = 0 : ly(io) = -5
        io = io + 1
        lx(io) = -2 : ly(io) = -2
        io = io + 1
        lx(io) = -54 : ly(io) = 0
        io = io + 1
        lx(io) = -6 : ly(io) = 6
        io = io + 1
        If ysw Then
            For i = 0 To ly.Length - 1
                ly(i) *= -1
            Next
        End If
        ' Points are chained from the start exactly as in the hat builder.
        Pnt(0).X = CInt(x) : Pnt(0).Y = CInt(y)
        For i = 0 To lx.Length - 1
            Pnt(i + 1).X = Pnt(i).X + lx(i)
            Pnt(i + 1).Y = Pnt(i).Y + ly(i)
        Next
    End Sub
    ''' <summary>
    ''' Draws one pipe pile whose bounding square has its top-left corner at (x,y): a 97-px ring 5
    ''' px thick, plus joint shapes chosen by tsw. sw 0 fills the ring and the joints with Bs. Any
    ''' other sw draws outlines only, but the inside of the ring is still painted black and covers
    ''' whatever lies underneath.
    ''' </summary>
    Public Sub Set_Draw_KKYit(ByVal x As Single, ByVal y As Single, ByVal Pic_bm As Graphics, Bs As Brush, ByVal tsw As Integer, ByVal sw As Integer)
        Dim Pnt() As Point, ox() As Single, oy() As Single, i As Integer, ii As Integer

        If sw = 0 Then
            Pic_bm.FillEllipse(Bs, x, y, 97, 97)
        End If
        Pic_bm.DrawEllipse(Pens.White, x, y, 97, 97)
        ' The inner circle is inset 5 px on each side (97 - 2 × 5 = 87), which leaves the ring.
        Pic_bm.FillEllipse(Brushes.Black, x + 5, y + 5, 87, 87)
        Pic_bm.DrawEllipse(Pens.White, x + 5, y + 5, 87, 87)

        Select Case tsw
            Case 0
                ' tsw 0: two five-step hooks on the right, one above and one below, plus one shape
                ' on the left that is symmetric top to bottom.
                ReDim Pnt(5)
                ReDim ox(4), oy(4)
                i = 0
                ox(i) = 9 : oy(i) = 0
                i = i + 1
                ox(i) = 0 : oy(i) = 5
                i = i + 1
                ox(i) = 4 : oy(i) = 0
                i = i + 1
                ox(i) = 0 : oy(i) = -9
                i = i + 1
                ox(i) = -14 : oy(i) = 0
                i = i + 1
                Pnt(0).X = CInt(x + 96) : Pnt(0).Y = CInt(y + 38)
                For i = 0 To ox.Length - 1
                    Pnt(i + 1).X = Pnt(i).X + ox(i)
                    Pnt(i + 1).Y = Pnt(i).Y + oy(i)
                Next
                If sw = 0 Then
                    Pic_bm.FillPolygon(Bs, Pnt)
                End If
                Pic_bm.DrawPolygon(Pens.White, Pnt)
                ' The same steps with dy negated, started from y+59, mirror the upper hook
                ' downward.
                Pnt(0).X = CInt(x + 96) : Pnt(0).Y = CInt(y + 59)
                For i = 0 To ox.Length - 1
                    Pnt(i + 1).X = Pnt(i).X + ox(i)
                    Pnt(i + 1).Y = Pnt(i).Y + oy(i) * -1
                Next
                If sw = 0 Then
                    Pic_bm.FillPolygon(Bs, Pnt)
                End If
                Pic_bm.DrawPolygon(Pens.White, Pnt)
                ReDim Pnt(11)
                ReDim ox(10), oy(10)
                i = 0
                ox(i) = -7 : oy(i) = 0
                i = i + 1
                ox(i) = -1 : oy(i) = -1
                i = i + 1
                ox(i) = 0 : oy(i) = -5
                i = i + 1
                ox(i) = -4 : oy(i) = 0
                i = i + 1
                ox(i) = 0 : oy(i) = 8
                i = i + 1
                ox(i) = 0 : oy(i) = 1
                ' Fills slots 6 to 10 with steps 4 down to 0, reversed and with dx negated. This
                ' mirrors the shape top to bottom about row y+48.5, and step 5, (0,1), crosses
                ' that row. Example: ox(6) = -ox(4) = 0 with oy(6) = 8, and ox(10) = -ox(0) = 7,
                ' which ends the walk back at (x, y+51).
                For ii = 0 To i - 1
                    ox(i + ii + 1) = ox(i - ii - 1) * -1
                    oy(i + ii + 1) = oy(i - ii - 1)
                Next

                Pnt(0).X = CInt(x + 0) : Pnt(0).Y = CInt(y + 46)
                For i = 0 To ox.Length - 1
                    Pnt(i + 1).X = Pnt(i).X + ox(i)
                    Pnt(i + 1).Y = Pnt(i).Y + oy(i)
                Next
                If sw = 0 Then
                    Pic_bm.FillPolygon(Bs, Pnt)
                End If
                Pic_bm.DrawPolygon(Pens.White, Pnt)
            Case 1
                ReDim Pnt(79)
                ReDim ox(78), oy(78)
                i = 0
                ox(i) = 0 : oy(i) = -2
                i = i + 1
                ox(i) = 1 : oy(i) = -1
                i = i + 1
                ox(i) = 0 : oy(i) = -1
                i = i + 1
                ox(i) = 1 : oy(i) = -1
                i = i + 1
                ox(i) = 0 : oy(i) = -1
                i = i + 1
                ox(i) = 2 : oy(i) = -2
                i = i + 1
                ox(i) = 1 : oy(i) = 0
                i = i + 1
                ox(i) = 1 : oy(i) = -1
                i = i + 1
                ox(i) = 1 : oy(i) = 0
                i = i + 1
                ox(i) = 1 : oy(i) = -1
                i = i + 1
                ox(i) = 5 : oy(i) = 0
                i = i + 1
                ox(i) = 1 : oy(i) = 1
                i = i + 1
                ox(i) = 1 : oy(i) = 0
                i = i + 1
                ox(i) = 1 : oy(i) = 1
                i = i + 1
                ox(i) = 1 : oy(i) = 0
                i = i + 1
                ox(i) = 2 : oy(i) = 2
                i = i + 1
                ox(i) = 0 : oy(i) = 1
                i = i + 1
                ox(i) = 1 : oy(i) = 1
                i = i + 1
                ox(i) = 0 : oy(i) = 2
                i = i + 1
                ox(i) = 4 : oy(i) = 0
                i = i + 1
                ox(i) = 0 : oy(i) = -3
                i = i + 1
                ox(i) = -1 : oy(i) = -1
                i = i + 1
                ox(i) = 0 : oy(i) = -1
                i = i + 1
                ox(i) = -5 : oy(i) = -5
                i = i + 1
                ox(i) = -1 : oy(i) = 0
                i = i + 1
                ox(i) = -1 : oy(i) = -1
                i = i + 1
                ox(i) = -1 : oy(i) = 0
                i = i + 1
                ox(i) = -1 : oy(i) = -1
                i = i + 1
                ox(i) = -7 : oy(i) = 0
                i = i + 1
                ox(i) = -1 : oy(i) = 1
                i = i + 1
                ox(i) = -1 : oy(i) = 0
                i = i + 1
                ox(i) = -1 : oy(i) = 1
                i = i + 1
                ox(i) = -1 : oy(i) = 0
                i = i + 1
                ox(i) = -5 : oy(i) = 5
                i = i + 1
                ox(i) = 0 : oy(i) = 1
                i = i + 1
                ox(i) = -1 : oy(i) = 1
                i = i + 1
                ox(i) = 0 : oy(i) = 1
                i = i + 1
                ox(i) = -1 : oy(i) = 1
                i = i + 1
                ox(i) = 0 : oy(i) = 3
                i = i + 1
                ox(i) = 0 : oy(i) = 1
                ' Mirrors steps 38 down to 1 into slots 40 to 77 with dx negated, so the lower
                ' half is the upper half flipped top to bottom. Step 39, (0,1), is the middle.
                ' Slot 78 is never set and stays a zero step.
                For ii = 0 To i - 2
                    ox(i + ii + 1) = ox(i - ii - 1) * -1
                    oy(i + ii + 1) = oy(i - ii - 1)
                Next
                Pnt(0).X = CInt(x + 101) : Pnt(0).Y = CInt(y + 48)
                For i = 0 To ox.Length - 1
                    Pnt(i + 1).X = Pnt(i).X + ox(i)
                    Pnt(i + 1).Y = Pnt(i).Y + oy(i)
                Next
                If sw = 0 Then
                    Pic_bm.FillPolygon(Bs, Pnt)
                End If
                Pic_bm.DrawPolygon(Pens.White, Pnt)

                ' Left joint for tsw 1. It is built the same way as the tsw 0 left shape, but
                ' wider and shallower.
                ReDim Pnt(11)
                ReDim ox(10), oy(10)
                i = 0
                ox(i) = -10 : oy(i) = 0
                i = i + 1
                ox(i) = -1 : oy(i) = -1
                i = i + 1
                ox(i) = 0 : oy(i) = -2
                i = i + 1
                ox(i) = -6 : oy(i) = 0
                i = i + 1
                ox(i) = 0 : oy(i) = 5
                i = i + 1
                ox(i) = 0 : oy(i) = 1
                For ii = 0 To i - 1
                    ox(i + ii + 1) = ox(i - ii - 1) * -1
                    oy(i + ii + 1) = oy(i - ii - 1)
                Next
                Pnt(0).X = CInt(x + 0) : Pnt(0).Y = CInt(y + 46)
                For i = 0 To ox.Length - 1
                    Pnt(i + 1).X = Pnt(i).X + ox(i)
                    Pnt(i + 1).Y = Pnt(i).Y + oy(i)
                Next
                If sw = 0 Then
                    Pic_bm.FillPolygon(Bs, Pnt)
                End If
                Pic_bm.DrawPolygon(Pens.White, Pnt)
            Case 2
                ReDim Pnt(85)
                ReDim ox(84), oy(84)
                i = 0
                ox(i) = -1 : oy(i) = 1
                i = i + 1
                ox(i) = 0 : oy(i) = 1
                i = i + 1
                ox(i) = -1 : oy(i) = 1
                i = i + 1
                ox(i) = 0 : oy(i) = 1
                i = i + 1
                ox(i) = -1 : oy(i) = 1
                i = i + 1
                ox(i) = 0 : oy(i) = 5
                i = i + 1
                ox(i) = 1 : oy(i) = 1
                i = i + 1
                ox(i) = 0 : oy(i) = 1
                i = i + 1
                ox(i) = 1 : oy(i) = 1
                i = i + 1
                ox(i) = 0 : oy(i) = 1
                i = i + 1
                ox(i) = 1 : oy(i) = 1
                i = i + 1
                ox(i) = 1 : oy(i) = 1
                i = i + 1
                ox(i) = 1 : oy(i) = 0
                i = i + 1
                ox(i) = 1 : oy(i) = 1
                i = i + 1
                ox(i) = 1 : oy(i) = 0
                i = i + 1
                ox(i) = 1 : oy(i) = 1
                i = i + 1
                ox(i) = 5 : oy(i) = 0
                i = i + 1
                ox(i) = 1 : oy(i) = -1
                i = i + 1
                ox(i) = 1 : oy(i) = 0
                i = i + 1
                ox(i) = 1 : oy(i) = -1
                i = i + 1
                ox(i) = 3 : oy(i) = 3
                i = i + 1
                ox(i) = -1 : oy(i) = 1
                i = i + 1
                ox(i) = -1 : oy(i) = 0
                i = i + 1
                ox(i) = -1 : oy(i) = 1
                i = i + 1
                ox(i) = -2 : oy(i) = 0
                i = i + 1
                ox(i) = -1 : oy(i) = 1
                i = i + 1
                ox(i) = -5 : oy(i) = 0
                i = i + 1
                ox(i) = -1 : oy(i) = -1
                i = i + 1
                ox(i) = -2 : oy(i) = 0
                i = i + 1
                ox(i) = -1 : oy(i) = -1
                i = i + 1
                ox(i) = -1 : oy(i) = 0
                i = i + 1
                ox(i) = -5 : oy(i) = -5
                i = i + 1
                ox(i) = 0 : oy(i) = -1
                i = i + 1
                ox(i) = -1 : oy(i) = -1
                i = i + 1
                ox(i) = 0 : oy(i) = -1
                i = i + 1
                ox(i) = -1 : oy(i) = -1
                i = i + 1
                ox(i) = 0 : oy(i) = -7
                i = i + 1
                ox(i) = 1 : oy(i) = -1
                i = i + 1
                ox(i) = 0 : oy(i) = -1
                i = i + 1
                ox(i) = 1 : oy(i) = -1
                i = i + 1
                ox(i) = 0 : oy(i) = -1
                i = i + 1
                ox(i) = 2 : oy(i) = -2
                i = i + 1
                ox(i) = 1 : oy(i) = -1

                ' Fills slots 43 to 83 with steps 41 down to 1, each with dx and dy swapped and
                ' negated. This mirrors the first half across a 45-degree diagonal. Example: step
                ' 41 is (2,-2), so slot 43 is (2,-2); step 1 is (0,1), so slot 83 is (-1,0). Slot
                ' 84 stays a zero step.
                For ii = 0 To i - 2
                    ox(i + ii + 1) = oy(i - ii - 1) * -1
                    oy(i + ii + 1) = ox(i - ii - 1) * -1
                Next

                Pnt(0).X = CInt(x + 104) : Pnt(0).Y = CInt(y + 41)
                For i = 0 To ox.Length - 1
                    Pnt(i + 1).X = Pnt(i).X + ox(i)
                    Pnt(i + 1).Y = Pnt(i).Y + oy(i)
                Next
                If sw = 0 Then
                    Pic_bm.FillPolygon(Bs, Pnt)
                End If
                Pic_bm.DrawPolygon(Pens.White, Pnt)
                ' Starts at (x-7, y+56) and subtracts each step instead of adding it, which turns
                ' the same outline through 180 degrees for the left side.
                Pnt(0).X = CInt(x + -7) : Pnt(0).Y = CInt(y + 56)
                For i = 0 To ox.Length - 1
                    Pnt(i + 1).X = Pnt(i).X - ox(i)
                    Pnt(i + 1).Y = Pnt(i).Y - oy(i)
                Next
                If sw = 0 Then
                    Pic_bm.FillPolygon(Bs, Pnt)
                End If
                Pic_bm.DrawPolygon(Pens.White, Pnt)
            ' tsw 3: plain 24 × 6 bars on the centre line. The left bar runs from x-23 to x+1 and
            ' so overlaps the ring by one pixel; the right bar starts at the ring's right edge,
            ' x+97.
            Case 3
                If sw = 0 Then
                    Pic_bm.FillRectangle(Bs, x - 23, y + 46, 24, 6)
                    Pic_bm.FillRectangle(Bs, x + 97, y + 46, 24, 6)
                End If
                Pic_bm.DrawRectangle(Pens.White, x - 23, y + 46, 24, 6)
                Pic_bm.DrawRectangle(Pens.White, x + 97, y + 46, 24, 6)
        End Select
    End Sub
End Module
