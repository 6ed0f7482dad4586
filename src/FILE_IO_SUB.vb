Imports System.IO

Module FILE_IO_SUB

    '--------------------------------------------------------------------------------
    '　　フォルダ内のファイルの削除
    '--------------------------------------------------------------------------------
    Public Function DeleteFolder(ByVal astrDesFolderName As String) As Boolean
        ' Deletes only files directly in the folder; subfolders and the folder stay. The first
        ' failure stops the loop, and files already deleted stay deleted.
        Dim sw As Boolean = False
        Try
            ' ファイルの削除 
            Dim lAryPath() As String = Directory.GetFiles(astrDesFolderName)
            Dim lstr As String
            For Each lstr In lAryPath
                File.Delete(lstr)
            Next
            sw = True
        Catch ex As Exception
        End Try
        DeleteFolder = sw
    End Function


End Module
