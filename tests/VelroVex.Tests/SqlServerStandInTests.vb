Imports System.Data.SqlClient

''' <summary>The SQL Server stand-in, reached through System.Data.SqlClient as the program reaches it, on a database
''' restored from agsdefaultbunk as the tests' schools are; the queries are the program's own, taken verbatim from src/.</summary>
Public Class SqlServerStandInTests
    ''' <summary>
    ''' Points at the database restored for this school name. The shared constructor and every test
    ''' below use it.
    ''' </summary>
    Private Shared ReadOnly Con As String = Session.School("STANDIN2526")

    ''' <summary>
    ''' Runs once, before the first test. It seeds one class, one section, three timetable slots and
    ''' one student, and the row counts asserted below depend on exactly this data.
    ''' </summary>
    Shared Sub New()
        Db.Exec(Con, "Insert Into Master_Class (Name) Values (N'10')")
        ' Insert ... Select ties the section to the class by looking the class up by name.
        Db.Exec(Con, "Insert Into Master_Section (Name, Class) Select N'10 A', ID From Master_Class Where Name=N'10'")
        ' Selecting from Master_Section inserts one slot per section. Only one section exists, so
        ' each of these inserts adds one row.
        Db.Exec(Con, "Insert Into TimeTable_ClassPeriod (Section, Period, StudyDay, Subject) Select ID, 1, 'Monday', 1 From Master_Section")
        Db.Exec(Con, "Insert Into TimeTable_ClassPeriod (Section, Period, StudyDay, Subject) Select ID, 1, 'Tuesday', 2 From Master_Section")
        Db.Exec(Con, "Insert Into TimeTable_ClassPeriod (Section, Period, StudyDay, Subject) Select ID, 2, 'Monday', 2 From Master_Section")
        ' Dates are given as ISO text, which SQL Server converts to the date columns.
        Db.Exec(Con, "Insert Into Master_Student (AdmissionNo, Name, AdmissionDate, DOB, AcademicYear, Father, Mother) Values ('A1','Ravi','2024-06-15','2010-01-31','2024-2025','F','M')")
    End Sub

    <Fact>
    Public Sub RestoreMakesADatabaseWithTheSeedRows()
        ' Names are uppercased before the Contains check, so the case of the stored database name
        ' does not matter.
        Dim names = Db.Table(Db.Master, "select Name from sys.databases").AsEnumerable().Select(Function(r) r(0).ToString().ToUpper())
        Assert.Contains("STANDIN2526", names)
        ' The Master_Company row with ID 1 comes from the restored database, not from the seeding
        ' above.
        Assert.Equal(1, Db.Table(Con, "Select Count(*) from Master_Company Where ID=1").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub TimetablePivotGivesOneRowPerPeriod()
        ' src/CrystalReport.vb ClassSubject
        Dim Where = " Where Section=(Select ID From Master_Section)"
        ' The inner query yields Period, Subject name and StudyDay. The Pivot turns each day into
        ' a column and gives one row per Period. The seed (1, Monday, 1), (1, Tuesday, 2), (2,
        ' Monday, 2) gives two rows, and period 1 has Monday and Tuesday filled with the rest
        ' null. Section=(subquery) needs exactly one section.
        Dim SqlStr As String = "Select (Select Name from Master_Company Where ID=1) as CompanyName,(Select Address1+' '+Address2+' '+City from Master_Company Where ID=1) as Address,@Title as Title,Period,Monday,Tuesday,Wednesday,Thursday,Friday from (Select Period,(Select GroupName from Grouptable Where S.Subject =ID) as Subject,StudyDay  from TimeTable_ClassPeriod S " & Where & ")T Pivot (Max(Subject) For StudyDay In ([Monday],[Tuesday],[Wednesday],[Thursday],[Friday])) as Period"
        Dim dt = Db.Table(Con, SqlStr, "@Title", "10 A")
        Assert.Equal(2, dt.Rows.Count)
        Dim first = dt.Select("Period=1")(0)
        Assert.Equal("TAMIL", first("Monday"))
        Assert.Equal("ENGLISH", first("Tuesday"))
        Assert.True(IsDBNull(first("Friday")))
        Assert.Equal("10 A", first("Title"))
    End Sub

    <Fact>
    Public Sub DateStylesAndNamesAreSqlServers()
        ' src/CrystalReport.vb admission register: CONVERT style 103, ISNULL, + on text, Row_Number
        Dim SqlString = "Select Row_Number() Over (Order by AdmissionNo) as  SNo,AdmissionNo,'REGISTER OF ADMISSIONS AND WITHDRAWALS OF '+@Year as Financialyear,Name,Father + '  ' + Mother as FMName,Permanentaddress,Fatherdetails as Occupation,CourseDetails1 + ' '+Course1 as Previouseschool,CONVERT(NVarchar(20),AdmissionDate  ,103) as AdmissionDate,CONVERT(NVarchar(20),DOB,103)+' ['+ISNULL(DOBName,'')+']' as  DOB,'INDIAN' As Nationality,Religion,Caste,Subcaste,Mothertongue ,AdmissionClass ,MediumofInstruction   from Master_Student Where AcademicYear=@Year Order by AdmissionNo"
        Dim r = Db.Table(Con, SqlString, "@Year", "2024-2025").Rows(0)
        Assert.Equal("15/06/2024", r("AdmissionDate"))
        Assert.Equal("31/01/2010 []", r("DOB"))
        Assert.Equal("F  M", r("FMName"))
        Assert.Equal("REGISTER OF ADMISSIONS AND WITHDRAWALS OF 2024-2025", r("Financialyear"))
        ' DATENAME and style 3
        Dim m = Db.Table(Con, "Select Datename(Month,AdmissionDate) as M, Convert(Nvarchar(20),dob,3) as Dob from Master_Student Where admissionno='a1'").Rows(0)
        Assert.Equal("June", m("M"))
        Assert.Equal("31/01/10", m("Dob"))
    End Sub

    <Fact>
    Public Sub RemoveCharAndCaseInsensitiveText()
        ' src/frmClasssearch.vb class search
        Dim ClassQry = "Select * from (select Name ,(Select Dbo.RemoveChar(Name) From Master_Class Where M.Class=ID) as Class,0 as ID from Master_Section M  Where replace(Name,'','') Not Like '%TC%'  " _
                       & "Union All select Name ,dbo.RemoveChar (Name),1 as ID from Master_Section M  Where replace(Name,'','') Like '%TC%')T Order By ID,Class,Name"
        Dim dt = Db.Table(Con, ClassQry)
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal("10 A", dt.Rows(0)("Name"))
        Assert.Equal("10", dt.Rows(0)("Class").ToString())
        ' '10 a' matches the stored '10 A', again showing that comparison ignores case.
        Assert.Equal(1, Db.Table(Con, "select top 1 * from master_section where NAME='10 a'").Rows.Count)
    End Sub

    <Fact>
    Public Sub ParametersAndImagesRoundTrip()
        ' The seeded Random gives the same 70000 bytes on every run.
        Dim photo = New Byte(70000 - 1) {}
        Call New Random(3).NextBytes(photo)
        ' Exec returns the number of rows affected, so 1 shows the single student was updated.
        Assert.Equal(1, Db.Exec(Con, "Update Master_Student Set Images=@img, AnnualIncome=@inc, Releavedate=@d Where AdmissionNo=@no",
                                "@img", photo, "@inc", 1234.5D, "@d", New Date(2025, 3, 31), "@no", "A1"))
        Dim r = Db.Table(Con, "Select Images, AnnualIncome, Releavedate from Master_Student Where AdmissionNo=@no", "@no", "A1").Rows(0)
        ' The byte array, decimal and date must all come back equal to what was sent as
        ' parameters.
        Assert.Equal(photo, DirectCast(r("Images"), Byte()))
        Assert.Equal(1234.5D, CDec(r("AnnualIncome")))
        Assert.Equal(New Date(2025, 3, 31), CDate(r("Releavedate")))
    End Sub

    <Fact>
    Public Sub ErrorsArriveAsSqlException()
        ' A bad column must surface as SqlException, with the column named in its message.
        Dim ex = Assert.Throws(Of SqlException)(Sub() Db.Table(Con, "Select NoSuchColumn from Master_Student"))
        Assert.Contains("NoSuchColumn", ex.Message, StringComparison.OrdinalIgnoreCase)
        ' The same connection string still works after the error: the count query returns its one
        ' row.
        Assert.Equal(1, Db.Table(Con, "Select Count(*) from Master_Student").Rows.Count)
    End Sub
End Class
