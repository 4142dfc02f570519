''' <summary>
''' The grid's context items "Edit Class" and "Edit Section" had no handlers; they run the form's
''' EditClass / EditSection for the current row, as the grid's Edit column does. "Edit Class" on a
''' section row edits the class above it. "Change Class" has no routine in the form and stays
''' unjoined.
''' </summary>
Partial Class frmclass

    Private Sub BTN_Editclass_Click(sender As Object, e As EventArgs) Handles BTN_Editclass.Click
        If DGV.CurrentRow Is Nothing Then Exit Sub
        For i As Integer = DGV.CurrentRow.Index To 0 Step -1
            If DGV.Rows(i).Cells(GEdit.Name).Value = "Edit Class" Then
                EditClass(Val(DGV.Rows(i).Tag))
                Exit Sub
            End If
        Next
    End Sub

    Private Sub BTN_EditSection_Click(sender As Object, e As EventArgs) Handles BTN_EditSection.Click
        If DGV.CurrentRow Is Nothing Then Exit Sub
        If DGV.CurrentRow.Cells(GEdit.Name).Value = "Edit Section" Then EditSection(Val(DGV.CurrentRow.Tag))
    End Sub

    ''' <summary>
    ''' Mono's new rows share the row template's style object (the designer sets its font), so the
    ''' green of a class row would colour every row; each new row gets its own copy.
    ''' </summary>
    Private Sub DGV_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles DGV.RowsAdded
        For i As Integer = e.RowIndex To e.RowIndex + e.RowCount - 1
            If DGV.Rows(i).DefaultCellStyle Is DGV.RowTemplate.DefaultCellStyle Then DGV.Rows(i).DefaultCellStyle = New DataGridViewCellStyle(DGV.RowTemplate.DefaultCellStyle)
        Next
    End Sub

End Class
