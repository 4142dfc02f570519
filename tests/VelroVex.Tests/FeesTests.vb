Imports System.Reflection
Imports VelroVex

''' <summary>The fees jobs (fee heads, bus stops, class fees, confirmation, receipts, opening receipts, balance and
''' collection reports), each from the ribbon item that opens it, on one logged-in school database.</summary>
Public Class FeesTests
    ''' <summary>
    ''' The connection string is fixed once for the class so the shared helpers can use it; each
    ''' test still calls LogIn with the same name before it opens any form.
    ''' </summary>
    Private Shared ReadOnly Con As String = Session.LogIn("FEE2627")

    ''' <summary>A control the form keeps private (its WithEvents field).</summary>
    Private Shared Function Ctl(f As Form, name As String) As Control
        ' VB keeps a WithEvents member behind a private field whose name starts with an
        ' underscore, so "BTNNewReceipt" reads field "_BTNNewReceipt"; a misspelt name makes
        ' GetField return Nothing and the call throws.
        Return CType(f.GetType().GetField("_" & name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Control)
    End Function

    ''' <summary>
    ''' Takes the first column of the first row; a query with no rows throws, and so does a DBNull
    ''' value at CInt.
    ''' </summary>
    Private Shared Function Id(sql As String, ParamArray args() As Object) As Integer
        Return CInt(Db.Table(Con, sql, args).Rows(0)(0))
    End Function

    ''' <summary>A class with one section and the given students in it; returns the class ID.</summary>
    Private Shared Function NewClass(name As String, ParamArray students() As String) As Integer
        ' Lookups by name assume the name is unique in the shared database, which is why each test
        ' uses its own J-number for its class.
        Db.Exec(Con, "Insert Into Master_Class (Name, ControllerName) Values (@n, '1')", "@n", name)
        Dim cls = Id("Select ID From Master_Class Where Name=@n", "@n", name)
        ' The section name is the class name plus "A", so NewClass("J28") makes section "J28A",
        ' the name the balance report test ticks.
        Db.Exec(Con, "Insert Into Master_Section (Name, Class) Values (@n, @c)", "@n", name & "A", "@c", cls)
        Dim sec = Id("Select ID From Master_Section Where Name=@n", "@n", name & "A")
        For Each s In students
            ' AdmissionNo and Name get the same text, so the student can be found by either.
            Db.Exec(Con, "Insert Into Master_Student (AdmissionNo, Name, Class, Section, AdmissionDate) Values (@a, @a, @c, @s, @d)", "@a", s, "@c", cls, "@s", sec, "@d", Today)
        Next
        Return cls
    End Function

    ''' <summary>A class fee of this year for the class, given to its students as Fees Confirmation does; returns the first student's ID.</summary>
    Private Shared Function StudentWithFee(cls As String, term As String, amount As Decimal) As Integer
        ' The one student's admission number is the class name plus "-1", for example "J25-1"; the
        ' fee's Name, Description and FeesTerm all take the term text.
        Dim c = NewClass(cls, cls & "-1")
        Db.Exec(Con, "Insert Into Master_Classfees (Name, Class, Description, Amount, Financialyear, Feestype, FeesTerm) Values (@t, @c, @t, @a, @y, 'School Fees', @t)",
                "@t", term, "@c", c, "@a", amount, "@y", Main.FinancialYear)
        Dim student = Id("Select ID From Master_Student Where AdmissionNo=@a", "@a", cls & "-1")
        ' As GeneralClassTests shows, this puts the class fees into the student's
        ' Master_StudentClassfees rows with Balance equal to Amount, which the Fee helper then
        ' reads.
        General_Class.CMD_CLASSFEES_INSERT(student)
        Return student
    End Function

    Private Shared Function Fee(student As Integer) As DataRow
        ' Only the first fee row is read; a student made by StudentWithFee has a single class fee,
        ' so Paid and Balance belong to that fee.
        Return Db.Table(Con, "Select Paid, Balance From Master_StudentClassfees Where Student=@s", "@s", student).Rows(0)
    End Function

    ''' <summary>Queues the student pick of "New Receipt" and the receipt screen's actions, then clicks "New Receipt".</summary>
    Private Shared Sub NewReceipt(list As Main_Feesreceipt, student As Integer, act As Action(Of frm_receipt))
        ' Both handlers are registered before the click because the search dialog and the receipt
        ' screen open while the click is still being handled.
        OnDialog("FRMSEARCHDIALOG", Sub(f)
                                           Dim s = CType(f, FRMSEARCHDIALOG)
                                           ' The Tag holds the picked student's ID; the text is
                                           ' only a label.
                                           s.SEARCHTXT.Text = "student" : s.SEARCHTXT.Tag = student
                                           s.DialogResult = DialogResult.OK
                                       End Sub)
        OnDialog("frm_receipt", Sub(f) act(CType(f, frm_receipt)))
        Click(Ctl(list, "BTNNewReceipt"))
    End Sub

    ''' <summary>Types an amount in the first row's Receipt cell as a user does.</summary>
    Private Shared Sub TypeReceipt(r As frm_receipt, amount As Decimal)
        ' Setting Value alone does not run the grid's end-of-edit work, so the next line raises
        ' OnCellEndEdit for that same cell, as leaving the cell would.
        r.PGrid.Rows(0).Cells("Receipt").Value = amount
        Raise(r.PGrid, "OnCellEndEdit", New DataGridViewCellEventArgs(r.PGrid.Columns("Receipt").Index, 0))
    End Sub

    ''' <summary>Tenders the amount in cash (F9-TENDER) and clicks the given button (Save or Print).</summary>
    Private Shared Sub TenderAnd(r As frm_receipt, cash As Decimal, button As String)
        ' The tender handler is queued before F9 is clicked. TakeReceipt tenders exactly the typed
        ' amount, so nothing is left to pay or give back.
        OnDialog("frmTENDER", Sub(f)
                                     Dim t = CType(f, frmTENDER)
                                     t.TCash.Text = cash.ToString()
                                     t.BTNOk.PerformClick()
                                 End Sub)
        Click(Ctl(r, "BTN_Tender_F9"))
        Click(Ctl(r, button))
    End Sub

    ''' <summary>
    ''' Opens the receipt list and takes one full receipt, typing the amount, tendering it and
    ''' pressing the button. The list is returned still open, so a caller either reads its grid or
    ''' closes it.
    ''' </summary>
    Private Shared Function TakeReceipt(student As Integer, amount As Decimal, Optional button As String = "BTNSave") As Main_Feesreceipt
        Dim list = Open(Of Main_Feesreceipt)(Main.FE_FEES_RECEIPT)
        NewReceipt(list, student, Sub(r)
                                      TypeReceipt(r, amount)
                                      TenderAnd(r, amount, button)
                                      ' When the button did not close the receipt screen, forcing
                                      ' Cancel closes it so that the click that opened it can
                                      ' return.
                                      If r.DialogResult = DialogResult.None Then r.DialogResult = DialogResult.Cancel
                                  End Sub)
        Return list
    End Function

    <Fact>
    Public Sub FeeHeadAddedInGeneralSettingsBelongsToTheYear()
        Session.LogIn("FEE2627")
        Dim settings = Open(Of frmSTUDENT_FEES_SETTINGS)(Main.SC_FEES_SETTINGS)
        Dim closed As DialogResult
        ' Adds one School Fees head and one INDIVIDUAL head in a single visit. The result of OK is
        ' recorded first, and Cancel is forced only when OK did not close the dialog.
        OnDialog("frmFeessettings", Sub(f)
                                           Dim g = CType(f, frmFeessettings)
                                           g.feestype.SelectedItem = "School Fees"
                                           g.fees.Text = "Term J21"
                                           Click(g.BTN_addFees)
                                           g.feestype.SelectedItem = "INDIVIDUAL"
                                           g.fees.Text = "Coaching J21"
                                           Click(g.BTN_addFees)
                                           Click(g.BTNOk)
                                           closed = g.DialogResult
                                           If closed = DialogResult.None Then g.DialogResult = DialogResult.Cancel
                                       End Sub)
        settings.LGeneralsettings.PerformClick()
        settings.Close()
        Assert.Equal(DialogResult.OK, closed)
        ' The School Fees head is stored in Generalfees_Settings with the current year, while the
        ' INDIVIDUAL head turns up in Master_Classfees with Feestype and FeesTerm set.
        Dim head = Db.Table(Con, "Select SNo, AccademicYear From Generalfees_Settings Where Feestype='School Fees' And Feesname='Term J21'")
        Assert.Equal(1, head.Rows.Count)
        Assert.Equal(Main.FinancialYear, head.Rows(0)("AccademicYear"))
        Dim individual = Db.Table(Con, "Select Feestype, FeesTerm From Master_Classfees Where Name='Coaching J21'")
        Assert.Equal({"INDIVIDUAL", "Coaching J21"}, individual.Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub ClassFeeSetInTheGridGoesToTheClassAndItsStudents()
        Session.LogIn("FEE2627")
        Dim cls = NewClass("J23", "J23-1")
        ' The head is seeded straight into the table with this year, so the class fee grid shows a
        ' "Term J23" column.
        Db.Exec(Con, "Insert Into Generalfees_Settings (Feestype, Feesname, SNo, AccademicYear) Values ('School Fees', 'Term J23', 1, @y)", "@y", Main.FinancialYear)
        Dim settings = Open(Of frmSTUDENT_FEES_SETTINGS)(Main.SC_FEES_SETTINGS)
        settings.LSchoolfees.PerformClick()
        Dim grid = settings.DGV
        ' The first cell of each grid row holds the class name.
        Dim row = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = "J23")
        row.Cells("Term J23").Value = 1200
        Raise(grid, "OnCellEndEdit", New DataGridViewCellEventArgs(grid.Columns("Term J23").Index, row.Index))
        settings.Close()
        ' The prompt joins the class name and the amount with "-", so class "J23" and 1200 read
        ' "J23-1200".
        Assert.Contains("Confirm to Change Term J23 Fees To J23-1200?", Ui.Messages)
        Assert.Equal(1200D, CDec(Db.Table(Con, "Select Amount From Master_Classfees Where Class=@c And FeesTerm='Term J23' And Financialyear=@y", "@c", cls, "@y", Main.FinancialYear).Rows(0)(0)))
        Dim student = Id("Select ID From Master_Student Where AdmissionNo='J23-1'")
        ' The amount set in the grid reaches both the class fee and the balance of the class's
        ' student.
        Assert.Equal(1200D, CDec(Fee(student)("Balance")))
    End Sub

    <Fact>
    Public Sub UsedFeeHeadCannotBeDeleted()
        Session.LogIn("FEE2627")
        StudentWithFee("J21D", "Term J21D", 500)
        ' The head is in use because StudentWithFee already made a class fee and a student fee
        ' under "Term J21D".
        Db.Exec(Con, "Insert Into Generalfees_Settings (Feestype, Feesname, SNo) Values ('School Fees', 'Term J21D', 9)")
        Dim settings = Open(Of frmSTUDENT_FEES_SETTINGS)(Main.SC_FEES_SETTINGS)
        OnDialog("frmFeessettings", Sub(f)
                                           Dim g = CType(f, frmFeessettings)
                                           g.feestype.SelectedItem = "School Fees"
                                           Dim row = g.DGV.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(g.Particular.Name).Value) = "Term J21D")
                                           ' Clicking the cell of the Delete column on that head's
                                           ' row starts the delete.
                                           Raise(g.DGV, "OnCellClick", New DataGridViewCellEventArgs(g.Delete.Index, row.Index))
                                           Click(g.BTNCancel)
                                       End Sub)
        settings.LGeneralsettings.PerformClick()
        settings.Close()
        Assert.Contains("CANT DELETE ALREADY,USED IN FEESRECEIPT/FEES STRUCTURE/STUDENT FEES", Ui.Messages)
        ' The refused head stays in the table.
        Assert.Equal(1, Db.Table(Con, "Select ID From Generalfees_Settings Where Feesname='Term J21D'").Rows.Count)
    End Sub

    <Fact>
    Public Sub BusStopIsAddedToItsBusAndAnUnknownBusIsRefused()
        Session.LogIn("FEE2627")
        Db.Exec(Con, "Insert Into Master_Bus (Name) Values ('BUS J22')")
        Dim settings = Open(Of frmSTUDENT_FEES_SETTINGS)(Main.SC_FEES_SETTINGS)
        Dim closed As DialogResult
        OnDialog("frmBusssettings", Sub(f)
                                           Dim b = CType(f, frmBusssettings)
                                           ' The first add has a known bus. The second clears the
                                           ' bus choice, so it is refused with "Invalid Bus" and
                                           ' "STOP J22B" is never stored, which leaves exactly one
                                           ' stop.
                                           b.Bustype.SelectedItem = "BUS J22"
                                           b.Stopname.Text = "STOP J22" : b.Distance.Text = "4"
                                           Click(b.BTN_Add)
                                           b.Bustype.SelectedIndex = -1
                                           b.Stopname.Text = "STOP J22B"
                                           Click(b.BTN_Add)
                                           Click(b.BTNOk)
                                           closed = b.DialogResult
                                           If closed = DialogResult.None Then b.DialogResult = DialogResult.Cancel
                                       End Sub)
        settings.LBussettings.PerformClick()
        settings.Close()
        Assert.Equal(DialogResult.OK, closed)
        Assert.Contains("Invalid Bus", Ui.Messages)
        Dim stops = Db.Table(Con, "Select R.Name, R.Distance From Master_Busroute R, Master_Bus B Where B.ID=R.BusNo And B.Name='BUS J22'")
        Assert.Equal(1, stops.Rows.Count)
        Assert.Equal("STOP J22", stops.Rows(0)("Name"))
        ' The distance typed as the text "4" is stored as the number 4.
        Assert.Equal(4D, CDec(stops.Rows(0)("Distance")))
    End Sub

    <Fact>
    Public Sub FeesConfirmationGivesTheClassFeesToItsStudentsButNotTC()
        Session.LogIn("FEE2627")
        Dim cls = NewClass("J24", "J24-1", "J24-2", "J24-TC")
        ' Three students, one of them flagged TCAdmitted, so the confirmation should reach only
        ' two.
        Db.Exec(Con, "Update Master_Student Set TCAdmitted=1 Where AdmissionNo='J24-TC'")
        Db.Exec(Con, "Insert Into Master_Classfees (Name, Class, Description, Amount, Financialyear, Feestype, FeesTerm) Values ('J24 Term 1', @c, 'Term 1', 800, @y, 'School Fees', 'Term 1')", "@c", cls, "@y", Main.FinancialYear)
        Dim confirm = Open(Of frmFeeupdate)(Main.FE_FEES_CONFIRMATION)
        ' SelectedValue takes the class ID.
        confirm.CMBClass.SelectedValue = cls
        confirm.BTNUpdate.PerformClick()
        ' The grid's table is taken before Close so it can still be checked afterwards.
        Dim listed = CType(confirm.DGV.DataSource, DataTable)
        confirm.Close()
        Assert.Contains("Fees confirmed to 2 students", Ui.Messages)
        Dim rows = Db.Table(Con, "Select S.AdmissionNo, F.Balance From Master_StudentClassfees F, Master_Student S Where S.ID=F.Student And S.Class=@c Order By S.AdmissionNo", "@c", cls)
        ' Sorted by AdmissionNo, the rows are J24-1 and J24-2; the TC student has no fee row.
        Assert.Equal({"J24-1", "J24-2"}, rows.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
        Assert.All(rows.Rows.Cast(Of DataRow)(), Sub(r) Assert.Equal(800D, CDec(r("Balance"))))
        Assert.Equal(800D, CDec(listed.Rows(0)("Balance")))
    End Sub

    <Fact>
    Public Sub ReceiptIsSavedAndTheStudentsBalanceFalls()
        Session.LogIn("FEE2627")
        Dim student = StudentWithFee("J25", "Term J25", 1000)
        Dim list = TakeReceipt(student, 400)
        ' The row count is read before the edit below reopens the receipt.
        Dim shown = list.GV.Rows.Count
        ' Saved again, it keeps its account type.
        OnDialog("frm_receipt", Sub(f)
                                       Dim r = CType(f, frm_receipt)
                                       Click(r.BTNSave)
                                       If r.DialogResult = DialogResult.None Then r.DialogResult = DialogResult.Cancel
                                   End Sub)
        ' The list row is found through its Tag, which holds the Feesreceipt_Header ID; clicking
        ' its Edit cell reopens the receipt, and the queued handler saves it again unchanged.
        Raise(list.GV, "OnCellClick", New DataGridViewCellEventArgs(list.Editbutton.Index, list.GV.Rows.Cast(Of DataGridViewRow)().First(Function(g) CInt(g.Tag) = Id("Select ID From Feesreceipt_Header Where Student=@s", "@s", student)).Index))
        list.Close()
        Dim head = Db.Table(Con, "Select VNo, Amount, CashReceipt, Type From Feesreceipt_Header Where Student=@s", "@s", student)
        ' A single header after the second save shows that saving again updates the receipt rather
        ' than adding one.
        Assert.Equal(1, head.Rows.Count)
        Assert.Equal(400D, CDec(head.Rows(0)("Amount")))
        Assert.Equal("CASH", head.Rows(0)("Type"))
        ' The body rows under the receipt's VNo add up to the header amount.
        Assert.Equal(400D, CDec(Db.Table(Con, "Select Sum(Amount) From Feesreceipt_Body Where VNo=@v", "@v", head.Rows(0)("VNo")).Rows(0)(0)))
        Assert.Equal(400D, CDec(Fee(student)("Paid")))
        ' A fee of 1000 with a receipt of 400 leaves Paid 400 and Balance 600.
        Assert.Equal(600D, CDec(Fee(student)("Balance")))
        Assert.True(shown >= 1)
    End Sub

    <Fact>
    Public Sub PrintSavesTheReceiptAsSaveDoes()
        Session.LogIn("FEE2627")
        Dim student = StudentWithFee("J25P", "Term J25P", 700)
        ' Print opens a preview, which is cancelled here so that Print returns.
        OnDialog("PrintPreviewDialog", Sub(f) f.DialogResult = DialogResult.Cancel)
        TakeReceipt(student, 700, "BTNPrint").Close()
        Assert.Equal(700D, CDec(Db.Table(Con, "Select Amount From Feesreceipt_Header Where Student=@s", "@s", student).Rows(0)(0)))
        ' Paying 700 on a fee of 700 leaves a balance of 0.
        Assert.Equal(0D, CDec(Fee(student)("Balance")))
    End Sub

    <Fact>
    Public Sub ReceiptWithoutTenderIsRefused()
        Session.LogIn("FEE2627")
        Dim student = StudentWithFee("J25T", "Term J25T", 900)
        Dim status As String = ""
        Dim list = Open(Of Main_Feesreceipt)(Main.FE_FEES_RECEIPT)
        NewReceipt(list, student, Sub(r)
                                      TypeReceipt(r, 300)
                                      Click(r.BTNSave)
                                      ' The status text is read before the screen is closed.
                                      status = r.LStatus.Text
                                      r.DialogResult = DialogResult.Cancel
                                  End Sub)
        list.Close()
        Assert.Equal("PLEASE TENDER AMOUNT...", status)
        Assert.Equal(0, Db.Table(Con, "Select ID From Feesreceipt_Header Where Student=@s", "@s", student).Rows.Count)
        ' Nothing was saved, so the balance stays at the full 900.
        Assert.Equal(900D, CDec(Fee(student)("Balance")))
    End Sub

    <Fact>
    Public Sub ReceiptIsDeletedOnlyWithTheAdminPassword()
        Session.LogIn("FEE2627")
        Dim student = StudentWithFee("J26", "Term J26", 1000)
        Dim list = TakeReceipt(student, 250)
        ' The row is found once, and both delete attempts click that same row index.
        Dim row = list.GV.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Tag) = Id("Select ID From Feesreceipt_Header Where Student=@s", "@s", student))
        ' Each call queues the receipt handler, and that handler queues the password handler
        ' before clicking Delete, because the password prompt only appears once Delete is clicked.
        Dim delete = Sub(password As String)
                         OnDialog("frm_receipt", Sub(f)
                                                        OnDialog("PASSWORDFORM", Sub(p)
                                                                                        CType(p, PASSWORDFORM).TextBox1.Text = password
                                                                                        p.DialogResult = DialogResult.OK
                                                                                    End Sub)
                                                        Dim r = CType(f, frm_receipt)
                                                        Click(r.BTNDELETE)
                                                        If r.DialogResult = DialogResult.None Then r.DialogResult = DialogResult.Cancel
                                                    End Sub)
                         Raise(list.GV, "OnCellClick", New DataGridViewCellEventArgs(list.Editbutton.Index, row.Index))
                     End Sub
        ' A wrong password must leave the receipt in place.
        delete("wrong")
        Assert.Contains("Wrong Password!", Ui.Messages)
        Assert.Equal(1, Db.Table(Con, "Select ID From Feesreceipt_Header Where Student=@s", "@s", student).Rows.Count)
        delete("admin")
        list.Close()
        Assert.Equal(0, Db.Table(Con, "Select ID From Feesreceipt_Header Where Student=@s", "@s", student).Rows.Count)
        Assert.Equal(0, Db.Table(Con, "Select ID From Feesreceipt_Body Where Student=@s", "@s", student).Rows.Count)
        ' With the 250 receipt deleted, the balance goes back to the full 1000.
        Assert.Equal(1000D, CDec(Fee(student)("Balance")))
    End Sub

    <Fact>
    Public Sub OpeningReceiptWithABadDateIsRefused()
        Session.LogIn("FEE2627")
        Dim student = StudentWithFee("J27", "Term J27", 1000)
        ' Two more class fees are added to J27's class and the fees are given again, so the
        ' student's balances total 1000 + 800 + 300 = 2100.
        Db.Exec(Con, "Insert Into Master_Classfees (Name, Class, Description, Amount, Financialyear, Feestype, FeesTerm) Values ('J27 II', @c, 'Term II', 800, @y, 'School Fees', 'Term II'), ('J27 Bus', @c, 'Bus Term 1', 300, @y, 'Bus Fees', 'Bus Term 1')",
                "@c", Id("Select Class From Master_Student Where ID=@s", "@s", student), "@y", Main.FinancialYear)
        General_Class.CMD_CLASSFEES_INSERT(student)
        Dim opening = Open(Of frmOpeningreceipt)(Main.FE_OPENING_RECEIPT)
        OnDialog("frmSEARCH", Sub(f)
                                     Dim s = CType(f, frmSEARCH)
                                     ' The Tag holds the student ID.
                                     s.LName.Text = "J27-1" : s.LName.Tag = student
                                     s.DialogResult = DialogResult.OK
                                 End Sub)
        Click(opening.BTNStudent)
        Dim row = opening.PGRID.Rows(0)
        row.Cells("Receipt").Value = 300
        ' 31 February is not a real date, so this save marks the row and stores nothing.
        row.Cells("VDate").Value = "31/02/2026"
        opening.PGRID.Rows(2).Cells("Receipt").Value = 100 ' Term II (row 1) is left undated
        opening.PGRID.Rows(2).Cells("VDate").Value = Format(Today, "dd/MM/yyyy")
        Click(opening.BTNSave)
        Assert.Equal(" Error In DateFormat ||", row.ErrorText)
        Assert.Equal(0, Db.Table(Con, "Select ID From Openingreceipt_Body Where Student=@s", "@s", student).Rows.Count)
        ' A date two months after the start of the year lies within the financial year.
        row.Cells("VDate").Value = Session.YearStart().AddMonths(2).ToString("dd/MM/yyyy")
        Click(opening.BTNSave)
        Dim rows = opening.PGRID.Rows.Count
        opening.Close()
        Assert.Contains("Stored Successfully", Ui.Messages)
        Assert.Equal(3, rows) ' the two dated rows and the total row
        Assert.Equal(Session.YearStart().AddMonths(2), CDate(Db.Table(Con, "Select Date From Openingreceipt_Body Where Student=@s And Amount=300", "@s", student).Rows(0)(0)))
        Assert.Equal(400D, CDec(Db.Table(Con, "Select Sum(Amount) From Openingreceipt_Body Where Student=@s", "@s", student).Rows(0)(0)))
        ' The two opening receipts of 300 and 100 take 2100 down to 1700.
        Assert.Equal(1700D, CDec(Db.Table(Con, "Select Sum(Balance) From Master_StudentClassfees Where Student=@s", "@s", student).Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub BalanceAndCollectionReportsShowTheReceipt()
        Session.LogIn("FEE2627")
        Dim student = StudentWithFee("J28", "Term J28", 1000)
        TakeReceipt(student, 400).Close()

        Dim balance = Open(Of frmfeesbalancereport)(Main.FE_FEES_BALANCE)
        OnDialog("frmClasssearch", Sub(f)
                                          Dim c = CType(f, frmClasssearch)
                                          ' The class search lists sections by name; "J28A" is the
                                          ' section that NewClass made.
                                          c.Classeschk.SetItemChecked(c.Classeschk.Items.IndexOf("J28A"), True)
                                          c.Button1.PerformClick()
                                      End Sub)
        balance.BTN_Feesbalance.PerformClick()
        ' A fee of 1000 with a receipt of 400 should show a balance of 600.
        Dim report = Shown(balance.CrystalReportViewer1)
        Dim line = report.Rows.Cast(Of DataRow)().Single(Function(r) CStr(r("AdmissionNo")) = "J28-1")
        Assert.Equal(600D, CDec(line("Balance")))
        ' The TC students' balance of one fee type lists the TC student's fee of that type alone.
        Db.Exec(Con, "Insert Into Master_Student (AdmissionNo, Name, Class, Section, TCAdmitted) Select 'J28-2', 'J28-2', Class, Section, 1 From Master_Student Where ID=@s", "@s", student)
        Dim tcStudent = Id("Select ID From Master_Student Where AdmissionNo='J28-2'")
        ' The TC student gets the School Fees class fee, and a Bus Fees row of 300 is then added
        ' directly.
        General_Class.CMD_CLASSFEES_INSERT(tcStudent)
        Db.Exec(Con, "Insert Into Master_StudentClassfees (Student, Feestype, Amount, Balance) Values (@s, 'Bus Fees', 300, 300)", "@s", tcStudent)
        balance.ComboBox1.SelectedItem = "All TC Class Student"
        balance.ToolStripMenuItem4.PerformClick()
        Dim tc = Shown(balance.CrystalReportViewer1).Rows.Cast(Of DataRow)().ToList()
        ' Among the J28 rows only J28-2's School Fees line appears, so the report keeps both TC
        ' students and the chosen fee type.
        Assert.Equal({"J28-2:School Fees"}, tc.Where(Function(r) CStr(r("AdmissionNo")).StartsWith("J28")).Select(Function(r) r("AdmissionNo") & ":" & r("Feestype")))
        Assert.All(tc, Sub(r) Assert.Equal("School Fees", r("Feestype")))
        ' The bus statement names the class of a student with a bus balance and no bus.
        OnDialog("frmClasssearch", Sub(f) f.DialogResult = DialogResult.Cancel)
        balance.BusStatementToolStripMenuItem.PerformClick()
        Dim bus = Shown(balance.CrystalReportViewer1).Rows.Cast(Of DataRow)().Single(Function(r) CStr(r("AdmissionNo")) = "J28-2")
        balance.Close()
        ' J28-2 has a bus balance of 300 but no bus, and the statement still names its class
        ' "J28".
        Assert.Equal("J28", bus("Class"))

        Dim collection = Open(Of frmfeescollection)(Main.FE_FEES_COLLECTION)
        collection.CMBGroup.SelectedItem = "Fee Head"
        collection.BTNShow.PerformClick()
        ' Receipts from other tests in this database also appear, so the checks pick the single
        ' "Term J28" row and compare the last row with the sum of the rows above it.
        Dim rows = CType(collection.DGV.DataSource, DataTable).Rows.Cast(Of DataRow)().ToList()
        collection.Close()
        Dim term = rows.Single(Function(r) Convert.ToString(r("Fee Head")) = "Term J28")
        Assert.Equal(400D, CDec(term("Amount")))
        ' One receipt of 400 was taken under Term J28.
        Assert.Equal(1, CInt(term("Receipts")))
        Assert.Equal("Total", rows.Last()(0))
        Assert.Equal(rows.Take(rows.Count - 1).Sum(Function(r) CDec(r("Amount"))), CDec(rows.Last()("Amount")))
    End Sub

    <Fact>
    Public Sub FeesAnalysisShowsWhatAStudentPaid()
        Session.LogIn("FEE2627")
        Dim student = StudentWithFee("J30", "Term J30", 1000)
        TakeReceipt(student, 150).Close()
        Dim analysis = Open(Of Student_Fees_Analysis)(Main.FE_STUDENT_FEES_ANALYSIS)
        ' The row is read from the form's dataset rather than its grid.
        Dim row = analysis.Student_Fees_DataSet.Student_Fee_Analysis.Rows.Cast(Of DataRow)().Single(Function(r) CStr(r("Admno")) = "J30-1")
        analysis.Close()
        Assert.Equal(150D, CDec(row("Paid")))
        ' A fee of 1000 less the 150 paid leaves 850.
        Assert.Equal(850D, CDec(row("Balance")))
    End Sub

    ''' <summary>The data table the report viewer shows.</summary>
    Private Shared Function Shown(viewer As Control) As DataTable
        ' Walks the viewer's whole control tree depth first and returns the data table of the
        ' first grid it finds; a viewer with no grid makes First throw.
        Dim grids As New List(Of DataGridView)
        Dim walk As Action(Of Control) = Sub(c)
                                             If TypeOf c Is DataGridView Then grids.Add(CType(c, DataGridView))
                                             For Each child As Control In c.Controls : walk(child) : Next
                                         End Sub
        walk(viewer)
        Return CType(grids.First().DataSource, DataTable)
    End Function
End Class
