''' <summary>
''' Hosts the tab control Tab_C007 from FrmM_MskDat while open, marking it with Tag 1, then on close
''' sets Tag to 0 and re-adds FrmMain.Tab_gm(7) to FrmMain at FrmMain.Pnt.
''' </summary>
Public Class frmMSK

    Private Tab_C As TabControl

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        FrmM_MskDat.Tab_C007.Tag = 1
        Tab_C = FrmM_MskDat.Tab_C007
        ' A WinForms control has only one parent, so adding it here moves it into this form.
        Controls.Add(Tab_C)
        Tab_C.Left = 3
        Tab_C.Top = 3

    End Sub

    Private Sub frmMSK_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        File_Moshiki_Flg = True
        Me.Left = FrmMain.Left + 1
        ' Places the form just below FrmMain's ToolStrip2.
        Me.Top = FrmMain.Top + FrmMain.ToolStrip2.Bottom
    End Sub

    Private Sub frmMSK_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        FrmM_MskDat.Tab_C007.Tag = 0
        Call FrmMain.Controls.Add(FrmMain.Tab_gm(7))
        FrmMain.Tab_gm(7).Location = FrmMain.Pnt
    End Sub

    Private Sub frmMSK_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        File_Moshiki_Flg = True
    End Sub


End Class
