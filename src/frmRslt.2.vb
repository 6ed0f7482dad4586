Partial Public Class frmRslt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set_Control is called only after InitializeComponent, so it runs once the controls are
    ''' built. Swapping the two calls would let Set_Control reach fields that may still be Nothing.
    ''' </summary>
    Sub New()

        '  This call is required by the designer.
        InitializeComponent()
        '  Add any initialization after the InitializeComponent() call.
        Set_Control()
    End Sub

End Class
