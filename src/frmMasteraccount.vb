''' <summary>
''' Ledger accounts of Master_Account ("General Account"): the accounts and groups other than staff and
''' suppliers, with their group (Parent). A new account takes Accounttype and Root from its group.
''' With Accounttype set (frmMastercustomer: "Staff" 3 / "Supplier" 4) it keeps only the accounts of that
''' kind under the group named Root; staff marked "Teaching staff" are saved as Accounttype 6, the
''' teachers the timetable picks.
''' </summary>
Public Class frmMasteraccount
    Inherits Form

    ''' <summary>
    ''' 0 means general ledger accounts. Any other value limits the window to that account kind,
    ''' such as 3 for staff or 4 for suppliers, and it has to be set before the form loads.
    ''' </summary>
    Public Accounttype As Integer = 0
    ''' <summary>
    ''' The name of the group that new accounts fall under when Accounttype is not 0.
    ''' </summary>
    Public Root As String = ""

    Friend MPName As New Label
    Friend WithEvents BTN_Newaccount As New Button
    Friend TName As New TextBox
    Friend TGroup As New ComboBox
    Friend CIsGroup As New CheckBox
    Friend CTeacher As New CheckBox
    Friend WithEvents BTNSave As New Button
    Friend WithEvents BTNDelete As New Button
    Friend WithEvents Grid As DataGridView = NewListGrid()

    Public Sub New()
        Dim fields As TableLayoutPanel = NewFieldGrid(2)
        MPName.Font = New Font("Tahoma", 12.0!, FontStyle.Bold)
        MPName.AutoSize = True
        MPName.Text = "ACCOUNTS"
        BTN_Newaccount.Text = "New Account"
        BTNSave.Text = "Save"
        BTNDelete.Text = "Delete"
        CIsGroup.Text = "Is a group"
        CTeacher.Text = "Teaching staff"
        ' Teaching staff starts ticked, so a new staff account is saved as a teacher (6) unless
        ' the user unticks it.
        CTeacher.Checked = True
        TGroup.DropDownStyle = ComboBoxStyle.DropDownList
        AddFieldRow(fields, "", MPName, BTN_Newaccount)
        AddFieldRow(fields, "Name", TName, CTeacher)
        AddFieldRow(fields, "Group", TGroup, CIsGroup)
        AddFieldRow(fields, "", BTNSave, BTNDelete)
        Controls.Add(Grid)
        Controls.Add(fields)
        ClientSize = New Size(620, 460)
    End Sub

    ''' <summary>The Accounttype values this window keeps: staff are 3 or 6 (teachers).</summary>
    Private Function Types() As String
        ' Staff are listed as both 3 and 6, so teachers appear too. For example, 4 gives "4" and 3
        ' gives "3,6".
        If Accounttype = 3 Then Return "3,6"
        Return CStr(Accounttype)
    End Function

    ''' <summary>
    ''' In general mode the group can be chosen and the account marked as a group. Otherwise the
    ''' group is fixed to Root, and the teacher box shows only for staff.
    ''' </summary>
    Private Sub frmMasteraccount_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim general As Boolean = (Accounttype = 0)
        TGroup.Enabled = general
        CIsGroup.Visible = general
        CTeacher.Visible = (Accounttype = 3)
        FillAccountCombo(TGroup, "Select ID,Name From Master_Account Where IsGroup=1 Order By Name")
        LoadList()
        BTN_Newaccount_Click(sender, e)
    End Sub

    Private Sub LoadList()
        If Accounttype = 0 Then
            ' The general list leaves out staff, teachers and suppliers. A null Accounttype counts
            ' as 0, so it stays in the list.
            Grid.DataSource = Get_Datatable("Select ID,Name,Parent As [Group],Case When IsGroup=1 Then 'Group' Else '' End As Kind From Master_Account Where IsNull(Accounttype,0) Not In (3,4,6) Order By Parent,IsGroup Desc,Name")
        Else
            ' Other modes list only accounts that are not groups, of the kinds Types returns.
            Grid.DataSource = Get_Datatable("Select ID,Name,Case When Accounttype=6 Then 'Teacher' Else '' End As Kind From Master_Account Where IsGroup=0 And Accounttype In (" & Types() & ") Order By Name")
        End If
        If Grid.Columns.Contains("ID") Then Grid.Columns("ID").Visible = False
        Grid.ClearSelection()
    End Sub

    Private Sub BTN_Newaccount_Click(sender As Object, e As EventArgs) Handles BTN_Newaccount.Click
        ' A Tag of 0 marks a new account, and Save inserts in that case instead of updating.
        TName.Tag = 0
        TName.Text = ""
        CIsGroup.Checked = False
        CTeacher.Checked = True
        If Accounttype <> 0 Then
            ' If Root is not among the group names, FindStringExact gives -1. That leaves no group
            ' selected, and Save then asks for one.
            TGroup.SelectedIndex = TGroup.FindStringExact(Root)
        Else
            TGroup.SelectedIndex = -1
        End If
        TName.Focus()
    End Sub

    Private Sub Grid_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Grid.CellClick
        If e.RowIndex < 0 Then Exit Sub
        ' The account is read again from Master_Account by its ID, rather than taken from the grid
        ' cells.
        Dim dt As DataTable = Param_Datatable("Select Name,Parent,Accounttype,IsGroup From Master_Account Where ID=@p0", Grid.Rows(e.RowIndex).Cells("ID").Value)
        If dt.Rows.Count = 0 Then Exit Sub
        TName.Tag = CInt(Grid.Rows(e.RowIndex).Cells("ID").Value)
        TName.Text = Convert.ToString(dt.Rows(0)("Name"))
        ' Parent holds the group's name, so the combo entry is matched by its exact text.
        TGroup.SelectedIndex = TGroup.FindStringExact(Convert.ToString(dt.Rows(0)("Parent")))
        CIsGroup.Checked = (Val(Convert.ToString(dt.Rows(0)("IsGroup"))) = 1)
        CTeacher.Checked = (Val(Convert.ToString(dt.Rows(0)("Accounttype"))) = 6)
    End Sub

    Private Sub BTNSave_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        Dim id As Integer = CInt(Val(Convert.ToString(TName.Tag)))
        ' Names are trimmed and upper-cased. The duplicate check covers every account of any kind,
        ' and ID<>@p1 stops an edited account from matching itself.
        Dim name As String = TName.Text.Trim().ToUpper()
        If name = "" Then MsgBox("Enter the name") : TName.Focus() : Exit Sub
        If TGroup.SelectedIndex < 0 Then MsgBox("Select the group") : Exit Sub
        If ParamDecimal("Select Count(*) From Master_Account Where Name=@p0 And ID<>@p1", name, id) > 0 Then
            MsgBox(name & " already exists") : Exit Sub
        End If
        ' The new or edited account copies Name as Parent, plus Root and Accounttype, from the
        ' chosen group. In general mode, a group whose Accounttype is 5 therefore passes 5 on.
        Dim grp As DataTable = Param_Datatable("Select Name,Root,Accounttype From Master_Account Where ID=@p0", PickedID(TGroup))
        Dim parent As String = Convert.ToString(grp.Rows(0)("Name"))
        Dim rootName As String = Convert.ToString(grp.Rows(0)("Root"))
        Dim acType As Integer = CInt(Val(Convert.ToString(grp.Rows(0)("Accounttype"))))
        Dim isGroup As Integer = If(CIsGroup.Checked, 1, 0)
        ' In staff or supplier mode the window's own kind wins and the account is never a group:
        ' staff become 6 when ticked and 3 otherwise, and suppliers stay 4.
        If Accounttype <> 0 Then
            acType = If(Accounttype = 3 AndAlso CTeacher.Checked, 6, Accounttype)
            isGroup = 0
        End If
        Dim ok As Boolean
        If id = 0 Then
            ok = Param_Execute("Insert Into Master_Account (Name,Parent,Root,Accounttype,IsGroup,Username) Values (@p0,@p1,@p2,@p3,@p4,@p5)",
                               name, parent, rootName, acType, isGroup, LoggedUserID())
        Else
            ' A renamed group keeps its accounts: their Parent follows the new name.
            Dim oldName As String = Convert.ToString(Param_Datatable("Select Name From Master_Account Where ID=@p0", id).Rows(0)(0))
            ' AndAlso runs the child rename only after the account's own update succeeds. Children
            ' whose Parent is the old name move to the new one.
            ok = Param_Execute("Update Master_Account Set Name=@p0,Parent=@p1,Root=@p2,Accounttype=@p3,IsGroup=@p4 Where ID=@p5",
                               name, parent, rootName, acType, isGroup, id) AndAlso
                 Param_Execute("Update Master_Account Set Parent=@p0 Where Parent=@p1", name, oldName)
        End If
        If Not ok Then MsgBox(name & " storing failed, please check the error") : Exit Sub
        LoadList()
        ' The group list is refilled so that a new or renamed group can be picked at once.
        FillAccountCombo(TGroup, "Select ID,Name From Master_Account Where IsGroup=1 Order By Name")
        BTN_Newaccount_Click(sender, e)
    End Sub

    Private Sub BTNDelete_Click(sender As Object, e As EventArgs) Handles BTNDelete.Click
        Dim id As Integer = CInt(Val(Convert.ToString(TName.Tag)))
        If id = 0 Then Exit Sub
        ' The count adds up ledger entries, timetable uses as a teacher, sales and purchase
        ' headers, and, for a group, its child accounts. For an account that is not a group, the
        ' inner Select yields no name, so no child can match.
        Dim used As Decimal = ParamDecimal("Select (Select Count(*) From S_B_AccountLedger Where AccountID=@p0)" &
            "+(Select Count(*) From TimeTable_Classstaff Where Teacher=@p0)+(Select Count(*) From TimeTable_ClassPeriod Where Teacher=@p0)" &
            "+(Select Count(*) From Sales_Header Where Account=@p0)+(Select Count(*) From Purchase_Header Where Account=@p0)" &
            "+(Select Count(*) From Master_Account Where ID<>@p0 And Parent=(Select Name From Master_Account Where ID=@p0 And IsGroup=1))", id)
        ' Any non-zero count blocks deletion before the user is asked to confirm.
        If used > 0 Then MsgBox(TName.Text & " is in use and cannot be deleted") : Exit Sub
        If MsgBox("Delete " & TName.Text & "?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        Param_Execute("Delete From Master_Account Where ID=@p0", id)
        LoadList()
        BTN_Newaccount_Click(sender, e)
    End Sub

End Class

''' <summary>Staff ("Staff": Accounttype 3, Root "STAFF") and supplier ("Supplier": 4, "SUNDRY CREDITORS") accounts.</summary>
Public Class frmMastercustomer
    Inherits frmMasteraccount
End Class
