''' <summary>
''' Builds three position sub-forms and adds each one's tab page here, then passes table loading,
''' reading back and checking to each sub-form. The sub-forms are created in Set_Control_NDs, and
''' the other methods index them, so it must run first. In every loop, a case slot is skipped when
''' its c_case entry is zero, and the third slot is always skipped when sw_kjn is zero.
''' </summary>
Public Class FrmM_NinDos
    Dim frmPos() As FrmM_NinDos_Pos


    Private Sub FrmM_NinDos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        
    End Sub

    Public Sub Set_Control_NDs(ByVal BkColor As System.Drawing.Color)

        ' ReDim with upper bound 2 makes three elements, indices 0 to 2.
        ReDim frmPos(2)
        For i As Integer = 0 To frmPos.Length - 1
            frmPos(i) = New FrmM_NinDos_Pos
            frmPos(i).P_Index = i

            Call frmPos(i).Set_Control_NDs(BkColor, i)

            Tab_C005.TabPages.Add(frmPos(i).Tab_P050)

        Next i
    End Sub

    Public Sub Set_TabData_NDs()
        Dim EndIdx As Integer
        Dim iCase As Integer

        '----テーブル再セット
        For k As Integer = 0 To frmPos.Length - 1

            ' Clearing first stops pages from piling up when this is called again.
            frmPos(k).Tab_C005.TabPages.Clear()

            For i As Integer = 0 To 2
                iCase = Include.NORNELOR.khn.c_case(i)
                If Include.NORNELOR.khn.sw_kjn = 0 Then
                    If i = 2 Then
                        iCase = 0
                    End If
                    ' EndIdx is sw_BKS when sw_kjn is zero, otherwise 1.
                    EndIdx = Include.NORNELOR.khn.sw_BKS
                Else
                    EndIdx = 1
                End If
                If iCase = 0 Then Continue For

                frmPos(k).SetNDsPage(i, EndIdx)

                Call frmPos(k).SetTabData(i)

            Next i
        Next k
    End Sub


    Public Sub Get_TabData_NDs()
        Dim idx As Integer

        For k As Integer = 0 To frmPos.Length - 1
            For i As Integer = 0 To 2
                idx = Include.NORNELOR.khn.c_case(i)
                If Include.NORNELOR.khn.sw_kjn = 0 Then
                    If i = 2 Then
                        idx = 0
                    End If
                End If
                If idx = 0 Then Continue For
                Call frmPos(k).GetTabData(i)
            Next i
        Next k

    End Sub


    Public Function Chk_TabData_NDs()

        Dim Idx As Integer
        Dim cnt As Integer = 0

        For k As Integer = 0 To frmPos.Length - 1
            For i As Integer = 0 To 2
                Idx = Include.NORNELOR.khn.c_case(i)
                If Include.NORNELOR.khn.sw_kjn = 0 Then
                    If i = 2 Then
                        Idx = 0
                    End If
                End If
                If Idx = 0 Then Continue For
                cnt += frmPos(k).ChkTabData(i)
            Next i
        Next k

        ' Any nonzero total becomes -1, so the caller sees only 0 or -1. For example, sub-form
        ' results 1 and 2 give cnt 3, which is returned as -1.
        If cnt Then cnt = -1

        Return cnt

    End Function


End Class
