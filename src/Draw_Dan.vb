' Draws layered columns, water levels, level labels and load arrows on a PictureBox bitmap, and
' handles zooming and panning of that view. Set_Brush prepares the colours, Set_Cmb_Dsp fills a
' case selector and records case numbers in kdw, and Draw_Moshiki makes the bitmap and computes
' geometry through Mk_NORNELOR_XY, Mk_NORNELOR_Min_Max and Mk_NORNELOR_Scl in that order.
' Mk_NORNELOR_Dsp then paints everything for one index csw. All of these share module-level state:
' the model window x_min to y_max, the scale z_scl, the pixel offsets GX and GY, and the point and
' line tables Kzh and Kln. Big_Disp, Small_Disp, Move_Disp and Scrl_NORNELOR_Scl only change the
' window and scale, so Mk_NORNELOR_Dsp must run again to show their result.
Option Strict Off
Option Explicit On

Module Draw_Dan

    'Declarations for graphic

    Structure NORNELOR_Zahyo
        ''' <summary>
        ''' Point table filled by Mk_NORNELOR_XY; np counts the points in use, and Kln refers to
        ''' them by index.
        ''' </summary>
        Dim np As Integer
        Dim x() As Double
        Dim y() As Double
        Dim SW(,) As Integer
        ''' <summary>
        ''' ReDim gives x and y PLMAX + 1 = 1025 entries and discards earlier contents, so this must
        ''' run before Mk_NORNELOR_XY writes, as Draw_Moshiki does.
        ''' </summary>
        Public Sub Init()
            ReDim x(PLMAX), y(PLMAX), SW(PLMAX, 20)
        End Sub
    End Structure

    ''' <summary>
    ''' Line table: ps and pe index into the NORNELOR_Zahyo points, and nl counts the lines in use.
    ''' </summary>
    Structure NORNELOR_Line
        Dim nl As Integer
        Dim tp() As Integer
        Dim SW() As Integer
        Dim ps() As Integer
        Dim pe() As Integer
        ''' <summary>
        ''' Like the point table's Init, this replaces the arrays, so any earlier lines are lost.
        ''' </summary>
        Public Sub Init()
            ReDim tp(PLMAX), SW(PLMAX), ps(PLMAX), pe(PLMAX)
        End Sub
    End Structure

    ''' <summary>
    ''' One drawn layer: sx, ex, sy and ey are its pixel rectangle, the Double fields are its
    ''' properties, csw is its index into Ds_Brush and pos is its column from 0 to 2.
    ''' </summary>
    Structure NORNELOR_Dos_Data
        Dim sx As Integer
        Dim ex As Integer
        Dim sy As Integer
        Dim ey As Integer
        Dim C0d As Double
        Dim Ckd As Double
        Dim Ntd As Double
        Dim E0d As Double
        Dim Khd As Double
        Dim sgm As Double
        Dim hgm As Double
        Dim fai As Double
        Dim Flg As Integer
        Dim pos As Integer
        Dim csw As Integer

        ''' <summary>
        ''' Copies the properties, colour index and column from another entry but not sx, ex, sy or
        ''' ey, so a duplicate layer keeps its own rectangle while taking the earlier layer's
        ''' colour.
        ''' </summary>
        Public Sub Copy(ByVal c_Ds As NORNELOR_Dos_Data)
            Me.csw = c_Ds.csw
            Me.C0d = c_Ds.C0d
            Me.Ckd = c_Ds.Ckd
            Me.Ntd = c_Ds.Ntd
            Me.E0d = c_Ds.E0d
            Me.Khd = c_Ds.Khd
            Me.sgm = c_Ds.sgm
            Me.hgm = c_Ds.hgm
            Me.fai = c_Ds.fai
            Me.Flg = c_Ds.Flg
            Me.pos = c_Ds.pos
        End Sub
        ''' <summary>
        ''' Takes entry n of each per-layer array in c_Ds; csw, pos and the rectangle are left
        ''' unchanged, so the caller sets them separately.
        ''' </summary>
        Public Sub Copy(ByVal c_Ds As Include.Doshitsu_Data, ByVal n As Integer)
            Me.fai = c_Ds.mfai(n)
            Me.C0d = c_Ds.c0(n)
            Me.Ckd = c_Ds.ck(n)
            Me.Ntd = c_Ds.Nt(n)
            Me.E0d = c_Ds.E0(n)
            Me.Khd = c_Ds.Kh(n)
            Me.sgm = c_Ds.sgnm(n)
            Me.hgm = c_Ds.hgnm(n)
            Me.Flg = c_Ds.mdsFlag(n)
        End Sub
    End Structure

    ''' <summary>
    ''' kdw(k).KJ holds the case number shown as item k of the combo box filled by Set_Cmb_Dsp.
    ''' </summary>
    Structure NORNELOR_Knt_Number

        Dim KJ As Integer

    End Structure
    ''' <summary>
    ''' Model-space window shown in the picture. After Mk_NORNELOR_Scl, each span equals the pixel
    ''' size of the area divided by z_scl.
    ''' </summary>
    Dim x_min As Double
    Dim x_max As Double
    Dim y_min As Double
    Dim y_max As Double
    ''' <summary>
    ''' Pixels per model unit, shared by both axes so shapes are not stretched.
    ''' </summary>
    Dim z_scl As Double
    ''' <summary>
    ''' Pixel area taken from the PictureBox client rectangle in Draw_Moshiki; Mk_NORNELOR_Scl fits
    ''' the model window into it.
    ''' </summary>
    Dim zx_min As Integer
    Dim zx_max As Integer
    Dim zy_min As Integer
    Dim zy_max As Integer
    Dim GZX As Integer
    Dim GZY As Integer
    ''' <summary>
    ''' Pixel offsets added to every model-to-pixel conversion; Draw_Moshiki shifts GY so that the
    ''' kgn_ps level meets the bottom edge.
    ''' </summary>
    Dim GX As Integer
    Dim GY As Integer
    ''' <summary>
    ''' wq_scl turns J_kju values into rectangle heights, pd_scl turns gh values into arrow lengths,
    ''' and f_scl multiplies a font size to estimate text height and spacing in pixels.
    ''' </summary>
    Dim wq_scl As Double
    Dim pd_scl As Double
    Dim f_scl As Double

    Public Const PAI As Double = 3.14159265358979

    Private Const PLMAX As Integer = 1024
    ''' <summary>
    ''' Four pixel x boundaries that split the picture into three columns; rebuilt by each call of
    ''' Mk_NORNELOR_Dsp.
    ''' </summary>
    Private dpx() As Integer
    Private Ds_Brush() As SolidBrush
    Private Wt_Brush As SolidBrush
    Private wq_Brush As SolidBrush
    Private tp_Brush As SolidBrush
    Private Kzh As NORNELOR_Zahyo
    Public Kln As NORNELOR_Line
    ''' <summary>
    ''' Filled by Set_Cmb_Dsp; kdw_Num is the count of entries in use, which can be smaller than the
    ''' array.
    ''' </summary>
    Public kdw() As NORNELOR_Knt_Number
    Public kdw_Num As Integer

    ''' <summary>
    ''' One entry per layer across all three columns, rebuilt in column order by each
    ''' Mk_NORNELOR_Dsp call.
    ''' </summary>
    Private DDs() As NORNELOR_Dos_Data


    ''' <summary>
    ''' Creates the 50 layer colours, indexed by the layer colour index csw, and sets f_scl. This
    ''' must run before Mk_NORNELOR_Dsp, which reads both.
    ''' </summary>
    Public Sub Set_Brush()
        ReDim Ds_Brush(49)

        ' z is the next free slot; t is the alpha of 165 out of 255 shared by every layer colour,
        ' so each fill is partly see-through.
        Dim z As Integer = 0
        Dim t As Integer = 165

        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 255, 127, 39))   'Orange
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 181, 230, 29))   'BrightGreen
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 255, 201, 14))   'Yellow
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 153, 217, 234))  'MidBlue
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 185, 122, 87))   'Brown
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 112, 146, 190))  'SteelBlue
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 168, 84, 0))     'DarkOrange
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 0, 168, 249))    'BrightBlue1
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 226, 206, 109))  'DarkYellow
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 0, 255, 128))    'BrightGreen1
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 255, 155, 89))     'Orange
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 205, 238, 104))    'BrightGreen
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 255, 215, 74))    'Yellow
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 185, 230, 240))    'MidBlue
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 202, 154, 128))    'Brown
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 149, 173, 206))    'SteelBlue
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 223, 112, 0))    'DarkOrange
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 79, 198, 255))    'BrightBlue2
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 232, 216, 140))    'DarkYellow
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 104, 255, 180))      'BrightGreen2
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 227, 91, 0))      'Orange
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 159, 205, 22))      'BrightGreen
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 227, 176, 0))      'Yellow
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 111, 201, 223))      'MidBlue
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 154, 97, 63))      'Brown
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 85, 124, 179))     'SteelBlue
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 128, 64, 0))     'DarkOrange
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 0, 128, 192))     'BrightBlue3
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 219, 193, 74))    'DarkYellow
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 0, 234, 117))      'BrightGreen3
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 255, 198, 159))      'WhiteOrange
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 234, 248, 190))      'WhiteGreen
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 255, 236, 168))      'WhiteYellow
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 217, 241, 247))      'WhiteBlue
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 224, 196, 180))      'WhiteBrown
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 201, 214, 231))      'WhiteGray
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 242, 186, 90))      'WhiteOrange
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 168, 226, 255))      'WhiteBlue
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 239, 228, 176))      'WhiteYellow
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 162, 255, 208))      'WhiteGreen
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 189, 75, 0))         'Orange
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 132, 169, 18))         'BrightGreen4
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 179, 138, 0))           'Yellow4
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 67, 184, 214))         'MidBlue4
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 112, 70, 46))         'Brown4
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 64, 98, 145))          'SteelBlue4
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 98, 49, 0))          'DarkOrange4
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 0, 91, 136))          'BrightBlue4
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 199, 171, 39))         'DarkYellow
        z = z + 1
        Ds_Brush(z) = New SolidBrush(Color.FromArgb(t, 0, 176, 88))           'BrightGreen4
        z = z + 1

        ' Water uses alpha 70, so it stays faint; these three brushes are separate from the 50
        ' layer colours.
        Wt_Brush = New SolidBrush(Color.FromArgb(70, 0, 255, 255))
        wq_Brush = New SolidBrush(Color.FromArgb(155, 255, 225, 205))
        tp_Brush = New SolidBrush(Color.FromArgb(125, 255, 255, 255))

        ' With the 9-point font used in Mk_NORNELOR_Dsp this gives 9 * 1.33 = 11.97, treated as
        ' about 12 pixels of text height.
        f_scl = 1.33
    End Sub
    ''' <summary>
    ''' These accessors return the current window, which Draw_Moshiki and every zoom or pan call
    ''' change.
    ''' </summary>
    Public Function get_x_max() As Double
        get_x_max = x_max
    End Function
    Public Function get_x_min() As Double
        get_x_min = x_min
    End Function
    Public Function get_y_max() As Double
        get_y_max = y_max
    End Function
    Public Function get_y_min() As Double
        get_y_min = y_min
    End Function
    ''' <summary>
    ''' Fills Cmb with one entry per enabled case, stores the matching case numbers in kdw, selects
    ''' the first entry and returns the count.
    ''' </summary>
    Public Function Set_Cmb_Dsp(ByVal Cmb As System.Windows.Forms.ComboBox) As Integer
        Dim z As Integer
        Dim str As String

        ' z is 0 only when both sw_kjn and sw_BKS are 0; that case uses the first label set.
        If Include.NORNELOR.khn.sw_kjn = 0 Then
            If Include.NORNELOR.khn.sw_BKS = 0 Then
                z = 0
            Else
                z = 1
            End If
        Else
            z = 1
        End If

        Cmb.Items.Clear()

        ' kdw is not cleared, so after a call that finds no enabled case, old entries remain but
        ' kdw_Num is 0, and Mk_NORNELOR_Dsp then stops early.
        kdw_Num = 0
        str = ""
        If z = 0 Then

            ' Only cases 0 and 1 are offered in this branch; c_case(i) decides whether case i gets
            ' an entry.
            For i As Integer = 0 To 1
                If Include.NORNELOR.khn.c_case(i) Then
                    ' Growing by one keeps earlier entries. For example, with c_case(0) False and
                    ' c_case(1) True, the box gets one item and kdw(0).KJ = 1.
                    ReDim Preserve kdw(kdw_Num)
                    kdw(kdw_Num).KJ = i
                    Select Case i
                        Case 0 : str = "永続状態"
                        Case 1 : str = "L1地震動"

                        Case 2 : str = "津波引波時"

                    End Select
                    Cmb.Items.Add(str)

                    kdw_Num = kdw_Num + 1
                End If
            Next

        Else
            If Include.NORNELOR.khn.sw_kjn = 0 Then

                ' Reached when sw_kjn is 0 and sw_BKS is not; it uses the second label set, still
                ' for cases 0 and 1 only.
                For i As Integer = 0 To 1
                    If Include.NORNELOR.khn.c_case(i) Then
                        ReDim Preserve kdw(kdw_Num)
                        kdw(kdw_Num).KJ = i
                        Select Case i
                            Case 0 : str = "常時"
                            Case 1 : str = "地震時"

                            Case 2 : str = "津波引波時"

                        End Select
                        Cmb.Items.Add(str)

                        kdw_Num = kdw_Num + 1
                    End If
                Next

            Else

                ' When sw_kjn is nonzero, all three cases 0, 1 and 2 can appear.
                For i As Integer = 0 To 2

                    If Include.NORNELOR.khn.c_case(i) Then
                        ReDim Preserve kdw(kdw_Num)
                        kdw(kdw_Num).KJ = i
                        Select Case i
                            Case 0 : str = "常時"
                            Case 1 : str = "地震時"

                            Case 2 : str = "津波引波時"

                        End Select
                        Cmb.Items.Add(str)

                        kdw_Num = kdw_Num + 1
                    End If

                Next

            End If

        End If

        ' Setting Text to the first item shows it without the caller choosing; with no items the
        ' text is left as it was.
        If kdw_Num > 0 Then
            Cmb.Text = Cmb.Items(0)
        End If

        Set_Cmb_Dsp = kdw_Num
    End Function
    ''' <summary>
    ''' Creates a new bitmap and sets geometry, bounds, scale and load scales; Mk_NORNELOR_Dsp draws
    ''' afterwards. It returns early, leaving the old image, when File_Moshiki_Flg is False or any
    ''' of the three columns has no layers.
    ''' </summary>
    Public Sub Draw_Moshiki(ByRef Pic_bm As System.Drawing.Graphics, ByVal Pic_gm As System.Windows.Forms.PictureBox)
        If Include.File_Moshiki_Flg = False Then Exit Sub


        Dim nornelor_h As Integer
        Dim sgy As Integer


        ' All three columns must have at least one layer, because later steps read layer data from
        ' every column.
        For sky As Integer = 0 To 2
            If Include.NORNELOR.Dos.Ds(sky).count <= 0 Then Exit Sub
        Next sky

        ' CInt turns a comparison into -1 for True and 0 for False, so GX and GY are -1 or 0 here,
        ' before GY is shifted below.
        GX = CInt(GZX = 0)
        GY = CInt(GZY = 40)

        ' Pic_bm is ByRef, so the caller's Graphics now draws on this new bitmap; that object is
        ' the one to pass to Mk_NORNELOR_Dsp.
        Pic_gm.Image = New Bitmap(Pic_gm.ClientRectangle.Width, Pic_gm.ClientRectangle.Height)
        Pic_bm = Graphics.FromImage(Pic_gm.Image)           'Doshitsu Draw Picture Control's setting
        ' zx_max and zy_max are the full width and height rather than right and bottom edges; for
        ' a client rectangle at 0,0 they are the same.
        zx_min = Pic_gm.ClientRectangle.Left + GX
        zx_max = Pic_gm.ClientRectangle.Width
        zy_min = Pic_gm.ClientRectangle.Top + GY
        zy_max = Pic_gm.ClientRectangle.Height

        ' Both tables are reset first, because Mk_NORNELOR_XY writes fixed slots and sets the
        ' counts.
        Call Kzh.Init()
        Call Kln.Init()

        ' The order is required: Min_Max reads the points just built, and Scl divides by the
        ' padded spans Min_Max leaves.
        Call Mk_NORNELOR_XY()
        Call Mk_NORNELOR_Min_Max()
        Call Mk_NORNELOR_Scl()

        ' Shift GY so the kgn_ps level lands on the bottom edge of the picture. Example: zy_max
        ' 400, GY 0 and nornelor_h 350 give sgy 50, so GY becomes 50 and kgn_ps sits at pixel 50 + 350
        ' = 400.
        nornelor_h = Int((y_max - Include.NORNELOR.khn.kgn_ps) * z_scl)
        sgy = zy_max - GY - nornelor_h
        GY = GY + sgy

        ' wq_scl makes the largest of the nine J_kju values 20 pixels tall. For example, a maximum
        ' of 50 gives 0.4, so a value of 25 draws 10 pixels.
        Dim maxx1 As Double = 0
        For sc As Integer = 0 To 2
            For x As Integer = 0 To 2
                If maxx1 < Include.NORNELOR.Gyk.J_kju(sc, x) Then maxx1 = Include.NORNELOR.Gyk.J_kju(sc, x)
            Next x
        Next sc
        ' With no nonzero load the scale is 0, so any rectangle gets zero height.
        If maxx1 <> 0 Then
            wq_scl = 20 / maxx1
        Else
            wq_scl = 0
        End If

        ' The largest gh over every entry of each of the three index sets is used for the arrow
        ' scale.
        maxx1 = 0
        For sc As Integer = 0 To 2
            For nk As Integer = 0 To Include.NORNELOR.Gyk.Gk.gcnt(sc) - 1
                If maxx1 < Include.NORNELOR.Gyk.Gk.gh(sc, nk) Then maxx1 = Include.NORNELOR.Gyk.Gk.gh(sc, nk)
            Next nk
        Next sc

        If maxx1 <> 0 Then
            ' The longest arrow spans half the pixel distance from x_min to model x = 0. For
            ' example, with x_min -10, z_scl 20 and a largest gh of 50: 200 / 2 / 50 = 2 pixels
            ' per unit.
            pd_scl = Int((0 - x_min) * z_scl) / 2 / maxx1
        Else
            pd_scl = 0
        End If


    End Sub
    ''' <summary>
    ''' Builds two vertical lines from yt_tnb down to kgn_ps: points 0 and 1 at x = yit_ps, points 2
    ''' and 3 at yit_ps + tn_hba. This gives np = 4 and nl = 2, and Mk_NORNELOR_Dsp reads Kzh.x(0)
    ''' and Kzh.x(2) as the column boundaries.
    ''' </summary>
    Public Sub Mk_NORNELOR_XY()


        Dim i As Integer
        Dim j As Integer
        Dim mv_x As Double

        Kzh.np = 0
        mv_x = 0

        i = 0
        j = i

        Kzh.x(i + 0) = mv_x + Include.NORNELOR.jbk.yit_ps
        Kzh.y(i + 0) = Include.NORNELOR.khn.yt_tnb
        Kzh.x(i + 1) = mv_x + Include.NORNELOR.jbk.yit_ps
        Kzh.y(i + 1) = Include.NORNELOR.khn.kgn_ps

        Kln.ps(j) = i
        Kln.pe(j) = i + 1
        i = i + 2
        j = j + 1

        Kzh.x(i + 0) = mv_x + Include.NORNELOR.jbk.yit_ps + Include.NORNELOR.khn.tn_hba
        Kzh.y(i + 0) = Include.NORNELOR.khn.yt_tnb
        Kzh.x(i + 1) = mv_x + Include.NORNELOR.jbk.yit_ps + Include.NORNELOR.khn.tn_hba
        Kzh.y(i + 1) = Include.NORNELOR.khn.kgn_ps

        Kln.ps(j) = i
        Kln.pe(j) = i + 1
        i = i + 2
        j = j + 1


        Kzh.np = i
        Kln.nl = j

    End Sub
    ''' <summary>
    ''' Returns 0 and leaves the previous bounds unchanged when there are no points or lines;
    ''' otherwise it sets padded bounds and returns 1.
    ''' </summary>
    Public Function Mk_NORNELOR_Min_Max() As Integer
        Dim i As Integer
        Dim x0 As Double
        Dim y0 As Double
        Dim x1 As Double
        Dim y1 As Double


        If Kzh.np = 0 Then
            Mk_NORNELOR_Min_Max = 0
            Exit Function
        End If

        If Kln.nl = 0 Then
            Mk_NORNELOR_Min_Max = 0
            Exit Function
        End If

        ' Start values are set past any expected point so the first comparison replaces them.
        x_min = 999.9
        x_max = -999.9
        y_min = 999.9
        y_max = -999.9

        ' Only points named by a line's ps or pe are scanned, so points not used by any line do
        ' not affect the bounds.
        For i = 0 To Kln.nl - 1
            If Kzh.x(Kln.ps(i)) < x_min Then x_min = Kzh.x(Kln.ps(i))
            If Kzh.x(Kln.ps(i)) > x_max Then x_max = Kzh.x(Kln.ps(i))
            If Kzh.y(Kln.ps(i)) < y_min Then y_min = Kzh.y(Kln.ps(i))
            If Kzh.y(Kln.ps(i)) > y_max Then y_max = Kzh.y(Kln.ps(i))

            If Kzh.x(Kln.pe(i)) < x_min Then x_min = Kzh.x(Kln.pe(i))
            If Kzh.x(Kln.pe(i)) > x_max Then x_max = Kzh.x(Kln.pe(i))
            If Kzh.y(Kln.pe(i)) < y_min Then y_min = Kzh.y(Kln.pe(i))
            If Kzh.y(Kln.pe(i)) > y_max Then y_max = Kzh.y(Kln.pe(i))
        Next i


        ' Spans under 10 get 1 unit of padding on each side, larger spans 10% (a span of 20 gains
        ' 2 at each end). This also keeps both spans nonzero for Mk_NORNELOR_Scl.
        If x_max - x_min < 10 Then
            x1 = x_max + 1
            x0 = x_min - 1
        Else
            x1 = x_max + (x_max - x_min) * 0.1
            x0 = x_min - (x_max - x_min) * 0.1

        End If
        If y_max - y_min < 10 Then
            y1 = y_max + 1
            y0 = y_min - 1
        Else
            y1 = y_max + (y_max - y_min) * 0.1
            y0 = y_min - (y_max - y_min) * 0.1
        End If

        x_min = x0
        y_min = y0
        x_max = x1
        y_max = y1

        Mk_NORNELOR_Min_Max = 1

    End Function
    ''' <summary>
    ''' Picks the smaller of the two pixels-per-unit ratios so the whole window fits, then widens
    ''' the other axis about the centre so both axes share z_scl.
    ''' </summary>
    Public Sub Mk_NORNELOR_Scl()
        Dim zxw As Integer
        Dim zyw As Integer
        Dim zxy As Double
        Dim zyy As Double
        Dim z_sc1 As Double
        Dim z_sc2 As Double
        Dim cx As Double
        Dim cy As Double

        zxw = zx_max - zx_min
        zyw = zy_max - zy_min

        zxy = x_max - x_min
        zyy = y_max - y_min

        ' For example, a 400 by 300 pixel area and a 20 by 10 model window give 20 and 30; z_scl
        ' becomes 20 and the y span widens to 300 / 20 = 15 about the same centre.
        z_sc1 = zxw / zxy
        z_sc2 = zyw / zyy

        If z_sc1 < z_sc2 Then
            z_scl = z_sc1
        Else
            z_scl = z_sc2
        End If

        cx = (x_min + x_max) / 2
        cy = (y_min + y_max) / 2

        ' The window is recomputed from the pixel size, so the padded bounds from Min_Max or a
        ' zoom are replaced by ones that fill the area exactly.
        x_min = cx - (zxw / z_scl) / 2
        y_min = cy - (zyw / z_scl) / 2

        x_max = cx + (zxw / z_scl) / 2
        y_max = cy + (zyw / z_scl) / 2

    End Sub
    ''' <summary>
    ''' Paints the whole view for index csw onto Pic_bm, using the geometry and scales left by
    ''' Draw_Moshiki or a zoom call; nsw below 0 only clears the picture.
    ''' </summary>
    Public Sub Mk_NORNELOR_Dsp(ByVal Pic_bm As System.Drawing.Graphics, ByVal Pic_gm As System.Windows.Forms.PictureBox, ByVal csw As Integer, ByVal nsw As Integer)

        Dim z As Integer
        Dim gxa As Integer      'x
        Dim gxb As Integer
        Dim gxc As Integer
        Dim cgx(1) As Integer
        Dim gya As Integer      'y
        Dim gyb As Integer
        Dim gyc As Integer
        Dim sky As Double
        Dim sgx As Double
        Dim sgy As Double
        Dim sg As Double
        Dim hg As Double
        Dim ckx() As Double
        Dim cky() As Double
        Dim crx(1) As Double
        Dim cry(1) As Double
        Dim cpt() As Point
        Dim f_str As String
        Dim fontt As New Font("ＭＳ ゴシック", 9)
        Dim Smallt As New Font("ＭＳ ゴシック", 8)
        Dim bg As Integer
        Dim j As Integer
        Dim kki As Integer


        ReDim dpx(3)


        ' Clearing first means every exit below, including the early ones, leaves a black picture
        ' rather than the previous drawing.
        Pic_bm.Clear(Color.Black)

        If nsw < 0 Then
            fontt.Dispose()
            Smallt.Dispose()
            Exit Sub
        End If

        ' z counts the layers across all columns; with none there is nothing to draw.
        z = 0
        For sh As Integer = 0 To 2
            z = z + Include.NORNELOR.Dos.Ds(sh).count
        Next sh

        If z = 0 Then
            fontt.Dispose()
            Smallt.Dispose()
            Exit Sub
        End If

        ' Any exception while drawing is caught and the picture is cleared to black, so a failed
        ' draw shows nothing rather than a partial image.
        Try

            ' Kzh.x(0) and Kzh.x(2) are the left and right faces as laid out by Mk_NORNELOR_XY. dpx
            ' holds the four x boundaries that split the picture into columns 0, 1 and 2 for
            ' water, layers and loads.
            sgx = Kzh.x(0)
            sgy = Kzh.x(2)
            dpx(0) = zx_min
            dpx(1) = GX + Int((sgx - x_min) * z_scl)
            dpx(2) = GX + Int((sgy - x_min) * z_scl)
            dpx(3) = zx_max

            ' This check follows the dpx setup, so dpx is valid even when painting stops here.
            If kdw_Num = 0 Then
                fontt.Dispose()
                Smallt.Dispose()
                Exit Sub
            End If

            ' ckx and cky hold a sloped line: from the right edge of column 0 at level kt_lvl to
            ' its left edge, lower by the slope drop.
            ReDim ckx(2)
            ReDim cky(2)

            sky = Include.NORNELOR.khn.kt_lvl
            gyb = GY + Int((y_max - sky) * z_scl)
            ckx(0) = dpx(0) : cky(0) = gyb
            ckx(1) = dpx(1) : cky(1) = gyb

            ' The drop is the tangent of kt_bet degrees times the pixel width of column 0; with
            ' kt_bet 30 and a width of 100 pixels the far end lies about 58 pixels lower.
            gyb = gyb + Math.Tan(Include.NORNELOR.khn.kt_bet * Math.PI / 180) * Math.Abs(ckx(1) - ckx(0))
            ckx(2) = dpx(0) : cky(2) = gyb

            ' Water is filled from each column's level down to kgn_ps, but only where that level
            ' is above kgn_ps.
            sky = Include.NORNELOR.khn.lwl(csw)
            gyb = GY + Int((y_max - sky) * z_scl)
            gyc = GY + Int((y_max - Include.NORNELOR.khn.kgn_ps) * z_scl)

            If sky - Include.NORNELOR.khn.kgn_ps > 0 Then
                Pic_bm.FillRectangle(Wt_Brush, dpx(0), gyb, Math.Abs(dpx(0) - dpx(1)), Math.Abs(gyb - gyc))
            End If
            ' The columns use lwl, n_choi and rwl in turn. Layers drawn later cover this fill with
            ' an opaque black underlay, so water stays visible only outside the layer rectangles.
            For sk As Integer = 0 To 2
                If sk = 0 Then
                    sky = Include.NORNELOR.khn.lwl(csw)
                ElseIf sk = 1 Then
                    sky = Include.NORNELOR.khn.n_choi(csw)
                Else
                    sky = Include.NORNELOR.khn.rwl(csw)
                End If

                gyb = GY + Int((y_max - sky) * z_scl)
                gyc = GY + Int((y_max - Include.NORNELOR.khn.kgn_ps) * z_scl)

                If sky - Include.NORNELOR.khn.kgn_ps > 0 Then
                    Pic_bm.FillRectangle(Wt_Brush, dpx(sk), gyb, Math.Abs(dpx(sk) - dpx(sk + 1)), Math.Abs(gyb - gyc))
                End If

            Next sk


            ' kki is the running position in DDs across all three columns.
            kki = 0
            For cs As Integer = 0 To 2
                For bi As Integer = 0 To Include.NORNELOR.Dos.Ds(cs).count - 1
                    z = 0
                    ' Looks for an earlier layer with the same properties; on a match, bg is left
                    ' at that layer's index by the Exit For.
                    For bg = 0 To kki - 1
                        ' Doubles count as equal within 0.0001; since Flg is an Integer, a
                        ' difference under 1 means the flags are equal.
                        If Math.Abs(DDs(bg).sgm - Include.NORNELOR.Dos.Ds(cs).sgnm(bi)) < 0.0001 And
                           Math.Abs(DDs(bg).hgm - Include.NORNELOR.Dos.Ds(cs).hgnm(bi)) < 0.0001 And
                           Math.Abs(DDs(bg).C0d - Include.NORNELOR.Dos.Ds(cs).c0(bi)) < 0.0001 And
                           Math.Abs(DDs(bg).Ckd - Include.NORNELOR.Dos.Ds(cs).ck(bi)) < 0.0001 And
                           Math.Abs(DDs(bg).fai - Include.NORNELOR.Dos.Ds(cs).mfai(bi)) < 0.0001 And
                           Math.Abs(DDs(bg).Flg - Include.NORNELOR.Dos.Ds(cs).mdsFlag(bi)) < 1 Then

                            z = 1
                            Exit For
                        End If
                    Next
                    ' DDs is resized from the first layer on, so after the loop its length equals
                    ' the total layer count.
                    ReDim Preserve DDs(kki)
                    If cs = 3 Then
                        DDs(kki).sx = dpx(1)
                        DDs(kki).ex = dpx(2)
                        sky = Include.NORNELOR.Dos.Ds(cs).lv(bi)
                        gya = GY + Int((y_max - sky) * z_scl)
                        sky = Include.NORNELOR.khn.kt_lvl
                        gyb = GY + Int((y_max - sky) * z_scl)

                        DDs(kki).sy = gya
                        DDs(kki).ey = gyb


                    Else

                        DDs(kki).sx = dpx(0 + cs)
                        DDs(kki).ex = dpx(1 + cs)

                        ' The top is the layer's own lv, and the bottom is the next layer's lv, or
                        ' kgn_ps for the last layer. For example, with lv 5, 2 and -1 and kgn_ps
                        ' -8, the rectangles run 5 to 2, 2 to -1 and -1 to -8.
                        sky = Include.NORNELOR.Dos.Ds(cs).lv(bi)

                        gya = GY + Int((y_max - sky) * z_scl)

                        If bi = Include.NORNELOR.Dos.Ds(cs).count - 1 Then
                            sky = Include.NORNELOR.khn.kgn_ps
                        Else
                            sky = Include.NORNELOR.Dos.Ds(cs).lv(bi + 1)
                        End If

                        gyb = GY + Int((y_max - sky) * z_scl)

                        DDs(kki).sy = gya
                        DDs(kki).ey = gyb

                    End If

                    ' A new property set takes its DDs position as colour index and writes it back
                    ' to ccsw. A position of 50 or more is past the end of Ds_Brush, which raises
                    ' an exception and clears the picture in the Catch.
                    If z = 0 Then

                        DDs(kki).csw = kki
                        DDs(kki).pos = cs
                        Call DDs(kki).Copy(Include.NORNELOR.Dos.Ds(cs), bi)
                        Include.NORNELOR.Dos.Ds(cs).ccsw(bi) = DDs(kki).csw

                    Else

                        ' A duplicate reuses the earlier layer's colour index, so layers with the
                        ' same properties share a colour.
                        DDs(kki).Copy(DDs(bg))
                        Include.NORNELOR.Dos.Ds(cs).ccsw(bi) = DDs(kki).csw

                    End If

                    kki = kki + 1

                Next bi
            Next cs

            For sk As Integer = 0 To DDs.Length - 1
                If DDs(sk).pos = 0 Then
                    ' Only column 0 layers are clipped against the slope, and only when kt_bet is
                    ' nonzero.
                    If Include.NORNELOR.khn.kt_bet <> 0 Then

                        ' Each call tests one horizontal edge of the layer, top then bottom,
                        ' against the slope segment; crx and cry are read below as the crossing
                        ' points.
                        cgx(0) = CalTool.funCal_ktn(DDs(sk).sx, DDs(sk).sy, DDs(sk).ex, DDs(sk).sy, ckx(1), cky(1), ckx(2), cky(2), crx(0), cry(0))
                        cgx(1) = CalTool.funCal_ktn(DDs(sk).sx, DDs(sk).ey, DDs(sk).ex, DDs(sk).ey, ckx(1), cky(1), ckx(2), cky(2), crx(1), cry(1))
                        ' When both results are nonzero, the layer is drawn as a full rectangle.
                        If cgx(0) <> 0 And cgx(1) <> 0 Then
                            ' Black is painted first so the translucent layer colour looks the
                            ' same whether or not water was filled beneath.
                            Pic_bm.FillRectangle(Brushes.Black, DDs(sk).sx, DDs(sk).sy, Math.Abs(DDs(sk).sx - DDs(sk).ex), Math.Abs(DDs(sk).sy - DDs(sk).ey))
                            Pic_bm.FillRectangle(Ds_Brush(DDs(sk).csw), DDs(sk).sx, DDs(sk).sy, Math.Abs(DDs(sk).sx - DDs(sk).ex), Math.Abs(DDs(sk).sy - DDs(sk).ey))

                        Else

                            ' The polygon goes clockwise: the top edge from the slope, or from the
                            ' left corner, to the top-right corner, then the right side, and then
                            ' along the bottom back to the slope crossing or the bottom-left
                            ' corner.
                            gxc = 0

                            If cgx(0) = 0 Then
                                ReDim cpt(gxc)
                                If cgx(1) = 0 Then
                                    cpt(gxc).X = crx(0)
                                    cpt(gxc).Y = cry(0)
                                Else

                                    cpt(gxc).X = ckx(2)
                                    cpt(gxc).Y = cky(2)


                                    ' The top crossing is skipped when it equals the top-right
                                    ' corner, which would otherwise give two identical points.
                                    If Math.Abs(crx(0) - DDs(sk).ex) < 0.0001 And Math.Abs(cry(0) - DDs(sk).sy) < 0.0001 Then
                                    Else
                                        gxc = gxc + 1
                                        ReDim Preserve cpt(gxc)
                                        cpt(gxc).X = crx(0)
                                        cpt(gxc).Y = cry(0)
                                    End If
                                End If

                                gxc = gxc + 1
                                ReDim Preserve cpt(gxc)
                                cpt(gxc).X = DDs(sk).ex
                                cpt(gxc).Y = DDs(sk).sy
                                gxc = gxc + 1
                            Else
                                ReDim cpt(gxc)
                                cpt(gxc).X = DDs(sk).sx
                                cpt(gxc).Y = DDs(sk).sy
                                gxc = gxc + 1

                                ReDim Preserve cpt(gxc)
                                cpt(gxc).X = DDs(sk).ex
                                cpt(gxc).Y = DDs(sk).sy
                                gxc = gxc + 1

                            End If

                            If cgx(1) = 0 Then
                                ReDim Preserve cpt(gxc)
                                cpt(gxc).X = DDs(sk).ex
                                cpt(gxc).Y = DDs(sk).ey
                                gxc = gxc + 1
                                ReDim Preserve cpt(gxc)
                                cpt(gxc).X = crx(1)
                                cpt(gxc).Y = cry(1)
                                gxc = gxc + 1
                            Else
                                ReDim Preserve cpt(gxc)
                                cpt(gxc).X = DDs(sk).ex
                                cpt(gxc).Y = DDs(sk).ey
                                gxc = gxc + 1
                                ReDim Preserve cpt(gxc)
                                cpt(gxc).X = DDs(sk).sx
                                cpt(gxc).Y = DDs(sk).ey
                                gxc = gxc + 1
                            End If

                            ' gxc ends as the point count, and cpt holds exactly that many points
                            ' for FillPolygon.
                            Pic_bm.FillPolygon(Brushes.Black, cpt)
                            Pic_bm.FillPolygon(Ds_Brush(DDs(sk).csw), cpt)

                        End If

                    Else
                        Pic_bm.FillRectangle(Brushes.Black, DDs(sk).sx, DDs(sk).sy, Math.Abs(DDs(sk).sx - DDs(sk).ex), Math.Abs(DDs(sk).sy - DDs(sk).ey))
                        Pic_bm.FillRectangle(Ds_Brush(DDs(sk).csw), DDs(sk).sx, DDs(sk).sy, Math.Abs(DDs(sk).sx - DDs(sk).ex), Math.Abs(DDs(sk).sy - DDs(sk).ey))

                    End If

                Else
                    Pic_bm.FillRectangle(Brushes.Black, DDs(sk).sx, DDs(sk).sy, Math.Abs(DDs(sk).sx - DDs(sk).ex), Math.Abs(DDs(sk).sy - DDs(sk).ey))
                    Pic_bm.FillRectangle(Ds_Brush(DDs(sk).csw), DDs(sk).sx, DDs(sk).sy, Math.Abs(DDs(sk).sx - DDs(sk).ex), Math.Abs(DDs(sk).sy - DDs(sk).ey))

                End If

            Next sk

            ' When sw_jbk is set, a grey quadrilateral is drawn from 0.5 units left of x = 0 to
            ' 0.5 units right of tn_hba, between the ti_tnb and tn_tei levels.
            If Include.NORNELOR.khn.sw_jbk Then
                Dim wdh(3) As Point
                j = 0
                sgx = -0.5
                sgy = Include.NORNELOR.khn.ti_tnb
                gxa = Int((sgx - x_min) * z_scl) + GX
                gya = Int((y_max - sgy) * z_scl) + GY

                wdh(j).X = gxa
                wdh(j).Y = gya

                j = 1
                sgx = -0.5
                sgy = Include.NORNELOR.khn.tn_tei
                gxa = Int((sgx - x_min) * z_scl) + GX
                gya = Int((y_max - sgy) * z_scl) + GY

                wdh(j).X = gxa
                wdh(j).Y = gya

                j = 2
                sgx = Include.NORNELOR.khn.tn_hba + 0.5
                sgy = Include.NORNELOR.khn.tn_tei
                gxa = Int((sgx - x_min) * z_scl) + GX
                gya = Int((y_max - sgy) * z_scl) + GY

                wdh(j).X = gxa
                wdh(j).Y = gya

                j = 3
                sgx = Include.NORNELOR.khn.tn_hba + 0.5
                sgy = Include.NORNELOR.khn.ti_tnb
                gxa = Int((sgx - x_min) * z_scl) + GX
                gya = Int((y_max - sgy) * z_scl) + GY

                wdh(j).X = gxa
                wdh(j).Y = gya

                Pic_bm.FillPolygon(Brushes.Gray, wdh)
                Pic_bm.DrawPolygon(Pens.White, wdh)

            End If

            If Include.NORNELOR.khn.kt_bet <> 0 Then

                sky = Include.NORNELOR.khn.kt_lvl
                gyb = GY + Int((y_max - sky) * z_scl)
                ckx(0) = dpx(0) : cky(0) = gyb
                ckx(1) = dpx(1) : cky(1) = gyb

                gyb = gyb + Math.Tan(Include.NORNELOR.khn.kt_bet * Math.PI / 180) * Math.Abs(ckx(1) - ckx(0))
                ckx(2) = dpx(0) : cky(2) = gyb
            End If

            For sk As Integer = 0 To DDs.Length - 1
                ' Labels appear only when the layer is at least three text lines tall: 9 * 1.33 *
                ' 3 = 35.91 pixels.
                If Math.Abs(DDs(sk).sy - DDs(sk).ey) >= fontt.Size * f_scl * 3 Then

                    f_str = "γ =" & Format(DDs(sk).sgm, "#0.000")
                    ' Text is centred by estimating half its width from Char_Length. For example,
                    ' a length of 10 gives 10 / 2 * 11.97 / 2, about 30 pixels left of centre, and
                    ' the first line sits one line above the middle.
                    gxa = (DDs(sk).sx + DDs(sk).ex) / 2 - CInt(StrTool.Char_Length(f_str) / 2 * fontt.Size * f_scl / 2)
                    gyb = (DDs(sk).sy + DDs(sk).ey) / 2 - CInt(fontt.Size * f_scl)
                    Pic_bm.DrawString(f_str, fontt, Brushes.Magenta, gxa, gyb)

                    ' The second value is hgm minus 10, drawn at the vertical middle of the layer.
                    f_str = "γ'=" & Format(DDs(sk).hgm - 10, "#0.000")
                    gxa = (DDs(sk).sx + DDs(sk).ex) / 2 - CInt(StrTool.Char_Length(f_str) / 2 * fontt.Size * f_scl / 2)
                    gyb = (DDs(sk).sy + DDs(sk).ey) / 2
                    Pic_bm.DrawString(f_str, fontt, Brushes.Magenta, gxa, gyb)

                    ' Flg selects what the third line shows: fai when it is 0, otherwise Ckd and
                    ' C0d.
                    If DDs(sk).Flg = 0 Then
                        f_str = "φ=" & Format(DDs(sk).fai, "#0.0")
                    Else
                        f_str = "Ｃ=" & Format(DDs(sk).Ckd, "#0.000") & "・Z+" & Format(DDs(sk).C0d, "#0.000")
                    End If
                    gxa = (DDs(sk).sx + DDs(sk).ex) / 2 - CInt(StrTool.Char_Length(f_str) / 2 * fontt.Size * f_scl / 2)
                    gyb = (DDs(sk).sy + DDs(sk).ey) / 2 + CInt(fontt.Size * f_scl)
                    Pic_bm.DrawString(f_str, fontt, Brushes.Magenta, gxa, gyb)

                End If
            Next sk


            ' Each column lists its layer tops; columns 0 and 1 put them 5 pixels right of their
            ' left boundary.
            For sk As Integer = 0 To 2
                For bi As Integer = 0 To Include.NORNELOR.Dos.Ds(sk).count - 1
                    Select Case sk
                        Case 0, 1
                            If Include.NORNELOR.Dos.Ds(sk).lv(bi) >= 0 Then
                                f_str = Format(Include.NORNELOR.Dos.Ds(sk).lv(bi), "+#0.000")
                            Else
                                f_str = Format(Include.NORNELOR.Dos.Ds(sk).lv(bi), "#0.000")
                            End If

                            gxa = dpx(sk) + 5

                        Case 2
                            If Include.NORNELOR.Dos.Ds(sk).lv(bi) >= 0 Then
                                f_str = StrTool.ValToStr(Include.NORNELOR.Dos.Ds(sk).lv(bi), "+#0.000", 10)
                            Else
                                f_str = StrTool.ValToStr(Include.NORNELOR.Dos.Ds(sk).lv(bi), "#0.000", 10)
                            End If
                            ' Column 2 right-aligns a fixed 10-character field: CInt(11.97) = 12,
                            ' and 12 / 2 * 10 + 5 = 65, so text starts 65 pixels left of the right
                            ' edge.
                            gxa = dpx(3) - CInt(fontt.Size * f_scl) / 2 * 10 - 5

                        Case Else
                            f_str = ""
                    End Select

                    ' Text starts 12 pixels above the level so it sits on top of the boundary
                    ' line.
                    gyb = GY + Int((y_max - Include.NORNELOR.Dos.Ds(sk).lv(bi)) * z_scl) - CInt(fontt.Size * f_scl)
                    Pic_bm.DrawString(f_str, fontt, Brushes.Lime, gxa, gyb)

                Next

                ' After its layers, each column also labels the kgn_ps level the same way.
                Select Case sk
                    Case 0, 1
                        If Include.NORNELOR.khn.kgn_ps >= 0 Then
                            f_str = Format(Include.NORNELOR.khn.kgn_ps, "+#0.000")
                        Else
                            f_str = Format(Include.NORNELOR.khn.kgn_ps, "#0.000")
                        End If

                        gxa = dpx(sk) + 5

                    Case 2
                        If Include.NORNELOR.khn.kgn_ps >= 0 Then
                            f_str = StrTool.ValToStr(Include.NORNELOR.khn.kgn_ps, "+#0.000", 10)
                        Else
                            f_str = StrTool.ValToStr(Include.NORNELOR.khn.kgn_ps, "#0.000", 10)
                        End If

                        gxa = dpx(3) - CInt(fontt.Size * f_scl) / 2 * 10 - 5

                    Case Else
                        f_str = ""
                End Select

                gyb = GY + Int((y_max - Include.NORNELOR.khn.kgn_ps) * z_scl) - CInt(fontt.Size * f_scl)

                Pic_bm.DrawString(f_str, fontt, Brushes.Lime, gxa, gyb)


            Next sk


            ' The left-margin mark uses yt_tnb only when both sw_jbk and sw_ytb are 0; otherwise
            ' it uses ti_tnb.
            If Include.NORNELOR.khn.sw_jbk = 0 Then
                If Include.NORNELOR.khn.sw_ytb = 0 Then
                    sgy = Include.NORNELOR.khn.yt_tnb
                Else
                    sgy = Include.NORNELOR.khn.ti_tnb
                End If
            Else
                sgy = Include.NORNELOR.khn.ti_tnb
            End If

            gyb = GY + Int((y_max - sgy) * z_scl)
            ' Level marks are short lines from x = 5 to 65 in the left margin, with the value 10
            ' pixels right of dpx(0).
            Pic_bm.DrawLine(Pens.White, 5, gyb, 65, gyb)

            If sgy >= 0 Then
                f_str = Format(sgy, "+#0.000")
            Else
                f_str = Format(sgy, "#0.000")
            End If

            gxa = dpx(0) + 10
            gyb = GY + Int((y_max - sgy) * z_scl) - CInt(fontt.Size * f_scl)
            Pic_bm.DrawString(f_str, fontt, Brushes.White, gxa, gyb)

            sgy = Include.NORNELOR.khn.tz_tnb
            gyb = GY + Int((y_max - sgy) * z_scl)
            Pic_bm.DrawLine(Pens.White, 5, gyb, 65, gyb)

            If sgy >= 0 Then
                f_str = Format(sgy, "+#0.000")
            Else
                f_str = Format(sgy, "#0.000")
            End If

            gxa = dpx(0) + 10
            gyb = GY + Int((y_max - sgy) * z_scl) - CInt(fontt.Size * f_scl)
            Pic_bm.DrawString(f_str, fontt, Brushes.White, gxa, gyb)

            ' Draws the lines from Mk_NORNELOR_XY in yellow, converting both ends through the same
            ' window and scale as the fills.
            For sk As Integer = 0 To Kln.nl - 1

                sgx = Kzh.x(Kln.ps(sk))
                sgy = Kzh.y(Kln.ps(sk))
                sg = Kzh.x(Kln.pe(sk))
                hg = Kzh.y(Kln.pe(sk))

                gxa = GX + Int((sgx - x_min) * z_scl)
                gya = GY + Int((y_max - sgy) * z_scl)

                gxb = GX + Int((sg - x_min) * z_scl)
                gyb = GY + Int((y_max - hg) * z_scl)

                Pic_bm.DrawLine(Pens.Yellow, gxa, gya, gxb, gyb)

            Next

            ' The dimension line runs between the two vertical lines, 5 pixels below the yt_tnb
            ' level, with 4 by 2 pixel arrowheads at each end.
            sgx = Kzh.x(0)
            gxa = GX + Int((sgx - x_min) * z_scl)
            sg = Kzh.x(2)
            gxb = GX + Int((sg - x_min) * z_scl)

            sgy = Kzh.y(0)
            gya = GY + Int((y_max - sgy) * z_scl) + 5
            gyb = gya

            Pic_bm.DrawLine(Pens.White, gxa, gya, gxb, gyb)

            Pic_bm.DrawLine(Pens.White, gxa, gya, gxa + 4, gya + 2)
            Pic_bm.DrawLine(Pens.White, gxa, gya, gxa + 4, gya - 2)
            Pic_bm.DrawLine(Pens.White, gxb, gyb, gxb - 4, gyb + 2)
            Pic_bm.DrawLine(Pens.White, gxb, gyb, gxb - 4, gyb - 2)

            f_str = Format(Include.NORNELOR.khn.tn_hba, "#0.000")
            ' Centring here divides by 4 rather than halving twice as in the layer labels, which
            ' gives the same offset.
            gxa = (gxa + gxb) / 2 - StrTool.Char_Length(f_str) * fontt.Size * f_scl / 4
            gya = gya - CInt(fontt.Size * f_scl)

            Pic_bm.DrawString(f_str, fontt, Brushes.White, gxa, gya)

            ' Each column gets a cyan line at its own water level for csw, labelled above the
            ' line's middle.
            sgy = Include.NORNELOR.khn.lwl(csw)
            gyb = GY + Int((y_max - sgy) * z_scl)
            Pic_bm.DrawLine(Pens.Cyan, dpx(0), gyb, dpx(1), gyb)

            If sgy >= 0 Then
                f_str = Format(sgy, "+#0.000")
            Else
                f_str = Format(sgy, "#0.000")
            End If

            gxa = (dpx(0) + dpx(1)) / 2 - StrTool.Char_Length(f_str) * fontt.Size * f_scl / 4
            gyb = GY + Int((y_max - sgy) * z_scl) - CInt(fontt.Size * f_scl)
            Pic_bm.DrawString(f_str, fontt, Brushes.Cyan, gxa, gyb)

            sgy = Include.NORNELOR.khn.n_choi(csw)
            gyb = GY + Int((y_max - sgy) * z_scl)
            Pic_bm.DrawLine(Pens.Cyan, dpx(1), gyb, dpx(2), gyb)

            If sgy >= 0 Then
                f_str = Format(sgy, "+#0.000")
            Else
                f_str = Format(sgy, "#0.000")
            End If

            gxa = (dpx(1) + dpx(2)) / 2 - StrTool.Char_Length(f_str) * fontt.Size * f_scl / 4
            gyb = GY + Int((y_max - sgy) * z_scl) - CInt(fontt.Size * f_scl)
            Pic_bm.DrawString(f_str, fontt, Brushes.Cyan, gxa, gyb)

            sgy = Include.NORNELOR.khn.rwl(csw)
            gyb = GY + Int((y_max - sgy) * z_scl)
            Pic_bm.DrawLine(Pens.Cyan, dpx(2), gyb, dpx(3), gyb)

            If sgy >= 0 Then
                f_str = Format(sgy, "+#0.000")
            Else
                f_str = Format(sgy, "#0.000")
            End If

            gxa = (dpx(2) + dpx(3)) / 2 - StrTool.Char_Length(f_str) * fontt.Size * f_scl / 4
            gyb = GY + Int((y_max - sgy) * z_scl) - CInt(fontt.Size * f_scl)
            Pic_bm.DrawString(f_str, fontt, Brushes.Cyan, gxa, gyb)


            ' A nonzero J_kju for column x draws a band whose base is at the top of the window and
            ' which rises by value * wq_scl pixels.
            For x As Integer = 0 To 2
                If Include.NORNELOR.Gyk.J_kju(csw, x) Then
                    gxa = dpx(x)
                    gxb = dpx(x + 1)
                    ' y_max - y_max is 0, so gya equals GY, the pixel row of the window top.
                    gya = GY + Int((y_max - y_max) * z_scl)
                    gyb = gya - Include.NORNELOR.Gyk.J_kju(csw, x) * wq_scl
                    Pic_bm.FillRectangle(wq_Brush, gxa, gyb, Math.Abs(gxa - gxb), Math.Abs(gya - gyb))

                    f_str = Format(Include.NORNELOR.Gyk.J_kju(csw, x), "#0.000") & " kN/m"
                    gxa = (dpx(x) + dpx(x + 1)) / 2 - StrTool.Char_Length(f_str) * fontt.Size * f_scl / 4
                    gyb = GY + Int((y_max - y_max) * z_scl) - CInt(fontt.Size * f_scl)
                    Pic_bm.DrawString(f_str, fontt, Brushes.Yellow, gxa, gyb)

                    ' The small "2" is placed just after the unit text and raised by a third of a
                    ' line, so it reads as a raised 2.
                    gxa = (dpx(x) + dpx(x + 1)) / 2 + (StrTool.Char_Length(f_str) + 1) * fontt.Size * f_scl / 4
                    gyb = GY + Int((y_max - y_max) * z_scl) - CInt(fontt.Size * f_scl * 4 / 3)

                    f_str = "2"
                    Pic_bm.DrawString(f_str, Smallt, Brushes.Yellow, gxa, gyb)

                End If
            Next x

            ' Each nonzero gh draws a level mark in the margin and a red arrow pointing left from
            ' dpx(1) at height gy.
            For nk As Integer = 0 To Include.NORNELOR.Gyk.Gk.gcnt(csw) - 1
                If Include.NORNELOR.Gyk.Gk.gh(csw, nk) <> 0 Then
                    sgy = Include.NORNELOR.Gyk.Gk.gy(csw, nk)
                    gyb = GY + Int((y_max - sgy) * z_scl)
                    Pic_bm.DrawLine(Pens.White, 5, gyb, 65, gyb)

                    If sgy >= 0 Then
                        f_str = Format(sgy, "+#0.000")
                    Else
                        f_str = Format(sgy, "#0.000")
                    End If

                    gxa = dpx(0) + 10
                    gyb = GY + Int((y_max - sgy) * z_scl) - CInt(fontt.Size * f_scl)
                    Pic_bm.DrawString(f_str, fontt, Brushes.White, gxa, gyb)


                    gxa = dpx(1)
                    gyb = GY + Int((y_max - Include.NORNELOR.Gyk.Gk.gy(csw, nk)) * z_scl)
                    ' The length is gh * pd_scl; with the earlier example of 2 pixels per unit, gh
                    ' 50 reaches 100 pixels left.
                    gxc = gxa - Include.NORNELOR.Gyk.Gk.gh(csw, nk) * pd_scl
                    gya = gyb
                    Pic_bm.DrawLine(Pens.Red, gxa, gyb, gxc, gya)

                    ' One short barb at the left end marks the arrow's head.
                    Pic_bm.DrawLine(Pens.Red, gxc, gya, gxc + 5, gya - 2)

                    f_str = Format(Include.NORNELOR.Gyk.Gk.gh(csw, nk), "#0.000") & "kN"
                    ' The label is placed left of dpx(1), one line above the arrow.
                    gxa = dpx(1) - (StrTool.Char_Length(f_str) + 1) * fontt.Size * f_scl / 2
                    gyb = gyb - fontt.Size * f_scl
                    Pic_bm.DrawString(f_str, fontt, Brushes.Red, gxa, gyb)

                End If
            Next nk

        Catch ex As Exception
            Pic_bm.Clear(Color.Black)
        End Try

        ' Both fonts are disposed on every path, including the early exits and after the Catch.
        fontt.Dispose()
        Smallt.Dispose()

    End Sub
    ''' <summary>
    ''' Zooms to a dragged rectangle given in pixels. Rectangles under 0.3 units in either direction
    ''' are ignored, and padding is 0.1 unit or 1% on each side. Mk_NORNELOR_Scl then restores equal x
    ''' and y scales, so the shown area can be wider than the drag.
    ''' </summary>
    Public Sub Big_Disp(ByVal gxa As Integer, ByVal gya As Integer, ByVal gxb As Integer, ByVal gyb As Integer,
                                                                                       ByVal Pic_gm As System.Windows.Forms.PictureBox)
        Dim kxa As Double
        Dim kya As Double
        Dim kxb As Double
        Dim kyb As Double


        ' A scale of 0 or less means nothing has been scaled yet, and converting through it would
        ' divide by zero.
        If z_scl <= 0 Then Exit Sub

        ' Both corners go to model space, so the thresholds and padding below are in model units.
        Call GzToKz(gxa, gya, kxa, kya)
        Call GzToKz(gxb, gyb, kxb, kyb)

        If Math.Abs(kxa - kxb) < 0.3 Or Math.Abs(kya - kyb) < 0.3 Then Exit Sub

        ' Corners are sorted so the drag works in any direction.
        If kxa < kxb Then
            x_max = kxb : x_min = kxa
        Else
            x_max = kxa : x_min = kxb
        End If

        If kya < kyb Then
            y_max = kyb : y_min = kya
        Else
            y_max = kya : y_min = kyb
        End If

        Dim x0 As Double
        Dim y0 As Double
        Dim x1 As Double
        Dim y1 As Double

        If x_max - x_min < 10 Then
            x1 = x_max + 0.1
            x0 = x_min - 0.1
        Else
            x1 = x_max + (x_max - x_min) * 0.01
            x0 = x_min - (x_max - x_min) * 0.01
        End If
        If y_max - y_min < 10 Then
            y1 = y_max + 0.1
            y0 = y_min - 0.1
        Else
            y1 = y_max + (y_max - y_min) * 0.01
            y0 = y_min - (y_max - y_min) * 0.01
        End If

        x_min = x0
        y_min = y0
        x_max = x1
        y_max = y1

        Call Mk_NORNELOR_Scl()

    End Sub

    ''' <summary>
    ''' Zooms out so that the current view shrinks to the dragged rectangle. The view grows by 1 /
    ''' z, where z is the smaller ratio of drag size to view size.
    ''' </summary>
    Public Sub Small_Disp(ByVal gxa As Integer, ByVal gya As Integer, ByVal gxb As Integer, ByVal gyb As Integer,
                                                                                         ByVal Pic_gm As System.Windows.Forms.PictureBox)
        Dim kxa As Double
        Dim kya As Double
        Dim kxb As Double
        Dim kyb As Double
        Dim cx As Double
        Dim cy As Double
        Dim o_x As Double
        Dim o_y As Double
        Dim zx0 As Double
        Dim zx1 As Double
        Dim zy0 As Double
        Dim zy1 As Double

        Dim z1 As Double
        Dim z2 As Double
        Dim z As Double


        If z_scl <= 0 Then Exit Sub

        Call GzToKz(gxa, gya, kxa, kya)
        Call GzToKz(gxb, gyb, kxb, kyb)

        ' Drags under 0.01 model units in either direction are ignored, which also keeps z above
        ' zero.
        If Math.Abs(kxa - kxb) < 0.01 Or Math.Abs(kya - kyb) < 0.01 Then Exit Sub

        cx = (kxa + kxb) / 2
        cy = (kya + kyb) / 2

        o_x = (x_min + x_max) / 2
        o_y = (y_min + y_max) / 2

        zx0 = x_max - cx
        zx1 = cx - x_min
        zy0 = y_max - cy
        zy1 = cy - y_min

        z1 = Math.Abs(kxa - kxb) / (x_max - x_min)
        z2 = Math.Abs(kya - kyb) / (y_max - y_min)
        If z1 < z2 Then
            z = z1
        Else
            z = z2
        End If

        ' For example, with a view 0 to 100 by 0 to 50 and a drag from (40, 20) to (60, 30), z =
        ' 0.2, cx = 50 and o_x = 50, so x becomes -200 to 300.
        If kxa < kxb Then
            x_max = o_x + zx0 / z
            x_min = o_x - zx1 / z

        Else
            x_max = o_x + zx0 / z
            x_min = o_x - zx1 / z
        End If

        If kya < kyb Then
            y_max = o_y + zy0 / z
            y_min = o_y - zy1 / z
        Else
            y_max = o_y + zy0 / z
            y_min = o_y - zy1 / z
        End If

        Call Mk_NORNELOR_Scl()

    End Sub

    ''' <summary>
    ''' Pans by 10 pixels, converted to model units through z_scl: dsw 0 moves the picture up, 1
    ''' down, 2 left and any other value right.
    ''' </summary>
    Public Sub Move_Disp(ByVal dsw As Integer, ByVal Pic_gm As System.Windows.Forms.PictureBox)
        Select Case dsw
            Case 0
                y_min = y_min - 10 / z_scl : y_max = y_max - 10 / z_scl
            Case 1
                y_min = y_min + 10 / z_scl : y_max = y_max + 10 / z_scl
            Case 2
                x_min = x_min + 10 / z_scl : x_max = x_max + 10 / z_scl
            Case Else
                x_min = x_min - 10 / z_scl : x_max = x_max - 10 / z_scl
        End Select
    End Sub
    ''' <summary>
    ''' Pixel to model, the inverse of the drawing transform with zx_min and the shifted GY as the origin; y
    ''' is flipped because screen y grows downward.
    ''' </summary>
    Public Sub GzToKz(ByVal Gx As Integer, ByVal Gy As Integer, ByRef kx As Double, ByRef ky As Double)
        ' Dividing by z_scl needs a positive scale, which is why Big_Disp and Small_Disp check it
        ' before calling this.
        kx = (Gx - zx_min) / z_scl + x_min
        ky = -(Gy - Draw_Dan.GY) / z_scl + y_max
    End Sub
    ''' <summary>
    ''' No GX or GY is added, so the result is relative to the drawing origin rather than to the
    ''' picture's corner.
    ''' </summary>
    Public Sub KzToGz(ByVal kx As Double, ByVal ky As Double, ByRef Gx As Integer, ByRef Gy As Integer)
        Gx = Int((kx - x_min) * z_scl)
        Gy = Int((y_max - ky) * z_scl)

    End Sub
    ''' <summary>
    ''' Zooms about model point (kx, ky): sw 0 enlarges by 1.25 and any other value shrinks by 0.8,
    ''' and the point stays at the same pixel.
    ''' </summary>
    Public Sub Scrl_NORNELOR_Scl(ByVal sw As Integer, ByVal kx As Double, ByVal ky As Double)
        Dim Bl As Double
        If sw = 0 Then
            Bl = 1.25
        Else
            Bl = 0.8
        End If

        ' A step that would take z_scl above 100000 or below 2.5 pixels per unit is skipped
        ' entirely.
        If z_scl * Bl > 100000 Then Exit Sub
        If z_scl * Bl < 2.5 Then Exit Sub

        z_scl = z_scl * Bl
        ' Each distance from the fixed point is divided by Bl. For example, with kx 5, x 0 to 20
        ' and Bl 1.25, x becomes 1 to 17 while z_scl goes from 10 to 12.5.
        x_min = kx - (kx - x_min) / Bl
        y_min = ky - (ky - y_min) / Bl
        x_max = kx + (x_max - kx) / Bl
        y_max = ky + (y_max - ky) / Bl

    End Sub


End Module
