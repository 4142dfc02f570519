''' <summary>
''' The designer of frmCOMPANY declares its context menus but never builds them, so "Remove Image"
''' and "Delete" could not be reached. They are joined here: "Remove Image" on the logo (TImage),
''' "Delete" on the form.
''' </summary>
Partial Class frmCOMPANY

    Public Sub New()
        InitializeComponent()
        ContextMenuStrip1 = New ContextMenuStrip
        ContextMenuStrip1.Items.Add(BTN_RemoveImage)
        TImage.ContextMenuStrip = ContextMenuStrip1
        ContextMenuStrip2 = New ContextMenuStrip
        ContextMenuStrip2.Items.Add(BTNDelete)
        ContextMenuStrip = ContextMenuStrip2
    End Sub

End Class
