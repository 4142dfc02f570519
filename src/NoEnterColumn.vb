''' <summary>
''' A text column whose editor keeps the Enter key: Enter while editing a cell ends the edit and
''' leaves the current cell where it is.
''' </summary>
Public Class NoEnterColumn
    Inherits DataGridViewTextBoxColumn

    Public Sub New()
        CellTemplate = New NoEnterCell
    End Sub

    Public Class NoEnterCell
        Inherits DataGridViewTextBoxCell

        Public Overrides ReadOnly Property EditType As Type
            Get
                Return GetType(NoEnterEditingControl)
            End Get
        End Property
    End Class

    Public Class NoEnterEditingControl
        Inherits DataGridViewTextBoxEditingControl

        Public Overrides Function EditingControlWantsInputKey(keyData As Keys, dataGridViewWantsInputKey As Boolean) As Boolean
            If (keyData And Keys.KeyCode) = Keys.Enter Then Return True
            Return MyBase.EditingControlWantsInputKey(keyData, dataGridViewWantsInputKey)
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If e.KeyCode = Keys.Enter AndAlso EditingControlDataGridView IsNot Nothing Then
                e.Handled = True
                e.SuppressKeyPress = True
                EditingControlDataGridView.EndEdit()
                Exit Sub
            End If
            MyBase.OnKeyDown(e)
        End Sub
    End Class

End Class
