Imports System.Reflection
Imports VelroVex

''' <summary>Students: each job from its item on the Student page, through the dialogs it opens.</summary>
Public Class StudentsTests
    ''' <summary>
    ''' xUnit creates a new instance for each test, so keeping Con shared and checking it for
    ''' Nothing seeds the classes, fees and route only once.
    ''' </summary>
    Private Shared Con As String
    ''' <summary>
    ''' IDs of the seeded rows, filled by the first constructor run and reused by every later test.
    ''' </summary>
    Private Shared VI, VII, SecVI, SecVII, FeeVII, Route As Integer

    Public Sub New()
        If Con Is Nothing Then
            Con = Session.LogIn("STU09")
            Db.Exec(Con, "Insert Into Master_Class(Name,ControllerName) Values ('VI','6'),('VII','7')")
            VI = Id("Select ID From Master_Class Where Name='VI'") : VII = Id("Select ID From Master_Class Where Name='VII'")
            Db.Exec(Con, "Insert Into Master_Section(Name,Class) Values ('A',@a),('A',@b)", "@a", VI, "@b", VII)
            SecVI = Id("Select ID From Master_Section Where Class=" & VI) : SecVII = Id("Select ID From Master_Section Where Class=" & VII)
            ' VI's tuition is 1000 and VII's is 1500, both for the current financial year. The
            ' class-change test expects the 1500 after a move to VII.
            Db.Exec(Con, "Insert Into Master_Classfees(Name,Class,Description,Amount,Financialyear,Feestype) Values ('TUITION VI',@a,'TUITION',1000,@y,'School Fees'),('TUITION VII',@b,'TUITION',1500,@y,'School Fees')",
                    "@a", VI, "@b", VII, "@y", Main.FinancialYear)
            FeeVII = Id("Select ID From Master_Classfees Where Class=" & VII)
            Db.Exec(Con, "Insert Into Master_BusRoute(Name) Values ('ROUTE 1')") : Route = Id("Select ID From Master_BusRoute")
        End If
        ' Ui.Reset runs before every test, unlike the seeding above.
        Ui.Reset()
    End Sub

    Private Function Id(sql As String) As Integer
        ' Reads the first column of the first row as Integer. The query must return at least one
        ' row, or Rows(0) throws.
        Return CInt(Db.Table(Con, sql).Rows(0)(0))
    End Function

    ''' <summary>Clicks the ribbon item and returns the page MAINFORM opened for it.</summary>
    Private Function Open(Of T As Form)(item As DevExpress.XtraBars.BarItem) As T
        item.PerformClick()
        ' Pump lets the click's pending messages run, so the new MDI child exists before it is
        ' looked up.
        Ui.Pump(50)
        ' OfType would also accept derived forms, so the exact-type check keeps only T itself. The
        ' last such child is returned.
        Return Main.MdiChildren.OfType(Of T)().Last(Function(f) f.GetType() Is GetType(T))
    End Function

    Private Shared Sub CellClick(grid As DataGridView, column As String, row As Integer)
        ' The grid's cell-click handling runs for the named column's index and the given row, as a
        ' mouse click would trigger it.
        Raise(grid, "OnCellClick", New DataGridViewCellEventArgs(grid.Columns(column).Index, row))
    End Sub

    ''' <summary>Types text into the box key by key, as the keyboard does (a read-only box refuses it).</summary>
    Private Shared Sub TypeKeys(box As Control, text As String)
        box.Focus()
        For Each c In text
            ' Sends each character as a WM_CHAR message through the control's WndProc, so the
            ' box's own key handling decides whether to accept it.
            GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {Message.Create(box.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)})
        Next
    End Sub

    ''' <summary>Set when the last admission dialog refused Save (it stayed open and was then cancelled).</summary>
    Private Refused As Boolean

    ''' <summary>Fills the admission dialog (class VI, section A, admitted at the year's start) and saves it.</summary>
    Private Sub Admission(adm As String, Optional fill As Action(Of frmSTUDENTDATANEW) = Nothing)
        Ui.OnDialog("frmSTUDENTDATANEW", Sub(f)
                                             Dim d = CType(f, frmSTUDENTDATANEW)
                                             ' The admission date is carried in the Tag as
                                             ' yyyy-MM-dd. An empty Tag counts as a missing date.
                                             d.Admissiontxt.Text = adm : d.Rollnotxt.Text = "1" : d.ADatetxt.Tag = Session.YearStart().ToString("yyyy-MM-dd")
                                             ' An existing name is kept, so a dialog prefilled
                                             ' from an enquiry keeps its name.
                                             If d.Nametxt.Text = "" Then d.Nametxt.Text = "Student " & adm
                                             ' Each box shows the name in Text but carries the
                                             ' saved ID in Tag.
                                             d.LClass.Text = "VI" : d.LClass.Tag = VI : d.LSection.Text = "A" : d.LSection.Tag = SecVI
                                             If fill IsNot Nothing Then fill(d)
                                             ' Later: its message boxes are answered by the next tick.
                                             d.BeginInvoke(Sub()
                                                               Click(d.BTNOk)
                                                               ' After OK, a result other than OK means the dialog
                                                               ' refused the save and stayed open. Setting Cancel
                                                               ' closes it so the page's New click returns.
                                                               Refused = d.DialogResult <> DialogResult.OK
                                                               If Refused Then d.DialogResult = DialogResult.Cancel
                                                           End Sub)
                                         End Sub)
    End Sub

    Private Function Student(adm As String) As DataRow
        ' Fees counts the student's Master_StudentClassfees rows. A missing admission number
        ' returns Nothing.
        Dim dt = Db.Table(Con, "Select S.*,(Select Count(*) From Master_StudentClassfees F Where F.Student=S.ID) as Fees From Master_Student S Where AdmissionNo=@a", "@a", adm)
        Return If(dt.Rows.Count = 0, Nothing, dt.Rows(0))
    End Function

    <Fact>
    Public Sub NewAdmissionSavesTwoStudentsWithTheirFees()
        Dim page = Open(Of frmSTUDENT_NEW_ADMISSION)(Main.ST_STUDENT_NEWADMISSION)
        For Each adm In {"A101", "A102"}
            Admission(adm, Sub(d)
                               d.Fathertxt.Text = "FATHER " & adm
                               ' Gender is typed key by key rather than set through Text, so the
                               ' box's key handling runs. The assert expects it stored as FEMALE.
                               If adm = "A101" Then TypeKeys(d.Gendertxt, "female")
                           End Sub)
            page.BTNNew.PerformClick()
        Next
        For Each adm In {"A101", "A102"}
            Dim s = Student(adm)
            Assert.Equal({"STUDENT " & adm, "FATHER " & adm, If(adm = "A101", "FEMALE", ""), VI, SecVI, 1, "NEWADMISSION"}, {s("Name"), s("Father"), s("Gender"), s("Class"), s("Section"), s("Fees"), s("AdmissionType")})
            Assert.Equal(Session.YearStart(), s("AdmissionDate"))
        Next
        Dim listed = page.DGV.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("AdmissionNo").Value)).ToList()
        ' A102 must be listed, and before A101.
        Assert.True(listed.IndexOf("A102") >= 0 AndAlso listed.IndexOf("A102") < listed.IndexOf("A101"))
        page.Close()
    End Sub

    <Fact>
    Public Sub AdmissionRefusesDuplicateNumberAndMissingDate()
        Dim page = Open(Of frmSTUDENT_NEW_ADMISSION)(Main.ST_STUDENT_NEWADMISSION)
        Admission("A150") : page.BTNNew.PerformClick()
        For Each blankDate In {False, True}
            ' The first pass reuses A150. The second pass uses A151 with an empty date Tag.
            Admission(If(blankDate, "A151", "A150"), Sub(d) If blankDate Then d.ADatetxt.Tag = "")
            page.BTNNew.PerformClick()
            Assert.True(Refused)
        Next
        Assert.Equal({"Roll No Already Exist", "Required Admission Date"}, Ui.Messages)
        Assert.Equal(1, Db.Table(Con, "Select ID From Master_Student Where AdmissionNo In ('A150','A151')").Rows.Count)
        page.Close()
    End Sub

    <Fact>
    Public Sub StudentMasterClassChangeMovesTheFees()
        Dim page = Open(Of frmSTUDENT_MASTER_new)(Main.ST_STUDENT_MASTER)
        Admission("A201", Sub(d) d.Phonetxt.Text = "98400") : page.BTNNew.PerformClick()
        ' Empty father and EMIS do not stop the later fields loading.
        Db.Exec(Con, "Update Master_Student Set Father=Null, Emis=Null, Whatsapp='94430' Where AdmissionNo='A201'")
        page.SEARCHTXT.Text = "A201"
        Assert.Equal(1, page.DGV.Rows.Count)
        ' Setting CurrentCell selects the row that the Edit button opens.
        page.DGV.CurrentCell = page.DGV.Rows(0).Cells("Name")
        Dim whatsapp As String = ""
        Ui.OnDialog("frmSTUDENT_DATA_NEW", Sub(f)
                                               Dim d = CType(f, frmSTUDENT_DATA_NEW)
                                               Assert.Equal("STUDENT A201", d.Nametxt.Text)
                                               whatsapp = d.Whatsapptxt.Text
                                               ' Both search picks are registered before LClass is
                                               ' clicked, in the order the class search and then
                                               ' the section search open.
                                               Pick("frmSEARCH", "VII") : Pick("frmSEARCH", "A")
                                               d.BeginInvoke(Sub()
                                                                 Click(d.LClass)
                                                                 Click(d.BTNOk)
                                                             End Sub)
                                           End Sub)
        page.BTNEdit.PerformClick()
        Assert.Equal("94430", whatsapp)
        Dim s = Student("A201")
        Assert.Equal({VII, SecVII, "98400", 1}, {s("Class"), s("Section"), s("Phone"), s("Fees")})
        Assert.Equal(FeeVII, Id("Select Classfees From Master_StudentClassfees Where Student=" & CInt(s("ID"))))
        Assert.Equal(1500, Id("Select Amount From Master_StudentClassfees Where Student=" & CInt(s("ID"))))
        page.Close()
    End Sub

    <Fact>
    Public Sub FeeGridIndividualFeeAndDiscountAreSaved()
        Db.Exec(Con, "Insert Into Master_Classfees(Name,Class,Description,Amount,Feestype) Values ('UNIFORM',@c,'UNIFORM',500,'Uniform Fees'),('COACHING',@c,'COACHING',300,'INDIVIDUAL')", "@c", VI)
        Dim page = Open(Of frmSTUDENT_MASTER_new)(Main.ST_STUDENT_MASTER)
        Admission("A301") : page.BTNNew.PerformClick()
        page.SEARCHTXT.Text = "A301"
        page.DGV.CurrentCell = page.DGV.Rows(0).Cells("Name")
        Ui.OnDialog("frmSTUDENT_DATA_NEW", Sub(f)
                                               Dim d = CType(f, frmSTUDENT_DATA_NEW)
                                               ' The first individual-fee click is answered by this
                                               ' UNIFORM pick. The second click is answered by the
                                               ' COACHING handler below.
                                               Pick("frmSEARCH", "UNIFORM")
                                               d.AddIndividualFeesToolStripMenuItem.PerformClick()
                                               Ui.OnDialog("frmSEARCH", Sub(s)
                                                                            CType(s, frmSEARCH).SEARCHTXT.Text = "COACHING" : CType(s, frmSEARCH).BTNOk.PerformClick()
                                                                            ' If OK left the search open, it is cancelled so the
                                                                            ' menu click returns.
                                                                            If s.DialogResult = DialogResult.None Then s.DialogResult = DialogResult.Cancel
                                                                        End Sub)
                                               d.AddIndividualFeesToolStripMenuItem.PerformClick()
                                               Dim i = d.DGV.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("Description").Value) = "TUITION").Index
                                               d.DGV.CurrentCell = d.DGV.Rows(i).Cells("Discount")
                                               d.DGV.CurrentCell.Value = "250"
                                               ' Raising CellEndEdit makes the grid recompute the
                                               ' row's balance: 1000 − 250 = 750.
                                               Raise(d.DGV, "OnCellEndEdit", New DataGridViewCellEventArgs(d.DGV.Columns("Discount").Index, i))
                                               Assert.Equal(750.0, Val(d.DGV.Rows(i).Cells("Balance").Value))
                                               ' The dialog is cancelled, yet the assert below
                                               ' finds all three rows saved.
                                               d.DialogResult = DialogResult.Cancel
                                           End Sub)
        page.BTNEdit.PerformClick()
        Dim fees = Db.Table(Con, "Select Amount, IsNull(Discount,0), Balance From Master_StudentClassfees Where Student=(Select ID From Master_Student Where AdmissionNo='A301') Order By Description")
        ' Rows are ordered by Description: COACHING 300/0/300, TUITION 1000/250/750, UNIFORM
        ' 500/0/500.
        Assert.Equal({300D, 0D, 300D, 1000D, 250D, 750D, 500D, 0D, 500D}, fees.Rows.Cast(Of DataRow).SelectMany(Function(r) r.ItemArray.Select(Function(v) CDec(v))).ToArray())
        page.Close()
    End Sub

    <Fact>
    Public Sub EnquiryIsRecordedEditedAndAdmitted()
        Dim page = Open(Of frmSTUDENT_ENQUIRY_ADMISSION)(Main.ST_STUDENT_ENQUIRY)
        Ui.OnDialog("frmSTUDENT_Enquiry", Sub(f)
                                              Dim d = CType(f, frmSTUDENT_Enquiry)
                                              d.Admissiontxt.Text = "E1" : d.Nametxt.Text = "enquiry child" : d.Fathertxt.Text = "RAMAN" : d.ADatetxt.Tag = Session.YearStart().ToString("yyyy-MM-dd")
                                              d.LClass.Tag = VI : d.LSection.Tag = SecVI : d.Releavedatetxt.Tag = Format(Today.AddDays(7), "yyyy-MM-dd") ' the follow-up date
                                              Click(d.BTNOk)
                                          End Sub)
        page.BTNNewEnquiry.PerformClick()
        Assert.Equal("ENQUIRY CHILD", Db.Table(Con, "Select Name From Master_Student_Enquiry Where AdmissionNo='E1'").Rows(0)(0))
        ' These columns are set behind the dialog, so the edit assert below can check that they
        ' survive.
        Db.Exec(Con, "Update Master_Student_Enquiry Set Emis='E-77', Whatsapp='94431', MediumofInstruction='TAMIL', BusJoinDate=@d, TCDate=@d Where AdmissionNo='E1'", "@d", Session.YearStart())
        Dim row = page.DGV.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("AdmissionNo").Value) = "E1").Index
        Ui.OnDialog("frmSTUDENT_Enquiry", Sub(f)
                                              CType(f, frmSTUDENT_Enquiry).Phonetxt.Text = "98401"
                                              Click(CType(f, frmSTUDENT_Enquiry).BTNOk)
                                          End Sub)
        ' Clicking the Edit cell of the enquiry's row opens the enquiry dialog for that row.
        CellClick(page.DGV, "Edit", row)
        Assert.Equal({VI, SecVI, "98401"}, Db.Table(Con, "Select Class, Section, Phone From Master_Student_Enquiry Where AdmissionNo='E1'").Rows(0).ItemArray)
        ' The edit keeps what the dialog does not change.
        Assert.Equal(New Object() {"E-77", "94431", "TAMIL", Session.YearStart(), Session.YearStart()}, Db.Table(Con, "Select Emis, Whatsapp, MediumofInstruction, BusJoinDate, TCDate From Master_Student_Enquiry Where AdmissionNo='E1'").Rows(0).ItemArray)
        Dim prefilled As String = ""
        ' The handler captures the prefilled name and father before filling the rest. Because the
        ' name is already set, Admission keeps it.
        Admission("A401", Sub(d) prefilled = d.Nametxt.Text & "/" & d.Fathertxt.Text)
        CellClick(page.DGV, "Admission", row)
        Assert.Equal("ENQUIRY CHILD/RAMAN", prefilled)
        Dim s = Student("A401")
        ' The enquiry's follow-up date is not carried into the student's Releavedate, which stays
        ' null.
        Assert.Equal({"ENQUIRY CHILD", "RAMAN", 1, DBNull.Value}, {s("Name"), s("Father"), s("Fees"), s("Releavedate")})
        page.Close()
    End Sub

    <Fact>
    Public Sub BusStudentIsAddedAndClosed()
        Db.Exec(Con, "Insert Into Master_Student(AdmissionNo,Name,Class,Section) Values ('B501','BUS BOY',@c,@s)", "@c", VI, "@s", SecVI)
        Dim boy = Id("Select ID From Master_Student Where AdmissionNo='B501'")
        Dim page = Open(Of frmSTUDENT_BUS_ADMISSION)(Main.ST_BUS_STUDENTS)
        ' The student pick is registered before BTNNew opens the search dialog.
        Pick("FRMSEARCHDIALOG", "B501")
        Dim refused As Boolean
        Ui.OnDialog("frmAdd_Bus_Student", Sub(f)
                                              Dim d = CType(f, frmAdd_Bus_Student)
                                              Click(d.BTNOk)
                                              refused = d.DialogResult = DialogResult.None
                                              d.Tbusroute.EditValue = Route : d.tRemarks.Text = "MORNING"
                                              Click(d.BTNOk)
                                          End Sub)
        page.BTNNew.PerformClick()
        Assert.True(refused)
        Dim bus = Db.Table(Con, "Select * From Master_BusStudent Where Student=" & boy).Rows(0)
        Assert.Equal({1, Route, "MORNING", DBNull.Value}, {bus("IDNo"), bus("BusRoute"), bus("Remarks"), bus("Enddate")})
        Ui.OnDialog("frmAdd_Bus_Student", Sub(f)
                                              Dim d = CType(f, frmAdd_Bus_Student)
                                              ' The end date is one day short of a year after the
                                              ' year's start.
                                              d.btnclose.Checked = True : d.enddate.EditValue = Session.YearStart().AddYears(1).AddDays(-1)
                                              Click(d.BTNOk)
                                          End Sub)
        page.DGV.CurrentCell = page.DGV.Rows(0).Cells("Name")
        page.BTNEdit.PerformClick()
        Assert.Equal(Session.YearStart().AddYears(1).AddDays(-1), Db.Table(Con, "Select Enddate From Master_BusStudent Where Student=" & boy).Rows(0)(0))
        page.Close()
    End Sub

    <Fact>
    Public Sub HostelAdmitsUpToTheRoomSizeAndRelieves()
        Db.Exec(Con, "Insert Into Master_Student(AdmissionNo,Name,Class,Section) Values ('H601','HOSTEL ONE',@c,@s),('H602','HOSTEL TWO',@c,@s)", "@c", VI, "@s", SecVI)
        Dim page = Open(Of frmSTUDENT_HOSTEL_ADMISSION)(Main.ST_HOSTLE_ADMISSION)
        ' New Room, then Edit Room: each asks Name, Max Persons, Assets and Room Size in turn.
        For Each typed In {"R0", "3", "Cot", "10x12", "R1", "1", "Cot, Table", "10x12"}
            Ui.OnDialog("Form", Sub(f)
                                    f.Controls.OfType(Of TextBox)().First().Text = typed
                                    f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                                End Sub)
        Next
        page.BTNNewRoom.PerformClick()
        Pick("frmSEARCH", "R0")
        page.BTNEditRoom.PerformClick()
        ' Single requires exactly one room, so the edit must change R0 in place rather than add a
        ' room.
        Dim room = Db.Table(Con, "Select ID,Name,MaxPersons,Assert,RoomSize From Master_Hostelroom").Rows.Cast(Of DataRow).Single()
        Assert.Equal(New Object() {"R1", 1, "Cot, Table", "10x12"}, room.ItemArray.Skip(1).ToArray())
        For Each adm In {"H601", "H602"}
            ' For each student, the student pick, the room pick and the join date are registered
            ' before BTNNew.
            Pick("FRMSEARCHDIALOG", adm) : Pick("frmSEARCH", "R1")
            Ui.OnDialog("frmDatesearch", Sub(f)
                                             CType(f, frmDatesearch).MCalender.Value = Session.YearStart()
                                             CType(f, frmDatesearch).BTNOk.PerformClick()
                                         End Sub)
            page.BTNNew.PerformClick()
        Next
        Assert.Equal({"Room Full"}, Ui.Messages)
        Dim one = Student("H601")
        ' Hostel is 1 with the room and join date for the admitted student, and 0 for the refused
        ' one.
        Assert.Equal({1, room("ID"), Session.YearStart(), 0}, {one("Hostel"), one("HostelRoomNo"), one("HostelJoinDate"), Student("H602")("Hostel")})
        ' Only the admitted student is listed, so row 0 is the one relieved below.
        Assert.Equal(1, page.DGV.Rows.Count)
        page.DGV.CurrentCell = page.DGV.Rows(0).Cells("Name")
        page.BTNRelieve.PerformClick()
        Assert.Equal(0, Student("H601")("Hostel"))
        page.Close()
    End Sub
End Class
