''' <summary>
''' Load sets the period rows to 15 pixels, lower than a line of the grid's font, and Mono draws
''' no text in such a row; rows are kept at least one line (plus the cell's margins) high.
''' </summary>
Partial Class frmMaster_Timetable

    Private Sub DGV_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles DGV.RowsAdded
        Dim least As Integer = If(DGV.DefaultCellStyle.Font, DGV.Font).Height + 6
        For i As Integer = e.RowIndex To e.RowIndex + e.RowCount - 1
            If DGV.Rows(i).Height < least Then DGV.Rows(i).Height = least
        Next
    End Sub

End Class
