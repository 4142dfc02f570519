Partial Class frmFEESRECEIPT
    ''' <summary>The "Save" button: saves the receipt without printing, as Home does in the cash box.</summary>
    Private Sub BTNSave_Clicked(sender As Object, e As EventArgs) Handles BTNSave.Click
        BTNSave_Click(sender, e, "")
    End Sub
End Class
