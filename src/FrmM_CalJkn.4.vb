' Supports one group of controls on the form. It reformats numeric text boxes by index, and it
' enables or disables group boxes and panels to follow radio buttons and a check box. It also
' looks up a pair of values for a whole-number entry and opens help pages chosen from each
' button's name. Set_Nr_Nq is shared: typing in Txt_gm0859 only refreshes the two labels, while
' either button also copies the values into Txt_gm0860 and Txt_gm0861.
Partial Public Class FrmM_CalJkn
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index picks the decimal places, and Val turns non-numeric text into 0, giving "0.000". For
    ''' example, index 22 with "3.456" becomes "3.5".
    ''' </summary>
    Private Sub Leave_Txt_gm08(Index As Integer, Txt As TextBox)
        Select Case Index
            Case 3, 20 To 27, 31 To 33
                Txt.Text = Format(Val(Txt.Text), "#0.0")
            Case 40, 41
                Txt.Text = Format(Val(Txt.Text), "#0.00")
            Case Else
                Txt.Text = Format(Val(Txt.Text), "#0.000")
        End Select
    End Sub

    Private Sub Chk_gm0810_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_gm0810.CheckedChanged
        Txt_gm0808.Enabled = Chk_gm0810.Checked
    End Sub

    ''' <summary>
    ''' Both buttons of each pair are handled, so a change to either one resyncs the enabled state.
    ''' </summary>
    Private Sub Opt_gm08_Fre_0_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0801.CheckedChanged, Opt_gm0800.CheckedChanged
        Gpb_gm0810.Enabled = Opt_gm0800.Checked
    End Sub

    Private Sub Opt_gm08_Fre_1_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0803.CheckedChanged, Opt_gm0802.CheckedChanged
        Gpb_gm0815.Enabled = Opt_gm0803.Checked
    End Sub

    Private Sub Opt_gm08_Tzi_0_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0816.CheckedChanged, Opt_gm0817.CheckedChanged
        Gpb_gm0816.Enabled = Opt_gm0816.Checked
        Gpb_gm0817.Enabled = Opt_gm0817.Checked
    End Sub

    Private Sub Opt_gm08_Tzi_1_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0810.CheckedChanged, Opt_gm0811.CheckedChanged
        Gpb_gm0818.Enabled = Opt_gm0811.Checked
    End Sub

    Private Sub Opt_gm08_Tzi_2_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0813.CheckedChanged, Opt_gm0814.CheckedChanged
        Gpb_gm0819.Enabled = Opt_gm0814.Checked
    End Sub

    Private Sub Txt_gm0859_TextChanged(sender As Object, e As EventArgs) Handles Txt_gm0859.TextChanged
        Set_Nr_Nq(0)
    End Sub

    Private Sub Btn_gm08_Click(sender As Object, e As EventArgs) Handles Btn_gm0801.Click, Btn_gm0800.Click
        Set_Nr_Nq(1)
    End Sub

    Private Sub Set_Nr_Nq(sw As Integer)
        Dim th As Double
        Dim i As Integer

        ' The entry is floored and clamped to 15–50. For example, 32.7 becomes 32 and 12 becomes
        ' 15.
        th = Val(Txt_gm0859.Text)
        th = Math.Floor(th)
        If th < 15 Then th = 15
        If th > 50 Then th = 50
        ' Values of 40 and above all use the table's last entry, which requires Nrq.n to be at
        ' least 1.
        If th >= 40 Then
            Lbl_gm0800.Text = Format(Nrq.Nr(Nrq.n - 1), "#0.000")
            Lbl_gm0801.Text = Format(Nrq.Nq(Nrq.n - 1), "#0.000")
            If sw <> 0 Then
                Txt_gm0860.Text = Format(Nrq.Nr(Nrq.n - 1), "#0.000")
                Txt_gm0861.Text = Format(Nrq.Nq(Nrq.n - 1), "#0.000")
            End If
            Exit Sub
        End If
        ' Below 40, only an exact match on Ph is used. If none matches, the labels and boxes keep
        ' their old text.
        For i = 0 To Nrq.n - 1
            If th = Nrq.Ph(i) Then
                Lbl_gm0800.Text = Format(Nrq.Nr(i), "#0.000")
                Lbl_gm0801.Text = Format(Nrq.Nq(i), "#0.000")
                If sw <> 0 Then
                    Txt_gm0860.Text = Format(Nrq.Nr(i), "#0.000")
                    Txt_gm0861.Text = Format(Nrq.Nq(i), "#0.000")
                End If
                Exit Sub
            End If
        Next
    End Sub

    Private Sub Opt_gm0880_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0881.CheckedChanged, Opt_gm0880.CheckedChanged
        Pnl_gm0880.Enabled = Opt_gm0880.Checked
        Gpb_gm0880.Enabled = Opt_gm0880.Checked
        Gpb_gm0881.Enabled = Opt_gm0881.Checked
        Pnl_gm0800.Enabled = Opt_gm0880.Checked
        Pnl_gm0801.Enabled = Opt_gm0881.Checked
        ' The graph is redrawn after every switch, with Opt_gm0881's state passed in.
        Draw_NrNq_Graph(Pic_gm0801, Opt_gm0881.Checked)
    End Sub

    Private Sub Bt_Help_Click(sender As Object, e As EventArgs) Handles Bt_Help0800.Click, Bt_Help0801.Click, Bt_Help0802.Click, Bt_Help0803.Click
        Dim Bt_Help As Button
        Dim Name As String
        Dim Bb As Integer
        Dim Ss As Integer

        Bt_Help = DirectCast(sender, Button)
        Name = Bt_Help.Name
        ' The button name's digits choose the help page. For example, "Bt_Help0802" gives Bb = 8
        ' from characters 8–9 and Ss = 2 from character 11.
        Bb = CInt(Val(Mid(Name, 8, 2)))
        Ss = CInt(Val(Mid(Name, 11, 1)))
        Process.Start(HlpEXE, HlpNm(Bb, Ss))
    End Sub

    Private Sub Opt_gm0866_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0869.CheckedChanged, Opt_gm0866.CheckedChanged, Opt_gm0868.CheckedChanged, Opt_gm0867.CheckedChanged
        Txt_gm0841.Enabled = Opt_gm0866.Checked
    End Sub

End Class
