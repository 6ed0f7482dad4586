''' <summary>
''' Builds three FrmM_NinDos_Dat sub-forms for the side chosen by p, captions this form's page from
''' p, and collects each sub-form's Tab_P00 page. Set P_Index before calling Set_Control_NDs, which
''' copies it into the sub-forms. Set_Control_NDs must also run before the Index-based methods,
''' because it allocates the arrays they read.
''' </summary>
Public Class FrmM_NinDos_Pos

    Public P_Index As Integer
    Dim frmDat() As FrmM_NinDos_Dat
    Dim Tab_Pg50() As TabPage

    Private Sub FrmM_NinDos_Pos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Sub Set_Control_NDs(ByVal BkColor As System.Drawing.Color, ByVal p As Integer)
        ReDim frmDat(2)
        ReDim Tab_Pg50(2)

        ' A p of 0, 1 or 2 picks the side caption; any other value leaves the existing text.
        Select Case p
            Case 0
                Tab_P050.Text = "海側(受働土圧)"
            Case 1
                Tab_P050.Text = "中詰(主働土圧)"
            Case 2
                Tab_P050.Text = "陸側(主働土圧)"
        End Select
        Dim i As Integer
        For i = 0 To frmDat.Length - 1
            frmDat(i) = New FrmM_NinDos_Dat()
            frmDat(i).P_Index = P_Index
            frmDat(i).D_Index = i
            frmDat(i).Set_Control_NDs(BkColor, p)
            Tab_P050.BackColor = BkColor
            Tab_Pg50(i) = frmDat(i).Tab_P00
        Next
    End Sub

    Public Sub SetNDsPage(ByVal Index As Integer, ByVal p As Integer)
        ' The page only becomes visible once it is added to Tab_C005 here.
        Tab_C005.TabPages.Add(Tab_Pg50(Index))
        frmDat(Index).Set_PageName(p)
    End Sub

    Public Sub SetTabData(ByVal Index As Integer)
        frmDat(Index).SetTabData()
    End Sub

    Public Sub GetTabData(ByVal Index As Integer)
        frmDat(Index).GetTabData()
    End Sub

    Public Function ChkTabData(ByVal Index As Integer)
        Return frmDat(Index).ChkTabData()
    End Function

    Private Sub Bt_Help0500_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Help0500.Click
        Dim obj As System.Windows.Forms.Button = sender
        ' Mid is one-based, so for the name Bt_Help0500, characters 8–9 give "05" and Index1 is 5,
        ' and character 11 gives "0" and Index2 is 0.
        Dim Index1 As Integer = Microsoft.VisualBasic.Val(Mid(obj.Name, 8, 2))
        Dim Index2 As Integer = Microsoft.VisualBasic.Val(Mid(obj.Name, 11, 1))

        System.Diagnostics.Process.Start(Hlp_Lst.HlpEXE, Hlp_Lst.HlpNm(Index1, Index2))
    End Sub
End Class
