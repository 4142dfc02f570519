''' <summary>Password prompt: the caller reads TextBox1.Text after OK. The box is emptied each time the form shows.</summary>
Public Class PASSWORDFORM
    Inherits Form

    Friend WithEvents TextBox1 As New TextBox
    Friend WithEvents BTNOk As New Button
    Friend WithEvents BTNCancel As New Button

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim caption As New Label With {.Text = "Password", .AutoSize = True, .Location = New Point(8, 12)}
        TextBox1.UseSystemPasswordChar = True
        TextBox1.SetBounds(80, 8, 170, 22)
        BTNOk.Text = "OK"
        BTNOk.SetBounds(94, 40, 75, 26)
        BTNCancel.Text = "Cancel"
        BTNCancel.SetBounds(175, 40, 75, 26)
        BTNOk.DialogResult = DialogResult.OK
        Controls.Add(caption)
        Controls.Add(TextBox1)
        Controls.Add(BTNOk)
        Controls.Add(BTNCancel)
        SetDialogStyle(Me, "Password", New Size(260, 74), BTNOk, BTNCancel)
    End Sub

    Private Sub PASSWORDFORM_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then
            ' Runs on every show, not only the first, so the box never reopens with a password
            ' already in it; Select puts the caret there.
            TextBox1.Clear()
            TextBox1.Select()
        End If
    End Sub

End Class
