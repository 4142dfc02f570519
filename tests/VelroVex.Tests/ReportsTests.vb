Imports VelroVex

''' <summary>The report items of the ribbon (Report_ItemClick): each click opens MASTER_REPORT2 with the item's own rows.</summary>
Public Class ReportsTests
    ''' <summary>
    ''' The log-in runs once for the class. Each test still calls Session.LogIn again, which closes
    ''' pages left open and resets Ui.
    ''' </summary>
    Private Shared ReadOnly Con As String = Session.LogIn("REP2627")

    ''' <summary>Clicks the item as a user does and returns the report window it opened.</summary>
    Private Shared Function Open(item As DevExpress.XtraBars.BarItem) As MASTER_REPORT2
        ' The report window is picked by the item's caption. Single fails if the click opened no
        ' such window, or two of them.
        Dim main = VelroVex.My.MyProject.Forms.MAINFORM
        item.PerformClick()
        Ui.Pump(200)
        Return main.MdiChildren.OfType(Of MASTER_REPORT2)().Single(Function(f) f.Text = item.Caption)
    End Function

    ''' <summary>
    ''' This returns the first column of the first row, and throws when the query finds nothing.
    ''' </summary>
    Private Shared Function Id(sql As String) As Integer
        Return CInt(Db.Table(Con, sql).Rows(0)(0))
    End Function

    <Fact>
    Public Sub StudentPersonalListsTheStudentsStillStudying()
        Session.LogIn("REP2627")
        ' The second student has TCAdmitted set to 1 and is expected to be left out of the list.
        Db.Exec(Con, "Insert Into Master_Student (AdmissionNo, Name, Father, TCAdmitted) Values ('P1', 'Priya', 'Mani', 0), ('P2', 'Prabu', 'Raja', 1)")
        Dim rep = Open(VelroVex.My.MyProject.Forms.MAINFORM.ST_STUDENT_PERSONAL)
        Dim names = rep.ReportTable.AsEnumerable().Select(Function(r) r("Name").ToString()).ToList()
        Assert.Contains("Priya", names)
        Assert.DoesNotContain("Prabu", names)
    End Sub

    <Fact>
    Public Sub FeesReceiptSummaryTotalsTheReceiptsOfThePeriod()
        Session.LogIn("REP2627")
        Db.Exec(Con, "Insert Into Master_Student (AdmissionNo, Name) Values ('R1', 'Ramya')")
        Dim s = Id("Select ID From Master_Student Where AdmissionNo='R1'")
        ' R-0 is dated the day before the year start, outside the period. The two receipts inside
        ' total 700 + 300 = 1000.
        Db.Exec(Con, "Insert Into Feesreceipt_Header (VNo, Date, Student, Amount, Mode) Values ('R-1', @d, @s, 700, 'CASH'), ('R-2', @d, @s, 300, 'CASH'), ('R-0', @p, @s, 999, 'CASH')", "@s", s, "@d", Session.YearStart(), "@p", Session.YearStart().AddDays(-1))
        Dim rep = Open(VelroVex.My.MyProject.Forms.MAINFORM.FE_FEESRECEIPT_SUMMARY)
        ' The expected array also fixes the order, R-1 before R-2.
        Assert.Equal({"R-1", "R-2"}, rep.ReportTable.AsEnumerable().Select(Function(r) r("VNo").ToString()).ToArray())
        Assert.Equal(1000D, rep.Totals("Amount"))
    End Sub

    <Fact>
    Public Sub NotReturnedBooksLeaveOutTheReturnedOnes()
        Session.LogIn("REP2627")
        Db.Exec(Con, "Insert Into Master_Student (AdmissionNo, Name) Values ('L1', 'Latha')")
        Db.Exec(Con, "Insert Into Master_Book (Name) Values ('ATLAS'), ('GRAMMAR')")
        Dim s = Id("Select ID From Master_Student Where AdmissionNo='L1'")
        ' ATLAS has no return date and stays out. GRAMMAR was returned a day ago and must not
        ' appear.
        Db.Exec(Con, "Insert Into Lib_BookIssue (VNo, Date, Student, BookName, Qty, Returnedon) Values " &
                "('BI-1', @d, @s, (Select ID From Master_Book Where Name='ATLAS'), 1, Null), " &
                "('BI-1', @d, @s, (Select ID From Master_Book Where Name='GRAMMAR'), 1, @r)", "@s", s, "@d", Date.Today.AddDays(-5), "@r", Date.Today.AddDays(-1))
        ' Dates are relative to today, so the days-out figure is 5 on any run date.
        Dim rep = Open(VelroVex.My.MyProject.Forms.MAINFORM.LI_NOT_RETURN_BOOKS)
        ' As on today: the book out 5 days shows 5 days.
        Assert.Equal({"ATLAS:5"}, rep.ReportTable.AsEnumerable().Select(Function(r) r("Book") & ":" & r("Days")).ToArray())
    End Sub

    <Fact>
    Public Sub TrialBalanceBalancesTheEntries()
        Session.LogIn("REP2627")
        ' CASH IN HAND is expected to exist already in the restored database.
        Dim cash = Id("Select ID From Master_Account Where Name='CASH IN HAND'")
        Db.Exec(Con, "Insert Into Master_Account (Name, Parent, Root, Accounttype, IsGroup) Values ('POSTAGE', 'INDIRECT EXPENSES', 'EXPENSE', 12, 0)")
        Dim postage = Id("Select ID From Master_Account Where Name='POSTAGE'")
        ' A balanced pair is posted: 120 debit to POSTAGE and 120 credit to cash, so both totals
        ' move by the same amount.
        Db.Exec(Con, "Insert Into Accounts_Entry (VNo, Date, AccountID, Debit, Credit, Type) Values ('AE-9', @d, @p, 120, 0, 'PAYMENT'), ('AE-9', @d, @c, 0, 120, 'PAYMENT')", "@d", Session.YearStart(), "@p", postage, "@c", cash)
        Dim rep = Open(VelroVex.My.MyProject.Forms.MAINFORM.AC_TRIAL_BALANCE)
        Assert.Equal(rep.Totals("Debit"), rep.Totals("Credit"))
        Dim row = rep.ReportTable.AsEnumerable().Single(Function(r) r("Account").ToString() = "POSTAGE")
        Assert.Equal(120D, CDec(row("Debit")))
    End Sub

    <Fact>
    Public Sub SalesBillSummaryShowsTheBillsOfThePeriod()
        Session.LogIn("REP2627")
        ' One bill of 336 dated on the year start makes both the row count and the total
        ' predictable.
        Db.Exec(Con, "Insert Into Sales_Header (VNo, Date, Account, Amount) Values ('SI-1', @d, (Select ID From Master_Account Where Name='CASH IN HAND'), 336)", "@d", Session.YearStart())
        Dim rep = Open(VelroVex.My.MyProject.Forms.MAINFORM.SI_SALES_BILL_SUMMARY)
        Assert.Equal(1, rep.ReportTable.Rows.Count)
        Assert.Equal(336D, rep.Totals("Amount"))
    End Sub
End Class
