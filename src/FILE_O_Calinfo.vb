''' <summary>
''' Writes two small settings files into the system folder: the path of the program used to open
''' HTML files, and the main form's position and size. Each routine first makes SYS_Path the current
''' drive and folder, then creates or overwrites a fixed-name Shift-JIS file there, so the changed
''' current directory persists after the call. Errors while writing are swallowed.
''' </summary>
Module FILE_O_Calinfo

    '-------------------------------------------------------------------------------
    '　htmlファイルを開くソフトのパス保存　ＨＴＭＬ＿ＥＸＥ＿ＰＡＴＨファイル
    '-------------------------------------------------------------------------------
	Public Sub Save_HTML_EXEPATH_FILE(ByVal EXE_Path As String, ByVal SYS_Path As String)

        ' ChDrive and ChDir run outside the Try, so an invalid SYS_Path raises to the caller
        ' instead of being ignored.
        ChDrive(SYS_Path)                   'ドライブの移動
        ChDir(SYS_Path)                     'フォルダの変更

        Try
            ' The relative file name resolves against the folder set above, and False replaces any
            ' previous content.
            Using sw As New System.IO.StreamWriter( _
                             "HTML_EXE_PATH", False, System.Text.Encoding.GetEncoding("Shift-JIS"))

            sw.WriteLine(EXE_Path)

            End Using
        Catch ex As Exception
        End Try
    End Sub
    '-------------------------------------------------------------------------------
    '　フォーム座標、サイズ情報
    '-------------------------------------------------------------------------------
    Public Sub Save_MF_POS(ByVal Form As System.Windows.Forms.Form, ByVal SYS_Path As String)

        ChDrive(SYS_Path)                   'ドライブの移動
        ChDir(SYS_Path)                     'フォルダの変更

        Try
            Using sw As New System.IO.StreamWriter( _
                             "MF_POS", False, System.Text.Encoding.GetEncoding("Shift-JIS"))

                Dim str As String

                'フォームの座標
                str = StrTool.ValToStr(Form.Location.X, "####0.0", 11)
                ' Four lines are written in the fixed order X, Y, Width, Height, each formatted by
                ' StrTool.ValToStr with the same pattern and width 11; the file's layout is this
                ' order.
                sw.WriteLine(str)
                str = StrTool.ValToStr(Form.Location.Y, "####0.0", 11)
                sw.WriteLine(str)

                'フォームのサイズ

                str = StrTool.ValToStr(Form.Size.Width, "####0.0", 11)
                sw.WriteLine(str)
                str = StrTool.ValToStr(Form.Size.Height, "####0.0", 11)
                sw.WriteLine(str)

            End Using
        Catch ex As Exception
        End Try
    End Sub
End Module
