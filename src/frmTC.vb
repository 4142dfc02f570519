''' <summary>
''' The window of the ribbon item "Transfer Certificate" (MAINFORM.Application_Click opens New frmTC): the TC
''' register frmTCEntry under the name the ribbon uses.
''' </summary>
Public Class frmTC
    Inherits frmTCEntry
End Class
