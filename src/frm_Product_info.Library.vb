Partial Class frm_Product_info

    Private Sub frm_Product_info_Join(sender As Object, e As EventArgs) Handles MyBase.Load
        ' F5 on the publisher looks up (or makes) the MANUFACTURER account through NameTxt_KeyDown.
        AddHandler PublisherName.KeyDown, AddressOf LookUpKeys
        AddHandler BTNNEW.Click, AddressOf DefaultLocation
    End Sub

    ''' <summary>A new book starts at the first location: a book saved without one (Location NULL) could not be shown again.</summary>
    Private Sub DefaultLocation(sender As Object, e As EventArgs) Handles Me.Shown
        If Val(IDTxt.Text) = 0 AndAlso LocationTxt.Text = "" AndAlso LocationTxt.Properties.Items.Count > 0 Then
            LocationTxt.Text = LocationTxt.Properties.Items(0)
        End If
    End Sub

    Private Sub LookUpKeys(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.F5 Then NameTxt_KeyDown(sender, e)
    End Sub

    Private Sub BTNCANCEL_Click(sender As Object, e As EventArgs) Handles BTNCANCEL.Click
        ' Cancel drops the changes: a saved book is shown again as stored, a new one closes.
        If Val(IDTxt.Text) <> 0 Then
            SupplierView(IDTxt.Text)
        Else
            Me.DialogResult = DialogResult.Cancel
        End If
    End Sub
End Class
