''' <summary>
''' A text box that types Tamil phonetically through MAINFORM.TAMIL (filled by ENG2TAM): each key
''' extends the Latin spelling being typed, and while that spelling is a key of the table its
''' Tamil letter replaces what the shorter spelling gave, so "k" gives க், "ka" க and "kaa" கா.
''' Keys the table does not know are typed as they are; with the table empty it is a plain box.
''' </summary>
Public Class Tamiltxt
    Inherits TextBox

    Private Spelling As String = ""
    Private Start As Integer
    Private Length As Integer

    Private Shared Function Letters() As Hashtable
        Try
            Return MAINFORM.TAMIL
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        MyBase.OnKeyPress(e)
        If e.Handled OrElse [ReadOnly] Then Exit Sub
        Dim map As Hashtable = Letters()
        If Char.IsControl(e.KeyChar) OrElse map Is Nothing OrElse map.Count = 0 Then
            Spelling = ""
            Exit Sub
        End If
        Dim key As String = e.KeyChar.ToString
        Dim longer As String = Spelling & key
        If Spelling <> "" AndAlso map.ContainsKey(longer) AndAlso SelectionLength = 0 AndAlso SelectionStart = Start + Length _
           AndAlso Start + Length <= Text.Length AndAlso Text.Substring(Start, Length) = CStr(map(Spelling)) Then
            [Select](Start, Length)
            key = longer
        ElseIf Not map.ContainsKey(key) Then
            Spelling = ""
            Exit Sub
        End If
        Dim letter As String = CStr(map(key))
        Start = SelectionStart
        SelectedText = letter
        Spelling = key
        Length = letter.Length
        e.Handled = True
    End Sub

    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        If e.KeyCode = Keys.Left OrElse e.KeyCode = Keys.Right OrElse e.KeyCode = Keys.Home OrElse e.KeyCode = Keys.End _
           OrElse e.KeyCode = Keys.Delete OrElse e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down Then Spelling = ""
        MyBase.OnKeyDown(e)
    End Sub

    Protected Overrides Sub OnLeave(e As EventArgs)
        Spelling = ""
        MyBase.OnLeave(e)
    End Sub

End Class
