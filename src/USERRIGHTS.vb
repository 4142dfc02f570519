''' <summary>
''' User Settings (App menu Settings, "User Settings"): for a user type, the ribbon and App-menu
''' items it may use (checked) or not, saved in User_Rights and applied at that type's next log-in
''' (MAINFORM.Apply_UserRights). ADMIN always has every right, so it is not listed.
''' </summary>
Public Class USERRIGHTS
    Inherits Form

    Friend WithEvents UsertypeCmb As New ComboBox
    Friend WithEvents RightsList As New CheckedListBox
    Friend WithEvents BTNSave As New Button
    Friend WithEvents BTNClose As New Button
    ''' <summary>The item Names (User_Rights.ItemName) of RightsList's entries, in the same order.</summary>
    Friend ReadOnly ItemNames As New List(Of String)

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        ClientSize = New Size(416, 460)
        Controls.Add(New Label With {.Text = "User type", .AutoSize = True, .Location = New Point(8, 11)})
        UsertypeCmb.SetBounds(80, 8, 180, 22)
        UsertypeCmb.DropDownStyle = ComboBoxStyle.DropDownList
        RightsList.SetBounds(8, 38, 400, 380)
        RightsList.CheckOnClick = True
        RightsList.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        BTNSave.Text = "Save"
        BTNSave.SetBounds(252, 426, 75, 26)
        BTNClose.Text = "Close"
        BTNClose.SetBounds(333, 426, 75, 26)
        BTNClose.DialogResult = DialogResult.Cancel
        BTNSave.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        BTNClose.Anchor = BTNSave.Anchor
        Controls.AddRange({UsertypeCmb, RightsList, BTNSave, BTNClose})
        CancelButton = BTNClose
        Text = "User Settings"
        StartPosition = FormStartPosition.CenterParent
        MinimizeBox = False
        ShowInTaskbar = False
    End Sub

    Private Sub USERRIGHTS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each t In MAINFORM.Rights_Items()
            RightsList.Items.Add(t.Item1 & ": " & t.Item2.Caption)
            ItemNames.Add(t.Item2.Name)
        Next
        ' The program's user types and any other type a user has, ADMIN left out.
        Dim types As New List(Of String)(frmUsers.UserTypes.Skip(1))
        For Each row As DataRow In Get_Datatable("Select Distinct UserType From Master_User Where UserType Is Not Null").Rows
            Dim t As String = Convert.ToString(row(0))
            If t <> "" AndAlso Not String.Equals(t, "ADMIN", StringComparison.OrdinalIgnoreCase) AndAlso
               Not types.Contains(t, StringComparer.OrdinalIgnoreCase) Then types.Add(t)
        Next
        UsertypeCmb.Items.AddRange(types.ToArray())
        UsertypeCmb.SelectedIndex = 0
    End Sub

    ''' <summary>Checks the items the chosen type may use.</summary>
    Private Sub UsertypeCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UsertypeCmb.SelectedIndexChanged
        Dim denied As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        For Each row As DataRow In Param_Datatable("Select ItemName From User_Rights Where UserType=@p0 And Allowed=0", UsertypeCmb.Text).Rows
            denied.Add(Convert.ToString(row(0)))
        Next
        For i As Integer = 0 To ItemNames.Count - 1
            RightsList.SetItemChecked(i, Not denied.Contains(ItemNames(i)))
        Next
    End Sub

    Private Sub BTNSave_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        ' A company database made before user rights existed gets the table here.
        If Get_Columns("User_Rights") = "" Then
            Cmd_Execute("CREATE TABLE User_Rights (ID int IDENTITY(1,1) PRIMARY KEY, UserType nvarchar(50) NOT NULL, ItemName nvarchar(100) NOT NULL, Allowed int NOT NULL DEFAULT 1)")
        End If
        Dim type As String = UsertypeCmb.Text
        Dim saved As Boolean = Param_Execute("Delete From User_Rights Where UserType=@p0", type)
        For i As Integer = 0 To ItemNames.Count - 1
            If Not saved Then Exit For
            saved = Param_Execute("Insert Into User_Rights (UserType,ItemName,Allowed) Values (@p0,@p1,@p2)", type, ItemNames(i), If(RightsList.GetItemChecked(i), 1, 0))
        Next
        MsgBox(If(saved, "Saved. The rights of " & type & " apply at its next log-in.", "The rights could not be saved"))
    End Sub

End Class
