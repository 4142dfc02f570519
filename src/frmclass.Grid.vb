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

End Class
