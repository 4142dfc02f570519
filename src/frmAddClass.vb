''' <summary>
''' Class dialog of frmclass ("Add Class" and the grid's "Edit Class"): the caller fills and reads
''' Nametxt (class name), Controllertxt (class code, stored as ControllerName) and Remarkstxt, and
''' writes Master_Class itself after OK. OK needs a name.
''' </summary>
Public Class frmAddClass
    Inherits Form

    Friend WithEvents Nametxt As New TextBox
    Friend WithEvents Controllertxt As New TextBox
    Friend WithEvents Remarkstxt As New TextBox
    Friend WithEvents BTNOk As New Button
    Friend WithEvents BTNCancel As New Button

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim y As Integer = 10
        For Each pair In {New Object() {"Name", Nametxt}, New Object() {"Class Code", Controllertxt}, New Object() {"Remarks", Remarkstxt}}
            Controls.Add(New Label With {.Text = pair(0), .AutoSize = False, .TextAlign = ContentAlignment.MiddleLeft, .Bounds = New Rectangle(10, y, 90, 22)})
            CType(pair(1), TextBox).SetBounds(104, y, 230, 22)
            Controls.Add(CType(pair(1), TextBox))
            y += 30
        Next
        BTNOk.Text = "OK"
        BTNOk.SetBounds(178, y + 4, 75, 26)
        BTNCancel.Text = "Cancel"
        BTNCancel.SetBounds(259, y + 4, 75, 26)
        Controls.Add(BTNOk)
        Controls.Add(BTNCancel)
        SetDialogStyle(Me, "Class", New Size(344, y + 40), BTNOk, BTNCancel)
    End Sub

    Private Sub BTNOk_Click(sender As Object, e As EventArgs) Handles BTNOk.Click
        If Nametxt.Text.Trim = "" Then
            MsgBox("Enter Class Name")
            Nametxt.Focus()
            Exit Sub
        End If
        DialogResult = DialogResult.OK
    End Sub

End Class
