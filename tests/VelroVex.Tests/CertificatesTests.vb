Imports System.Reflection
Imports CrystalDecisions.CrystalReports.Engine
Imports VelroVex

''' <summary>Attendance, certificates, the TC register and the student analysis reports, through the
''' forms as the ribbon opens them, read back from the database and from the report the viewer shows.</summary>
Public Class CertificatesTests
    Private Const DbName As String = "CRT2627"
    ''' <summary>
    ''' Shared, so every test of this class uses the same value. Most tests log in again at their
    ''' start.
    ''' </summary>
    Private Shared ReadOnly Con As String = Session.LogIn(DbName)
    ''' <summary>
    ''' Set by SeedAnalysis so that its rows go in once, however many analysis cases call it.
    ''' </summary>
    Private Shared Seeded As Boolean

    ''' <summary>The window a ribbon item opens, made as MAINFORM.Application_Click makes it.</summary>
    Private Shared Function Open(Of T As {Form, New})(item As String) As T
        ' Member reads the ribbon item from Main by name, as a property or a field, and its
        ' caption becomes the window title.
        Dim caption As String = CType(Member(Main, item), DevExpress.XtraBars.BarItem).Caption
        Dim f As New T
        f.Text = caption
        ' A CrystalReport window also gets the caption in Lreport.
        If TypeOf f Is CrystalReport Then CType(CObj(f), CrystalReport).Lreport = caption
        ' Shown as an MDI child without blocking, so the test keeps control and drives the form
        ' after Open returns.
        f.MdiParent = Main
        f.Show()
        Ui.Pump(30)
        Return f
    End Function

    ''' <summary>A designer control of a form by its name.</summary>
    Private Shared Function Member(owner As Object, name As String) As Object
        ' Covers public and non-public instance members.
        Const all = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance
        Dim p = owner.GetType().GetProperty(name, all)
        ' A property wins over a field of the same name. If neither exists, GetField returns
        ' Nothing and the GetValue call throws.
        Return If(p IsNot Nothing, p.GetValue(owner), owner.GetType().GetField(name, all).GetValue(owner))
    End Function

    ''' <summary>The rows of the report the viewer shows (the stand-in keeps the data given to SetDataSource).</summary>
    Private Shared Function Rows(viewer As CrystalDecisions.Windows.Forms.CrystalReportViewer) As List(Of DataRow)
        ' Reads the non-public DataTables property of the viewer's ReportSource as a
        ' ReportDocument, then joins the rows of all its tables, in order, into one list.
        Dim tables = CType(GetType(ReportDocument).GetProperty("DataTables", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(viewer.ReportSource), IList(Of DataTable))
        Return tables.SelectMany(Function(t) t.Rows.Cast(Of DataRow)).ToList()
    End Function

    Private Shared Function Holds(r As DataRow, text As String) As Boolean
        ' True when any column, turned into text, contains the text, ignoring case. A DBNull
        ' column becomes empty text and so never matches non-empty text.
        Return r.ItemArray.Any(Function(v) Convert.ToString(v).IndexOf(text, StringComparison.OrdinalIgnoreCase) >= 0)
    End Function

    Private Shared Function Id(sql As String, ParamArray args() As Object) As Integer
        ' First column of the first row. The call throws when the query returns no rows.
        Return CInt(Db.Table(Con, sql, args).Rows(0)(0))
    End Function

    ''' <summary>Queues the answers a user gives, in order, by kind: "s:AdmNo" student search, "c:Text" ticks that
    ''' entry of the class/section/exam picker, "d" today in the date picker, "i:Text" an InputBox, "n" a No.</summary>
    Private Shared Sub Answer(spec As String)
        ' Empty parts are dropped, so an empty spec queues nothing.
        For Each a In spec.Split({"|"c}, StringSplitOptions.RemoveEmptyEntries)
            ' Drops the kind letter and colon, so "s:CE1" gives "CE1". Math.Min lets a bare "d" or
            ' "n" pass without throwing and leaves an empty value.
            Dim v = a.Substring(Math.Min(2, a.Length))
            Select Case a(0)
                Case "s"c
                    ' The ID is looked up when the answer is queued, so the student must already
                    ' exist at that point.
                    Dim studentId = Id("Select ID From Master_Student Where AdmissionNo=@a", "@a", v)
                    Ui.OnDialog("FRMSEARCHDIALOG", Sub(f)
                                                       ' The ID goes into the search box's Tag and the
                                                       ' dialog returns OK, as if a row had been picked.
                                                       CType(f, FRMSEARCHDIALOG).SEARCHTXT.Tag = studentId
                                                       f.DialogResult = DialogResult.OK
                                                   End Sub)
                Case "c"c
                    Ui.OnDialog("frmClasssearch", Sub(f)
                                                      Dim c = CType(f, frmClasssearch)
                                                      ' IndexOf gives -1 for an entry not in the list, and
                                                      ' SetItemChecked(-1) then throws. Button1 confirms
                                                      ' the ticked entry.
                                                      c.Classeschk.SetItemChecked(c.Classeschk.Items.IndexOf(v), True)
                                                      c.Button1.PerformClick()
                                                  End Sub)
                Case "d"c
                    Ui.OnDialog("frmDate", Sub(f)
                                               ' The calendar is set to today before OK, which is
                                               ' the day the seeded receipt and attendance rows
                                               ' carry.
                                               CType(f, frmDate).MCalender.SetDate(Date.Today)
                                               CType(f, frmDate).BTNOk.PerformClick()
                                           End Sub)
                Case "i"c
                    ' Matched by the type name Form. The first text box gets the value and the
                    ' button captioned OK is clicked.
                    Ui.OnDialog("Form", Sub(f)
                                            f.Controls.OfType(Of TextBox)().First().Text = v
                                            f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                                        End Sub)
                Case "n"c
                    Ui.Answers.Enqueue(DialogResult.No)
            End Select
        Next
    End Sub

    Private Shared Function Section(name As String, cls As String) As Integer
        ' A class is created only when its name is new. The section insert runs on every call, so
        ' reusing a section name makes a second row, and the Id lookup returns the first one.
        If Db.Table(Con, "Select ID From Master_Class Where Name=@n", "@n", cls).Rows.Count = 0 Then
            Db.Exec(Con, "Insert Into Master_Class (Name, ControllerName, Classname) Values (@n, @n, @n)", "@n", cls)
        End If
        Db.Exec(Con, "Insert Into Master_Section (Name, Class, Sectionname) Values (@n, (Select ID From Master_Class Where Name=@c), @n)", "@n", name, "@c", cls)
        Return Id("Select ID From Master_Section Where Name=@n", "@n", name)
    End Function

    Private Shared Sub Student(admissionNo As String, name As String, sectionId As Integer, Optional more As String = "")
        ' The roll number repeats the admission number, the class is taken from the section row,
        ' the admission date is two months into the year, and both year columns get
        ' Main.FinancialYear.
        Db.Exec(Con, "Insert Into Master_Student (AdmissionNo, Name, RollNo, Gender, Section, Class, Father, CurrentACYear, AcademicYear, DOB, AdmissionDate) " &
                "Values (@a, @n, @a, 'Male', @s, (Select Class From Master_Section Where ID=@s), 'Father of ' + @n, @y, @y, '2014-06-15', @j)",
                "@j", Session.YearStart().AddMonths(2), "@a", admissionNo, "@n", name, "@s", sectionId, "@y", Main.FinancialYear)
        ' more is raw SET text spliced into the update, for example "Workday=200, Presentday=180".
        ' It is applied after the insert.
        If more <> "" Then Db.Exec(Con, "Update Master_Student Set " & more & " Where AdmissionNo=@a", "@a", admissionNo)
    End Sub

    Private Shared Function Serial(admissionNo As String) As String
        Dim r = Db.Table(Con, "Select TCAdmitted, SerialNo, TCPrefix From Master_Student Where AdmissionNo=@a", "@a", admissionNo).Rows(0)
        ' Joins the columns TCAdmitted, SerialNo and TCPrefix with colons. Null or empty columns
        ' leave nothing between the colons, as in "0::".
        Return r(0) & ":" & r(1) & ":" & r(2)
    End Function

    <Fact>
    Public Sub AttendanceIsSavedForTwoStudentsAndTheAbsenteeCounted()
        Session.LogIn(DbName)
        Dim sec = Section("3A", "3")
        Student("AT1", "Arul", sec)
        Student("AT2", "Bala", sec)
        Dim f = Open(Of frmstuAttendance)("ST_STUDENT_ATTENDANCE")
        ' The answer puts the section ID in the label's Tag and its name in the label text.
        Ui.OnDialog("frmSEARCH", Sub(s)
                                     CType(s, frmSEARCH).LName.Tag = sec
                                     CType(s, frmSEARCH).LName.Text = "3A"
                                     s.DialogResult = DialogResult.OK
                                 End Sub)
        Raise(f.BTNSearch, "OnClick", EventArgs.Empty)
        ' Loading the section lists both students as absent: 0 present, 2 absent, 2 in all.
        Assert.Equal({"0", "2", "2"}, {f.LPresents.Text, f.LAbsents.Text, f.LTotal.Text})
        f.PGRID.CurrentCell = f.PGRID.Rows(0).Cells("Status")
        ' Double-clicking the Status cell of the first row marks that student present, which gives
        ' 1, 1 and 2.
        Raise(f.PGRID, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, 0))
        Assert.Equal({"1", "1", "2"}, {f.LPresents.Text, f.LAbsents.Text, f.LTotal.Text})
        Assert.Equal(New Object() {True, False}, {f.PGRID.Rows(0).Cells("Status").FormattedValue, f.PGRID.Rows(1).Cells("Status").FormattedValue})
        ' No declines the SMS question that saving asks first, before the stored message.
        Ui.Answers.Enqueue(DialogResult.No)
        Raise(f.BTNSave, "OnClick", EventArgs.Empty)
        Assert.Equal({"Confirm to send sms?", "Stored Successfully"}, Ui.Messages)
        Dim saved = Db.Table(Con, "Select S.Name, A.Status, A.Date From Studentattendance_Body A, Master_Student S Where S.ID=A.Student And S.Section=@s Order By S.Name", "@s", sec)
        ' Ordered by name, the first student is stored with status 1 and the second with 0, both
        ' dated today.
        Assert.Equal({"Arul:1", "Bala:0"}, saved.Rows.Cast(Of DataRow).Select(Function(r) r(0) & ":" & r(1)))
        Assert.All(saved.Rows.Cast(Of DataRow), Sub(r) Assert.Equal(Date.Today, CDate(r(2))))
        f.Close()
    End Sub

    <Theory>
    <InlineData("SC_BONAFIDE_CERTIFICATE", "s:CE1", "Bonofide")>
    <InlineData("SC_CONDUCT_CERTIFICATE", "s:CE1", "Conductcertificate")>
    <InlineData("SC_ATTENDANCE_CERTIFICATE", "n|s:CE1", "Attendancertificate")>
    <InlineData("SC_ATHELETIC_CERTIFICATE", "s:CE1|i:Relay", "Atheleticcertificate")>
    <InlineData("ST_STUDENT_DATA", "s:CE1", "CRTStudent")>
    <InlineData("ST_ADMISSION_LEDGER", "", "Admissionregistery")>
    <InlineData("ST_STUDENT_LEDGER", "n|s:CE1", "CRTStudentledger")>
    Public Sub EachCertificateItemShowsTheStudentsData(item As String, answers As String, report As String)
        Session.LogIn(DbName)
        ' CE1 is made by the first case that finds it missing and reused by the rest. It has 180
        ' of 200 days present (90), conduct Good, and a tuition fee of 1500.
        If Db.Table(Con, "Select ID From Master_Student Where AdmissionNo='CE1'").Rows.Count = 0 Then
            Student("CE1", "Selvi", Section("5B", "5"), "Gender='Female', Workday=200, Presentday=180, Attendance=90, Conduct='Good'")
            Db.Exec(Con, "Insert Into Master_StudentClassfees (Student, Description, Startdate, Amount, Balance) Values ((Select ID From Master_Student Where AdmissionNo='CE1'), 'TUITION', @d, 1500, 1500)", "@d", Session.YearStart().AddMonths(2))
        End If
        Dim f = Open(Of CrystalReport)(item)
        ' Answers are queued before the click that asks for them.
        Answer(answers)
        f.SimpleButton1.PerformClick()
        ' ?. yields Nothing when no report was set, so the name check fails instead of throwing.
        Assert.Equal(report, f.CrystalReportViewer1.ReportSource?.GetType().Name)
        Dim shown = Rows(f.CrystalReportViewer1)
        Assert.NotEmpty(shown)
        Assert.Contains(shown, Function(r) Holds(r, "Selvi") OrElse Holds(r, "CE1"))
        ' Each row, joined with |, must differ from every other, so a report that repeats a row
        ' fails.
        Assert.Equal(shown.Count, shown.Select(Function(r) String.Join("|", r.ItemArray)).Distinct().Count())
        If item = "SC_CONDUCT_CERTIFICATE" Then Assert.EndsWith("were Good.", CStr(shown(0)("Descriptions")))
        ' The attendance figure of 90 is read from the Gender column, and the typed event from
        ' Selvan.
        If item = "SC_ATTENDANCE_CERTIFICATE" Then Assert.Equal("90", CDec(shown(0)("Gender")).ToString("0"))
        If item = "SC_ATHELETIC_CERTIFICATE" Then Assert.Equal("Relay", shown(0)("Selvan"))
        f.Close()
    End Sub

    <Fact>
    Public Sub TcRegisterGivesTheNextSerialAndRemovesIt()
        Session.LogIn(DbName)
        Dim sec = Section("9C", "9")
        Student("TC1", "Ilango", sec)
        Student("TC2", "Jaya", sec)
        Dim f = Open(Of frmTC)("SC_TRANSFER_CERTIFICATE")
        Answer("s:TC1")
        ' Each add asks for a student, answered by the one queued just before it.
        f.BTN_AddClass.PerformClick()
        Answer("s:TC2")
        f.BTN_AddClass.PerformClick()
        Dim first = Serial("TC1").Split(":"c), second = Serial("TC2").Split(":"c)
        ' Both students get TCAdmitted 1, and the second serial is the first plus one.
        Assert.Equal({"1", "1"}, {first(0), second(0)})
        Assert.Equal(CInt(first(1)) + 1, CInt(second(1)))
        Assert.Equal(Date.Today, CDate(Db.Table(Con, "Select TCDate From Master_Student Where AdmissionNo='TC2'").Rows(0)(0)))
        Dim row = f.DGV.Rows.Cast(Of DataGridViewRow).First(Function(r) Convert.ToString(r.Cells("Admno").Value) = "TC2")
        Assert.Equal(second(1), Convert.ToString(row.Cells("SerialNo").Value))
        ' Clicking the GEdit cell of the second student's row asks Confirm To Remove and then
        ' takes the student off the register.
        Raise(f.DGV, "OnCellClick", New DataGridViewCellEventArgs(f.GEdit.Index, row.Index))
        Assert.Contains("Confirm To Remove?", Ui.Messages)
        ' Removal sets TCAdmitted back to 0 and empties the serial and the prefix.
        Assert.Equal("0::", Serial("TC2"))
        Assert.DoesNotContain(f.DGV.Rows.Cast(Of DataGridViewRow), Function(r) Convert.ToString(r.Cells("Admno").Value) = "TC2")
        f.Close()
    End Sub

    <Fact>
    Public Sub TcSerialsRunPerPrefixWhenThePrefixOptionIsOn()
        ' The prefix option is turned on before logging in again. Finally turns it off and logs in
        ' once more, so that later tests run with it off.
        Db.Exec(Con, "Update General_Settings Set Value1='1' Where Description='TC_SERIAL_USE_PREFIX'")
        Try
            Session.LogIn(DbName)
            Student("TP1", "Kani", Section("7D", "7"))
            Student("TP2", "Lata", Section("12TC", "TC"))
            Dim f = Open(Of frmTC)("SC_TRANSFER_CERTIFICATE")
            Answer("s:TP1")
            f.BTN_AddClass.PerformClick()
            Answer("s:TP2")
            f.BTN_AddClass.PerformClick()
            ' Each prefix runs its own series from 1: the 7D student gets S and the student of
            ' class TC gets HS.
            Assert.Equal("1:1:S", Serial("TP1"))
            Assert.Equal("1:1:HS", Serial("TP2"))
            f.Close()
        Finally
            Db.Exec(Con, "Update General_Settings Set Value1='0' Where Description='TC_SERIAL_USE_PREFIX'")
            Session.LogIn(DbName)
        End Try
    End Sub

    <Fact>
    Public Sub TcDetailsAreSavedAndPrintedOnTheCertificate()
        Session.LogIn(DbName)
        Student("TD1", "Kumar", Section("10E", "10"))
        ' The dialog is shown without blocking and filled field by field, and OK must close it
        ' with DialogResult OK.
        Using d As New frmAdd_Transfer_Certificate
            d.Show()
            d.LAdmissionNo.Text = "TD1"
            d.TCertificateNo.Text = "CN-77"
            d.TTMRNo.Text = "TMR-5"
            d.TReason.Text = "Parents transferred"
            d.TSignedAuthority.SelectedItem = "Principal"
            d.TPreparedby.Text = "CLERK"
            ' The apply date is the year start, the TC date 9 days later and the certificate date
            ' 11 days later. The first two are checked on the printed TC, and the third in the
            ' TransferCertificate table.
            d.DateEdit1.EditValue = Session.YearStart()
            d.DateEdit2.EditValue = Session.YearStart().AddDays(9)
            d.TCertificateDate.EditValue = Session.YearStart().AddDays(11)
            d.TRegisterNo.Text = "41"
            Raise(d.BTNOk, "OnClick", EventArgs.Empty)
            Assert.Equal(DialogResult.OK, d.DialogResult)
        End Using
        Dim f = Open(Of frmStudentform)("ST_STUDENT_ANALYSIS")
        Answer("s:TD1")
        f.ByStudentToolStripMenuItem.PerformClick()
        Assert.IsType(Of CRTTransfercerticate)(f.CrystalReportViewer1.ReportSource)
        Dim tc = Rows(f.CrystalReportViewer1).Single()
        ' Values and column names pair up by position, and the dates are compared as dd/MM/yyyy
        ' text.
        Assert.Equal({"Kumar", "CN-77", "TMR-5", "Parents transferred", "Principal", "CLERK", "41", Session.YearStart().ToString("dd/MM/yyyy"), Session.YearStart().AddDays(9).ToString("dd/MM/yyyy")},
                     {"Name", "CertificateNo", "TMRCodeNo", "Reason", "SignedAuthority", "PreparedBy", "Registerno", "TCApplyDate", "TCDate"}.Select(Function(c) Convert.ToString(tc(c))))
        Assert.Equal(Session.YearStart().AddDays(11).ToString("dd/MM/yyyy"), Convert.ToString(Db.Table(Con, "Select CertificateDate From TransferCertificate Where AdmissionNo='TD1'").Rows(0)(0)))
        f.Close()
    End Sub

    ''' <summary>The students, enquiry, fees, attendance, TC and marks the analysis reports read.</summary>
    Private Shared Sub SeedAnalysis()
        ' The flag is set before any insert, so later cases skip the inserts even if one of them
        ' fails.
        If Seeded Then Return
        Seeded = True
        Dim sec = Section("8B", "8")
        Dim today = Date.Today
        ' The date of birth keeps today's month and day in a fixed year, capped at day 28 so that
        ' it exists in every month.
        Student("AN1", "Kavin", sec, "Caste='BC', Bus=1, AdmissionType='NEWADMISSION', DOB='" & New Date(2013, today.Month, Math.Min(today.Day, 28)).ToString("yyyy-MM-dd") & "'")
        Student("AN2", "Malar", sec, "Gender='Female', Caste='MBC', Hostel=1")
        ' The third student has already left, with TC serial 5.
        Student("AN3", "Tamil", sec, "TCAdmitted=1, TCSerialNo='5', SerialNo='5', TCAdmittedYear='2020', ReleaveClass='8'")
        Db.Exec(Con, "Insert Into Master_Student_Enquiry (AdmissionNo, Name, Class) Values ('EQ1', 'Nila', (Select ID From Master_Class Where Name='8'))")
        Db.Exec(Con, "Insert Into Master_StudentClassfees (Student, Description, Startdate, Amount, Discount, ReasonofDiscount) Values ((Select ID From Master_Student Where AdmissionNo='AN1'), 'TUITION', @d, 1500, 100, 'SIBLING')", "@d", Session.YearStart().AddMonths(2))
        ' The receipt and the attendance rows are dated today, the day the "d" answer chooses. The
        ' first student is marked present (1) and the second absent (0).
        Db.Exec(Con, "Insert Into Feesreceipt_Header (VNo, Date, Student) Values ('R1', @d, (Select ID From Master_Student Where AdmissionNo='AN1'))", "@d", today)
        Db.Exec(Con, "Insert Into Studentattendance_Body (Student, Status, Date) Select ID, Case When AdmissionNo='AN1' Then 1 Else 0 End, @d From Master_Student Where AdmissionNo In ('AN1','AN2')", "@d", today)
        Db.Exec(Con, "Insert Into Master_Exam (Name) Values ('TERM1')")
        Db.Exec(Con, "Insert Into Master_ExamSubject (Name, Subjectcode, Class) Values ('MATHS', 'M', (Select ID From Master_Class Where Name='8'))")
        Db.Exec(Con, "Insert Into Exams_MarkList (Student, Exam, Subject, Mark) Values ((Select ID From Master_Student Where AdmissionNo='AN1'), (Select ID From Master_Exam Where Name='TERM1'), (Select ID From Master_ExamSubject Where Name='MATHS'), 88)")
        ' The bands are 80–100 for MG1 and 0–79.99 for MG2, so the mark of 88 falls in MG1, which
        ' the grade reports are checked for.
        Db.Exec(Con, "Insert Into Marklist_Gradeslab (Name, Type, Min, Max) Values ('MG1', 'M', 80, 100), ('MG2', 'M', 0, 79.99)")
    End Sub

    <Theory>
    <InlineData("BTN_Student_Without_Photo", "s:AN1", "CRTStudent", "Kavin")>
    <InlineData("ToolStripMenuItem7", "c:8B", "CRT_Sectiondata", "Malar")>
    <InlineData("BTN_Enquiry_Data", "", "CRT_Enquirydata", "Nila")>
    <InlineData("Bydiscountlist", "c:SIBLING", "CRT_DiscountSectiondata", "Kavin")>
    <InlineData("BTN_Newadmission", "", "CRT_Sectiondata", "Kavin")>
    <InlineData("AllToolStripMenuItem", "d", "CRT_AdmissionStudent", "Feesreceipt On")>
    <InlineData("BTN_AdmissionStrength", "", "CRT_Strength", "8B")>
    <InlineData("BTN_AbsentiesDe", "d", "CRT_Sectiondata", "Malar")>
    <InlineData("ToolStripMenuItem5", "d", "CRT_Sectiondata", "Kavin")>
    <InlineData("ByStrengthToolStripMenuItem", "", "CRT_Strength", "8B")>
    <InlineData("BTN_TCIssued", "", "CRT_TCDetails", "Tamil")>
    <InlineData("ByCoToolStripMenuItem", "", "CRT_Community", "MBC")>
    <InlineData("ByBusToolStripMenuItem", "", "CRT_SectionNdata", "Kavin")>
    <InlineData("ByContactToolStripMenuItem", "d|c:8B", "Classattendance", "Malar")>
    <InlineData("ByBonofideToolStripMenuItem", "s:AN1", "Bonofide", "Kavin")>
    <InlineData("IdentificationCertificateToolStripMenuItem", "s:AN1|i:Quiz|i:Hall|i:Monday", "Identification", "Quiz")>
    <InlineData("ByGenerallistToolStripMenuItem", "c:8B", "Studentdata", "Malar")>
    <InlineData("ToolStripMenuItem2", "s:AN3", "CRTTransfercerticate12", "Tamil")>
    <InlineData("ClassMarkListToolStripMenuItem", "c:TERM1|c:8B", "StudentClassMark", "88")>
    <InlineData("StudentMarkListToolStripMenuItem", "s:AN1", "CRTStudentmarklist", "MATHS")>
    <InlineData("Classmarklistwithgrade", "c:TERM1|c:8B", "StudentClassMarkWithGrade", "MG1")>
    <InlineData("BTNGradeList", "c:TERM1|c:8B", "StudentClassGrade", "MG1")>
    <InlineData("ConductCertificateToolStripMenuItem", "s:AN1", "Conductcertificate", "Kavin")>
    <InlineData("AtheleticCertificateToolStripMenuItem", "s:AN1|i:Relay", "Atheleticcertificate", "Relay")>
    <InlineData("AdmissionLedgerToolStripMenuItem", "", "Admissionregistery", "Kavin")>
    <InlineData("AttendanceCertificateToolStripMenuItem", "n|s:AN1", "Attendancertificate", "Kavin")>
    Public Sub EachGroupOfTheAnalysisMenuShowsItsReport(item As String, answers As String, report As String, text As String)
        Session.LogIn(DbName)
        SeedAnalysis()
        Dim f = Open(Of frmStudentform)("ST_STUDENT_ANALYSIS")
        Answer(answers)
        ' The menu item is found by its name through Member, whether it is public or not.
        CType(Member(f, item), ToolStripMenuItem).PerformClick()
        Assert.Equal(report, f.CrystalReportViewer1.ReportSource?.GetType().Name)
        Dim shown = Rows(f.CrystalReportViewer1)
        Assert.Contains(shown, Function(r) Holds(r, text))
        ' Each row, joined with |, must differ from every other, so a report that repeats a row
        ' fails.
        Assert.Equal(shown.Count, shown.Select(Function(r) String.Join("|", r.ItemArray)).Distinct().Count())
        f.Close()
    End Sub

    <Fact>
    Public Sub CustomSchoolSettingIsPrintedOnTheCustomTc()
        Session.LogIn(DbName)
        SeedAnalysis()
        Dim f = Open(Of frmStudentform)("ST_STUDENT_ANALYSIS")
        ' The three prompts are answered in order with school, address and town. They are stored
        ' as Value1 to Value3 of CUSTOM_SCHOOL.
        Answer("i:VIDYA SCHOOL|i:2 Lake Road|i:MADURAI")
        f.BySettingsToolStripMenuItem.PerformClick()
        Assert.Equal("VIDYA SCHOOL|2 Lake Road|MADURAI", String.Join("|", Db.Table(Con, "Select Value1, Value2, Value3 From General_Settings Where Description='CUSTOM_SCHOOL'").Rows(0).ItemArray))
        Answer("s:AN3")
        f.ByStudentToolStripMenuItem1.PerformClick()
        Dim tc = Rows(f.CrystalReportViewer1).Single()
        ' The custom TC prints the school on its own, and also joined to the town with a hyphen.
        Assert.Equal({"VIDYA SCHOOL", "VIDYA SCHOOL-MADURAI"}, {tc("School"), tc("Studiedschool")})
        ' The custom bonafide and attendance certificates print the custom school as it was typed.
        Answer("s:AN1")
        f.C_BF.PerformClick()
        Dim bonafide = Rows(f.CrystalReportViewer1).Single()
        Assert.Equal({"VIDYA SCHOOL", "2 Lake Road", "MADURAI", "Selvan"}, {bonafide("Schoolname"), bonafide("Address1"), bonafide("Address2"), bonafide("Permanentaddress")})
        Answer("n|s:AN1")
        f.C_AC.PerformClick()
        Dim attendance = Rows(f.CrystalReportViewer1).Single()
        Assert.Equal({"VIDYA SCHOOL", "2 Lake Road"}, {attendance("Schoolname"), attendance("Address1")})
        ' The settings prompts start with the stored values: OK keeps the school, Cancel the address.
        Dim first As String = ""
        ' Records the text of the first prompt before OK, which shows that the stored school is
        ' offered as its default.
        Ui.OnDialog("Form", Sub(d)
                                first = d.Controls.OfType(Of TextBox)().First().Text
                                d.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                            End Sub)
        ' The second prompt is cancelled, and the third is answered by the queued TRICHY.
        Ui.OnDialog("Form", Sub(d) d.Controls.OfType(Of Button)().First(Function(b) b.Text = "Cancel").PerformClick())
        Answer("i:TRICHY")
        f.BySettingsToolStripMenuItem.PerformClick()
        Assert.Equal("VIDYA SCHOOL", first)
        ' The school is kept by OK and the address by Cancel, so only the town changes.
        Assert.Equal("VIDYA SCHOOL|2 Lake Road|TRICHY", String.Join("|", Db.Table(Con, "Select Value1, Value2, Value3 From General_Settings Where Description='CUSTOM_SCHOOL'").Rows(0).ItemArray))
        f.Close()
    End Sub

    <Fact>
    Public Sub CancelledSearchesEndQuietly()
        Session.LogIn(DbName)
        ' One cancelling lambda serves every dialog below.
        Dim cancel As Action(Of Form) = Sub(d) d.DialogResult = DialogResult.Cancel
        Dim data = Open(Of CrystalReport)("ST_STUDENT_DATA")
        Ui.OnDialog("FRMSEARCHDIALOG", cancel)
        data.SimpleButton1.PerformClick()
        ' A cancelled student search leaves the viewer with no report.
        Assert.Null(data.CrystalReportViewer1.ReportSource)
        data.Close()
        Dim register = Open(Of frmTC)("SC_TRANSFER_CERTIFICATE")
        Dim before = register.DGV.Rows.Count
        Ui.OnDialog("FRMSEARCHDIALOG", cancel)
        register.BTN_AddClass.PerformClick()
        ' Cancelling the student search adds no row to the register.
        Assert.Equal(before, register.DGV.Rows.Count)
        register.Close()
        Dim analysis = Open(Of frmStudentform)("ST_STUDENT_ANALYSIS")
        ' The date picker and the class picker are each cancelled for a different menu item, and
        ' neither sets a report.
        Ui.OnDialog("frmDate", cancel)
        analysis.ByContactToolStripMenuItem.PerformClick()
        Ui.OnDialog("frmClasssearch", cancel)
        analysis.ToolStripMenuItem7.PerformClick()
        Assert.Null(analysis.CrystalReportViewer1.ReportSource)
        analysis.Close()
        ' No message at all comes from any of the cancelled paths.
        Assert.Empty(Ui.Messages)
    End Sub
End Class
