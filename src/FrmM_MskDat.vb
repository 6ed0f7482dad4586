''' <summary>
''' Shows a pattern drawing in a picture box and lets the user zoom it with the wheel or with a
''' rectangle dragged on screen, while a combo box picks which item the drawing emphasises.
''' Set_Control_Msk must run first, because it creates the bitmap and the Graphics object that every
''' later drawing call paints into. Set_TabData_Msk then resets the mode fields and draws the first
''' view. The paint handler redraws the whole picture from the combo selection on each repaint. Mode
''' radio buttons, mouse handlers and the Mouse_ fields share one selection state, and the zoom
''' rectangle is overlaid on top of that redraw.
''' </summary>
Public Class FrmM_MskDat
    Public Pic_bm As Graphics
    Public Pic_gm As PictureBox
    Public Mouse_sw As Integer
    Public Mouse_xa As Integer
    Public Mouse_ya As Integer
    Public Mouse_xb As Integer
    Public Mouse_yb As Integer
    Public Mouse_kx As Double
    Public Mouse_ky As Double
    Public Disp_mode As Integer
    Public Raver_DispSW As Boolean = False

    Private Sub FrmM_MskDat_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


    ''' <summary>
    ''' The bitmap takes the client size at the time of this call, so a later resize of the picture
    ''' box does not resize the drawing surface. Pic_bm stays tied to that image and is the target
    ''' of all drawing in this form.
    ''' </summary>
    Sub Set_Control_Msk()
        Pic_gm = Pic_gm0700
        Pic_gm.Image = New Bitmap(Pic_gm.ClientRectangle.Width, Pic_gm.ClientRectangle.Height)
        Pic_bm = Graphics.FromImage(Pic_gm.Image)
        Tab_C007.TabPages.RemoveAt(1) 'まとめ表
    End Sub

    Sub Set_TabData_Msk()
        ' Setting both fields to -1 means no mode is chosen and no rectangle is being dragged, so
        ' mouse clicks are ignored until a radio button is checked.
        Disp_mode = -1
        Mouse_sw = -1
        File_Moshiki_Flg = True
        Opt_gm0700.Checked = False
        Opt_gm0701.Checked = False
        Draw_Dan.Draw_Moshiki(Pic_bm, Pic_gm)
        Draw_Dan.Set_Cmb_Dsp(Cmb_gm0700)
        Pic_gm.Refresh()
        Pic_gm.Invalidate()
    End Sub

    Private Sub Opt_gm07_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0700.CheckedChanged, Opt_gm0701.CheckedChanged
        Dim WkRdio As RadioButton = CType(sender, RadioButton)
        ' The mode number comes from characters 9–10 of the control name, for example "Opt_gm0701"
        ' gives "01", which is 1.
        Dim WkMd As Integer = Val(Mid(WkRdio.Name, 9, 2))
        If WkRdio.Checked Then Disp_mode = WkMd
        If WkRdio.Checked Then
            WkRdio.BackColor = System.Drawing.Color.Cyan
        Else
            WkRdio.BackColor = System.Drawing.SystemColors.Control
        End If
    End Sub

    'All(拡大)
    Private Sub Btn_gm0710_Click(sender As Object, e As EventArgs) Handles Btn_gm0710.Click
        Mouse_sw = -1
        Disp_mode = -1
        Raver_DispSW = False
        If File_Moshiki_Flg = False Then Exit Sub
        ' The view is reset only when all three Ds lists hold at least one entry. The mode and
        ' mouse state above are cleared even when this check exits early.
        For I As Integer = 0 To 2
            If NORNELOR.Dos.Ds(I).count <= 0 Then Exit Sub 'データが登録されていなかったら処理しない
        Next

        Draw_Dan.Draw_Moshiki(Pic_bm, Pic_gm)
        Opt_gm0700.Checked = False
        Opt_gm0701.Checked = False
        Pic_gm.Refresh()
        Pic_gm.Invalidate()
    End Sub

    Private Sub Cmb_gm0700_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb_gm0700.SelectedIndexChanged
        If File_Moshiki_Flg = False Then Exit Sub
        Pic_gm.Refresh()
        Pic_gm.Invalidate()
    End Sub

    Private Sub Pic_gm0700_Paint(sender As Object, e As PaintEventArgs) Handles Pic_gm0700.Paint
        If File_Moshiki_Flg = False Then Exit Sub
        ' With no selection the index is -1, so 0 is passed in place of a kdw entry.
        Dim wkDanCmbNo As Integer = Cmb_gm0700.SelectedIndex
        If wkDanCmbNo < 0 Then
            Draw_Dan.Mk_NORNELOR_Dsp(Pic_bm, Pic_gm, 0, wkDanCmbNo)
        Else
            ' Drawing goes into the bitmap behind Pic_gm rather than into e.Graphics. The yellow
            ' rectangle below lands on that same image.
            Draw_Dan.Mk_NORNELOR_Dsp(Pic_bm, Pic_gm, Draw_Dan.kdw(wkDanCmbNo).KJ, wkDanCmbNo)
        End If
        If Raver_DispSW Then
            Pic_bm.DrawLine(Pens.Yellow, Mouse_xa, Mouse_ya, Mouse_xa, Mouse_yb)
            Pic_bm.DrawLine(Pens.Yellow, Mouse_xa, Mouse_yb, Mouse_xb, Mouse_yb)
            Pic_bm.DrawLine(Pens.Yellow, Mouse_xb, Mouse_yb, Mouse_xb, Mouse_ya)
            Pic_bm.DrawLine(Pens.Yellow, Mouse_xb, Mouse_ya, Mouse_xa, Mouse_ya)
        End If
    End Sub

    ''' <summary>
    ''' Mouse_sw holds the drag state: -1 means idle, 0 means waiting for the first corner and 1
    ''' means the first corner is set. The first left click stores corner A, and the second left
    ''' click fixes corner B and zooms. A right click during a drag cancels it.
    ''' </summary>
    Private Sub Pic_gm0700_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pic_gm0700.MouseDown
        If Mouse_sw = 0 And e.Button <> MouseButtons.Left Then Exit Sub
        '範囲指定ができてない
        If Mouse_sw < 0 Then
            If Disp_mode < 0 Then Exit Sub
            Mouse_sw = 0
        End If
        If Mouse_sw = 0 Then
            If e.Button = MouseButtons.Left Then
                Mouse_xa = e.X
                Mouse_ya = e.Y
                Mouse_xb = e.X
                Mouse_yb = e.Y
                Mouse_sw = 1
                Raver_DispSW = True
                Exit Sub
            End If
        Else
            If e.Button = MouseButtons.Left Then
                Mouse_xb = e.X
                Mouse_yb = e.Y
                Mouse_sw = 0
                'ズーム
                If Disp_mode = 0 Then
                    Raver_DispSW = False
                    Draw_Dan.Big_Disp(Mouse_xa, Mouse_ya, Mouse_xb, Mouse_yb, Pic_gm)
                    Pic_gm.Refresh()
                    Pic_gm.Invalidate()
                Else
                    Raver_DispSW = False
                    Draw_Dan.Small_Disp(Mouse_xa, Mouse_ya, Mouse_xb, Mouse_yb, Pic_gm)
                    Pic_gm.Refresh()
                    Pic_gm.Invalidate()
                End If
                Exit Sub
            End If
            If e.Button = MouseButtons.Right Then
                Mouse_sw = 0
                Raver_DispSW = False
                Exit Sub
            End If
        End If
    End Sub

    Private Sub Btn_gm000_Click(sender As Object, e As EventArgs) Handles Btn_gm000.Click
        MSK_Java.Dsp_Web_MSK()
    End Sub

    Private Sub Pic_gm0700_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pic_gm0700.MouseMove
        ' Only the moving corner B follows the mouse, and only while a drag is active. Invalidate
        ' triggers Paint, which redraws the rectangle.
        If Mouse_sw <> 1 Then Exit Sub
        If Mouse_xb = e.X And Mouse_yb = e.Y Then Exit Sub
        Mouse_xb = e.X
        Mouse_yb = e.Y
        Pic_gm.Invalidate()
    End Sub

    Private Sub Tab_P070_Click(sender As Object, e As EventArgs) Handles Tab_P070.Click

    End Sub

    Private Sub Pic_gm0700_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pic_gm0700.MouseWheel
        Dim xp, yp As Double
        ' The screen point is converted by GzToKz first, so the scroll call receives the cursor
        ' position in drawing coordinates. A positive wheel delta passes 0 and any other delta
        ' passes 1.
        Draw_Dan.GzToKz(e.X, e.Y, xp, yp)
        If e.Delta > 0 Then
            Draw_Dan.Scrl_NORNELOR_Scl(0, xp, yp)
        Else
            Draw_Dan.Scrl_NORNELOR_Scl(1, xp, yp)
        End If
        Pic_gm.Refresh()
    End Sub

    Private Sub Btn_gm07_Click(sender As Object, e As EventArgs) Handles Btn_gm0700.Click, Btn_gm0701.Click, Btn_gm0702.Click, Btn_gm0703.Click
        ' Characters 9–10 of the button name select the step, from "Btn_gm0700" (0, first) to
        ' "Btn_gm0703" (3, last). Changing SelectedIndex fires the combo handler, which repaints.
        Dim wmd As Integer = Val(Mid(CType(sender, Button).Name, 9, 2))
        Dim wMsk_J As Integer = Cmb_gm0700.Items.Count - 1
        Dim WorkMsk_J As Integer = Cmb_gm0700.SelectedIndex
        Select Case wmd
            Case 0
                WorkMsk_J = 0
            Case 1
                WorkMsk_J -= 1
            Case 2
                WorkMsk_J += 1
            Case 3
                WorkMsk_J = wMsk_J
        End Select
        ' Clamping keeps the index inside the list: with 5 items at index 4, step 2 gives 5, which
        ' is clamped back to 4. With an empty list the upper bound is -1, so the index becomes -1.
        If WorkMsk_J < 0 Then WorkMsk_J = 0
        If WorkMsk_J > wMsk_J Then WorkMsk_J = wMsk_J
        Cmb_gm0700.SelectedIndex = WorkMsk_J
    End Sub

    Private Sub Bt_Help_Click(sender As Object, e As EventArgs) Handles Bt_Help0700.Click
        Dim wBtn As Button = CType(sender, Button)
        ' For "Bt_Help0700", characters 8–9 give 7 and character 11 gives 0, so HlpNm(7, 0) is
        ' passed to HlpEXE.
        Dim wK As Integer = Val(Mid(wBtn.Name, 8, 2))
        Dim wI As Integer = Val(Mid(wBtn.Name, 11, 1))
        System.Diagnostics.Process.Start(Hlp_Lst.HlpEXE, Hlp_Lst.HlpNm(wK, wI))
    End Sub

    Private Sub Tab_P070_DoubleClick(sender As Object, e As EventArgs) Handles Tab_P070.DoubleClick
        My.Forms.frmMSK.Show()
    End Sub

    Sub Get_Moshiki_Data()
        Dim wMsk_J As Integer = Cmb_gm0700.SelectedIndex
        Draw_Dan.Draw_Moshiki(Pic_bm, Pic_gm)
        Draw_Dan.Set_Cmb_Dsp(Cmb_gm0700)
    End Sub

End Class
