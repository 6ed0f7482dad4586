Imports System.IO

''' <summary>
''' Packs a work folder's data files into a .dmz zip archive, unpacks such an archive back into a
''' folder, and clears a folder's files. The three routines share no state. Paths are built by
''' joining workDir and the file name with no separator added, so workDir must end with one.
''' </summary>
Module FILE_IO_SUB

    '--------------------------------------------------------------------------------
    '　　フォルダ内のファイルの削除
    '--------------------------------------------------------------------------------
    Public Function DeleteFolder(ByVal astrDesFolderName As String) As Boolean
        ' Deletes only files directly in the folder; subfolders and the folder stay. The first
        ' failure stops the loop, and files already deleted stay deleted.
        Dim sw As Boolean = False
        ' Any exception, such as a missing folder or a locked file, is swallowed, so the result is
        ' True only when every listed file was deleted.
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


    '--------------------------------------------------------------------------------
    '　　作業フォルダのファイルを ZIP（.dmz）にまとめる（既存のファイルは置き換える）
    '--------------------------------------------------------------------------------
    Public Sub File_to_Zip(ByVal sysPath As String, ByVal workDir As String, ByVal zipName As String)
        ' Create mode opens the archive as a new file and throws if one already exists, so any old
        ' archive is removed first.
        If File.Exists(zipName) Then File.Delete(zipName)
        Using zip As Compression.ZipArchive = Compression.ZipFile.Open(zipName, Compression.ZipArchiveMode.Create)
            For Each fn As String In {"WDM_Data.txt", "ApYkData.KYT", "ApHsData.hos"}
                ' Files that are absent are skipped silently. Each entry is stored under its bare
                ' name.
                If File.Exists(workDir & fn) Then
                    Compression.ZipFileExtensions.CreateEntryFromFile(zip, workDir & fn, fn)
                End If
            Next
        End Using
    End Sub

    '--------------------------------------------------------------------------------
    '　　ZIP（.dmz）を作業フォルダに展開する
    '--------------------------------------------------------------------------------
    Public Sub Zip_to_File(ByVal sysPath As String, ByVal workDir As String, ByVal zipName As String)
        Try
            Using zip As Compression.ZipArchive = Compression.ZipFile.OpenRead(zipName)
                For Each ent As Compression.ZipArchiveEntry In zip.Entries
                    ' Directory entries have an empty Name and are skipped. Because only Name is
                    ' used, nested paths flatten into workDir, and existing files are overwritten.
                    If ent.Name <> "" Then
                        Compression.ZipFileExtensions.ExtractToFile(ent, workDir & ent.Name, True)
                    End If
                Next
            End Using
        Catch ex As Exception
            ' Failures are shown to the user rather than rethrown, so the caller cannot tell that
            ' the extraction failed.
            AS_MSG_BOX.AS_MSG(ex.Message, MsgBoxStyle.Critical, "読み込みエラー", Nothing)
        End Try
    End Sub

End Module
