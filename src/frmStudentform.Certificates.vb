' Builds the student certificate and register reports. Each method selects a student or academic
' year and builds a SQL SELECT by string concatenation, doubling single quotes in embedded values.
' It fills a DataSet through the form-level Da adapter and Con_Open connection after ConOpen, then
' passes the DataSet to a Crystal report shown in CrystalReportViewer1. The certificate methods
' share one pattern: Studentsearch returns an admission number, and InputBox text goes under
' column aliases the report layout uses (Gender, Selvan, Son) rather than ones matching the
' content. When the mode is "C", the school name and address subqueries are swapped for values
' from the CUSTOM_SCHOOL settings row.
Imports System.Data.SqlClient

Partial Public Class frmStudentform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Passes the clicked item's Name through late binding as the mode code and turns "C_BF" into
    ''' "C". Only a resulting "C" selects the CUSTOM_SCHOOL name and address in
    ''' Identificatecertificate.
    ''' </summary>
    Private Sub IdentificationCertificateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IdentificationCertificateToolStripMenuItem.Click
        Dim MNC As String = sender.Name
        If MNC = "C_BF" Then MNC = "C"
        Identificatecertificate(MNC)
    End Sub
    ''' <summary>
    ''' Shows an identification certificate for one student. Three prompts collect a competition
    ''' name, a venue and a date text, which go into the Son, Selvan and Gender columns beside the
    ''' student, class, section and school fields. The Acc_Year result fills both AcademicYear and
    ''' Descriptions.
    ''' </summary>
    Public Sub Identificatecertificate(Optional ByVal MNC As String = "")
        Dim str As String = ""

        Try
            ConOpen()
            Dim accyear As String = ""
            Dim ID As Object
            ID = Studentsearch(True, "Class Student")
            ' Studentsearch returns the chosen admission number, and an empty result ends the
            ' method before any prompt or query runs.
            If ID = "" Then Exit Sub
            accyear = Acc_Year(accyear, ID)
            ' A cancelled or blank prompt returns an empty string, which simply becomes an empty
            ' literal column.
            Dim NmeCompetion As String = InputBox("Name of the Competion", "Compettion")
            Dim Venue As String = InputBox("Venue", "Venue")
            Dim Date1 As String = InputBox("Date & Time", "Date")
            ' Every interpolated value has its single quotes doubled so it stays inside its SQL
            ' literal; for example, a venue Kid's Hall is embedded as 'Kid''s Hall'. Class is the
            ' class name passed through dbo.removechar, while Section is the section name with
            ' that function's result removed. DOB uses style 103, which gives dd/mm/yyyy.
            str = "SELECT [AdmissionNo],Convert(NVarchar(20),DOB,103) as DOB,Emis,(select Logo from master_company where ID=1)as Images1," _
                & "(Select HeadMaster from master_company where id=1) as [Headmaster]," _
                & "(Select dbo.removechar(Name) from Master_Class Where B.Class=ID) as Class,'" & Replace(Date1, "'", "''") & "' as [Gender],(Select replace(Name,dbo.removechar(Name),'') from Master_Section Where B.Section =ID) as Section," _
                & "(Select Name from master_company where id=1) as [Schoolname],(Select Address1 from master_company where id=1) as [Address1]," _
                & "(Select Address2  from master_company where id=1) as [Address2],[Name] ,[RollNo],'" & Replace(accyear, "'", "''") & "' as [AcademicYear],[Father],[Mother] " _
                & " ,Case When lower(Gender) Like '%Fe%' Then 'Selvi' Else 'Selvan' End as [Permanentaddress]" _
                & " ,Case When lower(Gender) Like '%Fe%' Then 'Daughter of' Else 'Son of' End as [Presentaddress] " _
                & " ,'" & Replace(accyear, "'", "''") & "' AS Descriptions,(Select Images from Master_student where id=b.id) as Images,'" & Replace(NmeCompetion, "'", "''") & "' as Selvan,'" & Replace(Venue, "'", "''") & "' as Son" _
                & " FROM Master_Student  b Where (AdmissionNo='" & Replace(CStr(ID), "'", "''") & "')"
            ' Mode "C" swaps the Schoolname and Address1 subqueries for literals taken from Value1
            ' and Value2 of the CUSTOM_SCHOOL row in General_Settings. The swap is a plain text
            ' Replace, so the search strings must match the SELECT text character for character.
            ' Changing either side alone leaves the company values in place.
            If MNC = "C" Then
                Dim MyFirstSchool As String
                Dim Firstadress As String
                Dim MySecondSchool As String
                MyFirstSchool = SingleString("Select Value1  from General_Settings Where Description='CUSTOM_SCHOOL'")
                Firstadress = SingleString("Select Value2  from General_Settings Where Description='CUSTOM_SCHOOL'")
                MySecondSchool = SingleString("Select Value3  from General_Settings Where Description='CUSTOM_SCHOOL'")
                Try
                    str = str.Replace("certificatedate", "'" + Format(Now.Date, "dd/MM/yyyy") + "' as CertificateDate")
                    str = str.Replace("(Select Name from master_company where id=1) as [Schoolname]", "'" & Replace(MyFirstSchool, "'", "''") & "' as Schoolname")
                    str = str.Replace("(Select Address1 from master_company where id=1) as [Address1]", "'" & Replace(Firstadress, "'", "''") & "' as Address1")
                Catch ex As Exception
                End Try
            End If

            ' Da and DT are form-level and are overwritten on every call, and the query runs on
            ' Con_Open after the ConOpen call above.
            Da = New SqlClient.SqlDataAdapter(str, Con_Open)
            DT = New DataTable

            Da.Fill(DT)
            Dim ds As DataSet = New DataSet()
            Dim rptDoc As Identification = New Identification()
            Try
                ' All three certificate methods name the DataSet table BONOFIDE. If this fill
                ' throws, the DataSet is still given to the report.
                Da.Fill(ds, "BONOFIDE")
            Catch ex As Exception
            End Try
            rptDoc.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = rptDoc
        Catch ex As Exception
            ConClosed()
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same flow as Identificatecertificate but without prompts or Acc_Year. Because
    ''' accyear stays empty, Descriptions is '', AcademicYear comes from the student row, and the
    ''' Gender column carries the student's Conduct value.
    ''' </summary>
    Public Sub Conduct_Certificate(Optional ByVal MNC As String = "")
        Dim str As String = ""

        Try
            ConOpen()
            Dim accyear As String = ""
            Dim ID As Object
            ID = Studentsearch(True, "Class Student")
            If ID = "" Then Exit Sub

            ' Selvan and Son are empty literals, which keeps the column set identical to
            ' Identificatecertificate's query.
            str = "SELECT [AdmissionNo],Convert(NVarchar(20),DOB,103) as DOB,Emis,(Select HeadMaster from master_company where id=1) as [Headmaster]," _
                & "(Select dbo.removechar(Name) from Master_Class Where B.Class=ID) as Class,Conduct as [Gender],(Select replace(Name,dbo.removechar(Name),'') from Master_Section Where B.Section =ID) as Section," _
                & "(Select Name from master_company where id=1) as [Schoolname],(select Logo from master_company where ID=1)as Images1,(Select Address1 from master_company where id=1) as [Address1]," _
                & "(Select Address2  from master_company where id=1) as [Address2],[Name] ,[RollNo], [AcademicYear],[Father],[Mother] " _
                & " ,Case When lower(Gender) Like '%Fe%' Then 'Selvi' Else 'Selvan' End as [Permanentaddress]" _
                & " ,Case When lower(Gender) Like '%Fe%' Then 'Daughter of' Else 'Son of' End as [Presentaddress] " _
                & " ,'" & Replace(accyear, "'", "''") & "' AS Descriptions,(Select Images from Master_student where id=b.id) as Images,'' as Selvan,'' as Son" _
                & " FROM Master_Student  b Where (AdmissionNo='" & Replace(CStr(ID), "'", "''") & "')"
            ' As in Identificatecertificate, mode "C" replaces the company name and address
            ' subqueries with CUSTOM_SCHOOL values by exact text match.
            If MNC = "C" Then
                Dim MyFirstSchool As String
                Dim Firstadress As String
                Dim MySecondSchool As String
                MyFirstSchool = SingleString("Select Value1  from General_Settings Where Description='CUSTOM_SCHOOL'")
                Firstadress = SingleString("Select Value2  from General_Settings Where Description='CUSTOM_SCHOOL'")
                MySecondSchool = SingleString("Select Value3  from General_Settings Where Description='CUSTOM_SCHOOL'")
                Try

                    str = str.Replace("certificatedate", "'" + Format(Now.Date, "dd/MM/yyyy") + "' as CertificateDate")
                    str = str.Replace("(Select Name from master_company where id=1) as [Schoolname]", "'" & Replace(MyFirstSchool, "'", "''") & "' as Schoolname")
                    str = str.Replace("(Select Address1 from master_company where id=1) as [Address1]", "'" & Replace(Firstadress, "'", "''") & "' as Address1")
                Catch ex As Exception
                End Try
            End If

            Da = New SqlClient.SqlDataAdapter(str, Con_Open)
            DT = New DataTable

            Da.Fill(DT)
            Dim ds As DataSet = New DataSet()
            ' Uses the Conductcertificate report with the same BONOFIDE table name.
            Dim rptDoc As Conductcertificate = New Conductcertificate()
            Try
                Da.Fill(ds, "BONOFIDE")
            Catch ex As Exception
            End Try
            rptDoc.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = rptDoc
        Catch ex As Exception
            ConClosed()
        End Try
    End Sub

    ''' <summary>
    ''' Builds the athletic certificate, which prompts only for the event name and puts it into
    ''' Selvan. It adds DOBName, the Aadhaar number, both identity marks and the company's Zone,
    ''' Division, Revenue and Educational fields, and it appends Phone to Permanentaddress.
    ''' </summary>
    Public Sub Atheleticcertificates(Optional ByVal MNC As String = "")
        Dim str As String = ""

        Try
            ConOpen()
            Dim accyear As String = ""
            Dim ID As Object
            ID = Studentsearch(True, "Class Student")

            If ID = "" Then Exit Sub
            accyear = Acc_Year(accyear, ID)
            Dim NmeEvent As String = InputBox("Name of the Event", "Event")

            ' Schoolname joins Name, City and PIN with '+'; for example, Name 'X', City 'Y' and
            ' PIN '1' give 'X,Y-1'. Under SQL Server's default null handling, a NULL in any part
            ' makes the whole value NULL, and Permanentaddress + ',' + Phone behaves the same way.
            str = "SELECT [AdmissionNo],Convert(NVarchar(20),DOB,103) as DOB,DOBName,Emis,(Select HeadMaster from master_company where id=1) as [Headmaster]," _
                & "(Select dbo.removechar(Name) from Master_Class Where B.Class=ID) as Class,Conduct as [Gender],(Select replace(Name,dbo.removechar(Name),'') from Master_Section Where B.Section =ID) as Section," _
                & "(Select Name+',' +City + '-'+PIN from master_company where id=1) as [Schoolname],(Select Zone from master_company where id=1) AS Zone,(Select Division from master_company where id=1) as Division,(Select Revenue from master_company where id=1) as Revenue,(Select Educational from master_company where id=1) as Educational,(Select Address1 from master_company where id=1) as [Address1]," _
                & "(Select Address2  from master_company where id=1) as [Address2],[Name] ,[RollNo],'" & Replace(accyear, "'", "''") & "' as [AcademicYear],[Father],[Mother] ,AadharNo as AadhaarNo" _
                & " , [Permanentaddress]+','+Phone AS [Permanentaddress] " _
                & " ,Case When lower(Gender) Like '%Fe%' Then 'Daughter of' Else 'Son of' End as [Presentaddress] " _
                & " ,'" & Replace(accyear, "'", "''") & "' AS Descriptions,(Select Images from Master_student where id=b.id) as Images,'" & Replace(NmeEvent, "'", "''") & "' as Selvan,'' as Son,IdentityMarks as Identity1,IdentityMarks2 as Identity2 FROM Master_Student b Where (AdmissionNo='" & Replace(CStr(ID), "'", "''") & "')"
            ' Here the search text is the Name+City+PIN subquery, so the CUSTOM_SCHOOL literal
            ' replaces the whole combined value. There is no inner Try, so an exception from these
            ' lookups goes straight to the outer Catch.
            If MNC = "C" Then
                Dim MyFirstSchool As String
                Dim Firstadress As String
                Dim MySecondSchool As String
                MyFirstSchool = SingleString("Select Value1  from General_Settings Where Description='CUSTOM_SCHOOL'")
                Firstadress = SingleString("Select Value2  from General_Settings Where Description='CUSTOM_SCHOOL'")
                MySecondSchool = SingleString("Select Value3  from General_Settings Where Description='CUSTOM_SCHOOL'")
                str = str.Replace("(Select Name+',' +City + '-'+PIN from master_company where id=1) as [Schoolname]", "'" & Replace(MyFirstSchool, "'", "''") & "' as Schoolname")
                str = str.Replace("(Select Address1 from master_company where id=1) as [Address1]", "'" & Replace(Firstadress, "'", "''") & "' as Address1")
            End If

            Da = New SqlClient.SqlDataAdapter(str, Con_Open)
            DT = New DataTable

            Da.Fill(DT)
            Dim ds As DataSet = New DataSet()
            Dim rptDoc As Atheleticcertificate = New Atheleticcertificate()
            Try
                Da.Fill(ds, "BONOFIDE")
            Catch ex As Exception
            End Try
            rptDoc.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = rptDoc
        Catch ex As Exception
            ConClosed()
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same "C_BF" to "C" mapping as the identification handler and forwards to
    ''' Atheleticcertificates.
    ''' </summary>
    Private Sub AtheleticCertificateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtheleticCertificateToolStripMenuItem.Click
        Dim MNC As String = sender.Name
        If MNC = "C_BF" Then MNC = "C"
        Atheleticcertificates(MNC)
    End Sub
    Private Sub AdmissionLedgerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AdmissionLedgerToolStripMenuItem.Click
        AdmissionLedger()
    End Sub
    ''' <summary>
    ''' Lists every student whose AcademicYear equals a year-range string derived from
    ''' MAINFORM.Usertype.Tag, numbered by admission number, in the Admissionregistery report.
    ''' </summary>
    Public Sub AdmissionLedger()
        Dim strQuery As String
        Try
            Dim Srting As String = ""
            ' Srting starts empty, so this branch always runs and the Tag is always read.
            If Srting = "" Then
                Srting = CType(MAINFORM.Usertype.Tag, String)
                Try
                    Dim strArray() As String = Srting.Split("-")
                    ' If the part before the first '-' equals the current year N and the month is
                    ' January to May, the range becomes "(N-1)-N". Val returns 0 for a non-numeric
                    ' part, so such a Tag is used unchanged. If Split throws, the catch just below
                    ' keeps the Tag text as it was read.
                    If Val(strArray(0)) = Now.Year Then
                        If Now.Month >= 1 And Now.Month <= 5 Then
                            Srting = (Now.Year - 1).ToString & "-" & Now.Year.ToString
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If

            ConOpen()


            ' Row_Number orders by AdmissionNo, the same order as the final ORDER BY, so SNo
            ' counts 1, 2, 3 down the printed list. DOB is dd/mm/yyyy followed by DOBName in
            ' brackets, and ISNULL keeps a missing DOBName from nulling the value. Nationality is
            ' a fixed literal.
            strQuery = "Select Row_Number() Over (Order by AdmissionNo) as  SNo,AdmissionNo,'REGISTER OF ADMISSIONS AND WITHDRAWALS OF " + Replace(Srting, "'", "''") + "' as Financialyear," _
                & "Name,Father + '  ' + Mother as FMName,Permanentaddress,Fatherdetails as Occupation,CourseDetails1 + ' '+Course1 as Previouseschool," _
                & "CONVERT(NVarchar(20),AdmissionDate  ,103) as AdmissionDate,CONVERT(NVarchar(20),DOB,103)+' ['+ISNULL(DOBName,'')+']' as  DOB,'INDIAN' As Nationality," _
                & "Religion,Caste,Subcaste,Mothertongue ,AdmissionClass ,MediumofInstruction   " _
                & "from Master_Student Where AcademicYear='" + Replace(Srting, "'", "''") + "' Order by AdmissionNo"
            Da = New SqlClient.SqlDataAdapter(strQuery, Con_Open)
            DT = New DataTable


            Da.Fill(DT)
            Dim ds As DataSet = New DataSet()
            Dim rptDoc As Admissionregistery = New Admissionregistery()
            Try
                ' The report's DataSet carries the table name AdmissionLedger, and a failing fill
                ' still passes the DataSet on.
                Da.Fill(ds, "AdmissionLedger")
            Catch ex As Exception
            End Try
            rptDoc.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = rptDoc


        Catch ex As Exception
            ConClosed()
        End Try


    End Sub
    ''' <summary>
    ''' Lists all enquiry records by class in the CRT_Enquirydata report. KStr is placed before "
    ''' Enquiry Report", so the default produces " Class Wise  Enquiry Report".
    ''' </summary>
    Public Sub ByEnquiry(Optional ByVal Str As String = "", Optional ByVal KStr As String = " Class Wise ")
        Try
            ConOpen()
            Dim strQuery As String
            ' Column aliases follow the report layout: AdmissionNo is shown as RollNo, and
            ' ReleaveDate with style 3 (dd/mm/yy) is shown as AdmissionNo. Gender is cut to its
            ' first letter, with IsNull giving '' when it is missing. Groupname prefixes 'Class:'
            ' to the class name, and rows are ordered by class name, then student name.
            strQuery = "Select (Select Name from Master_Company where ID=1) as School,'" + Replace(KStr, "'", "''") + " Enquiry Report' as ReportTitle," _
                & "(Select City from Master_Company where ID=1) as Address,AdmissionNo as RollNo,Name,Convert(NVarchar(20),ReleaveDate,3) As AdmissionNo ," _
                & "Left(IsNull(Gender,''),1) as Gender,Convert(NVarchar(20),DOB,103) as DOB,'Class:'+(Select Name  from Master_Class  Where M.Class =ID) as Groupname,(Select Name  from Master_Section Where M.Section =ID) as Section,(Select Name  from Master_Class Where M.Class =ID) as Class ,Phone ,Father " _
                & " from Master_Student_Enquiry M  Order By (Select Name  from Master_Class Where M.Class =ID),Name"
            Da = New SqlClient.SqlDataAdapter(strQuery, Con_Open)
            DT = New DataTable


            Da.Fill(DT)
            Dim ds As DataSet = New DataSet()
            Dim rptDoc As CRT_Enquirydata = New CRT_Enquirydata()
            ' This fill has no inner Try, so its errors reach the outer Catch. That Catch does
            ' nothing, and the viewer keeps whatever it showed.
            Da.Fill(ds, "Section_Data")
            rptDoc.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = rptDoc
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Runs ByEnquiry with its default arguments.
    ''' </summary>
    Private Sub BTN_Enquiry_Data_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Enquiry_Data.Click
        ByEnquiry()
    End Sub

End Class
