''' <summary>
''' The same look-up as FRMSEARCHDIALOG (Tag "RECEIPT", "STAFF", ...; AccessibleDescription adds
''' to the Where; the pick comes back in SEARCHTXT.Text and .Tag).
''' </summary>
Public Class SEARCHDIALOG
    Inherits FRMSEARCHDIALOG
End Class
