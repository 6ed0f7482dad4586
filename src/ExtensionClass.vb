Namespace ExtensionClass

    ''' <summary>
    ''' 既定のブラウザ（.html を開くプログラム）
    ''' </summary>
    Public Class BrowserExePath
        Public Shared browserPath As String = ""

        ''' <summary>
        ''' Finds the program associated with .html by looking up the executable for a file named
        ''' index.html; the result is whatever FindExecutableFile returns.
        ''' </summary>
        Public Shared Function GetDefaultBrowserExePath() As String
            Return FindExecutableFile("index.html")
        End Function
    End Class

    ''' <summary>
    ''' メイン画面へのファイルのドラッグ＆ドロップ（.dmz / .wdm を開く）
    ''' </summary>
    Public Class Custom_DragEvent

        ''' <summary>
        ''' The handlers are shared and keep no per-form state, so Frm_DragDrop gets the form back
        ''' from sender; it casts sender to FrmMain, so this must only be called with a FrmMain.
        ''' </summary>
        Public Shared Sub AddHandlerToDragEvent(ByVal frm As Form)
            frm.AllowDrop = True
            AddHandler frm.DragEnter, AddressOf Frm_DragEnter
            AddHandler frm.DragDrop, AddressOf Frm_DragDrop
        End Sub

        ''' <summary>
        ''' Returns "" unless exactly one file is dropped, so drops of several files are refused in
        ''' both DragEnter and DragDrop.
        ''' </summary>
        Private Shared Function DropFile(ByVal e As DragEventArgs) As String
            If Not e.Data.GetDataPresent(DataFormats.FileDrop) Then Return ""
            Dim files() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())
            If files.Length <> 1 Then Return ""
            Return files(0)
        End Function

        Private Shared Sub Frm_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs)
            ' A File_Open_Check result of 0 means acceptable; the same check runs again on drop,
            ' because the data could change between the two events.
            If File_Open_Check(DropFile(e)) = 0 Then
                e.Effect = DragDropEffects.Copy
            Else
                e.Effect = DragDropEffects.None
            End If
        End Sub

        Private Shared Sub Frm_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs)
            Dim fileName As String = DropFile(e)
            If File_Open_Check(fileName) <> 0 Then Exit Sub
            Dim frm As FrmMain = CType(sender, FrmMain)

            ' Order matters: ChkNornelorData runs before anything is reset, and the current drive
            ' and folder are moved to NORNELOR_PATH before File_Open is called.
            Call frm.ChkNornelorData()
            ChDrive(NORNELOR_PATH)
            ChDir(NORNELOR_PATH)
            For i As Integer = 0 To frm.ToolBL.Length - 1
                frm.ToolBL(i) = False
            Next
            File_Moshiki_Flg = False
            Call File_Open(1, fileName)
            ' FILE_NEW_FLG is cleared and Set_FileOpen_Form(0) runs only after File_Open returns.
            frm.FILE_NEW_FLG = 0
            Call frm.Set_FileOpen_Form(0)
        End Sub

    End Class

End Namespace
