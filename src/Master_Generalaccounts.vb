''' <summary>
''' Accounts entry: a receipt into or a payment out of a cash or bank account (TAccount, of the account types
''' listed in its AccessibleName) from or to another account (TParty), with narration. It is kept as two rows
''' of Accounts_Entry under one VNo (AE-n): a receipt debits the cash/bank account and credits the party, a
''' payment the other way round; S_B_AccountLedger shows them beside the fees receipts. BTN_Type switches
''' between RECEIPT and PAYMENT; the date must lie in the financial year. The day's entries are listed below.
''' </summary>
Public Class Master_Generalaccounts
    Inherits Form

    Friend TSType As New Label With {.Text = "ACCOUNTSENTRY", .AutoSize = True}
    Friend TVNo As New TextBox With {.ReadOnly = True}
    Friend WithEvents TDate As New DateTimePicker With {.Format = DateTimePickerFormat.Custom, .CustomFormat = "dd/MM/yyyy"}
    Friend WithEvents BTN_Type As New Button With {.Text = "RECEIPT"}
    ''' <summary>
    ''' AccessibleName holds the comma-separated Accounttype codes treated as cash or bank.
    ''' CashTypes reads it for every query in this form.
    ''' </summary>
    Friend TAccount As New ComboBox With {.AccessibleName = "1,5"}
    Friend TParty As New ComboBox
    Friend TAmount As New TextBox
    Friend TNarration As New TextBox
    Friend WithEvents BTNNew As New Button With {.Text = "New"}
    Friend WithEvents BTNSave As New Button With {.Text = "Save"}
    Friend WithEvents BTNDelete As New Button With {.Text = "Delete"}
    Friend WithEvents Grid As DataGridView = NewListGrid()

    Public Sub New()
        Dim fields As TableLayoutPanel = NewFieldGrid(2)
        AddFieldRow(fields, "Voucher", TVNo, TSType)
        AddFieldRow(fields, "Date", TDate, BTN_Type)
        AddFieldRow(fields, "Cash / Bank", TAccount)
        AddFieldRow(fields, "Account", TParty)
        AddFieldRow(fields, "Amount", TAmount)
        AddFieldRow(fields, "Narration", TNarration)
        AddFieldRow(fields, "", BTNNew, BTNSave)
        AddFieldRow(fields, "", BTNDelete)
        Controls.Add(Grid)
        Controls.Add(fields)
        ClientSize = New Size(620, 520)
    End Sub

    ''' <summary>
    ''' Builds a numeric list for the SQL In (...) clauses. Parts whose Val is 0 are dropped and
    ''' each kept part is rewritten as a whole number, so "1, 5x" gives "1,5". If nothing remains,
    ''' it falls back to "1".
    ''' </summary>
    Private Function CashTypes() As String
        Dim list As New List(Of String)
        For Each part As String In Convert.ToString(TAccount.AccessibleName).Split(","c)
            If Val(part) <> 0 Then list.Add(CStr(CInt(Val(part))))
        Next
        If list.Count = 0 Then list.Add("1")
        Return String.Join(",", list)
    End Function

    Private Sub Master_Generalaccounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' TAccount gets non-group accounts whose type is in CashTypes and TParty gets non-group
        ' accounts whose type is not, so an account appears in at most one of the two boxes.
        FillAccountCombo(TAccount, "Select ID,Name From Master_Account Where IsGroup=0 And Accounttype In (" & CashTypes() & ") Order By Name")
        FillAccountCombo(TParty, "Select ID,Name From Master_Account Where IsGroup=0 And Accounttype Not In (" & CashTypes() & ") Order By Name")
        ' Calls the New handler to clear the fields and load the day's list.
        BTNNew_Click(sender, e)
    End Sub

    Private Sub BTNNew_Click(sender As Object, e As EventArgs) Handles BTNNew.Click
        TVNo.Text = ""
        ' The party is cleared, while the cash/bank box returns to its first account when it has
        ' any.
        TParty.SelectedIndex = -1
        If TAccount.Items.Count > 0 Then TAccount.SelectedIndex = 0
        TAmount.Text = ""
        TNarration.Text = ""
        LoadDay()
    End Sub

    Private Sub BTN_Type_Click(sender As Object, e As EventArgs) Handles BTN_Type.Click
        ' Save reads this text to choose debit and credit and stores it as Type; a loaded entry
        ' sets it from its stored Type.
        BTN_Type.Text = If(BTN_Type.Text = "RECEIPT", "PAYMENT", "RECEIPT")
    End Sub

    Private Sub TDate_ValueChanged(sender As Object, e As EventArgs) Handles TDate.ValueChanged
        ' Changing the date re-lists that day's entries, but values already in the fields stay.
        LoadDay()
    End Sub

    ''' <summary>Lists the entries of the picked day.</summary>
    Private Sub LoadDay()
        ' Each voucher's two rows are folded into one line. The Cash/Bank name comes from the row
        ' whose account type is in CashTypes and the Account name from the other. Amount is the
        ' larger Debit, since Save puts the amount in one row's Debit and 0 in the other's. Only
        ' RECEIPT and PAYMENT rows dated exactly the picked day are listed.
        Grid.DataSource = Param_Datatable("Select E.VNo,Max(E.Type) As Type,Max(Case When A.Accounttype In (" & CashTypes() & ") Then A.Name End) As [Cash/Bank]," &
            "Max(Case When A.Accounttype Not In (" & CashTypes() & ") Then A.Name End) As Account,Max(E.Debit) As Amount,Max(E.Narration) As Narration" &
            " From Accounts_Entry E Inner Join Master_Account A On A.ID=E.AccountID Where E.Type In ('RECEIPT','PAYMENT') And E.Date=@p0 Group By E.VNo Order By E.VNo", TDate.Value.Date)
        ' No row is left selected, so the first row is not shown as picked until the user clicks
        ' one.
        Grid.ClearSelection()
    End Sub

    Private Sub Grid_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Grid.CellClick
        ' Clicks on the header row, index -1, are ignored.
        If e.RowIndex < 0 Then Exit Sub
        Dim vno As String = Convert.ToString(Grid.Rows(e.RowIndex).Cells("VNo").Value)
        Dim dt As DataTable = Param_Datatable("Select E.AccountID,E.Debit,E.Credit,E.Type,E.Narration,A.Accounttype From Accounts_Entry E Inner Join Master_Account A On A.ID=E.AccountID Where E.VNo=@p0", vno)
        TVNo.Text = vno
        For Each row As DataRow In dt.Rows
            ' Wrapping both the list and the type in commas makes the test match whole codes only.
            ' With types "1,5", type 15 gives ",15,", which is not in ",1,5,", so that row goes to
            ' TParty.
            Dim box As ComboBox = If(("," & CashTypes() & ",").Contains("," & Convert.ToString(row("Accounttype")) & ","), TAccount, TParty)
            box.SelectedValue = row("AccountID")
            BTN_Type.Text = Convert.ToString(row("Type"))
            TNarration.Text = Convert.ToString(row("Narration"))
            ' Each row Save writes has one of Debit and Credit at 0, so their sum is the amount.
            ' Both rows give the same amount, type and narration.
            TAmount.Text = Format(CDec(row("Debit")) + CDec(row("Credit")), "0.00")
        Next
    End Sub

    Private Sub BTNSave_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        ' Val reads the leading number, so "12abc" saves 12 and blank text gives 0, which is
        ' refused below.
        Dim amount As Decimal = CDec(Val(TAmount.Text))
        Dim cash As Integer = PickedID(TAccount), party As Integer = PickedID(TParty)
        If cash = 0 Then MsgBox("Select the cash or bank account") : Exit Sub
        If party = 0 Then MsgBox("Select the account") : Exit Sub
        If amount <= 0 Then MsgBox("Enter the amount") : TAmount.Focus() : Exit Sub
        Dim year() As Date? = FinancialYearDates()
        ' year(0) is the start and year(1) the end of the financial year; an end that is Nothing
        ' is not checked.
        If (year(0) IsNot Nothing AndAlso TDate.Value.Date < year(0).Value) OrElse (year(1) IsNot Nothing AndAlso TDate.Value.Date > year(1).Value) Then
            MsgBox("The date is not in this financial year") : Exit Sub
        End If
        Dim vno As String = TVNo.Text
        If vno = "" Then
            ' A blank TVNo means a new voucher with the next AE number. For an existing voucher,
            ' its rows are deleted first and written again under the same VNo, so editing does not
            ' add further rows.
            vno = NextVoucherNo("Accounts_Entry", "AE")
        Else
            Param_Execute("Delete From Accounts_Entry Where VNo=@p0", vno)
        End If
        ' A receipt debits cash and credits the party, and a payment reverses it. For example, a
        ' receipt of 500 writes cash 500/0 and party 0/500.
        Dim receipt As Boolean = (BTN_Type.Text = "RECEIPT")
        Dim sql As String = "Insert Into Accounts_Entry (VNo,Date,AccountID,Debit,Credit,Username,Narration,Type) Values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7)"
        ' AndAlso skips the party row when the cash row fails, and any failure deletes whatever
        ' was written under this VNo.
        Dim ok As Boolean = Param_Execute(sql, vno, TDate.Value.Date, cash, If(receipt, amount, 0D), If(receipt, 0D, amount), LoggedUserID(), TNarration.Text, BTN_Type.Text) AndAlso
            Param_Execute(sql, vno, TDate.Value.Date, party, If(receipt, 0D, amount), If(receipt, amount, 0D), LoggedUserID(), TNarration.Text, BTN_Type.Text)
        If Not ok Then
            Param_Execute("Delete From Accounts_Entry Where VNo=@p0", vno)
            MsgBox(vno & " storing failed, please check the error") : Exit Sub
        End If
        ' On success the fields are reset and the day's list is reloaded.
        BTNNew_Click(sender, e)
    End Sub

    Private Sub BTNDelete_Click(sender As Object, e As EventArgs) Handles BTNDelete.Click
        If TVNo.Text = "" Then Exit Sub
        If MsgBox("Delete " & TVNo.Text & "?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        ' Both rows of the voucher are removed together by their shared VNo.
        Param_Execute("Delete From Accounts_Entry Where VNo=@p0", TVNo.Text)
        BTNNew_Click(sender, e)
    End Sub

End Class

''' <summary>The same entry window under the name MAINFORM's second "Accounts Entry" branch uses (BTN_Type, TSType, TAccount).</summary>
Public Class MASTER_Accountentry
    Inherits Master_Generalaccounts
End Class
