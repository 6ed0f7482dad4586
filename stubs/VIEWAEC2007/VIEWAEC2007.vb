' Plain stand-in for the outside report viewer VIEWAEC2007.EXE.
' Written from its one caller (FrmMain.4.vb MenuItem_Print_Click: "VIEWAEC2007.EXE /NotEdit /PDTOPEN", cwd =
' program folder); not the original. With /PDTOPEN it shows the *.pdt files of the working folder (Shift-JIS
' text written by the Prn_DYM stand-in) in a text box, read-only with /NotEdit, until the window is closed.

Module ViewAec
    <STAThread>
    Sub Main(args() As String)
        Dim sw As New List(Of String)(Array.ConvertAll(args, Function(a) a.ToUpperInvariant))
        Dim txt As New System.Text.StringBuilder, title As String = "VIEWAEC2007"
        If sw.Contains("/PDTOPEN") Then
            Dim fs() As String = Directory.GetFiles(".", "*.pdt")
            Array.Sort(fs)
            For Each f In fs
                txt.Append(File.ReadAllText(f, System.Text.Encoding.GetEncoding("Shift-JIS")))
                title &= " - " & Path.GetFileName(f)
            Next
            If fs.Length = 0 Then txt.Append("帳票ファイル (*.pdt) がありません。計算を実行してください。")
        End If
        Dim frm As New Form With {.Text = title, .Width = 900, .Height = 700, .StartPosition = FormStartPosition.CenterScreen}
        Dim tb As New TextBox With {.Multiline = True, .ReadOnly = sw.Contains("/NOTEDIT"), .ScrollBars = ScrollBars.Both,
                                    .WordWrap = False, .Dock = DockStyle.Fill, .Font = New Drawing.Font(Drawing.FontFamily.GenericMonospace, 10),
                                    .Text = txt.ToString.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)}
        frm.Controls.Add(tb)
        AddHandler frm.Shown, Sub() tb.Select(0, 0)
        Application.Run(frm)
    End Sub
End Module
