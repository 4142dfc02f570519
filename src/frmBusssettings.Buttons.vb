Partial Class frmBusssettings
    ''' <summary>"Ok" closes the dialog with OK; every change is already stored as it is made.</summary>
    Private Sub BTNOk_Click(sender As Object, e As EventArgs) Handles BTNOk.Click
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub BTNCancel_Click(sender As Object, e As EventArgs) Handles BTNCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
