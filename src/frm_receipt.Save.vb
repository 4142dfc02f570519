Partial Class frm_receipt
    ''' <summary>The "Save" button: saves the receipt without printing, as Home / Ctrl+S do.</summary>
    Private Sub BTNSave_Clicked(sender As Object, e As EventArgs) Handles BTNSave.Click
        BTNSave_Click(sender, e, "")
    End Sub
End Class
