''' <summary>
''' Opening balances of the ledger accounts: a debit or a credit per account, kept as the account's
''' "OPENING" row of Accounts_Entry (VNo OB-&lt;account ID&gt;) dated the day before the financial year, so the
''' ledgers read it as the balance brought forward.
''' </summary>
Public Class Account_OpeningBalance
    Inherits Form

    ''' <summary>
    ''' Users cannot add or delete rows, so the list of accounts is fixed by the load query and only
    ''' the Debit and Credit cells are meant to be typed in.
    ''' </summary>
    Friend WithEvents Grid As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
        .RowHeadersVisible = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
    ''' <summary>
    ''' Shows total debit minus total credit over all rows, to two decimals; zero means the opening
    ''' balances agree.
    ''' </summary>
    Friend LDifference As New Label With {.AutoSize = True}
    Friend WithEvents BTNSave As New Button With {.Text = "Save"}

    Public Sub New()
        Dim fields As TableLayoutPanel = NewFieldGrid(2)
        fields.Dock = DockStyle.Bottom
        AddFieldRow(fields, "Difference", LDifference, BTNSave)
        Controls.Add(Grid)
        Controls.Add(fields)
        ClientSize = New Size(620, 460)
    End Sub

    Private Sub Account_OpeningBalance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' One row per non-group account, sorted by group and then name. Each Debit or Credit is
        ' the sum of that account's OPENING rows, and IsNull turns "no rows" into 0.
        Grid.DataSource = Get_Datatable("Select A.ID,A.Name As Account,A.Parent As [Group]," &
            "IsNull((Select Sum(Debit) From Accounts_Entry E Where E.AccountID=A.ID And E.Type='OPENING'),0) As Debit," &
            "IsNull((Select Sum(Credit) From Accounts_Entry E Where E.AccountID=A.ID And E.Type='OPENING'),0) As Credit" &
            " From Master_Account A Where A.IsGroup=0 Order By A.Parent,A.Name")
        ' Hidden but still needed: the save uses it as the account key and in the voucher number.
        Grid.Columns("ID").Visible = False
        Grid.Columns("Account").ReadOnly = True
        Grid.Columns("Group").ReadOnly = True
        Totals()
    End Sub

    ''' <summary>
    ''' Runs after every cell edit and at load and save. Val reads the leading number of the text,
    ''' so a blank or non-numeric cell counts as 0. Example: debits 500 and 200 with a credit of 650
    ''' give "50.00".
    ''' </summary>
    Private Sub Totals() Handles Grid.CellEndEdit
        Dim dr As Double = 0, cr As Double = 0
        For Each row As DataGridViewRow In Grid.Rows
            dr += Val(Convert.ToString(row.Cells("Debit").Value))
            cr += Val(Convert.ToString(row.Cells("Credit").Value))
        Next
        LDifference.Text = Format(dr - cr, "0.00")
    End Sub

    Private Sub BTNSave_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        ' Commits a cell that is still being edited, so its typed value is read below.
        Grid.EndEdit()
        For Each row As DataGridViewRow In Grid.Rows
            ' The whole grid is checked before anything is written, so one bad row stops the save
            ' with the database unchanged.
            If Val(Convert.ToString(row.Cells("Debit").Value)) <> 0 AndAlso Val(Convert.ToString(row.Cells("Credit").Value)) <> 0 Then
                MsgBox("Enter either a debit or a credit for " & Convert.ToString(row.Cells("Account").Value)) : Exit Sub
            End If
            If Val(Convert.ToString(row.Cells("Debit").Value)) < 0 OrElse Val(Convert.ToString(row.Cells("Credit").Value)) < 0 Then
                MsgBox("Negative balance for " & Convert.ToString(row.Cells("Account").Value)) : Exit Sub
            End If
        Next
        Dim day As Date = OpeningBalanceDate()
        For Each row As DataGridViewRow In Grid.Rows
            Dim id As Integer = CInt(row.Cells("ID").Value)
            Dim dr As Decimal = CDec(Val(Convert.ToString(row.Cells("Debit").Value)))
            Dim cr As Decimal = CDec(Val(Convert.ToString(row.Cells("Credit").Value)))
            ' The old opening row is removed first, so saving again replaces it rather than adding
            ' a second one. A row with both values at 0 therefore ends with no opening row.
            Param_Execute("Delete From Accounts_Entry Where Type='OPENING' And AccountID=@p0", id)
            If dr = 0 AndAlso cr = 0 Then Continue For
            If Not Param_Execute("Insert Into Accounts_Entry (VNo,Date,AccountID,Debit,Credit,Username,Narration,Type) Values (@p0,@p1,@p2,@p3,@p4,@p5,'OPENING BALANCE','OPENING')",
                                 "OB-" & id, day, id, dr, cr, LoggedUserID()) Then
                ' Stops at the first failed insert. Rows before it are already saved, and this
                ' account's old opening row has already been deleted.
                MsgBox(Convert.ToString(row.Cells("Account").Value) & " storing failed, please check the error") : Exit Sub
            End If
        Next
        Totals()
        MsgBox("Opening balances saved", MsgBoxStyle.Information)
    End Sub

End Class
