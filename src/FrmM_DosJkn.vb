' Declares the form's controls and drawing fields, pairing panels with labels, and holding unsized
' arrays of graphics surfaces, picture boxes, a two-dimensional panel table and grids, plus a font
' and a status label.
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Drawing.Graphics
Imports System.Drawing.Drawing2D
Imports AS_MSGBOX.ClsMsg
Imports AECLicense
Imports System.Security.Cryptography
Imports System.IO.Directory
Imports System.IO.Path
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmM_DosJkn
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets other parts of this partial class attach handlers to these panels and labels
    ''' with Handles clauses.
    ''' </summary>
    Friend WithEvents Pnl_gm04208 As System.Windows.Forms.Panel
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm04205 As System.Windows.Forms.Panel
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm04203 As System.Windows.Forms.Panel
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm04207 As System.Windows.Forms.Panel
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm04204 As System.Windows.Forms.Panel
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm04206 As System.Windows.Forms.Panel
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents GridofDoso02 As AEC_GRID

    ''' <summary>
    ''' These arrays start as Nothing, so indexing any of them before it is sized with ReDim or
    ''' assigned throws a NullReferenceException.
    ''' </summary>
    Private Pic_bm() As Graphics
    Private Pic_gm() As PictureBox
    ''' <summary>
    ''' The panels here are indexed by two coordinates.
    ''' </summary>
    Private Pnl_gm040(,) As Panel
    Private GridofDoso() As AEC_GRID
    Private moFnt As Font
    ''' <summary>
    ''' Being Public and not WithEvents, this label is reachable from outside the form, but Handles
    ''' clauses cannot bind to it.
    ''' </summary>
    Public ToolStripStatusLabel1 As ToolStripStatusLabel
End Class
