' Declares the control fields of a Windows Forms form: labels, text boxes, radio buttons, group
' boxes, panels, a button and a tab page, each held as a WithEvents field so Handles clauses can
' bind its events. The class also keeps private arrays of text boxes, radio buttons and check
' boxes, an array of bitmaps, a Graphics drawing surface, a picture box, a font and a status-bar
' label. No field is created or filled here, so each stays Nothing until something assigns it. The
' DesignerGenerated attribute marks the class as generated by the Windows Forms designer.
Option Explicit On
Option Strict On
Imports System.IO.Compression
Imports CmnLib
Imports CLASS_Receipt
Imports CODE_Logic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmM_CalJkn
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a different control to a WithEvents field moves any Handles-bound handlers from
    ''' the old control to the new one, and assigning Nothing leaves that control's events
    ''' unhandled.
    ''' </summary>
    Friend WithEvents Label687 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0813 As System.Windows.Forms.TextBox
    Friend WithEvents Label688 As System.Windows.Forms.Label
    Friend WithEvents Label689 As System.Windows.Forms.Label
    Friend WithEvents Label690 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0815 As System.Windows.Forms.TextBox
    Friend WithEvents Label691 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0814 As System.Windows.Forms.TextBox
    Friend WithEvents Gpb_gm0816 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Radio buttons are mutually exclusive only within one parent container. Checking Opt_gm0818
    ''' unchecks Opt_gm0819 only if both sit in the same group box or panel.
    ''' </summary>
    Friend WithEvents Opt_gm0819 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0818 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Gpb_gm0718 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0821 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0820 As System.Windows.Forms.RadioButton
    Friend WithEvents Tab_P083 As System.Windows.Forms.TabPage
    Friend WithEvents Bt_Help0803 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_gm0833 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0832 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0831 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The same grouping rule holds here. Opt_gm0836 and Opt_gm0837 clear each other only when they
    ''' share a parent container, such as one panel.
    ''' </summary>
    Friend WithEvents Opt_gm0837 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0836 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label

    ''' <summary>
    ''' A field declared with Dim at class level is Private. These arrays start as Nothing, so
    ''' indexing one before it is assigned raises a NullReferenceException. Once assigned, an
    ''' array's length stays fixed unless ReDim replaces it.
    ''' </summary>
    Dim Txt_gm80() As TextBox
    Dim Txt_gm82() As TextBox
    Dim Opt_gm85() As RadioButton
    Dim Opt_gm86() As RadioButton
    ''' <summary>
    ''' Unlike the radio-button arrays, a check box gives no exclusivity, so any number of the check
    ''' boxes in this array can be checked at once.
    ''' </summary>
    Dim Chk_gm86() As CheckBox

    Dim Opt_gm83() As RadioButton

    Dim Txt_Siji() As TextBox

    Dim Txt_gm84() As TextBox

    ''' <summary>
    ''' Bitmap implements IDisposable, so a bitmap that is replaced in or dropped from this array
    ''' keeps its image memory until it is disposed or collected.
    ''' </summary>
    Dim GcImg0() As Bitmap
    ''' <summary>
    ''' A Graphics object stops working once the surface it was created for is disposed. It must not
    ''' be used after its picture box or bitmap is gone.
    ''' </summary>
    Public Pic_bm As Graphics
    Public Pic_gm As PictureBox
    Private moFnt As Font
    ''' <summary>
    ''' This label is declared without WithEvents, so Handles clauses cannot bind to it. Any
    ''' handling of its events needs AddHandler.
    ''' </summary>
    Public ToolStripStatusLabel1 As ToolStripStatusLabel
End Class
