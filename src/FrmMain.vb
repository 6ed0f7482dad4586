' Holds the main form's shared state in a designer-marked partial class: arrays of drawing
' surfaces, picture boxes, tab controls, toolbar buttons and menu items, private arrays of text,
' check and radio inputs, a font, an integer flag and a point.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    Public Pic_bm() As Drawing.Graphics
    Public Pic_gm() As PictureBox
    Public Tab_gm() As TabControl
    Public ToolBt() As ToolStripButton
    Public ToolSt() As ToolStripMenuItem
    Public ToolBL() As Boolean
    Private Txt_gm000() As TextBox
    Private Chk_gm000() As System.Windows.Forms.CheckBox
    Private Opt_gm000() As System.Windows.Forms.RadioButton
    Private Txt_gmBKS() As TextBox
    Private Txt_gmSAF() As TextBox
    Private Opt_gmBKS() As System.Windows.Forms.RadioButton
    Private Opt_gmSAF() As System.Windows.Forms.RadioButton
    Private moFnt As Font

    Public FILE_NEW_FLG As Integer
    Public Pnt As Point

    ''' <summary>
    ''' Components container of the standard designer pattern, declared but not filled here.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

End Class
