' Stand-in for Visual Basic's GetAllSettings, which returns a section's values in hash order on a
' system without a registry. Where the system has a registry it calls the run-time's
' GetAllSettings; here it returns the same rows in the order of their names.
Imports System.IO

Public Module VBInteraction
    Public Function GetAllSettings(ByVal AppName As String, ByVal Section As String) As String(,)
        Dim rows As String(,) = Interaction.GetAllSettings(AppName, Section)
        If Path.DirectorySeparatorChar = "\"c OrElse rows Is Nothing Then Return rows
        Dim names As New List(Of String)
        Dim values As New Dictionary(Of String, String)
        For i As Integer = 0 To rows.GetUpperBound(0)
            names.Add(rows(i, 0))
            values(rows(i, 0)) = rows(i, 1)
        Next
        names.Sort(AddressOf String.CompareOrdinal)
        Dim sorted(rows.GetUpperBound(0), 1) As String
        For i As Integer = 0 To names.Count - 1
            sorted(i, 0) = names(i)
            sorted(i, 1) = values(names(i))
        Next
        Return sorted
    End Function
End Module
