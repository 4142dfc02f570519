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

''' <summary>
''' A check box cell that shows a value equal to its TrueValue ticked (the attendance Status holds 1/0). Mono's check box
''' cell ticks only a Boolean value and ignores TrueValue, so the formatted value is made here and the box drawn from it.
''' </summary>
Public Class MyCheckBoxCell
    Inherits DataGridViewCheckBoxCell

    Protected Overrides Function GetFormattedValue(value As Object, rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, valueTypeConverter As ComponentModel.TypeConverter, formattedValueTypeConverter As ComponentModel.TypeConverter, context As DataGridViewDataErrorContexts) As Object
        If TrueValue IsNot Nothing AndAlso value IsNot Nothing Then value = (Convert.ToString(value) = Convert.ToString(TrueValue))
        Return MyBase.GetFormattedValue(value, rowIndex, cellStyle, valueTypeConverter, formattedValueTypeConverter, context)
    End Function

    Protected Overrides Sub Paint(graphics As Graphics, clipBounds As Rectangle, cellBounds As Rectangle, rowIndex As Integer, elementState As DataGridViewElementStates, value As Object, formattedValue As Object, errorText As String, cellStyle As DataGridViewCellStyle, advancedBorderStyle As DataGridViewAdvancedBorderStyle, paintParts As DataGridViewPaintParts)
        MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, elementState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, paintParts And Not DataGridViewPaintParts.ContentForeground)
        If (paintParts And DataGridViewPaintParts.ContentForeground) = 0 Then Return
        CheckBoxRenderer.DrawCheckBox(graphics, New Point(cellBounds.X + (cellBounds.Width - 13) \ 2, cellBounds.Y + (cellBounds.Height - 13) \ 2),
                                      If(Equals(formattedValue, True), VisualStyles.CheckBoxState.CheckedNormal, VisualStyles.CheckBoxState.UncheckedNormal))
    End Sub
End Class
