' Windows Forms form that declares its designer controls (tab pages, panels, labels, AEC_GRID
' grids, a picture box) along with arrays of pictures, radio buttons, text boxes, grids, panels
' and binding sources. The constructor runs InitializeComponent before any other use of the form,
' and Dispose releases the components container before handing off to the base Form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmM_YitSgn
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally ensures the base Form is disposed even if disposing the components container
        ' throws.
        Try
            ' The container is only disposed on an explicit Dispose call (disposing True), not
            ' during finalization, and the Nothing check avoids an exception when no container was
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one detaches any
    ''' Handles-bound event handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Panel58 As System.Windows.Forms.Panel
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents GridofKokanYaita00 As AEC_GRID
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel60 As System.Windows.Forms.Panel
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Panel61 As System.Windows.Forms.Panel
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents GridofKokanYaita01 As AEC_GRID
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Panel62 As System.Windows.Forms.Panel
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Panel63 As System.Windows.Forms.Panel
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents GridofKokanYaita02 As AEC_GRID
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Panel64 As System.Windows.Forms.Panel
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Panel65 As System.Windows.Forms.Panel
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents GridofKokanYaita03 As AEC_GRID
    Friend WithEvents Pic_gm0202 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' These array fields are declared without a size and stay Nothing until assigned, so indexing
    ''' them earlier raises a NullReferenceException.
    ''' </summary>
    Private Pic_bm() As System.Drawing.Graphics

    Private Pic_gm() As PictureBox
    Private Opt_Zst_UZ() As RadioButton
    Private Opt_Zst_Ht() As RadioButton
    Private Opt_Zst_KK() As RadioButton
    Private Opt_Yit() As RadioButton
    Private Opt_Ugt() As RadioButton
    Private Txt_gm02() As TextBox
    Private GridofKKY() As AEC_GRID
    Private Opt_KKY() As RadioButton

    Private Pnl_gm02() As Panel

    ''' <summary>
    ''' Unlike the private arrays above, these grid and binding-source fields are Public, so code
    ''' outside the form can read or replace them.
    ''' </summary>
    Public GridofKKnY() As AEC_GRID
    Public Cmb_Data_Kei_sns As BindingSource
    Public Cmb_Data_Ats_sns() As BindingSource

    Public Cmb_Data_Kei_jfe As BindingSource
    Public Cmb_Data_Ats_jfe() As BindingSource

    Private moFnt As System.Drawing.Font

#Region "00_クラス設定"

    Public ToolStripStatusLabel1 As ToolStripStatusLabel

    ''' <summary>
    ''' InitializeComponent must run first so the control fields are populated before anything else
    ''' touches them.
    ''' </summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region


End Class
