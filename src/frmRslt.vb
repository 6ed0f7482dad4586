' Designer-side half of a Windows Forms form that declares its panels, labels, buttons and one
' grid control as WithEvents fields, plus private label arrays, two integer positions and a font.
' Dispose first releases the components container, when one exists and disposal is explicit, and
' then always hands off to the base Form, so the container is emptied before the window and its
' child controls are torn down.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRslt
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base Form still disposes even if releasing the components
        ' container throws.
        Try
            ' disposing is True only on an explicit Dispose call; from a finalizer it is False,
            ' and then managed objects are left alone. components stays Nothing when the form
            ' holds no non-visual components, hence the check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs last and unconditionally, so the handle and child controls are released only
            ' after the container has been handled.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind to these controls with Handles clauses. Friend makes them
    ''' reachable from anywhere in the same assembly, not just this form.
    ''' </summary>
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_lvl_10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Lbl_lvl_00 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Lbl_ork_03 As System.Windows.Forms.Label
    Friend WithEvents Lbl_ork_13 As System.Windows.Forms.Label
    Friend WithEvents Lbl_ork_23 As System.Windows.Forms.Label
    Friend WithEvents Lbl_ktd_13 As System.Windows.Forms.Label
    Friend WithEvents Lbl_ktd_03 As System.Windows.Forms.Label
    Friend WithEvents Lbl_nks_13 As System.Windows.Forms.Label
    Friend WithEvents Lbl_nks_03 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_ydx_03 As System.Windows.Forms.Label
    Friend WithEvents Lbl_ydx_02 As System.Windows.Forms.Label
    Friend WithEvents Lbl_ydx_01 As System.Windows.Forms.Label
    Friend WithEvents Lbl_ydx_00 As System.Windows.Forms.Label
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_gm_05 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm_00 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm_01 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm_02 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_ork_33 As System.Windows.Forms.Label
    Friend WithEvents Lbl_ork_32 As System.Windows.Forms.Label
    Friend WithEvents Lbl_ork_31 As System.Windows.Forms.Label
    Friend WithEvents Lbl_ork_30 As System.Windows.Forms.Label
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Lbl_lvl_20 As System.Windows.Forms.Label
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_nm_20 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm_10 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_nm_10 As System.Windows.Forms.Label
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_nm_00 As System.Windows.Forms.Label
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_gm_11 As System.Windows.Forms.Label
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_gm01 As System.Windows.Forms.Label
    Friend WithEvents Btn_gm10 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm11 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm12 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm13 As System.Windows.Forms.Button
    ''' <summary>
    ''' The only field typed outside System.Windows.Forms. Like the rest, it is WithEvents so its
    ''' events can be wired by Handles.
    ''' </summary>
    Friend WithEvents GridofRslt2 As VELRAVIA.GARDENIA_GRID

    ''' <summary>
    ''' A class-level Dim is Private and starts at 0 until code assigns it.
    ''' </summary>
    Dim Index As Integer
    ''' <summary>
    ''' Also Private and starts at 0 until assigned.
    ''' </summary>
    Dim IndexTz As Integer      'タイ材・腹起し側の表示位置

    ''' <summary>
    ''' Two-dimensional Label arrays start as Nothing, so indexing them before they are allocated
    ''' raises a NullReferenceException.
    ''' </summary>
    Dim Lbl_ork(,) As Label
    ''' <summary>
    ''' One-dimensional Label arrays are likewise Nothing until created and filled.
    ''' </summary>
    Dim Lbl_hni() As Label
    Dim Lbl_tzi() As Label
    Dim Lbl_hos() As Label
    Dim Lbl_nks(,) As Label
    Dim Lbl_ktd(,) As Label

    ''' <summary>
    ''' Kept outside the components container and starts as Nothing.
    ''' </summary>
    Private moFnt As System.Drawing.Font

End Class
