''' <summary>Date picker like DATESEARCH; the day is MCalender.SelectionStart.</summary>
Public Class frmDate
    Inherits DATESEARCH
End Class
