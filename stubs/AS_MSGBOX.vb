' Stand-in for the outside message-box library AS_MSGBOX (not available here).
' Only what the program calls: AS_MSG(prompt, style, title, owner), bare or as AS_MSG_BOX.AS_MSG.
' Shows a real message box and returns the MsgBox result code (1 OK, 2 Cancel, 6 Yes, 7 No, ...).
Namespace Global.AS_MSGBOX
    Public Module AS_MSG_BOX
        Public Function AS_MSG(ByVal prompt As String, ByVal style As MsgBoxStyle, ByVal title As String, ByVal owner As Object) As MsgBoxResult
            Dim buttons As MessageBoxButtons = CType(style And 7, MessageBoxButtons)
            Dim icon As MessageBoxIcon = CType(style And &H70, MessageBoxIcon)
            Dim defButton As MessageBoxDefaultButton = CType(style And &H300, MessageBoxDefaultButton)
            Return CType(MessageBox.Show(CType(owner, IWin32Window), prompt, title, buttons, icon, defButton), MsgBoxResult)
        End Function
    End Module
End Namespace
