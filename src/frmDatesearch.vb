''' <summary>Date picker: the DATESEARCH dialog under the name some callers use; OK returns the date in MCalender.Value.</summary>
Public Class frmDatesearch
    Inherits DATESEARCH
End Class
