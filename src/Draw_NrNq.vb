''' <summary>
''' Renders a semi-log chart into a PictureBox. The horizontal axis runs from 15 to 50 degrees, and
''' the vertical axis is base-10 logarithmic from 1 to 200, with light gray gridlines and labels.
''' Two polylines are then read from the shared Nrq arrays: Nrq.Ph gives each point's angle, while
''' Nrq.Nq and Nrq.Nr give the values plotted in red and sky blue. Those arrays and Nrq.n must be
''' filled before the call. Each call builds a fresh bitmap, and sw set to True fades the finished
''' picture.
''' </summary>
Module Draw_NrNq


    Public Sub Draw_NrNq_Graph(Pic_gm As PictureBox, sw As Boolean)

        Dim x0 As Single, x1 As Single, x2 As Single, x0_log10 As Single, x1_log10 As Single, x2_log10 As Single
        Dim y0 As Single, y1 As Single, y2 As Single, y0_log10 As Single, y1_log10 As Single
        Dim y_top As Single, y_bottom As Integer
        Dim Font10 As New Font("ＭＳ ゴシック", 9)
        Dim Font12 As New Font("ＭＳ ゴシック", 12)
        Dim Str As String
        Dim g As Graphics
        Dim st As New SolidBrush(Color.FromArgb(200, 240, 240, 240)) '透過色の指定

        Dim Lx As Single, Ly As Single, Rx As Single, Ry As Single

        Dim x_left As Integer, x_right As Integer, y_top_pix As Integer, y_bottom_pix As Integer, x_range As Integer, y_range As Integer
        Dim x_ax As Single, y_ax As Single
        Dim Ix0 As Integer, Ix1 As Integer, Iy0 As Integer, Iy1 As Integer

        Dim log_step As Double, i As Double
        Dim xx_1 As Single, xx_2 As Single, yy_1 As Single, yy_2 As Single
        Dim Ix0_1 As Integer, Ix1_1 As Integer, Iy0_1 As Integer, Iy1_1 As Integer

        y_bottom = 50
        y0 = 15
        y1 = 50
        x0_log10 = CSng(Math.Log10(200))
        x1_log10 = CSng(Math.Log10(1))

        Dim oldImage As Image = Pic_gm.Image
        ' The new bitmap is assigned before the old one is disposed, so the control never holds a
        ' disposed image.
        Pic_gm.Image = New Bitmap(Pic_gm.ClientRectangle.Width, Pic_gm.ClientRectangle.Height)
        If oldImage IsNot Nothing Then oldImage.Dispose()
        g = Graphics.FromImage(Pic_gm.Image)

        x_left = Pic_gm.ClientRectangle.Left + 30
        x_right = Pic_gm.ClientRectangle.Width - 30
        y_top_pix = Pic_gm.ClientRectangle.Top + 30
        y_bottom_pix = Pic_gm.ClientRectangle.Height - 30

        x_range = x_right - x_left
        y_range = y_bottom_pix - y_top_pix

        ' Lx is the angle span (35 degrees) and Ly the number of decades shown (log10(200) - 0,
        ' about 2.301), so Rx and Ry become pixels per degree and pixels per decade.
        Lx = y1 - y0
        Ly = x0_log10 - x1_log10

        Rx = x_range / Lx
        Ry = y_range / Ly

        x_ax = CSng((y0 + y1) / 2.0)
        y_ax = CSng((x1_log10 + x0_log10) / 2.0)

        ' Since x_range / Rx equals Lx, these four lines give back the same bounds from centre and
        ' half-span, e.g. 32.5 - 35 / 2 = 15.
        y0 = x_ax - x_range / Rx / 2.0
        x1_log10 = y_ax - y_range / Ry / 2.0
        y1 = x_ax + x_range / Rx / 2.0
        x0_log10 = y_ax + y_range / Ry / 2.0

        ' Horizontal gridlines go at 1 to 10 in steps of 1, then 10 to 100 in steps of 10, then
        ' 100 to 200, stopping once a value passes the 200 top.
        For x As Integer = 1 To 3
            For i = 0.1 To 1 Step 0.1
                log_step = i * (10 ^ x)
                If log_step > 200 Then Exit For
                xx_1 = CSng(Math.Log10(log_step))
                xx_2 = CSng(Math.Log10(log_step))

                x1 = y0 : x2 = y1
                ' Every point maps as pixel x = Int((angle - 15) * Rx) + 50 and pixel y =
                ' Int((log10(200) - log10(value)) * Ry) + 10, so larger values sit higher; here
                ' the line spans the whole angle range.
                Ix0_1 = CInt(Int((x1 - y0) * Rx) + y_bottom) : Iy0_1 = CInt(Int((x0_log10 - xx_1) * Ry) + 10)
                Ix1_1 = CInt(Int((x2 - y0) * Rx) + y_bottom) : Iy1_1 = CInt(Int((x0_log10 - xx_2) * Ry) + 10)
                g.DrawLine(Pens.LightGray, Ix0_1, Iy0_1, Ix1_1, Iy1_1)

                ' Only the first step of each decade, giving 1, 10 and 100, is labelled, placed
                ' left of the plot.
                If i = 0.1 Then
                    Str = StrTool.ValToStr(log_step, "##0", 5)
                    g.DrawString(Str, Font10, Brushes.LightGray, CSng(Ix0_1 - Len(Str) * 12 / 2 - 5), CSng(Iy0_1 - 5))
                End If
            Next i
        Next x


        ' The vertical axis caption is stacked one character every 17 pixels near the left edge.
        Iy0 = 80 : Str = "支" : g.DrawString(Str, Font12, Brushes.LightGray, 6, Iy0)
        Iy0 = Iy0 + 17 : Str = "持" : g.DrawString(Str, Font12, Brushes.LightGray, 6, Iy0)
        Iy0 = Iy0 + 17 : Str = "力" : g.DrawString(Str, Font12, Brushes.LightGray, 6, Iy0)
        Iy0 = Iy0 + 17 : Str = "係" : g.DrawString(Str, Font12, Brushes.LightGray, 6, Iy0)
        Iy0 = Iy0 + 17 : Str = "数" : g.DrawString(Str, Font12, Brushes.LightGray, 6, Iy0)


        ' Vertical gridlines every 5 degrees run from bottom to top, each labelled just below the
        ' bottom.
        For x As Integer = 15 To 50 Step 5
            x1 = x : x2 = x
            y1 = CSng(Math.Log10(1))
            y2 = CSng(Math.Log10(200))

            Ix0 = CInt(Int((x1 - y0) * Rx) + y_bottom) : Iy0 = CInt(Int((x0_log10 - y1) * Ry) + 10)
            Ix1 = CInt(Int((x2 - y0) * Rx) + y_bottom) : Iy1 = CInt(Int((x0_log10 - y2) * Ry) + 10)
            If x = 15 Then
                Str = Format(x, "#0")
                g.DrawString(Str, Font10, Brushes.LightGray, CSng(Ix0 - Len(Str) * 9 / 4), CSng(Iy0 + 5))
            ElseIf x Mod 5 = 0 Then
                Str = Format(x, "#0")
                g.DrawString(Str, Font10, Brushes.LightGray, CSng(Ix0 - Len(Str) * 9 / 4), CSng(Iy0 + 5))
            End If
            g.DrawLine(Pens.LightGray, Ix0, Iy0, Ix1, Iy1)

        Next x

        ' Joins consecutive (Ph, Nq) points with segments, drawing nothing when Nrq.n is below 2.
        ' Values must be positive, since Log10 of zero or less yields an infinity or NaN that CInt
        ' cannot convert.
        For j As Integer = 1 To Nrq.n - 1

            x1 = CSng(Nrq.Ph(j - 1))
            y1 = CSng(Math.Log10(Nrq.Nq(j - 1)))

            x2 = CSng(Nrq.Ph(j))
            y2 = CSng(Math.Log10(Nrq.Nq(j)))


            Ix0 = CInt(Int((x1 - y0) * Rx) + y_bottom) : Iy0 = CInt(Int((x0_log10 - y1) * Ry) + 10)
            Ix1 = CInt(Int((x2 - y0) * Rx) + y_bottom) : Iy1 = CInt(Int((x0_log10 - y2) * Ry) + 10)
            g.DrawLine(Pens.Red, Ix0, Iy0, Ix1, Iy1)
        Next j

        ' Labels sit beside the last plotted point via Ix1 and Iy1; if the loop did not run, they
        ' keep the gridline loop's last values, the top of the 50 degree line.
        Str = "N" : g.DrawString(Str, Font12, Brushes.Red, CSng(Ix1 + 10), CSng(Iy1 + 2))
        Str = "q" : g.DrawString(Str, Font10, Brushes.Red, CSng(Ix1 + 20), CSng(Iy1 + 6))

        ' Same mapping for the Nr series.
        For j As Integer = 1 To Nrq.n - 1

            x1 = CSng(Nrq.Ph(j - 1))
            y1 = CSng(Math.Log10(Nrq.Nr(j - 1)))

            x2 = CSng(Nrq.Ph(j))
            y2 = CSng(Math.Log10(Nrq.Nr(j)))


            Ix0 = CInt(Int((x1 - y0) * Rx) + y_bottom) : Iy0 = CInt(Int((x0_log10 - y1) * Ry) + 10)
            Ix1 = CInt(Int((x2 - y0) * Rx) + y_bottom) : Iy1 = CInt(Int((x0_log10 - y2) * Ry) + 10)
            g.DrawLine(Pens.SkyBlue, Ix0, Iy0, Ix1, Iy1)
        Next j

        ' Drawn 18 pixels higher than the Nq label.
        Str = "N" : g.DrawString(Str, Font12, Brushes.SkyBlue, CSng(Ix1 + 10), CSng(Iy1 + 2 - 18))
        Str = "γ" : g.DrawString(Str, Font10, Brushes.SkyBlue, CSng(Ix1 + 20), CSng(Iy1 + 6 - 18))

        Str = "内部摩擦角(度)" : g.DrawString(Str, Font12, Brushes.LightGray, 135, y_bottom_pix + 10)

        If sw = True Then
            ' An alpha of 200 out of 255 leaves the chart faintly visible beneath.
            g.FillRectangle(st, 0, 0, Pic_gm.Width, Pic_gm.Height)
        End If

        g.Dispose()
        Font10.Dispose()
        Font12.Dispose()
        st.Dispose()

    End Sub


End Module
