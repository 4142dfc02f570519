''' <summary>
''' The program's grid: a DataGridView where Enter moves to the next cell of the row (and on to
''' the next row), as in data entry, instead of going down a row. Each new row gets its own copy of
''' the row template's style: Mono's new rows share the template's style object, so colouring one row
''' (a class row of frmclass, say) would colour every row.
''' </summary>
Public Class MyDataGridView
    Inherits DataGridView

    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
        If (keyData And Keys.KeyCode) = Keys.Enter AndAlso (keyData And Keys.Modifiers) = Keys.None Then
            EndEdit()
            Return ProcessTabKey(Keys.Tab)
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Protected Overrides Sub OnRowsAdded(e As DataGridViewRowsAddedEventArgs)
        For i As Integer = e.RowIndex To e.RowIndex + e.RowCount - 1
            If Rows(i).DefaultCellStyle Is RowTemplate.DefaultCellStyle Then Rows(i).DefaultCellStyle = New DataGridViewCellStyle(RowTemplate.DefaultCellStyle)
        Next
        MyBase.OnRowsAdded(e)
    End Sub

    Protected Overrides Function ProcessDataGridViewKey(e As KeyEventArgs) As Boolean
        If e.KeyCode = Keys.Enter AndAlso e.Modifiers = Keys.None Then Return ProcessTabKey(Keys.Tab)
        Return MyBase.ProcessDataGridViewKey(e)
    End Function

End Class
