''' <summary>
''' Section dialog of frmclass ("Add Section" and the grid's "Edit Section") and frmTCEntry: the
''' caller fills and reads Nametxt, Tutortxt, RoomNotxt, RoomNametxt, Floortxt, Asserttxt and
''' Remarkstxt, shows the class in Classtxt (Text = name, Tag = ID) and writes Master_Section
''' itself after OK. OK needs a name. For an edit the caller sets id and shows BTNDelete, which
''' deletes the section (with its timetable rows) unless students are in it, then returns OK so
''' the caller reloads.
''' </summary>
Public Class frmADDSECTION
    Inherits Form

    Public id As Integer = 0
    Friend WithEvents Nametxt As New TextBox
    Friend WithEvents Classtxt As New TextBox
    Friend WithEvents Tutortxt As New TextBox
    Friend WithEvents RoomNotxt As New TextBox
    Friend WithEvents RoomNametxt As New TextBox
    Friend WithEvents Floortxt As New TextBox
    Friend WithEvents Asserttxt As New TextBox
    Friend WithEvents Remarkstxt As New TextBox
    Friend WithEvents BTNOk As New Button
    Friend WithEvents BTNCancel As New Button
    Friend WithEvents BTNDelete As New Button

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim y As Integer = 10
        For Each pair In {New Object() {"Section", Nametxt}, New Object() {"Class", Classtxt}, New Object() {"Tutor", Tutortxt},
                          New Object() {"Room No", RoomNotxt}, New Object() {"Room Name", RoomNametxt}, New Object() {"Floor", Floortxt},
                          New Object() {"Assets", Asserttxt}, New Object() {"Remarks", Remarkstxt}}
            Controls.Add(New Label With {.Text = pair(0), .AutoSize = False, .TextAlign = ContentAlignment.MiddleLeft, .Bounds = New Rectangle(10, y, 90, 22)})
            CType(pair(1), TextBox).SetBounds(104, y, 230, 22)
            Controls.Add(CType(pair(1), TextBox))
            y += 30
        Next
        Classtxt.ReadOnly = True
        Classtxt.TabStop = False
        BTNDelete.Text = "Delete"
        BTNDelete.SetBounds(10, y + 4, 75, 26)
        BTNDelete.Visible = False
        BTNOk.Text = "OK"
        BTNOk.SetBounds(178, y + 4, 75, 26)
        BTNCancel.Text = "Cancel"
        BTNCancel.SetBounds(259, y + 4, 75, 26)
        Controls.Add(BTNDelete)
        Controls.Add(BTNOk)
        Controls.Add(BTNCancel)
        SetDialogStyle(Me, "Section", New Size(344, y + 40), BTNOk, BTNCancel)
    End Sub

    Private Sub BTNOk_Click(sender As Object, e As EventArgs) Handles BTNOk.Click
        If Nametxt.Text.Trim = "" Then
            MsgBox("Enter Section Name")
            Nametxt.Focus()
            Exit Sub
        End If
        DialogResult = DialogResult.OK
    End Sub

    Private Sub BTNDelete_Click(sender As Object, e As EventArgs) Handles BTNDelete.Click
        If id = 0 Then Exit Sub
        Dim count As DataTable = Param_Datatable("Select Count(*) From Master_Student Where Section=@p0", id)
        If count.Rows.Count = 0 Then Exit Sub
        Dim n As Integer = Val(count.Rows(0)(0))
        If n <> 0 Then
            MsgBox("Can't Delete, " & n & " Students In " & Nametxt.Text)
            Exit Sub
        End If
        If MsgBox("Delete Section " & Nametxt.Text & " ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        Param_Execute("Delete From TimeTable_ClassPeriod Where Section=@p0", id)
        Param_Execute("Delete From TimeTable_Classstaff Where Section=@p0", id)
        Param_Execute("Delete From Master_Section Where ID=@p0", id)
        DialogResult = DialogResult.OK
    End Sub

End Class
