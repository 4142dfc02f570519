''' <summary>Date picker with MCalender (a DateTimePicker); OK returns the date in MCalender.Value.</summary>
Public Class frmDatesearch
    Inherits Form

    Friend WithEvents MCalender As New DateTimePicker
    Friend WithEvents BTNOk As New Button
    Friend WithEvents BTNCancel As New Button

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        MCalender.Format = DateTimePickerFormat.Custom
        MCalender.CustomFormat = "dd/MM/yyyy"
        MCalender.ShowUpDown = True
        MCalender.SetBounds(8, 8, 234, 24)
        BTNOk.Text = "OK"
        BTNOk.SetBounds(86, 42, 75, 26)
        BTNCancel.Text = "Cancel"
        BTNCancel.SetBounds(167, 42, 75, 26)
        BTNCancel.DialogResult = DialogResult.Cancel
        Controls.Add(MCalender)
        Controls.Add(BTNOk)
        Controls.Add(BTNCancel)
        AcceptButton = BTNOk
        CancelButton = BTNCancel
        Text = "Date"
        ClientSize = New Size(250, 76)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        MinimizeBox = False
        MaximizeBox = False
        ShowInTaskbar = False
    End Sub

    Private Sub BTNOk_Click(sender As Object, e As EventArgs) Handles BTNOk.Click
        DialogResult = DialogResult.OK
    End Sub

End Class
