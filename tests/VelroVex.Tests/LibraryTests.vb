Imports System.Reflection
Imports VelroVex

''' <summary>The Library page: book catalogue, issue slips and returns, through the forms its ribbon items open.
''' All tests share one database, so each makes its own students and books.</summary>
Public Class LibraryTests
    ''' <summary>
    ''' This is an instance field, and xUnit makes a new instance for every test, so LogIn runs once
    ''' per test.
    ''' </summary>
    Private ReadOnly Con As String = Session.LogIn("LIB2627")


    Private Function Student(admNo As String, name As String) As Integer
        ' Each test passes its own admission number, so looking the student up by it finds one
        ' row.
        Db.Exec(Con, "Insert Into Master_Student (AdmissionNo, Name, Phone) Values (@a, @n, '9000000009')", "@a", admNo, "@n", name)
        Return CInt(Db.Table(Con, "Select ID From Master_Student Where AdmissionNo=@a", "@a", admNo).Rows(0)(0))
    End Function

    Private Function Book(name As String) As Integer
        ' The name also serves as Shortname, and Location is 1.
        Db.Exec(Con, "Insert Into Master_Book (Name, Shortname, Authorname, Location) Values (@n, @n, 'Author', 1)", "@n", name)
        Return CInt(Db.Table(Con, "Select ID From Master_Book Where Name=@n", "@n", name).Rows(0)(0))
    End Function

    ''' <summary>Answers the search dialog that picks a student or a book.</summary>
    Private Shared Sub PickInSearch(name As String, id As Integer)
        Ui.OnDialog("FRMSEARCHDIALOG", Sub(f)
                                           Dim s = CType(f, FRMSEARCHDIALOG)
                                           s.SEARCHTXT.Text = name
                                           s.SEARCHTXT.Tag = id
                                           s.DialogResult = DialogResult.OK
                                       End Sub)
    End Sub

    Private Shared Sub PickDate(day As Date)
        Ui.OnDialog("frmDate", Sub(f)
                                   ' SetDate selects the day in the calendar before OK closes the
                                   ' dialog.
                                   CType(f, frmDate).MCalender.SetDate(day)
                                   f.DialogResult = DialogResult.OK
                               End Sub)
    End Sub

    ''' <summary>Works the issue slip when it opens, from its message loop so that the dialogs it opens are answered too.</summary>
    Private Shared Sub OnSlip(work As Action(Of frmBookIssue))
        Ui.OnDialog("frmBookIssue", Sub(f) work(CType(f, frmBookIssue)))
    End Sub

    Private Sub Issue(vno As String, studentId As Integer, bookId As Integer, day As Date)
        ' Inserts one book line of a slip, due seven days after issue; lines that share a VNo make
        ' up one slip.
        Db.Exec(Con, "Insert Into Lib_BookIssue (Date, Billingtime, VNo, Student, BookName, Qty, Comments, Returndate) Values (@d, @d, @v, @s, @b, 1, '', @r)",
                "@d", day, "@v", vno, "@s", studentId, "@b", bookId, "@r", day.AddDays(7))
    End Sub

    <Fact>
    Public Sub TwoBooksAreAddedAndADuplicateNameIsRefused()
        Dim list = Open(Of Master_Products)(Main().LI_MASTER_BOOK)
        ' The third entry differs from the first only in letter case and must be refused. Only
        ' "WF" is marked stop sales, which the Status query later checks as False, True.
        For Each entry In {({"Thirukkural", "TK"}), ({"Wings of Fire", "WF"}), ({"thirukkural", "TK2"})}
            ' BeginInvoke posts the work to the product form's message loop.
            Ui.OnDialog("frm_Product_info", Sub(f) f.BeginInvoke(Sub()
                                                                    Dim p = CType(f, frm_Product_info)
                                                                    p.NameTxt.Text = entry(0)
                                                                    p.ShortName.Text = entry(1)
                                                                    p.Authorname.Text = "Valluvar"
                                                                    p.Stopsales.Checked = entry(1) = "WF"
                                                                    Click(p.BTNSave)
                                                                    ' A refused save leaves the form open, so it is
                                                                    ' cancelled to close it.
                                                                    If p.DialogResult <> DialogResult.OK Then p.DialogResult = DialogResult.Cancel
                                                                End Sub))
            list.BTNNEW.PerformClick()
        Next
        Assert.Contains("Already Exist,Change Name", Ui.Messages)
        Dim books = Db.Table(Con, "Select Name, Barcode, Authorname, Location From Master_Book Where Authorname='Valluvar' Order By ID")
        Assert.Equal(2, books.Rows.Count)
        Assert.Equal({"Thirukkural", "Wings of Fire"}, books.Rows.Cast(Of DataRow).Select(Function(r) r("Name").ToString).ToArray)
        ' Each saved book gets its own barcode.
        Assert.NotEqual(books.Rows(0)("Barcode").ToString, books.Rows(1)("Barcode").ToString)
        Assert.Equal(1, CInt(books.Rows(0)("Location")))
        Assert.Equal({False, True}, Db.Table(Con, "Select IsNull(Status,0) From Master_Book Where Authorname='Valluvar' Order By ID").Rows.Cast(Of DataRow).Select(Function(r) CBool(r(0))).ToArray)
        ' The search text filters the list down to the two books by Valluvar.
        list.TSearch.Text = "Valluvar"
        Assert.Equal(2, list.GV.Rows.Count)
    End Sub

    <Fact>
    Public Sub ABookIsIssuedToAStudentWithItsDates()
        Dim sid = Student("LIB1", "Kavya")
        Dim b1 = Book("Malgudi Days"), b2 = Book("Gitanjali")
        Dim issued As Date = Today, due As Date = Today.AddDays(14)
        Dim list = Open(Of Master_Book_Issue)(Main().LI_BOOKISSUE)
        Dim total = ""
        OnSlip(Sub(s)
                   ' Each dialog answer is queued just before the click that opens it.
                   PickInSearch("Kavya", sid) : Click(s.LAccount)
                   PickDate(issued) : Click(s.LDate)
                   PickDate(due) : Click(s.ReturnDate)
                   PickInSearch("Malgudi Days", b1) : Click(s, "BTNBooks")
                   PickInSearch("Gitanjali", b2) : Click(s, "BTNBooks")
                   ' The amount label holds the number of books, read before saving.
                   total = s.LAmount.Text
                   Click(s, "BTNSave")
               End Sub)
        list.BTNNEW.PerformClick()
        Assert.Equal("2", total)
        Dim rows = Db.Table(Con, "Select VNo, BookName, Date, Returndate, Returnedon From Lib_BookIssue Where Student=@s Order By Id", "@s", sid)
        Assert.Equal(2, rows.Rows.Count)
        Assert.Equal({b1, b2}, rows.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("BookName"))).ToArray)
        Assert.StartsWith("BI-", rows.Rows(0)("VNo").ToString)
        ' Both books go under one slip number that starts with "BI-".
        Assert.Equal(rows.Rows(0)("VNo"), rows.Rows(1)("VNo"))
        Assert.Equal(issued, CDate(rows.Rows(0)("Date")))
        Assert.Equal(due, CDate(rows.Rows(0)("Returndate")))
        ' Returnedon stays empty until the book is returned.
        Assert.True(IsDBNull(rows.Rows(0)("Returnedon")))
        Dim slip = list.GV.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells("VNo").Value.ToString = rows.Rows(0)("VNo").ToString)
        Assert.Equal("Kavya", slip.Cells("Student").Value)
        ' The list shows one line per slip, with a count of its books.
        Assert.Equal(2, CInt(slip.Cells("Books").Value))
    End Sub

    <Fact>
    Public Sub ReturningABookTakesItOffTheNotReturnedLists()
        Dim sid = Student("LIB2", "Arun")
        Dim b1 = Book("Panchatantra"), b2 = Book("Discovery of India")
        ' Two books on one slip, issued three days ago.
        Issue("TS-901", sid, b1, Today.AddDays(-3))
        Issue("TS-901", sid, b2, Today.AddDays(-3))
        Dim ret = Open(Of Master_Book_Return)(Main().LI_BOOKRETURN)
        PickInSearch("Arun", sid)
        ret.BTNSTUDENT.PerformClick()
        Assert.Equal({"Panchatantra", "Discovery of India"}, ret.GV.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("Book").Value.ToString).ToArray)
        ret.GV.Rows(0).Cells("Returned").Value = True
        ' Only the first book is ticked; its Returnedon becomes today.
        ret.BTNRETURN.PerformClick()
        Assert.Equal(Today, CDate(Db.Table(Con, "Select Returnedon From Lib_BookIssue Where BookName=@b", "@b", b1).Rows(0)(0)))
        Assert.True(IsDBNull(Db.Table(Con, "Select Returnedon From Lib_BookIssue Where BookName=@b", "@b", b2).Rows(0)(0)))
        ' The returned book leaves the return grid.
        Assert.Equal({"Discovery of India"}, ret.GV.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("Book").Value.ToString).ToArray)
        ' The issue slip of the same student lists only the book still out.
        Using slip As New frmBookIssue
            ' SetStudent loads the student's books that are not yet returned.
            slip.SetStudent(sid)
            Assert.Equal({"Discovery of India"}, slip.PGv.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(slip.PBookname.Name).Value.ToString).ToArray)
        End Using
    End Sub

    <Fact>
    Public Sub AReturnDatedBeforeItsIssueIsRefused()
        Dim sid = Student("LIB3", "Bala")
        Dim b = Book("Sivagamiyin Sabatham")
        Issue("TS-902", sid, b, Today)
        Dim ret = Open(Of Master_Book_Return)(Main().LI_BOOKRETURN)
        PickInSearch("Bala", sid)
        ret.BTNSTUDENT.PerformClick()
        ' A return date one day before the issue is refused, and Returnedon stays empty.
        ret.TReturnDate.Value = Today.AddDays(-1)
        ret.GV.Rows(0).Cells("Returned").Value = True
        ret.BTNRETURN.PerformClick()
        Assert.Contains(Ui.Messages, Function(m) m.Contains("cannot be before"))
        Assert.True(IsDBNull(Db.Table(Con, "Select Returnedon From Lib_BookIssue Where BookName=@b", "@b", b).Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub AnEditedSlipKeepsEachOfItsBooks()
        Dim sid = Student("LIB4", "Charu")
        Dim b1 = Book("Kamba Ramayanam"), b2 = Book("Silappatikaram")
        Issue("TS-903", sid, b1, Today)
        Issue("TS-903", sid, b2, Today)
        Dim list = Open(Of Master_Book_Issue)(Main().LI_BOOKISSUE)
        Ui.Pump(100)
        ' Setting CurrentCell selects the TS-903 slip, so Edit opens it.
        list.GV.CurrentCell = list.GV.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells("VNo").Value.ToString = "TS-903").Cells("VNo")
        Dim newDue = Today.AddDays(20)
        Dim shown = ""
        OnSlip(Sub(s)
                   shown = s.LAccount.Text
                   PickDate(newDue) : Click(s.ReturnDate)
                   Click(s, "BTNSave")
               End Sub)
        list.BTNEDIT.PerformClick()
        ' The slip shows the name followed by the admission number in brackets.
        Assert.Equal("Charu (LIB4)", shown)
        Dim rows = Db.Table(Con, "Select BookName, Returndate From Lib_BookIssue Where VNo='TS-903' Order By Id")
        Assert.Equal({b1, b2}, rows.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("BookName"))).ToArray)
        ' Both lines keep their books and take the new due date.
        Assert.All(rows.Rows.Cast(Of DataRow), Sub(r) Assert.Equal(newDue, CDate(r("Returndate"))))
    End Sub

    <Fact>
    Public Sub ABookOutOnLoanCannotBeDeleted()
        Dim sid = Student("LIB5", "Deepa")
        Dim b = Book("Tholkappiyam")
        Issue("TS-904", sid, b, Today)
        Dim list = Open(Of Master_Products)(Main().LI_MASTER_BOOK)
        list.TSearch.Text = "Tholkappiyam"
        ' After filtering, row 0 is the only book shown.
        list.GV.CurrentCell = list.GV.Rows(0).Cells("Name")
        list.BTNDELETE.PerformClick()
        Assert.Contains(Ui.Messages, Function(m) m.Contains("Could Not Deleted"))
        ' A book that is still on loan is refused and stays in the table.
        Assert.Equal(1, Db.Table(Con, "Select ID From Master_Book Where ID=@b", "@b", b).Rows.Count)
    End Sub
End Class
