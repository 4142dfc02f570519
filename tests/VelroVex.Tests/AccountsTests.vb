Imports System.Reflection
Imports VelroVex

''' <summary>The Account and Store pages, through the forms MAINFORM's ribbon items open.
''' All tests share one database, so each makes its own accounts and books.</summary>
Public Class AccountsTests
    ''' <summary>
    ''' Every query and insert in this class passes this value, so all the tests below work in the
    ''' one ACC2627 database that they share.
    ''' </summary>
    Private ReadOnly Con As String = Session.LogIn("ACC2627")
    ''' <summary>
    ''' Two months and fourteen days after the year start, which keeps it inside the financial year
    ''' that the entry form accepts. One test dates a receipt, an entry and two reports on this same
    ''' day.
    ''' </summary>
    Private ReadOnly Day As Date = Session.YearStart().AddMonths(2).AddDays(14)

    ''' <summary>
    ''' Rows(0)(0) takes the first match. A missing name throws, and a duplicated name gives
    ''' whichever row comes first. The table name is spliced into the SQL, while the name is passed
    ''' as a parameter.
    ''' </summary>
    Private Function Id(table As String, name As String) As Integer
        Return CInt(Db.Table(Con, "Select ID From " & table & " Where Name=@n", "@n", name).Rows(0)(0))
    End Function

    ''' <summary>
    ''' Setting SelectedValue chooses the item whose value equals the given ID, as picking it from
    ''' the list would.
    ''' </summary>
    Private Shared Sub Pick(box As ComboBox, value As Integer)
        box.SelectedValue = value
    End Sub

    ''' <summary>The fees receipt row frm_receipt's SaveHeader writes for a cash receipt.</summary>
    Private Sub FeesReceipt(vno As String, amount As Decimal, Optional day As Date = Nothing)
        ' Writes one cash receipt with Student 0 and Username 1, putting the amount in both Amount
        ' and CashReceipt. A day left at Nothing equals the default Date, so the receipt is dated
        ' three months into the year.
        Db.Exec(Con, "Insert Into Feesreceipt_Header (VNo,Date,Time,Student,Amount,Username,Type,Mode,BankAccount,Cheque,UPI,Card,CashAccount,CashReceipt) Values (@v,@d,'10:00 AM',0,@a,1,'CASH','CASH',NULL,0,0,0,0,@a)",
                "@v", vno, "@d", If(day = Nothing, Session.YearStart().AddMonths(3), day), "@a", amount)
    End Sub

    <Fact>
    Public Sub StaffAddedAsTeacherIsOfferedByTheTimetablesTeacherPicker()
        ' Opened from the STAFF ribbon item, the form's caption label reads STAFF.
        Dim f = Open(Of frmMastercustomer)(Main().AC_STAFF)
        Try
            Assert.Equal("STAFF", f.MPName.Text)
            ' Each account starts from New account, so the two saves make two separate rows.
            f.BTN_Newaccount.PerformClick()
            f.TName.Text = "Lakshmi"
            f.BTNSave.PerformClick()
            f.BTN_Newaccount.PerformClick()
            f.TName.Text = "Murugan"
            ' Clearing Teacher is the only difference between the two staff, so it alone decides
            ' which of them the picker lists.
            f.CTeacher.Checked = False
            f.BTNSave.PerformClick()
        Finally
            f.Close()
        End Try
        Dim offered As New List(Of String)
        ' The lambda copies every Name cell of the picker's grid and then cancels it, so the list
        ' holds what was offered even though nothing is chosen.
        Ui.OnDialog("FRMSEARCHDIALOG", Sub(d)
                                           For Each r As DataGridViewRow In CType(d, FRMSEARCHDIALOG).DGV.Rows
                                               offered.Add(Convert.ToString(r.Cells("Name").Value))
                                           Next
                                           d.DialogResult = DialogResult.Cancel
                                       End Sub)
        Using picker As New FRMSEARCHDIALOG With {.Tag = "STAFF"}
            picker.ShowDialog()
        End Using
        ' Names are typed in mixed case but stored in upper case, so the checks look for the
        ' upper-case forms.
        Assert.Contains("LAKSHMI", offered)
        Assert.DoesNotContain("MURUGAN", offered)
        ' The staff member who is not a teacher is still stored under STAFF as both parent and
        ' root, with account type 3.
        Dim row = Db.Table(Con, "Select Parent,Root,Accounttype From Master_Account Where Name='MURUGAN'").Rows(0)
        Assert.Equal({"STAFF", "STAFF", "3"}, {CStr(row(0)), CStr(row(1)), CStr(row(2))})
    End Sub

    <Fact>
    Public Sub SupplierAndAccountRulesRefuseDuplicatesAndAccountsInUse()
        Dim f = Open(Of frmMastercustomer)(Main().AC_SUPPLIER)
        Try
            f.TName.Text = "Book House"
            f.BTNSave.PerformClick()
            ' The second name differs only in case. The duplicate check must therefore ignore
            ' case, and just one BOOK HOUSE row of type 4 under SUNDRY CREDITORS may remain.
            f.TName.Text = "book house"
            f.BTNSave.PerformClick()
            Assert.Contains("BOOK HOUSE already exists", Ui.Messages)
            Assert.Equal(1, Db.Table(Con, "Select * From Master_Account Where Name='BOOK HOUSE' And Accounttype=4 And Parent='SUNDRY CREDITORS'").Rows.Count)
        Finally
            f.Close()
        End Try
        ' A receipt puts FEES INCOME in use, which makes the delete below refuse it.
        FeesReceipt("R-USED", 10)
        Dim g = Open(Of frmMasteraccount)(Main().AC_GENERALACCOUNT)
        Try
            Dim fees = Id("Master_Account", "FEES INCOME")
            ' The click goes to the grid row whose ID cell is FEES INCOME, so that account becomes
            ' the one the Delete button acts on. First throws if the grid does not list it.
            Raise(g.Grid, "OnCellClick", New DataGridViewCellEventArgs(1, g.Grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells("ID").Value) = fees).Index))
            g.BTNDelete.PerformClick()
            Assert.Contains("FEES INCOME is in use and cannot be deleted", Ui.Messages)
            ' The refused delete leaves the account row in place.
            Assert.Equal(1, Db.Table(Con, "Select * From Master_Account Where ID=@i", "@i", fees).Rows.Count)
        Finally
            g.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AccountWithOpeningBalanceOpensItsLedger()
        Dim g = Open(Of frmMasteraccount)(Main().AC_GENERALACCOUNT)
        Try
            g.TName.Text = "Building Fund"
            ' FindStringExact returns -1 when the group is not listed, which would leave no group
            ' chosen.
            g.TGroup.SelectedIndex = g.TGroup.FindStringExact("INDIRECT INCOME")
            g.BTNSave.PerformClick()
        Finally
            g.Close()
        End Try
        Dim account = Db.Table(Con, "Select ID,Root,Accounttype From Master_Account Where Name='BUILDING FUND'").Rows(0)
        ' Choosing the INDIRECT INCOME group gives the new account root INCOME and type 10.
        Assert.Equal({"INCOME", "10"}, {CStr(account("Root")), CStr(account("Accounttype"))})
        Dim o = Open(Of Account_OpeningBalance)(Main().AC_OPENING_BALANCE)
        Try
            ' The opening-balance grid lists the account under its upper-cased name, and First
            ' throws if it is missing.
            Dim row = o.Grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("Account").Value) = "BUILDING FUND")
            row.Cells("Credit").Value = 7500D
            o.BTNSave.PerformClick()
        Finally
            o.Close()
        End Try
        ' The ledger SQL is the first entry of the AC_ACCOUNTLEDGER report definition. It runs
        ' from the year start to the day before the next year starts.
        Dim ledger = Db.Table(Con, MAINFORM.ReportDefinition("AC_ACCOUNTLEDGER")(0), "@FromDate", Session.YearStart(), "@ToDate", Session.YearStart().AddYears(1).AddDays(-1), "@ID", account("ID"))
        Assert.Equal("Opening Balance", CStr(ledger.Rows(0)("Particulars")))
        Assert.Equal(7500D, CDec(ledger.Rows(0)("Credit")))
        ' A credit opening of 7500 appears as a balance of -7500, so credits count as negative.
        Assert.Equal(-7500D, CDec(ledger.Rows(0)("Balance")))
    End Sub

    <Fact>
    Public Sub EntryIsPostedToTheDailyStatementAndTheAccountLedgerBesideTheFeesReceipts()
        ' STATIONERY is inserted directly as an expense account of type 12 under INDIRECT
        ' EXPENSES, without going through the account form.
        Db.Exec(Con, "Insert Into Master_Account (Name,Parent,Root,Accounttype,IsGroup) Values ('STATIONERY','INDIRECT EXPENSES','EXPENSE',12,0)")
        Dim stationery = Id("Master_Account", "STATIONERY"), cash = Id("Master_Account", "CASH IN HAND")
        ' A receipt of 1000 on the same day gives the daily statement a receipt line beside the
        ' payment.
        FeesReceipt("R-0615", 1000, Day)
        Dim f = Open(Of Master_Generalaccounts)(Main().AC_ACCOUNTSENTRY)
        Try
            f.TDate.Value = Day
            ' One click turns the entry type to PAYMENT.
            f.BTN_Type.PerformClick()
            Assert.Equal("PAYMENT", f.BTN_Type.Text)
            ' Cash is the account that pays and STATIONERY the party that receives.
            Pick(f.TAccount, cash)
            Pick(f.TParty, stationery)
            f.TAmount.Text = "250"
            f.TNarration.Text = "Chalk"
            f.BTNSave.PerformClick()
            Assert.Equal(1, f.Grid.Rows.Count)
        Finally
            f.Close()
        End Try
        Dim d = Open(Of Daily_Generate)(Main().AC_DAILY_STATEMENT)
        Try
            d.TDate.Value = Day
            d.BTNGenerate.PerformClick()
            ' Maps each account name to its receipt and payment pair. ToDictionary throws if a
            ' name appears twice.
            Dim rows = d.Grid.Rows.Cast(Of DataGridViewRow)().ToDictionary(Function(r) CStr(r.Cells("Account").Value), Function(r) {CDec(r.Cells("Receipt").Value), CDec(r.Cells("Payment").Value)})
            Assert.Equal({1000D, 0D}, rows("FEES INCOME"))
            Assert.Equal({0D, 250D}, rows("STATIONERY"))
            ' Closing equals the opening plus the 1000 received minus the 250 paid, which is the
            ' opening plus 750.
            Assert.Equal(CDec(d.LOpening.Text) + 750D, CDec(d.LClosing.Text))
        Finally
            d.Close()
        End Try
        Dim ledger = Db.Table(Con, MAINFORM.ReportDefinition("AC_ACCOUNTLEDGER")(0), "@FromDate", Day, "@ToDate", Day, "@ID", stationery)
        ' Only the posted entry has a voucher number. Single throws unless exactly one ledger row
        ' on that day has one.
        Dim entry = ledger.Rows.Cast(Of DataRow)().Single(Function(r) CStr(r("VNo")) <> "")
        ' The STATIONERY ledger names the other side, CASH IN HAND, and shows 250 as a debit,
        ' compared at two decimal places.
        Assert.Equal({"CASH IN HAND", "Chalk", "250.00"}, {CStr(entry("Particulars")), CStr(entry("Narration")), CDec(entry("Debit")).ToString("0.00")})
    End Sub

    <Fact>
    Public Sub UserStatementShowsTheFeesIncome()
        ' This receipt has no day given, so it is dated three months into the year and falls
        ' inside the period of the report.
        FeesReceipt("R-0616", 400)
        Dim r = Open(Of CrystalReport)(Main().AC_USER_STATEMENT)
        Try
            ' The dialog lambda chooses the Income_Detail report over the whole year and confirms
            ' it.
            Ui.OnDialog("frmUser_incExp_dialog", Sub(d)
                                                     Dim u = CType(d, frmUser_incExp_dialog)
                                                     u.Reporttype.Text = "Income_Detail"
                                                     u.Tfromdate.Value = Session.YearStart()
                                                     u.Ttodate.Value = Session.YearStart().AddYears(1).AddDays(-1)
                                                     u.DialogResult = DialogResult.OK
                                                 End Sub)
            r.TITLELabel_Click()
        Finally
            r.Close()
        End Try
        ' FEES INCOME must appear once, and its amount must equal the sum of every row in
        ' Feesreceipt_Header. Receipts written by other tests are included in that sum.
        Dim income = Db.Table(Con, "Select Amount From View_Summarybalance Where Name='FEES INCOME'")
        Assert.Equal(1, income.Rows.Count)
        Assert.Equal(CDec(Db.Table(Con, "Select Sum(Amount) From Feesreceipt_Header").Rows(0)(0)), CDec(income.Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub EntriesOutsideTheYearAndTwoSidedOpeningBalancesAreRefused()
        Dim f = Open(Of Master_Generalaccounts)(Main().AC_ACCOUNTSENTRY)
        Try
            ' Start plus one year plus one day lies past the last day of the year, which is the
            ' start plus one year minus one day.
            f.TDate.Value = Session.YearStart().AddYears(1).AddDays(1)
            Pick(f.TAccount, Id("Master_Account", "CASH IN HAND"))
            Pick(f.TParty, Id("Master_Account", "FEES INCOME"))
            f.TAmount.Text = "90"
            f.BTNSave.PerformClick()
            Assert.Contains("The date is not in this financial year", Ui.Messages)
        Finally
            f.Close()
        End Try
        Dim o = Open(Of Account_OpeningBalance)(Main().AC_OPENING_BALANCE)
        Try
            Dim row = o.Grid.Rows.Cast(Of DataGridViewRow)().First(Function(x) CStr(x.Cells("Account").Value) = "CASH IN HAND")
            ' A debit and a credit on the same line are refused, not netted.
            row.Cells("Debit").Value = 10D
            row.Cells("Credit").Value = 10D
            o.BTNSave.PerformClick()
            Assert.Contains("Enter either a debit or a credit for CASH IN HAND", Ui.Messages)
        Finally
            o.Close()
        End Try
        ' The entry dated past the next year's start and any OPENING line for CASH IN HAND must
        ' both be absent.
        Assert.Equal(0, Db.Table(Con, "Select * From Accounts_Entry Where Date>@e Or (Type='OPENING' And AccountID=@c)", "@e", Session.YearStart().AddYears(1), "@c", Id("Master_Account", "CASH IN HAND")).Rows.Count)
    End Sub

    <Fact>
    Public Sub PurchaseAndSaleMoveTheBooksStockAndTheTaxReportTotalsThem()
        ' ATLAS starts with 5 in stock, at a cost of 80 and an MRP of 100.
        Db.Exec(Con, "Insert Into Master_Book (Name,Stock,Cost,MRP) Values ('ATLAS','5','80','100')")
        Db.Exec(Con, "Insert Into Master_Account (Name,Parent,Root,Accounttype,IsGroup) Values ('MAPS AND CO','SUNDRY CREDITORS','SUPPLIER',4,0)")
        Dim atlas = Id("Master_Book", "ATLAS")
        Dim p = Open(Of Master_StoreBill)(Main().PI_PURCHASEINVOICE)
        Try
            ' The purchase and sales items both open Master_StoreBill, and Kind tells the two
            ' apart.
            Assert.Equal("PURCHASE", p.Kind)
            p.TDate.Value = Day
            Pick(p.TParty, Id("Master_Account", "MAPS AND CO"))
            p.TMode.Text = "CREDIT"
            ' The values are quantity 10, free quantity 2, rate 80 and tax 5, as the checked sums
            ' show. The total is 10 × 80 = 800 plus 5% tax of 40, giving 840, and the free copies
            ' add nothing to it.
            p.Grid.Rows.Add("ATLAS", 10, 2, 80, 5)
            Assert.Equal("840.00", p.LTotal.Text)
            p.BTNSave.PerformClick()
        Finally
            p.Close()
        End Try
        Dim s = Open(Of Master_StoreBill)(Main().SI_SALES_INVOICE)
        Try
            Assert.Equal("SALES", s.Kind)
            s.TDate.Value = Day
            ' A sale of 3 at 100 with 12% tax gives 36 in tax.
            s.Grid.Rows.Add("ATLAS", 3, 0, 100, 12)
            s.BTNSave.PerformClick()
        Finally
            s.Close()
        End Try
        Dim book = Db.Table(Con, "Select Stock,Purchase,Sales From Master_Book Where ID=@i", "@i", atlas).Rows(0)
        ' Stock is 5 + 10 + 2 free − 3 sold = 14. Purchase counts 12 copies, free ones included,
        ' and Sales counts 3.
        Assert.Equal({14D, 12D, 3D}, {CDec(book("Stock")), CDec(book("Purchase")), CDec(book("Sales"))})
        ' The purchase is found as voucher PI-1, and its stored amount is the taxed 840.
        Assert.Equal(840D, CDec(Db.Table(Con, "Select Amount From Purchase_Header Where VNo='PI-1'").Rows(0)(0)))
        Dim t = Open(Of frmTaxReport)(Main().SI_Tax_Report)
        Try
            t.TFromdate.Value = Day
            t.TTodate.Value = Day
            t.BTNGenerate.PerformClick()
            Assert.Equal(2, t.Grid.Rows.Count)
            ' The tax report shows one row per bill on that day. The net is the sales tax of 36
            ' minus the purchase tax of 40, which gives -4.
            Assert.Equal({"36.00", "40.00", "-4.00"}, {t.LSalesTax.Text, t.LPurchaseTax.Text, t.LNetTax.Text})
        Finally
            t.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SaleBeyondStockIsRefusedAndEditingABillMovesOnlyTheDifference()
        Db.Exec(Con, "Insert Into Master_Book (Name,Stock,Cost,MRP) Values ('GLOBE','4','300','350')")
        Dim globe = Id("Master_Book", "GLOBE")
        Dim s = Open(Of Master_StoreBill)(Main().SI_SALES_INVOICE)
        Try
            ' Five copies exceed the stock of 4, so the save is refused and no Sales_Body row is
            ' written.
            s.Grid.Rows.Add("GLOBE", 5, 0, 350, 0)
            s.BTNSave.PerformClick()
            Assert.Contains("Not enough stock of GLOBE (4)", Ui.Messages)
            Assert.Equal(0, Db.Table(Con, "Select * From Sales_Body Where Product=@g", "@g", globe).Rows.Count)
            ' The grid is cleared so that the second save holds only the 3 copies that stock
            ' allows.
            s.Grid.Rows.Clear()
            s.Grid.Rows.Add("GLOBE", 3, 0, 350, 0)
            s.BTNSave.PerformClick()
            Dim vno = CStr(Db.Table(Con, "Select VNo From Sales_Body Where Product=@g", "@g", globe).Rows(0)(0))
            s.TVNo.Text = vno
            ' Pressing Enter in the voucher box with the saved number loads that bill back for
            ' editing.
            Raise(s.TVNo, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            ' Raising 3 to 4 must move stock by just the difference: 4 − 3 = 1, then 1 − 1 = 0
            ' left, with Sales 4.
            s.Grid.Rows(0).Cells("Qty").Value = 4
            s.BTNSave.PerformClick()
        Finally
            s.Close()
        End Try
        Dim book = Db.Table(Con, "Select Stock,Sales From Master_Book Where ID=@i", "@i", globe).Rows(0)
        Assert.Equal({0D, 4D}, {CDec(book("Stock")), CDec(book("Sales"))})
    End Sub
End Class
