Imports System.Reflection
Imports VelroVex

''' <summary>Classes, sections and the timetable, each through the form its School-page ribbon item opens.
''' All tests share one database, so each makes its own classes, sections and teachers.</summary>
Public Class ClassesTests
    ''' <summary>
    ''' Connection string shared by every Db call in this class; the rows these tests create stay in
    ''' the one shared database, so each test uses class, section and teacher names no other test
    ''' uses.
    ''' </summary>
    Private ReadOnly Con As String = Session.LogIn("CLS0008")

    ''' <summary>Raises the grid's CellClick and CellMouseClick for the cell, as a mouse click on it does.</summary>
    Private Sub CellClick(grid As DataGridView, column As String, row As Integer)
        ' Setting CurrentCell first selects the cell as a real click would, so handlers that read
        ' CurrentCell rather than the event arguments see the clicked row.
        grid.CurrentCell = grid.Rows(row).Cells(column)
        Dim col = grid.Columns(column).Index
        ' Both raisers are protected members of DataGridView, so reflection looks each one up by
        ' name among non-public instance methods, matching the exact argument type, and invokes it
        ' on this grid.
        Dim raise = Sub(name As String, args As Object) GetType(DataGridView).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(grid, {args})
        raise("OnCellClick", New DataGridViewCellEventArgs(col, row))
        ' A single left-button click at point (1,1) inside the cell, with the same column and row
        ' indexes as the CellClick event.
        raise("OnCellMouseClick", New DataGridViewCellMouseEventArgs(col, row, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)))
    End Sub

    Private Sub TypeInto(grid As DataGridView, column As String, row As Integer, text As String)
        ' Focus comes before BeginEdit so the grid can host its editing control; EditingControl is
        ' Nothing unless an edit is in progress.
        grid.Focus()
        grid.CurrentCell = grid.Rows(row).Cells(column)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        ' EndEdit commits the typed text as the cell value, which runs the grid's end-edit and
        ' value-changed handlers; the pump afterwards lets queued work finish before the caller
        ' asserts.
        grid.EndEdit()
        Ui.Pump(50)
    End Sub

    Private Function Id(sql As String, ParamArray args() As Object) As Integer
        ' Returns the first column of the first row as an Integer, which also serves Count(*)
        ' queries; a query with no rows throws on Rows(0).
        Return CInt(Db.Table(Con, sql, args).Rows(0)(0))
    End Function

    Private Function NewSection(cls As String, ParamArray sections() As String) As Integer()
        ' ControllerName gets the class name and Remarks is empty; tests that check them set their
        ' own values through the dialog.
        Db.Exec(Con, "Insert Into Master_Class(Name,ControllerName,Remarks) Values(@n,@n,'')", "@n", cls)
        Dim c = Id("Select ID From Master_Class Where Name=@n", "@n", cls)
        ' The result holds the class ID at index 0, then the section IDs in argument order, e.g.
        ' NewSection("TEN","TEN-A") gives {classId, sectionId}, and NewSection("NINE") gives only
        ' {classId}. Each lookup is by name, so names must not already exist.
        Return sections.Select(Function(s)
                                   Db.Exec(Con, "Insert Into Master_Section(Name,Class) Values(@n,@c)", "@n", s, "@c", c)
                                   Return Id("Select ID From Master_Section Where Name=@n", "@n", s)
                               End Function).Prepend(c).ToArray()
    End Function

    Private Function NewTeacher(name As String) As Integer
        ' Creates a non-group account whose parent and root are STAFF and returns its ID, found
        ' again by name.
        Db.Exec(Con, "Insert Into Master_Account(Name,Parent,Root,Accounttype,IsGroup) Values(@n,'STAFF','STAFF',6,0)", "@n", name)
        Return Id("Select ID From Master_Account Where Name=@n", "@n", name)
    End Function

    Private Function Subject(name As String) As Integer
        ' Subjects are not created here: the name must already be in Grouptable as a Subject, or
        ' Id throws.
        Return Id("Select ID From Grouptable Where Type='Subject' And GroupName=@n", "@n", name)
    End Function

    Private Function Rows(grid As DataGridView) As List(Of String)
        ' Flattens each grid row into its cell values joined by "|", with Nothing becoming "", so
        ' tests can find a row by a prefix such as "SEVEN|7|".
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) Convert.ToString(c.Value)))).ToList()
    End Function

    ''' <summary>The data the report viewer shows (the stand-in viewer shows each table in a grid).</summary>
    Private Function Shown(report As CrystalReport) As DataTable
        Dim grids As New List(Of DataGridView)
        ' The walk is declared before its lambda is assigned so it can call itself on each child
        ' control, depth first.
        Dim walk As Action(Of Control) = Sub(c)
                                             If TypeOf c Is DataGridView Then grids.Add(c)
                                             For Each k As Control In c.Controls : walk(k) : Next
                                         End Sub
        walk(report.CrystalReportViewer1)
        ' Returns the first grid found, or Nothing when the viewer holds no grid; CType throws if
        ' that grid is not bound to a DataTable.
        Return If(grids.Count = 0, Nothing, CType(grids(0).DataSource, DataTable))
    End Function

    ' "Add Class", "Add Section" (after the class search), the grid and its "Promote To".
    <Fact>
    Public Sub ClassAndSectionsAreAddedListedAndPromoted()
        ' TC must already exist. Its extra section feeds the last check of the first part, which
        ' expects it missing from the grid.
        Dim tc = Id("Select ID From Master_Class Where Name='TC'")
        Db.Exec(Con, "Insert Into Master_Section(Name,Class) Values('TC-LEFT',@c)", "@c", tc)
        Dim form = Open(Of frmclass)(Main.SC_CLASS)
        ' Dialog handlers are registered before the click that opens the modal form, and they fill
        ' it and press OK from inside it.
        Ui.OnDialog("frmAddClass", Sub(f)
                                       Dim d = CType(f, frmAddClass)
                                       d.Nametxt.Text = "SEVEN" : d.Controllertxt.Text = "7" : d.Remarkstxt.Text = "Seventh"
                                       d.BTNOk.PerformClick()
                                   End Sub)
        form.BTN_AddClass.PerformClick()
        Dim classShown = ""
        For Each s In {"SEVEN-A", "SEVEN-B"}
            ' The class search runs before the section dialog on every click, so both are set up
            ' again for each section.
            Pick("frmSEARCH", "SEVEN")
            Ui.OnDialog("frmADDSECTION", Sub(f)
                                             Dim d = CType(f, frmADDSECTION)
                                             classShown = d.Classtxt.Text
                                             d.Nametxt.Text = s : d.RoomNotxt.Text = "12" : d.RoomNametxt.Text = "Lab" : d.Floortxt.Text = "First"
                                             d.BTNOk.PerformClick()
                                         End Sub)
            form.BTN_addSection.PerformClick()
        Next
        ' The section dialog shows the class that was picked in the search.
        Assert.Equal("SEVEN", classShown)

        Dim cls = Db.Table(Con, "Select ID,ControllerName,Remarks,Classname From Master_Class Where Name='SEVEN'")
        ' Classname is expected to equal the class name, although the dialog never sets it.
        Assert.Equal({"7", "Seventh", "SEVEN"}, {cls.Rows(0)("ControllerName"), cls.Rows(0)("Remarks"), cls.Rows(0)("Classname")})
        Dim sec = Db.Table(Con, "Select ID,Class,RoomNo,RoomName,FloorName,Sectionname From Master_Section Where Name Like 'SEVEN-%' Order By Name")
        Assert.Equal(2, sec.Rows.Count)
        Assert.Equal({cls.Rows(0)("ID"), "12", "Lab", "First", "SEVEN-A"}, {sec.Rows(0)("Class"), sec.Rows(0)("RoomNo"), sec.Rows(0)("RoomName"), sec.Rows(0)("FloorName"), sec.Rows(0)("Sectionname")})
        Dim shown = Rows(form.DGV)
        ' The grid lists a class header row, whose first cells are the name and controller,
        ' directly above that class's sections in name order.
        Dim header = shown.FindIndex(Function(r) r.StartsWith("SEVEN|7|"))
        Assert.True(header >= 0)
        Assert.StartsWith("SEVEN-A|", shown(header + 1))
        Assert.StartsWith("SEVEN-B|", shown(header + 2))
        Assert.DoesNotContain(shown, Function(r) r.StartsWith("TC-LEFT|"))

        ' The Promote click on SEVEN-A's row opens a search for the target section. Since sec is
        ' ordered by name, row 0 is SEVEN-A and row 1 is SEVEN-B, so SEVEN-A's PromoteSection must
        ' become SEVEN-B's ID.
        Pick("frmSEARCH", "SEVEN-B")
        CellClick(form.DGV, "Promote", header + 1)
        Assert.Equal(sec.Rows(1)("ID"), Id("Select PromoteSection From Master_Section Where ID=@i", "@i", sec.Rows(0)("ID")))
        Assert.Equal("SEVEN-B", form.DGV.Rows(header + 1).Cells("Promote").Value)
    End Sub

    ' Checks: a repeated class name or section name (even in another class) adds nothing; cancelling the class
    ' search stops the section add.
    <Fact>
    Public Sub DuplicateClassAndSectionNamesAndCancelledSearchAddNothing()
        ' EIGHT gets one section; NINE gets none, which makes it a class the existing section name
        ' can be tried under.
        NewSection("EIGHT", "EIGHT-A")
        NewSection("NINE")
        Dim form = Open(Of frmclass)(Main.SC_CLASS)
        Ui.OnDialog("frmAddClass", Sub(f)
                                       ' The name differs from EIGHT only by case, and the single
                                       ' remaining row shows it was taken as a repeat.
                                       CType(f, frmAddClass).Nametxt.Text = "eight"
                                       CType(f, frmAddClass).BTNOk.PerformClick()
                                   End Sub)
        form.BTN_AddClass.PerformClick()
        Assert.Equal(1, Id("Select Count(*) From Master_Class Where Name='EIGHT'"))

        ' EIGHT-A already belongs to EIGHT, so adding it under NINE must be refused too.
        Pick("frmSEARCH", "NINE")
        Ui.OnDialog("frmADDSECTION", Sub(f)
                                         CType(f, frmADDSECTION).Nametxt.Text = "EIGHT-A"
                                         CType(f, frmADDSECTION).BTNOk.PerformClick()
                                     End Sub)
        form.BTN_addSection.PerformClick()
        Assert.Equal(1, Id("Select Count(*) From Master_Section Where Name='EIGHT-A'"))

        Dim before = Id("Select Count(*) From Master_Section")
        Dim opened = False
        ' With the search cancelled the section dialog must never open; opened would flag it if it
        ' did.
        Ui.OnDialog("frmSEARCH", Sub(f) f.DialogResult = DialogResult.Cancel)
        Ui.OnDialog("frmADDSECTION", Sub(f)
                                         opened = True
                                         f.DialogResult = DialogResult.OK
                                     End Sub)
        form.BTN_addSection.PerformClick()
        Assert.False(opened)
        Assert.Equal(before, Id("Select Count(*) From Master_Section"))
    End Sub

    ' Edits: the grid's "Edit" on a section row and the context item "Edit Class" update the rows; a section with
    ' students in it is not deleted, an empty one is.
    <Fact>
    Public Sub SectionAndClassEditedAndSectionDeleteGuarded()
        ' ids(0) is the class and ids(1) is its one section.
        Dim ids = NewSection("TEN", "TEN-A")
        Dim form = Open(Of frmclass)(Main.SC_CLASS)
        Dim row = Rows(form.DGV).FindIndex(Function(r) r.StartsWith("TEN-A|"))
        Dim filled As String() = Nothing
        Ui.OnDialog("frmADDSECTION", Sub(f)
                                         Dim d = CType(f, frmADDSECTION)
                                         filled = {d.Nametxt.Text, d.Classtxt.Text}
                                         d.RoomNotxt.Text = "21" : d.Tutortxt.Text = "MRS RANI"
                                         d.BTNOk.PerformClick()
                                     End Sub)
        ' The GEdit cell opens the section dialog already filled with that row's section and class
        ' names.
        CellClick(form.DGV, "GEdit", row)
        Assert.Equal({"TEN-A", "TEN"}, filled)
        Assert.Equal({"21", "MRS RANI", "TEN-A"}, Db.Table(Con, "Select RoomNo,Tutorname,Sectionname From Master_Section Where ID=@i", "@i", ids(1)).Rows(0).ItemArray)

        ' Edit Class acts on the class of the current row, so a cell on the section's row is
        ' selected first.
        form.DGV.CurrentCell = form.DGV.Rows(row).Cells("SClass")
        Ui.OnDialog("frmAddClass", Sub(f)
                                       filled = {CType(f, frmAddClass).Nametxt.Text}
                                       CType(f, frmAddClass).Controllertxt.Text = "10"
                                       CType(f, frmAddClass).BTNOk.PerformClick()
                                   End Sub)
        form.BTN_Editclass.PerformClick()
        Assert.Equal({"TEN"}, filled)
        Assert.Equal({"10", "TEN"}, Db.Table(Con, "Select ControllerName,Classname From Master_Class Where ID=@i", "@i", ids(0)).Rows(0).ItemArray)

        ' One student in the section is enough to make the delete refuse, with the count in its
        ' message.
        Db.Exec(Con, "Insert Into Master_Student(AdmissionNo,Name,Class,Section) Values('X1','ANU',@c,@s)", "@c", ids(0), "@s", ids(1))
        ' The row is looked up again because the grid may have been reloaded by the edits.
        row = Rows(form.DGV).FindIndex(Function(r) r.StartsWith("TEN-A|"))
        ' The click runs from the dialog's own loop, so the watcher can answer the message box it shows.
        Dim deleteIt = Sub(f As Form) f.BeginInvoke(Sub()
                                                         CType(f, frmADDSECTION).BTNDelete.PerformClick()
                                                         ' When the delete is refused the dialog stays open,
                                                         ' so it is cancelled here to let ShowDialog return
                                                         ' and the test go on.
                                                         If f.DialogResult = DialogResult.None Then f.DialogResult = DialogResult.Cancel
                                                     End Sub)
        Ui.OnDialog("frmADDSECTION", deleteIt)
        form.DGV.CurrentCell = form.DGV.Rows(row).Cells("SClass")
        form.BTN_EditSection.PerformClick()
        Assert.Contains("Can't Delete, 1 Students In TEN-A", Ui.Messages)
        Assert.Equal(1, Id("Select Count(*) From Master_Section Where ID=@i", "@i", ids(1)))

        Db.Exec(Con, "Delete From Master_Student Where AdmissionNo='X1'")
        ' With the student removed, the same delete path now removes the section row and its grid
        ' line.
        Ui.OnDialog("frmADDSECTION", deleteIt)
        form.BTN_EditSection.PerformClick()
        Assert.Equal(0, Id("Select Count(*) From Master_Section Where ID=@i", "@i", ids(1)))
        Assert.DoesNotContain(Rows(form.DGV), Function(r) r.StartsWith("TEN-A|"))
    End Sub

    ' Pick the class, give a subject its teacher (staff picker), type the subject into a period.
    <Fact>
    Public Sub TimetableGetsTeacherPerSubjectAndSubjectPerPeriod()
        ' ids is {class, ELEVEN-1, ELEVEN-2}.
        Dim ids = NewSection("ELEVEN", "ELEVEN-1", "ELEVEN-2")
        Dim rani = NewTeacher("RANI")
        Dim form = Open(Of frmMaster_Timetable)(Main.SC_PREPARE_TIME_TABLE)
        Pick("frmSEARCH", "ELEVEN")
        form.LClass.PerformClick()
        ' 18 rows for two sections is 9 rows each: a header row, then one row per period, so
        ' period p of a section is at its header row plus p.
        Assert.Equal(18, form.DGV.Rows.Count)

        ' Finds the TAMIL row that belongs to ELEVEN-2 in the subject grid; SSection is read with
        ' Val because the cell value may not be an Integer.
        Dim subjectRow = form.SDGV.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("Subject").Value) = "TAMIL" AndAlso Val(r.Cells("SSection").Value) = ids(2)).Index
        Pick("FRMSEARCHDIALOG", "RANI")
        ' Clicking the Teacher cell opens the staff picker, and the chosen teacher is saved as one
        ' Classstaff row holding class, section, subject and teacher.
        CellClick(form.SDGV, "Teacher", subjectRow)
        Assert.Equal({ids(0), ids(2), Subject("TAMIL"), rani}, Db.Table(Con, "Select Class,Section,Subject,Teacher From TimeTable_Classstaff Where Section=@s", "@s", ids(2)).Rows(0).ItemArray.Select(Function(v) CInt(v)).ToArray())

        ' Sections are ordered by the digits of their names: ELEVEN-2's header is row 9, so period 3 is row 12.
        TypeInto(form.DGV, "Wednesday", 12, "TAM")
        ' The typed prefix is completed to the full subject name.
        Assert.Equal("TAMIL", form.DGV.Rows(12).Cells("Wednesday").Value)
        Dim slot = Db.Table(Con, "Select Class,Section,Period,StudyDay,Subject,Teacher From TimeTable_ClassPeriod Where Section=@s", "@s", ids(2))
        Assert.Equal(New Object() {ids(0), ids(2), 3, "Wednesday", Subject("TAMIL"), rani}, slot.Rows(0).ItemArray)
        ' Booking the slot raises the subject's Periods count from 0 to 1.
        Assert.Equal(1, Id("Select Periods From TimeTable_Classstaff Where Section=@s", "@s", ids(2)))
        ' Refresh reloads both grids from the database, so the values must survive a reload.
        form.BTN_Refresh.PerformClick()
        Assert.Equal("TAMIL", form.DGV.Rows(12).Cells("Wednesday").Value)
        Assert.Equal({"RANI", "1"}, {form.SDGV.Rows(subjectRow).Cells("Teacher").Value, CStr(form.SDGV.Rows(subjectRow).Cells("Periods").Value)})

        ' The subject's new teacher takes over its booked periods.
        Dim meena = NewTeacher("MEENA")
        ' Reassigning the subject's teacher also rewrites the teacher on the period already
        ' booked.
        Pick("FRMSEARCHDIALOG", "MEENA")
        CellClick(form.SDGV, "Teacher", subjectRow)
        Assert.Equal(meena, Id("Select Teacher From TimeTable_ClassPeriod Where Section=@s", "@s", ids(2)))

        ' A cleared cell clears the slot: no subject and no teacher.
        TypeInto(form.DGV, "Wednesday", 12, "")
        ' The slot row is kept with Subject and Teacher set to 0, which is why Rows(0) still
        ' exists.
        Assert.Equal({0, 0}, Db.Table(Con, "Select Subject,Teacher From TimeTable_ClassPeriod Where Section=@s", "@s", ids(2)).Rows(0).ItemArray.Select(Function(v) CInt(v)).ToArray())
    End Sub

    ' Check: a teacher already taking that period and day in another section is refused with the message, the
    ' cell goes back and nothing is written.
    <Fact>
    Public Sub TimetableRefusesATeacherClash()
        Dim ids = NewSection("TWELVE", "TWELVE-1", "TWELVE-2")
        Dim kumar = NewTeacher("KUMAR")
        ' The same teacher takes ENGLISH in both sections, with no periods counted yet.
        For Each s In {ids(1), ids(2)}
            Db.Exec(Con, "Insert Into TimeTable_Classstaff(Class,Section,Subject,Teacher,Periods) Values(@c,@s,@j,@t,0)", "@c", ids(0), "@s", s, "@j", Subject("ENGLISH"), "@t", kumar)
        Next
        ' The teacher is booked for period 2 on Friday in TWELVE-1.
        Db.Exec(Con, "Insert Into TimeTable_ClassPeriod(Class,Section,Period,StudyDay,Subject,Teacher) Values(@c,@s,2,'Friday',@j,@t)", "@c", ids(0), "@s", ids(1), "@j", Subject("ENGLISH"), "@t", kumar)
        Dim form = Open(Of frmMaster_Timetable)(Main.SC_PREPARE_TIME_TABLE)
        Pick("frmSEARCH", "TWELVE")
        form.LClass.PerformClick()
        ' TWELVE-1's header is row 0, so its period 2 is row 2.
        Assert.Equal("ENGLISH", form.DGV.Rows(2).Cells("Friday").Value)

        ' TWELVE-2's header is row 9, so row 11 is its period 2 on Friday, the same slot the
        ' teacher already holds in TWELVE-1.
        TypeInto(form.DGV, "Friday", 11, "ENG")
        Assert.Contains("KUMAR Assigned In TWELVE-1 On 2 Period Of Friday", Ui.Messages)
        Assert.Equal("", Convert.ToString(form.DGV.Rows(11).Cells("Friday").Value))
        Assert.Equal(0, Id("Select Count(*) From TimeTable_ClassPeriod Where Section=@s", "@s", ids(2)))
    End Sub

    Private Sub Slots(cls As Integer, section As Integer, teacher As Integer, ParamArray periods() As Object)
        ' periods is read as triples of (period, day, subject name); a length that is not a
        ' multiple of 3 throws on the missing items. For example, (1,"Monday","TAMIL") inserts one
        ' slot for the given teacher.
        For i = 0 To periods.Length - 1 Step 3
            Db.Exec(Con, "Insert Into TimeTable_ClassPeriod(Class,Section,Period,StudyDay,Subject,Teacher) Values(@c,@s,@p,@d,@j,@t)",
                    "@c", cls, "@s", section, "@p", periods(i), "@d", periods(i + 1), "@j", Subject(periods(i + 2)), "@t", teacher)
        Next
    End Sub

    ' "Class Table" -> Search -> a section's periods pivoted Monday-Friday into the TimeTable report.
    <Fact>
    Public Sub ClassTablePrintsASectionsTimetable()
        Dim ids = NewSection("THREE", "THREE-A", "THREE-B")
        Dim devi = NewTeacher("DEVI")
        ' THREE-A gets three slots, while THREE-B's single slot must stay out of THREE-A's report.
        Slots(ids(0), ids(1), devi, 1, "Monday", "TAMIL", 1, "Friday", "SCIENCE", 2, "Tuesday", "MATHEMATICS")
        Slots(ids(0), ids(2), devi, 1, "Tuesday", "ENGLISH")
        Dim report = Open(Of CrystalReport)(Main.SC_CLASS_TABLE)
        Pick("frmSEARCH", "THREE-A")
        ' The button runs the search and then binds a TimeTable report to the viewer.
        report.SimpleButton1.PerformClick()
        Assert.IsType(Of TimeTable)(report.CrystalReportViewer1.ReportSource)
        Dim t = Shown(report)
        Assert.Equal(" Section : THREE-A", t.Rows(0)("Title"))
        ' Rows are ordered by numeric period; each day column holds the subject, or "" where
        ' nothing is booked.
        Assert.Equal({"1|TAMIL||SCIENCE", "2||MATHEMATICS|"}, t.Rows.Cast(Of DataRow).OrderBy(Function(r) Val(r("Period"))).Select(Function(r) String.Join("|", r("Period"), r("Monday"), r("Tuesday"), r("Friday"))).ToArray())
    End Sub

    ' "Staff Table" -> Search -> a teacher's periods across sections (cancelling the teacher search shows nothing).
    <Fact>
    Public Sub StaffTablePrintsATeachersTimetable()
        Dim ids = NewSection("FOUR", "FOUR-A", "FOUR-B")
        Dim mala = NewTeacher("MALA")
        Slots(ids(0), ids(1), mala, 1, "Monday", "SCIENCE")
        Slots(ids(0), ids(2), mala, 3, "Thursday", "SCIENCE")
        ' A slot for another teacher in FOUR-B must not appear in the staff report.
        Slots(ids(0), ids(2), NewTeacher("SELVI"), 1, "Tuesday", "TAMIL")
        Dim report = Open(Of CrystalReport)(Main.SC_STAFF_TABLE)
        ' A cancelled teacher search leaves the viewer without a report source.
        Ui.OnDialog("frmSEARCH", Sub(f) f.DialogResult = DialogResult.Cancel)
        report.SimpleButton1.PerformClick()
        Assert.Null(report.CrystalReportViewer1.ReportSource)

        Pick("frmSEARCH", "MALA")
        report.SimpleButton1.PerformClick()
        Assert.IsType(Of TimeTable)(report.CrystalReportViewer1.ReportSource)
        Dim t = Shown(report)
        Assert.Equal(" Staff : MALA", t.Rows(0)("Title"))
        ' In the staff report each cell reads "subject / section", so the teacher's periods in
        ' different sections share one table.
        Assert.Equal({"1|SCIENCE / FOUR-A||", "3|||SCIENCE / FOUR-B"}, t.Rows.Cast(Of DataRow).OrderBy(Function(r) Val(r("Period"))).Select(Function(r) String.Join("|", r("Period"), r("Monday"), r("Tuesday"), r("Thursday"))).ToArray())
    End Sub
End Class
