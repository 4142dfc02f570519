''' <summary>
''' Users (App menu Settings, "Users"): the users of Master_User that the Logon dialog checks, with
''' their password and user type. New clears the fields, a click on a user loads it, Save adds or
''' changes it, Delete removes it. One ADMIN always stays.
''' </summary>
Public Class frmUsers
    Inherits Form

    ''' <summary>
    ''' The combo lists these types in this order. Show_User turns a stored type into an index by a
    ''' case-insensitive match against this array. A stored type that is not listed gives -1, which
    ''' leaves the combo empty.
    ''' </summary>
    Friend Shared ReadOnly UserTypes() As String = {"ADMIN", "MANAGER", "school", "hostel", "bus", "bookfees"}

    Friend WithEvents UsersGrid As New DataGridView
    Friend WithEvents UsernameTxt As New TextBox
    Friend WithEvents PasswordTxt As New TextBox
    Friend WithEvents UsertypeCmb As New ComboBox
    Friend WithEvents BTNNew As New Button
    Friend WithEvents BTNSave As New Button
    Friend WithEvents BTNDelete As New Button
    Friend WithEvents BTNClose As New Button

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        UsersGrid.SetBounds(8, 8, 260, 250)
        UsersGrid.ReadOnly = True
        UsersGrid.AllowUserToAddRows = False
        UsersGrid.AllowUserToDeleteRows = False
        UsersGrid.RowHeadersVisible = False
        UsersGrid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        UsersGrid.MultiSelect = False
        UsersGrid.Columns.Add("UserName", "User")
        UsersGrid.Columns.Add("UserType", "User type")
        Dim y As Integer = 8
        For Each pair In {Tuple.Create("User", CType(UsernameTxt, Control)), Tuple.Create("Password", CType(PasswordTxt, Control)),
                          Tuple.Create("User type", CType(UsertypeCmb, Control))}
            Controls.Add(New Label With {.Text = pair.Item1, .AutoSize = True, .Location = New Point(280, y + 3)})
            pair.Item2.SetBounds(350, y, 160, 22)
            Controls.Add(pair.Item2)
            y += 30
        Next
        PasswordTxt.UseSystemPasswordChar = True
        UsertypeCmb.DropDownStyle = ComboBoxStyle.DropDownList
        UsertypeCmb.Items.AddRange(UserTypes)
        y += 10
        For Each pair In {Tuple.Create(BTNNew, "New"), Tuple.Create(BTNSave, "Save"), Tuple.Create(BTNDelete, "Delete"), Tuple.Create(BTNClose, "Close")}
            pair.Item1.Text = pair.Item2
            pair.Item1.SetBounds(350, y, 100, 26)
            Controls.Add(pair.Item1)
            y += 32
        Next
        Controls.Add(UsersGrid)
        SetDialogStyle(Me, "Users", New Size(520, 266), Nothing, BTNClose)
    End Sub

    Private Sub frmUsers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Load_Users()
        BTNNew_Click(Nothing, Nothing)
    End Sub

    Private Sub Load_Users()
        UsersGrid.Rows.Clear()
        For Each row As DataRow In Get_Datatable("Select ID,UserName,IsNull(UserType,'') As UserType From Master_User Order By UserName").Rows
            ' The row's Tag keeps the user ID. Show_User uses it to reread the record, including
            ' the password, which the grid does not hold.
            UsersGrid.Rows(UsersGrid.Rows.Add(row("UserName"), row("UserType"))).Tag = row("ID")
        Next
        UsersGrid.ClearSelection()
    End Sub

    Private Sub BTNNew_Click(sender As Object, e As EventArgs) Handles BTNNew.Click
        ' A Tag of 0 marks a new user: Save then inserts, and Delete refuses.
        UsernameTxt.Tag = 0
        UsernameTxt.Clear()
        PasswordTxt.Clear()
        UsertypeCmb.SelectedIndex = -1
        UsersGrid.ClearSelection()
        UsernameTxt.Select()
    End Sub

    Private Sub UsersGrid_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles UsersGrid.CellClick
        If e.RowIndex >= 0 Then Show_User(e.RowIndex)
    End Sub

    ''' <summary>Loads the user of a list row into the fields, for Save or Delete.</summary>
    Friend Sub Show_User(index As Integer)
        ' The user is reread by ID rather than taken from the grid text. If the record is gone, no
        ' row comes back, and the fields keep what they held.
        Dim user As DataTable = Param_Datatable("Select ID,UserName,IsNull(Password,'') As Password,IsNull(UserType,'') As UserType From Master_User Where ID=@p0", UsersGrid.Rows(index).Tag)
        If user.Rows.Count = 0 Then Exit Sub
        UsernameTxt.Tag = CInt(user.Rows(0)("ID"))
        UsernameTxt.Text = CStr(user.Rows(0)("UserName"))
        PasswordTxt.Text = CStr(user.Rows(0)("Password"))
        UsertypeCmb.SelectedIndex = Array.FindIndex(UserTypes, Function(t) String.Equals(t, CStr(user.Rows(0)("UserType")), StringComparison.OrdinalIgnoreCase))
    End Sub

    ''' <summary>The number of ADMIN users other than this one.</summary>
    Private Function Other_Admins(id As Integer) As Integer
        ' The given ID is left out of the count, so a result of 0 means no other user is ADMIN.
        ' With id 0 it counts every ADMIN user.
        Return CInt(Param_Datatable("Select Count(*) From Master_User Where UserType='ADMIN' And ID<>@p0", id).Rows(0)(0))
    End Function

    Private Sub BTNSave_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        ' Val of the Tag is 0 for a new user, otherwise the ID that Show_User set.
        Dim id As Integer = Val(UsernameTxt.Tag)
        Dim name As String = UsernameTxt.Text.Trim()
        If name = "" Then
            MsgBox("Please enter the user name")
            Exit Sub
        ElseIf UsertypeCmb.SelectedIndex < 0 Then
            MsgBox("Please choose the user type")
            Exit Sub
        ElseIf CInt(Param_Datatable("Select Count(*) From Master_User Where UserName=@p0 And ID<>@p1", name, id).Rows(0)(0)) > 0 Then
            MsgBox("The user " & name & " already exists")
            Exit Sub
        ElseIf id <> 0 AndAlso UsertypeCmb.Text <> "ADMIN" AndAlso Other_Admins(id) = 0 AndAlso
               CInt(Param_Datatable("Select Count(*) From Master_User Where ID=@p0 And UserType='ADMIN'", id).Rows(0)(0)) > 0 Then
            MsgBox("This is the only ADMIN user: it must stay ADMIN")
            Exit Sub
        End If
        Dim saved As Boolean
        If id = 0 Then
            saved = Param_Execute("Insert Into Master_User (UserName,Password,UserType) Values (@p0,@p1,@p2)", name, PasswordTxt.Text, UsertypeCmb.Text)
        Else
            saved = Param_Execute("Update Master_User Set UserName=@p0,Password=@p1,UserType=@p2 Where ID=@p3", name, PasswordTxt.Text, UsertypeCmb.Text, id)
        End If
        If Not saved Then
            MsgBox("The user could not be saved")
            Exit Sub
        End If
        ' The list is reloaded and the fields cleared, so the next Save starts as a new user.
        Load_Users()
        BTNNew_Click(Nothing, Nothing)
    End Sub

    Private Sub BTNDelete_Click(sender As Object, e As EventArgs) Handles BTNDelete.Click
        Dim id As Integer = Val(UsernameTxt.Tag)
        If id = 0 Then
            MsgBox("Please choose the user to delete")
            Exit Sub
        ElseIf UsertypeCmb.Text = "ADMIN" AndAlso Other_Admins(id) = 0 Then
            MsgBox("This is the only ADMIN user: it cannot be deleted")
            Exit Sub
        End If
        If MsgBox("Delete the user " & UsernameTxt.Text & "?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        ' The list is reloaded afterwards, so it shows what the table now holds.
        Param_Execute("Delete From Master_User Where ID=@p0", id)
        Load_Users()
        BTNNew_Click(Nothing, Nothing)
    End Sub

End Class

''' <summary>The name MAINFORM's second (unreachable) "Users" branch opens: the same form.</summary>
Public Class Master_Users : Inherits frmUsers : End Class
