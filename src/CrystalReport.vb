Imports System.Data.SqlClient
''' <summary>
''' Each report method follows one pattern. It reads the public fields or prompts the user, then
''' builds a SQL string and creates a new adapter in Da. It binds values through AddParameter, fills
''' a fresh DataSet under a fixed table name, calls SetDataSource on a report document and gives
''' that document to CrystalReportViewer1. Callers set Lreport and the filter fields first, then
''' call TITLELabel_Click, either directly or through SimpleButton1. Most failures end in ConClosed,
''' usually without a message.
''' </summary>
Public Class CrystalReport
    ''' <summary>
    ''' Shared by every report method and replaced on each run. AddParameter writes into its
    ''' SelectCommand, so a method must assign a new adapter before binding anything, or the values
    ''' would land on the previous report's command.
    ''' </summary>
    Dim Da As SqlDataAdapter
    ''' <summary>
    ''' Receives a first fill of each query. The report documents are bound to separate DataSet
    ''' objects, and no method in this class reads DT after filling it.
    ''' </summary>
    Dim DT As DataTable

    Public Birthdate As String
    Public Star As String
    Public Gender As String
    Public Community As String
    Public Caste As String
    Public Searchstar As String
    Public Resultstar As String
    Public Operators As String
    Public DataID As String
    ''' <summary>
    ''' Passed by TITLELabel_Click to Transfercertificate, where only "10" and "12" select a layout.
    ''' </summary>
    Public prefix As String

    ''' <summary>
    ''' Key that TITLELabel_Click compares against fixed codes such as "M10_4_5" and against menu
    ''' captions on MAINFORM. Incomebalance reads it again to choose between the credit and debit
    ''' columns.
    ''' </summary>
    Public Lreport As String
    ''' <summary>
    ''' Generic filter slots whose meaning depends on the report. textname1 is an admission number
    ''' in Daybook, Extraactivities and IN_Attendancereport, a section in Attendancereport, a class
    ''' in Studentlist and Feespendingreport, and an exam in Marklist. textname4 and textname5 bound
    ''' a register-number range for transfer certificates. The "" defaults mean AddParameter never
    ''' sees Nothing from these fields.
    ''' </summary>
    Public textname1 As String = ""
    Public textname2 As String = ""
    Public textname3 As String = ""
    Public textname4 As String = ""
    Public textname5 As String = ""
    Public textname6 As String = ""
    ''' <summary>
    ''' Remembers the answer to the manual/pre-entry prompt in Attendace_Certificate: 0 means not
    ''' yet asked, 1 means typed figures and 2 means figures read from the student table. Because it
    ''' is a field, the question is asked only once per form instance.
    ''' </summary>
    Dim AttendanceAutoComplete As Integer = 0
    ''' <summary>
    ''' frommonth is matched against Monthnames in the payroll and staff attendance reports.
    ''' </summary>
    Public tomonth As String
    Public frommonth As String
    ''' <summary>
    ''' Incomesummary overwrites these as yyyy-MM-dd strings that are pasted into SQL literals.
    ''' Attendancereport instead splits fromdate on "/" and needs at least three parts.
    ''' </summary>
    Public fromdate As String = ""
    Public todate As String = ""
    Public textname As String = ""
    ''' <summary>
    ''' Display forms of the period, written as dd-MM-yyyy by Incomesummary and used in report
    ''' titles. Transfercertificate prints vfromdate as the certificate date.
    ''' </summary>
    Public vfromdate As String = ""
    Public vtodate As String = ""
    Public reportname As String = ""
    Public reportid As String = ""
    Private Sub AddParameter(ByVal ParamName As String, ByVal Value As Object)
        If Value Is Nothing Then Value = ""
        Da.SelectCommand.Parameters.AddWithValue(ParamName, Value)
    End Sub
    ''' <summary>
    ''' Dispatches on Lreport: the first matching branch wins and an unknown key does nothing.
    ''' Several branches compare against captions of MAINFORM menu items, so changing a caption
    ''' changes which report runs. "M10_9_2" and "M10_9_4" both reach Incomebalance, and the
    ''' admission-ledger caption and "M10_4_3" share AdmissionLedger.
    ''' </summary>
    Public Sub TITLELabel_Click()
        If Lreport = "M10_1_5" Then
            Daybook()
        ElseIf Lreport = MAINFORM.AC_USER_STATEMENT.Caption Then
            Incomesummary()
        ElseIf Lreport = "M10_9_2" Or Lreport = "M10_9_4" Then
            Incomebalance()
        ElseIf Lreport = MAINFORM.SC_TRANSFER_CERTIFICATE.Caption Then
            ' textname2 and textname3 are not passed here. Transfercertificate reads them from the
            ' fields, while its own parameters shadow textname1, textname4 and textname5.
            Transfercertificate(prefix, textname1, textname4, textname5)
        ElseIf Lreport = MAINFORM.ST_ADMISSION_LEDGER.Caption Then
            AdmissionLedger()
        ElseIf Lreport = MAINFORM.ST_STUDENT_DATA.Caption Then
            ' The argument is appended unchanged to the SELECT list, so it must begin with a
            ' comma.
            By_Student(",[Images],[Logo]")
        ElseIf Lreport = MAINFORM.ST_STUDENT_LEDGER.Caption Then
            By_Student_Ledger()
        ElseIf Lreport = "M10_4_3" Then
            AdmissionLedger()
        ElseIf Lreport = "M10_4_5" Then
            Attendancereport()
        ElseIf Lreport = "M10_4_6" Then
            IN_Attendancereport()
        ElseIf Lreport = "M10_4_7" Then
            Feespendingreport()
        ElseIf Lreport = MAINFORM.SC_BONAFIDE_CERTIFICATE.Caption Then
            Bonofidecertificate()
        ElseIf Lreport = "M10_1_6" Then
            Studentlist()
        ElseIf Lreport = "M10_4_9" Then
            Dailyactivities()

        ElseIf Lreport = "M10_4_10" Then
            Extraactivities()
        ElseIf Lreport = "M10_4_11" Then
            Marklist()
        ElseIf Lreport = MAINFORM.SC_CLASS_TABLE.Caption Then
            ClassSubject()
        ElseIf Lreport = MAINFORM.SC_STAFF_TABLE.Caption Then
            StaffSubject()
        ElseIf Lreport = MAINFORM.SC_ATTENDANCE_CERTIFICATE.Caption Then
            Attendace_Certificate()
        ElseIf Lreport = MAINFORM.SC_ATHELETIC_CERTIFICATE.Caption Then
            Atheleticcertificates()
        ElseIf Lreport = "M10_4_14" Then
            staffattendanceREPORT()
        ElseIf Lreport = MAINFORM.SC_CONDUCT_CERTIFICATE.Caption Then
            Conduct_Certificate()
        ElseIf Lreport = "Bus Statement" Then
            ' Plain text key rather than a menu caption or a code.
            Bus_Feespendingreport()
        End If
    End Sub
    ''' <summary>
    ''' Builds a weekly timetable for one section. The inner query yields one row per period and
    ''' day, with the subject name taken from Grouptable. PIVOT turns the StudyDay values into
    ''' Monday to Friday columns, so each period becomes a single row. Example: rows (1, Monday,
    ''' Maths) and (1, Tuesday, English) become Period 1 with Monday = Maths, Tuesday = English and
    ''' the other three days null. Max only decides which subject shows when two share a slot, and
    ''' days outside the five listed are dropped.
    ''' </summary>
    Sub ClassSubject()
        Try
            DefaultOption()
            Dim Where As String = ""
            Dim Str As String = ""
            Dim SectionID As Object = ""
            Using Searchobj = New frmSEARCH
                Searchobj.Query = ("SELECT  ID,Name as Section FROM [Master_Section] Where Name Like '#values#%'  ")
                ' Cancelling the search leaves the viewer untouched; the Exit Sub inside Using
                ' still disposes the dialog.
                If Searchobj.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Where = " Where Section =@Section"
                    ' The section ID travels in LName.Tag for the query, while LName.Text only
                    ' feeds the title.
                    SectionID = Searchobj.LName.Tag
                    Str = " Section : " & Searchobj.LName.Text
                Else
                    Exit Sub
                End If
            End Using
            ' Company name and address come from the Master_Company row with ID 1 and repeat on
            ' every row. The Where fragment sits inside the derived table, so the filter applies
            ' before pivoting.
            Dim SqlStr As String = "Select (Select Name from Master_Company Where ID=1) as CompanyName,(Select Address1+' '+Address2+' '+City from Master_Company Where ID=1) as Address,@Title as Title,Period,Monday,Tuesday,Wednesday,Thursday,Friday from (Select Period,(Select GroupName from Grouptable Where S.Subject =ID) as Subject,StudyDay  from TimeTable_ClassPeriod S " & Where & ")T Pivot (Max(Subject) For StudyDay In ([Monday],[Tuesday],[Wednesday],[Thursday],[Friday])) as Period"

            Da = New SqlClient.SqlDataAdapter(SqlStr, Con_Open)
            AddParameter("@Section", SectionID)
            AddParameter("@Title", Str)
            DT = New DataTable
            ' Each Fill executes the query again; only the rows put into ds under "TimeTable"
            ' reach the report.
            Da.Fill(DT)
            Dim ds As New Rep_Dataset
            Dim s As New TimeTable
            Da.Fill(ds, "TimeTable")
            s.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = s
        Catch ex As Exception
            ' Any failure, including one raised by the search dialog, closes the shared connection
            ' and shows only the exception message.
            ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Viewer setup shared by the two timetable reports; the other reports set DisplayGroupTree
    ''' themselves or leave it alone.
    ''' </summary>
    Sub DefaultOption()
        CrystalReportViewer1.DisplayGroupTree = False
        CrystalReportViewer1.Zoom(0)
    End Sub

    ''' <summary>
    ''' Same pivot as ClassSubject, but filtered by teacher. Each cell joins the subject and section
    ''' names with " / ", such as "Science / 7B", so a teacher's week shows where each lesson is
    ''' taught.
    ''' </summary>
    Sub StaffSubject()
        Try
            DefaultOption()
            Dim Where As String = ""
            Dim Str As String = ""
            Dim TeacherID As Object = ""
            Using Searchobj = New frmSEARCH
                ' The search lists only Master_Account rows with Accounttype 6, sorted by name.
                Searchobj.Query = ("SELECT  ID,Name  FROM [Master_Account] Where Name Like '#values#%' And Accounttype=6  Order By Name")
                If Searchobj.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Where = " Where Teacher =@Teacher"
                    TeacherID = Searchobj.LName.Tag
                    Str = " Staff : " & Searchobj.LName.Text
                Else
                    Exit Sub
                End If
            End Using
            Dim SqlStr As String = "Select (Select Name from Master_Company Where ID=1) as CompanyName,(Select Address1+' '+Address2+' '+City from Master_Company Where ID=1) as Address,@Title as Title,Period,Monday,Tuesday,Wednesday,Thursday,Friday  from (Select Period,(Select GroupName from Grouptable Where S.Subject =ID)+' / '+(Select Name from Master_Section Where ID=S.Section ) as Subject,StudyDay  from TimeTable_ClassPeriod S " & Where & ")T Pivot (Max(Subject) For StudyDay In ([Monday],[Tuesday],[Wednesday],[Thursday],[Friday])) as Period"

            Da = New SqlClient.SqlDataAdapter(SqlStr, Con_Open)
            AddParameter("@Teacher", TeacherID)
            AddParameter("@Title", Str)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New Rep_Dataset
            Dim s As New TimeTable
            Da.Fill(ds, "TimeTable")
            s.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = s
        Catch ex As Exception
            ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the SectionStr of the class picker, or "" when the picker is cancelled or throws.
    ''' By_Student_Ledger pastes the result inside IN (...) unchanged, so it has to be a ready-made
    ''' list of quoted section names.
    ''' </summary>
    Function Classsearch() As String
        Try
            Dim CalcID As String = ""
            Using ACCOUNT = New frmClasssearch
                If ACCOUNT.ShowDialog = Windows.Forms.DialogResult.OK Then
                    CalcID = ACCOUNT.SectionStr
                End If
            End Using
            Return CalcID
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Shows the ledger view for a list of classes or for one student. Answering No asks for a
    ''' student; if none is chosen, STR1 stays empty and the whole view is shown. Any error is
    ''' swallowed without a message and without ConClosed, leaving the viewer as it was.
    ''' </summary>
    Sub By_Student_Ledger()
        Try
            ConOpen()
            Dim STR1 As String = ""
            Dim StudentName As Object = ""
            If MsgBox("Need Class Wise Information?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Dim name As String = Classsearch()
                ' The nested subqueries turn the section names into section IDs and then into
                ' student IDs, so every student in a listed section is included.
                STR1 = " Where STUDENT IN (sELECT id FROM Master_Student wHERE Section In (Select ID from master_Section Where name in (" & name & ")))"
            Else
                Dim name As Object = Studentsearch(False, "Class Student")
                ' The Object returned by Studentsearch is compared with "", and only a non-empty
                ' value adds the name filter.
                If name <> "" Then
                    STR1 = " Where (Name=@Name)"
                    StudentName = name
                End If

            End If
            Dim ds As New DataSet1
            Dim Str As String = "Select * From View_Studentledgerinfo  " & STR1 & ""
            Da = New SqlClient.SqlDataAdapter(Str, Con_Open)
            ' Bound on every path; when the class filter or no filter is used, @Name is simply not
            ' referenced.
            AddParameter("@Name", StudentName)
            DT = New DataTable
            Da.Fill(DT)
            Dim s2 As New CRTStudentledger
            Da.Fill(ds, "View_Studentledgerinfo")
            s2.SetDataSource(ds)
            ' DefaultOption is not called here, so the zoom stays as the viewer had it.
            CrystalReportViewer1.DisplayGroupTree = False
            CrystalReportViewer1.ReportSource = s2
        Catch ex As Exception

        End Try
    End Sub
    Sub By_Student(ByVal Str As String)
        Try
            Dim Stu As Integer = 0
            ConOpen()
            Dim Name As Object = Studentsearch(False, "All Student")
            ' An empty selection ends the method before any query runs.
            If Name = "" Then
                Exit Sub
            End If
            Dim sql As String = "Select " & _
                "[SchoolName] " & _
                ",[SchoolAddress1]" & _
                ",[SchoolAddress2]" & _
                ",[AdmissionNo] " & _
                ",[Name]" & _
                ",[AdmissionDate] " & _
                ",[RollNo] " & _
                ",[PHONE]" & _
                ",[Class]" & _
                ",[Section] " & _
                ",[Gender] " & _
                ",[Groupdata]" & _
                ",[Bus]" & _
                ",[BusRoute]" & _
                ",[BusJoinDate] " & _
                ",[Hostel]" & _
                ",[HostelRoomNo] " & _
                ",[HostelJoindate]" & _
                ",[Father]  " & _
                ",[Mother] " & _
                ",[Parents] " & _
                ",[Fatherdetails] " & _
                ",[Motherdetails] " & _
                ",[Course1] " & _
                ",[Course2]" & _
                ",[Course3] " & _
                ",[Coursedetails1] " & _
                ",[Coursedetails2] " & _
                ",[Coursedetails3] " & _
                ",[Caste]" & _
                ",[Subcaste]" & _
                ",[Community]" & _
                ",[Religion]" & _
                ",[dob] " & _
                ",[MailID] " & _
                ",[Blood] " & _
                ",[IdentityMarks] " & _
                ",[Presentaddress] " & _
                ",[Permanentaddress] " & _
                ",[Physicalstatus]  " & _
                ",[Study]  " & _
                ",[DOBName] " & _
                ",[AdmissionClass] " & _
                ",[ReleaveClass] " & _
                ",[ReleaveDate]  " & _
                ",[Promotion] " & _
                ",[Scholorship] " & _
                ",[MedicalInspection] " & _
                ",[TCApplyDate] " & _
                ",[TCDate] " & _
                ",[AcademicYear]  " & _
                ",[Mothertongue] " & _
                ",[MediumofInstruction] " & _
                " ,[AdmissionDatename]" & _
                ",[Standardstudied]" & _
                ",[SerialNo] " & _
                ",[TC]" & _
                ",[Birthcertificate]  " & _
                ",[Communitycertificate] " & _
                ",[Marksheet] " & _
                ",[Certify]" & _
                ",[Markinfo] " & _
                ",[Tamilname] " & _
                ",[Conduct]" & _
                ",[City]" & _
                ",[Certificatestatus] " & _
                ",[Groupfield] " & Str

            Dim SqlString As String = sql & " From VIEW_Student_Master Where (AdmissionNo=@AdmissionNo) "
            Da = New SqlClient.SqlDataAdapter(SqlString, Con_Open)
            AddParameter("@AdmissionNo", Name)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet1
            Dim s As New CRTStudent
            ' The catch sets Stu and rethrows, so a failed fill leaves the loop for the outer
            ' catch at once. A successful pass finds Stu at 0 and exits, so the body runs exactly
            ' once.
            While True
                Try
                    Da.Fill(ds, "VIEW_Student_Master")
                    s.SetDataSource(ds)
                Catch ex As Exception
                    Stu = 1
                    Throw
                End Try
                If Stu = 1 Then
                    Stu = 0
                Else
                    Exit While
                End If
            End While
            ' The ledger rows and then the balance rows go into the same DataSet ds under their
            ' own table names, next to VIEW_Student_Master.
            Dim Str1 As String = "Select * From View_Studentledgerinfo  Where (Name=@Name)"
            Da = New SqlClient.SqlDataAdapter(Str1, Con_Open)
            AddParameter("@Name", Name)
            DT = New DataTable
            Da.Fill(DT)
            Dim s2 As New CRTStudentledger
            Da.Fill(ds, "View_Studentledgerinfo")
            s2.SetDataSource(ds)
            Dim Str2 As String = "Select * From View_Studentbalance Where AdmNo=@AdmNo "
            Da = New SqlClient.SqlDataAdapter(Str2, Con_Open)
            AddParameter("@AdmNo", Name)
            DT = New DataTable
            Da.Fill(DT)
            Da.Fill(ds, "View_Studentbalance")
            s2.SetDataSource(ds)
            CrystalReportViewer1.DisplayGroupTree = False
            CrystalReportViewer1.ReportSource = s
        Catch ex As Exception
            ' Errors close the connection without any message.
            ConClosed()
        End Try
    End Sub
    ''' <summary>
    ''' Brings MAINFORM back whenever this form closes, whatever report was open.
    ''' </summary>
    Private Sub Marriagereport_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        MAINFORM.Show()
    End Sub
    ''' <summary>
    ''' Prints an attendance certificate for one student, with the figures either typed in or read
    ''' from Master_Student. Several output columns carry other data: Gender holds the percentage,
    ''' Selvan the working days, Son the present days, Permanentaddress the honorific and
    ''' Presentaddress the relation phrase.
    ''' </summary>
    Sub Attendace_Certificate(Optional ByVal MNC As String = "")
        Try

            If AttendanceAutoComplete = 0 Then
                ' Yes selects typed figures (1); No selects stored figures (2).
                If MsgBox("Manual Press Yes!,Pre-Entries Press No!", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    AttendanceAutoComplete = 1
                Else
                    AttendanceAutoComplete = 2
                End If
            End If
            ConOpen()
            Dim Financialyear As String = ""
            Dim Name As Object = Studentsearch(True, "All Fees Student")
            If Name = "" Then
                Exit Sub
            End If
            ' Financialyear starts empty, so this branch always runs. It takes
            ' MAINFORM.Usertype.Tag and reads the number before the first "-". When that number
            ' equals the current year and the month is January to May, it replaces the value with
            ' "previous-current". For a tag starting with the current year Y in March, the result
            ' is "(Y-1)-Y". Errors in this step are ignored.
            If Financialyear = "" Then
                Financialyear = MAINFORM.Usertype.Tag
                Try
                    Dim year = Val(Financialyear.Split("-")(0))
                    If year = Now.Year Then
                        If Now.Month >= 1 And Now.Month <= 5 Then
                            Financialyear = ((Now.Year - 1).ToString & "-" & Now.Year).ToString
                        End If
                    End If
                Catch ex As Exception

                End Try
            End If
            Dim Son As String
            Dim Presentday As String
            Dim Attendance As String
            Attendance = 0
            Presentday = 0
            Son = 0
            ' In manual mode the percentage is present ÷ working × 100, rounded to two places: 171
            ' present out of 180 working gives 95. All three values are then wrapped in single
            ' quotes, so they enter the SELECT as text literals. Val keeps only the leading number
            ' of each answer, so a cancelled prompt becomes 0.
            If AttendanceAutoComplete = 1 Then
                Attendance = Val(InputBox("No of Working Days", "Working Days"))
                Presentday = Val(InputBox("No of Present Days", "Presents"))
                Son = Math.Round(Val(Presentday) / Val(Attendance) * 100, 2)
                Presentday = "'" & Presentday & "'"
                Attendance = "'" & Attendance & "'"
                Son = "'" & Son & "'"
            Else
                ' Stored mode inserts column expressions instead, with IsNull turning missing
                ' figures into 0.
                Presentday = " IsNull(Presentday,0) "
                Son = " IsNull(Attendance,0) "
                Attendance = " IsNull(Workday,0) "
            End If
            ' For a class named "tc", Class shows the first two characters of the section name
            ' after dbo.RemoveChar; otherwise it shows the class name after dbo.RemoveChar, with
            ' ".00" removed. Section strips from the lower-cased name whatever dbo.RemoveChar
            ' returns, along with parentheses and "tc", then upper-cases the rest. A lower-cased
            ' Gender matching '%Fe%' selects the female wording.
            Dim sqlstr = "SELECT " & _
"[AdmissionNo]," & _
"Convert(NVarchar(20),DOB,103) as DOB," & _
"Emis," & _
"(select Logo from master_company where ID=1)as Images1," & _
"(Select HeadMaster from master_company where id=1) as [Headmaster]," & _
"(select  case when lower(name)='tc' then (select Left(dbo.RemoveChar(Name),2) from Master_Section where  B.Section=ID) else  Replace(dbo.RemoveChar(name),'.00','') end from Master_Class Where  B.Class=ID) as Class," & Son & " as [Gender]," & _
"(Select Upper(Replace(Replace(Replace(replace(lower(Name),dbo.removechar(Name),''),'(',''),')',''),'tc','')) from Master_Section Where B.Section =ID) as Section," & _
"(Select Name from master_company where id=1) as [Schoolname]," & _
"(Select Address1 from master_company where id=1) as [Address1]," & _
"(Select Address2  from master_company where id=1) as [Address2]," & _
"[Name] ," & _
"[RollNo]," & _
"CurrentAcYear as [AcademicYear]," & _
"[Father]," & _
"[Mother]  ," & _
"Case When lower(Gender) Like '%Fe%' Then 'Selvi' Else 'Selvan' End as [Permanentaddress] ," & _
"Case When lower(Gender) Like '%Fe%' Then 'Daughter of' Else 'Son of' End as [Presentaddress]  ," & _
"CurrentACYear AS Descriptions,(Select Images from Master_student where id=b.id) as Images," & _
"" & Attendance & " as Selvan," & _
"" & Presentday & " as Son" & _
" FROM Master_Student  b Where (AdmissionNo=@ADMNO)"
            ' With MNC "C", the school name and first address line come from the CUSTOM_SCHOOL row
            ' of General_Settings and are spliced in as quoted literals. The whole SQL is
            ' lower-cased so the bracketed column names match the search text, then upper-cased,
            ' so the spliced values and all other literals also print in capitals. The dispatcher
            ' calls this method with no argument, so it does not take this path.
            If MNC = "C" Then
                Dim schoolname, schooladdress1, schooladdress2 As String
                schoolname = SingleString("Select Value1  from General_Settings Where Description='CUSTOM_SCHOOL'")
                schooladdress1 = SingleString("Select Value2  from General_Settings Where Description='CUSTOM_SCHOOL'")
                schooladdress2 = SingleString("Select Value3  from General_Settings Where Description='CUSTOM_SCHOOL'")
                Try
                    sqlstr = sqlstr.ToLower.Replace("certificatedate", "'" & Format(Now.Date, "dd/MM/yyyy") & "' as CertificateDate")
                    sqlstr = sqlstr.ToLower.Replace(",[schoolname]", ",'" & schoolname & "' as Schoolname")
                    sqlstr = sqlstr.ToLower.Replace(",[address1]", ",'" & schooladdress1 & "' as Address1")
                    sqlstr = sqlstr.ToUpper
                Catch ex As Exception

                End Try
            End If
            Da = New SqlClient.SqlDataAdapter(sqlstr, Con_Open)
            AddParameter("@ADMNO", Name)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim s As New Attendancertificate
            Try
                ' A failed fill is ignored, so the certificate is bound to whatever ds holds,
                ' possibly no rows.
                Da.Fill(ds, "BONOFIDE")
            Catch ex As Exception

            End Try
            s.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = s
        Catch ex As Exception
            ConClosed()

        End Try
    End Sub
    Sub payrollREPORT()
        Try
            Dim ss = "SELECT " & _
"(Select Name from Master_Account Where M.account=id ) as Staffname," & _
"(Select Name from Master_Company Where ID=1 ) as Companyname," & _
"(Select Address1  from Master_Company Where ID=1 ) as Address1," & _
"(Select Address2  from Master_Company Where ID=1 ) as Address2," & _
"'Salary Report for '+Datename(Month,@FromDate) +'-'+Convert(NVarchar(20),Year(@FromDate)) as Reportdata,Account,Day,Present " & _
" FROM Staffpayroll M   Where Monthnames=@FromMonth"
            Da = New SqlClient.SqlDataAdapter(ss, Con_Open)
            AddParameter("@FromDate", fromdate)
            AddParameter("@FromMonth", frommonth)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim s As New CRTPayroll
            Da.Fill(ds, "Staffpayroll")
            s.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = s
        Catch ex As Exception
            ConClosed()

        End Try
    End Sub
    ''' <summary>
    ''' Same query text as payrollREPORT, including the salary heading, but read from
    ''' Staffattendance and shown with CRTAttendance.
    ''' </summary>
    Sub staffattendanceREPORT()
        Try
            Dim ss = "SELECT " & _
"(Select Name from Master_Account Where M.account=id ) as Staffname," & _
"(Select Name from Master_Company Where ID=1 ) as Companyname," & _
"(Select Address1  from Master_Company Where ID=1 ) as Address1," & _
"(Select Address2  from Master_Company Where ID=1 ) as Address2," & _
"'Salary Report for '+Datename(Month,@FromDate) +'-'+Convert(NVarchar(20),Year(@FromDate)) as Reportdata,Account,Day,Present " & _
" FROM Staffattendance M Where Monthnames=@FromMonth"
            Da = New SqlClient.SqlDataAdapter(ss, Con_Open)
            AddParameter("@FromDate", fromdate)
            AddParameter("@FromMonth", frommonth)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim s As New CRTAttendance
            Da.Fill(ds, "Staffattendance")
            s.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = s
        Catch ex As Exception
            ConClosed()
        End Try
    End Sub
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub
    ''' <summary>
    ''' Combines the three filters with OR, so a student matching any one of them appears. An empty
    ''' field matches only rows whose column equals "". The ledger, balance and short-attendance
    ''' views are then loaded unfiltered into the same ds.
    ''' </summary>
    Sub Daybook()
        Try
            ConOpen()
            Dim Str As String = "Select * From VIEW_Student_Master Where (AdmissionNo=@AdmissionNo) or (Class=@Class) or (Section=@Section)"
            Da = New SqlClient.SqlDataAdapter(Str, Con_Open)
            AddParameter("@AdmissionNo", textname1)
            AddParameter("@Class", textname2)
            AddParameter("@Section", textname3)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim s As New CRTStudent
            Da.Fill(ds, "VIEW_Student_Master")
            s.SetDataSource(ds)
            Str = "Select * From View_Studentledgerinfo "
            Da = New SqlClient.SqlDataAdapter(Str, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim s2 As New CRTStudentledger
            Da.Fill(ds, "View_Studentledgerinfo")
            s2.SetDataSource(ds)
            Str = "Select * From View_Studentbalance "
            Da = New SqlClient.SqlDataAdapter(Str, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Da.Fill(ds, "View_Studentbalance")
            s2.SetDataSource(ds)
            Str = "Select * From Shortattendance "
            Da = New SqlClient.SqlDataAdapter(Str, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Da.Fill(ds, "Shortattendance")
            s2.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = s
        Catch ex As Exception
            ConClosed()
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds View_Summarybalance on every run, because the view text embeds the dates, the user
    ''' type and the CREDIT or DEBIT column. The drop comes first because CREATE VIEW fails when the
    ''' view already exists. For each account, Openingbalance sums entries before fromdate, Amount
    ''' sums entries within the range and Balance sums entries up to todate, each as an absolute
    ''' value. Accounts with a zero Balance are dropped. Example: 500 credited earlier plus 200 in
    ''' range gives 500, 200 and 700.
    ''' </summary>
    Sub Incomebalance()
        Try
            ConOpen()
            Dim Title As String = ""
            Dim CreditDebit As String = ""
            Cmd_Execute("DROP View [dbo].[View_Summarybalance]")
            If Lreport = "M10_9_2" Then
                CreditDebit = "CREDIT"
                Title = MAINFORM.Usertype.Caption & " INCOME STATEMENTS FROM " & vfromdate & " TO " & vtodate
            ElseIf Lreport = "M10_9_4" Then
                CreditDebit = "DEBIT"
                Title = MAINFORM.Usertype.Caption & " EXPENSE STATEMENTS FROM " & vfromdate & " TO " & vtodate
            End If
            ' A view definition cannot take parameters, so these values go in as literals, with
            ' single quotes doubled so they stay inside the strings.
            Dim SqlTitle As String = Replace(Title, "'", "''")
            Dim SqlFromDate As String = Replace(fromdate, "'", "''")
            Dim SqlToDate As String = Replace(todate, "'", "''")
            Dim SqlUsertype As String = Replace(MAINFORM.Usertype.Caption, "'", "''")
            Dim Str As String = ""
            Str = Str & "CREATE View View_Summarybalance as "
            Str = Str & " Select Name,Groupname,(Select Name from Master_Company Where ID=1) as Schoolname,(Select Address1 from Master_Company Where ID=1) as SchoolAddress1,(Select Address2 from Master_Company Where ID=1) as SchoolAddress2 ,"
            Str = Str & " ABS(Openingbalance) as Openingbalance"
            Str = Str & " ,Amount"
            Str = Str & " ,Balance  ,'" & SqlTitle & "' As Ledger "
            Str = Str & " From ("
            Str = Str & " Select  Name,Parent as Groupname,"
            Str = Str & " (Select abs(IsNull(SUM(" & CreditDebit & "),0))  From S_AccountLedger Where DATE<'" & SqlFromDate & "' and  Mp.ID=AccountID and Usertype='" & SqlUsertype & "' ) as Openingbalance,"
            Str = Str & " (Select abs(IsNull(SUM(" & CreditDebit & "),0)) From S_AccountLedger Where DATE Between '" & SqlFromDate & "' and '" & SqlToDate & "'  and  Mp.ID=AccountID and Usertype='" & SqlUsertype & "') as Amount,"
            Str = Str & " (Select abs(IsNull(SUM(" & CreditDebit & "),0))  From S_AccountLedger Where DATE <= '" & SqlToDate & "'  and Mp.ID=AccountID  and Usertype='" & SqlUsertype & "') as Balance"
            ' Only non-group accounts whose Accounttype is outside 401 to 411 and is not 1 are
            ' listed.
            Str = Str & " from Master_Account mp Where IsGroup=0 and Accounttype not between 401 and 411 AND Accounttype<>1) T Where Balance<>0"
            Cmd_Execute(Str)

            ' Reads back the view just created, with a fixed column list.
            Dim SqlString = "SELECT Name ,Groupname,Ledger,Schoolname,SchoolAddress1,SchoolAddress2,Openingbalance,Amount,Balance FROM View_Summarybalance"
            Da = New SqlClient.SqlDataAdapter(SqlString, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim s As New CRTAccount
            Da.Fill(ds, "View_Summarybalance")
            s.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = s
        Catch ex As Exception
            ConClosed()


        End Try
    End Sub
    ''' <summary>
    ''' Asks for a user, a period and a report type, then builds one of three report families from
    ''' S_B_AccountLedger. The chosen dates are stored in the form's date fields, so later reports
    ''' read these values. The user filter STR2 is left out for an empty name or "admin", which then
    ''' covers every user type. The statement and income/expense summaries include only accounts
    ''' with Accounttype 101, 9 or 10.
    ''' </summary>
    Sub Incomesummary()
        Try
            ConOpen()
            Dim Title As String = ""
            Dim Str As String = ""
            Dim CreditDebit As String = ""
            Cmd_Execute("DROP View [dbo].[View_Summarybalance]")
            Dim iuser As New frmUser_incExp_dialog
            Dim STR1 As String = ""
            Dim STR2 As String = ""
            iuser.Username.Text = MAINFORM.Usertype.Caption
            If iuser.ShowDialog = Windows.Forms.DialogResult.OK Then
                STR1 = iuser.Reporttype.Text
                ' "admin" is compared after lower-casing, so "Admin" also drops the filter.
                If iuser.Username.Text <> "" And iuser.Username.Text.ToString.ToLower <> "admin" Then
                    STR2 = " and Usertype='" & Replace(iuser.Username.Text, "'", "''") & "'"
                End If
                ' Machine format for SQL literals; the dd-MM-yyyy forms below are only for titles.
                fromdate = Format(iuser.Tfromdate.Value, "yyyy-MM-dd")
                todate = Format(iuser.Ttodate.Value, "yyyy-MM-dd")
                vfromdate = Format(iuser.Tfromdate.Value, "dd-MM-yyyy")
                vtodate = Format(iuser.Ttodate.Value, "dd-MM-yyyy")
            Else
                Exit Sub
            End If
            ' Test order matters: "Income/Expense Summary" also contains "Summary", so it must be
            ' checked before the generic Summary/Detail branch.
            If STR1.ToString.Contains("Statement") Then
                Title = iuser.Username.Text & " STATEMENTS FROM " & vfromdate & " TO " & vtodate
                ' One row per month key of the form "year/month-MonthName". DebitBalance is debit
                ' minus credit when that is positive and CreditBalance is the reverse; the other
                ' column is 0. Example: a month with debit 300 and credit 500 gives CreditBalance
                ' 200 and DebitBalance 0.
                Str = " Select '' AS Name,'' AS Groupname,(Select Name from Master_Company Where ID=1) as Schoolname,(Select Address1 from Master_Company Where ID=1) as SchoolAddress1,(Select Address2 from Master_Company Where ID=1) as SchoolAddress2,'" & Replace(Title, "'", "''") & "' As Ledger, Convert(nvarchar(20),Year(DATE))+'/'+Convert(nvarchar(20),Month(DATE))+'-'+ DateName(Month,DATE) as Month,SUM(Debit) as Debit,SUM(Credit) as Credit,Case When IsNull(SUM(Debit),0)>IsNull(SUM(Credit),0) Then IsNull(SUM(Debit),0)-IsNull(SUM(Credit),0) else 0 End as DebitBalance,Case When IsNull(SUM(Debit),0)<IsNull(SUM(Credit),0) Then IsNull(SUM(Credit),0)-IsNull(SUM(Debit),0) else 0 End as CreditBalance from S_B_AccountLedger b Where DATE Between '" & fromdate & "' and '" & todate & "' " & STR2 & " and (Select Accounttype from Master_Account Where b.accountid=id) in (101,9,10)  Group By   Convert(nvarchar(20),Year(DATE))+'/'+Convert(nvarchar(20),Month(DATE))+'-'+ DateName(Month,DATE) Order By  Convert(nvarchar(20),Year(DATE))+'/'+Convert(nvarchar(20),Month(DATE))+'-'+ DateName(Month,DATE) "
                Da = New SqlClient.SqlDataAdapter(Str, Con_Open)
                DT = New DataTable
                Da.Fill(DT)
                Dim ds As New DataSet_New
                Dim s As New CRTFinalsummary
                Da.Fill(ds, "View_FinalSummary")
                s.SetDataSource(ds)
                CrystalReportViewer1.ReportSource = s
            ElseIf STR1.ToString.Contains("Income/Expense Summary") Then
                Title = iuser.Username.Text & " STATEMENTS FROM " & vfromdate & " TO " & vtodate
                ' The opening row is labelled "0.Opening Balance" so that ORDER BY Month puts it
                ' ahead of month keys, which start with a year. It carries credit minus debit
                ' before fromdate in both balance columns, summed over accounts by the outer GROUP
                ' BY. In-range rows put credit minus debit in DebitBalance and 0 in Creditbalance.
                ' Answering Yes groups in-range rows by month; No groups them by account name.
                If MsgBox("Need Monthwise Summary?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Str = " Select '' AS Name,'' AS Groupname,(Select Name from Master_Company Where ID=1) as Schoolname,(Select Address1 from Master_Company Where ID=1) as SchoolAddress1,(Select Address2 from Master_Company Where ID=1) as SchoolAddress2,'" & Replace(Title, "'", "''") & "' As Ledger,Month,Sum(Creditbalance) as Creditbalance,Sum(Debit) as Debit,Sum(Credit) as Credit,Sum(DebitBalance) as Debitbalance " & _
                        " from ( Select  '0.Opening Balance' as Month,IsNull(Sum(Credit),0)-IsNull(Sum(Debit),0)  as Creditbalance, 0 as Debit,0 as Credit,IsNull(Sum(Credit),0)-IsNull(Sum(Debit),0)  as DebitBalance from S_B_AccountLedger b Where DATE<'" & fromdate & "'  " & STR2 & " and (Select Accounttype from Master_Account Where b.accountid=id) in (101,9,10) " & _
                        " Group By  AccountID " & _
                        " Union All  Select  Convert(nvarchar(20),Year(DATE))+'/'+Convert(nvarchar(20),Month(DATE))+'-'+ DateName(Month,DATE) as Month,0  as Creditbalance, SUM(Debit) as Debit,SUM(Credit) as Credit, IsNull(Sum(Credit),0)-IsNull(Sum(Debit),0) as DebitBalance from S_B_AccountLedger b Where DATE Between '" & fromdate & "' and '" & todate & "' " & STR2 & " and (Select Accounttype from Master_Account Where b.accountid=id) in (101,9,10) " & _
                        " Group By   Convert(nvarchar(20),Year(DATE))+'/'+Convert(nvarchar(20),Month(DATE))+'-'+ DateName(Month,DATE) ,AccountID )T Group By Month Order By Month "
                Else
                    Str = " Select '' AS Name,'' AS Groupname,(Select Name from Master_Company Where ID=1) as Schoolname,(Select Address1 from Master_Company Where ID=1) as SchoolAddress1,(Select Address2 from Master_Company Where ID=1) as SchoolAddress2,'" & Replace(Title, "'", "''") & "' As Ledger,Month,Sum(Creditbalance) as Creditbalance,Sum(Debit) as Debit,Sum(Credit) as Credit,Sum(DebitBalance) as Debitbalance " & _
                        " from ( Select  '0.Opening Balance' as Month,IsNull(Sum(Credit),0)-IsNull(Sum(Debit),0)  as Creditbalance, 0 as Debit,0 as Credit,IsNull(Sum(Credit),0)-IsNull(Sum(Debit),0)  as DebitBalance from S_B_AccountLedger b Where DATE<'" & fromdate & "'  " & STR2 & " and (Select Accounttype from Master_Account Where b.accountid=id) in (101,9,10) " & _
                        " Group By  AccountID " & _
                        " Union All  Select  (Select Name from Master_Account Where ID=b.AccountID ) as Month,0  as Creditbalance, SUM(Debit) as Debit,SUM(Credit) as Credit, IsNull(Sum(Credit),0)-IsNull(Sum(Debit),0) as DebitBalance from S_B_AccountLedger b Where DATE Between '" & fromdate & "' and '" & todate & "' " & STR2 & " and (Select Accounttype from Master_Account Where b.accountid=id) in (101,9,10) " & _
                        " Group By   AccountID )T Group By Month Order By Month"
                End If
                Da = New SqlClient.SqlDataAdapter(Str, Con_Open)
                DT = New DataTable
                Da.Fill(DT)
                Dim ds As New DataSet_New
                Dim s As New CRTIncAndExpSummary
                Da.Fill(ds, "View_FinalSummary")
                s.SetDataSource(ds)
                CrystalReportViewer1.ReportSource = s
            Else
                ' Summary and Detail both rebuild View_Summarybalance. Summary sums absolute
                ' values per Parent group, while Detail keeps one row per account. Both skip
                ' Accounttype 401 to 411, 1 and 5, and any account whose Balance is 0.
                If STR1.ToString.Contains("Summary") Then
                    If STR1 = "Income_Summary" Then
                        CreditDebit = "CREDIT"
                        Title = iuser.Username.Text & " INCOME STATEMENTS FROM " & vfromdate & " TO " & vtodate
                    ElseIf STR1 = "Expense_Summary" Then
                        CreditDebit = "DEBIT"
                        Title = iuser.Username.Text & " EXPENSE STATEMENTS FROM " & vfromdate & " TO " & vtodate
                    End If
                    ' The group name doubles as Name, so the shared SELECT below reads the same
                    ' columns from either shape of the view.
                    Str = Str & " create View [dbo].[View_Summarybalance] as "
                    Str = Str & " Select Groupname as Name,Groupname,(Select Name from Master_Company Where ID=1) as Schoolname,(Select Address1 from Master_Company Where ID=1) as SchoolAddress1,(Select Address2 from Master_Company Where ID=1) as SchoolAddress2 ,"
                    Str = Str & " ABS(sum(Openingbalance)) as Openingbalance"
                    Str = Str & " ,abs(sum(Amount)) as Amount"
                    Str = Str & " ,abs(sum(Balance)) as Balance ,'" & Replace(Title, "'", "''") & "' As Ledger "
                    Str = Str & " From ("
                    Str = Str & " Select Name,Parent as Groupname,"
                    Str = Str & " (Select abs(IsNull(SUM(" & CreditDebit & "),0))  From S_B_AccountLedger Where DATE<'" & fromdate & "' and Mp.ID=AccountID  " & STR2 & " ) as Openingbalance,"
                    Str = Str & " (Select abs(IsNull(SUM(" & CreditDebit & "),0)) From S_B_AccountLedger Where DATE Between '" & fromdate & "' and '" & todate & "' and Mp.ID=AccountID  " & STR2 & ") as Amount,"
                    Str = Str & " (Select abs(IsNull(SUM(" & CreditDebit & "),0))  From S_B_AccountLedger Where DATE <= '" & todate & "' and Mp.ID=AccountID  " & STR2 & ") as Balance"
                    Str = Str & " from Master_Account mp where Accounttype not between 401 and 411 AND Accounttype not in (1,5) )T Where Balance<>0 Group By Groupname"
                ElseIf STR1.ToString.Contains("Detail") Then
                    If STR1 = "Income_Detail" Then
                        CreditDebit = "CREDIT"
                        Title = iuser.Username.Text & " INCOME STATEMENTS FROM " & vfromdate & " TO " & vtodate
                    ElseIf STR1 = "Expense_Detail" Then
                        CreditDebit = "DEBIT"
                        Title = iuser.Username.Text & " EXPENSE STATEMENTS FROM " & vfromdate & " TO " & vtodate
                    End If
                    Str = Str & "CREATE View View_Summarybalance as "
                    Str = Str & " Select Name,Groupname,(Select Name from Master_Company Where ID=1) as Schoolname,(Select Address1 from Master_Company Where ID=1) as SchoolAddress1,(Select Address2 from Master_Company Where ID=1) as SchoolAddress2 ,"
                    Str = Str & " ABS(Openingbalance) as Openingbalance"
                    Str = Str & " ,Amount"
                    Str = Str & " ,Balance  ,'" & Replace(Title, "'", "''") & "' As Ledger "
                    Str = Str & " From ("
                    Str = Str & " Select  Name,Parent as Groupname,"
                    Str = Str & " (Select abs(IsNull(SUM(" & CreditDebit & "),0))  From S_B_AccountLedger Where DATE<'" & fromdate & "' and  Mp.ID=AccountID " & STR2 & " ) as Openingbalance,"
                    Str = Str & " (Select abs(IsNull(SUM(" & CreditDebit & "),0)) From S_B_AccountLedger Where DATE Between '" & fromdate & "' and '" & todate & "'  and  Mp.ID=AccountID " & STR2 & ") as Amount,"
                    Str = Str & " (Select abs(IsNull(SUM(" & CreditDebit & "),0))  From S_B_AccountLedger Where DATE <= '" & todate & "'  and Mp.ID=AccountID  " & STR2 & ") as Balance"
                    Str = Str & " from Master_Account mp Where  Accounttype not between 401 and 411 AND Accounttype not in (1,5)) T Where Balance<>0"
                End If
                ' Executes the CREATE VIEW text built above; the SELECT that follows then reads
                ' the new view.
                Cmd_Execute(Str)

                Dim SqlString = "SELECT Name ,Groupname,Ledger,Schoolname,SchoolAddress1,SchoolAddress2,Openingbalance,Amount,Balance FROM View_Summarybalance"
                Da = New SqlClient.SqlDataAdapter(SqlString, Con_Open)
                DT = New DataTable
                Da.Fill(DT)
                Dim ds As New DataSet
                ' Declared as Object so either report class can be assigned; SetDataSource is then
                ' called late-bound.
                Dim s2 As Object
                ' Only the two Detail types use the per-account layout; every other type falls to
                ' CRTAccountsummary.
                If STR1 = "Income_Detail" Or STR1 = "Expense_Detail" Then
                    s2 = New CRTAccount
                Else
                    s2 = New CRTAccountsummary
                End If
                Da.Fill(ds, "View_Summarybalance")
                s2.SetDataSource(ds)
                CrystalReportViewer1.ReportSource = s2
            End If
        Catch ex As Exception
            ConClosed()


        End Try
    End Sub
    ''' <summary>
    ''' Prints transfer certificates. STR picks the layout, "10" or "12", and each has a
    ''' register-number variant used when a register range is given. Any other value leaves s2 as
    ''' Nothing, so the SetDataSource call throws and the catch closes the connection without a
    ''' report.
    ''' </summary>
    Sub Transfercertificate(ByVal STR As String, Optional ByVal textname1 As String = "", Optional ByVal textname4 As String = "", Optional ByVal textname5 As String = "")
        Dim Str2 As String = ""
        pc.Visible = False
        Try
            ' The column list from Get_Columns is lower-cased so "certificatedate" can be found
            ' and replaced by the vfromdate text aliased CertificateDate. Errors leave Str2 as it
            ' stood.
            Str2 = Get_Columns("TransferCertificate")
            Str2 = Str2.ToLower.Replace("certificatedate", "'" & vfromdate & "' as CertificateDate")
        Catch ex As Exception

        End Try
        Dim WhereCLause As String = ""
        ' The range applies only when both bounds are nonzero after Val. Example: bounds 101 and
        ' 150 add rows with Registerno 101 to 150 to those matched by admission number, class or
        ' section, ordered by register number.
        If Val(textname4) <> 0 And Val(textname5) <> 0 Then
            WhereCLause = "  Or (Registerno Is Not Null And Registerno <>'' And CONVERT(Bigint,Registerno) Between " & Val(textname4) & " And " & Val(textname5) & ") Order By Registerno,Admissionno "
        End If
        Try
            ConOpen()
            ' The bound values come from this method's textname1 and from the fields textname2 and
            ' textname3.
            Dim SqlString = "Select " & Str2 & " From TransferCertificate H Where (AdmissionNo=@AdmissionNo) or (Class=@Class) or (Section=@Section) " & WhereCLause
            Da = New SqlClient.SqlDataAdapter(SqlString, Con_Open)
            AddParameter("@AdmissionNo", textname1)
            AddParameter("@Class", textname2)
            AddParameter("@Section", textname3)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim s2 As Object = Nothing
            If STR = "10" Then
                If Not WhereCLause = "" Then
                    s2 = New CRTTransfercerticateReg
                Else
                    s2 = New CRTTransfercerticate
                End If
            ElseIf STR = "12" Then
                If Not WhereCLause = "" Then
                    s2 = New CRTTransfercerticate12Reg
                Else
                    s2 = New CRTTransfercerticate12
                End If
            End If
            Da.Fill(ds, "TransferCertificate")
            s2.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = s2
        Catch ex As Exception
            ConClosed()

        End Try
    End Sub

    ''' <summary>
    ''' Admission register for MAINFORM.FinancialYear. SNo numbers the rows by admission number,
    ''' dates print in style 103 (dd/mm/yyyy), DOBName is appended in brackets with IsNull covering
    ''' a missing value, and Nationality is fixed text. A failed fill into ds is ignored, so the
    ''' report can open empty.
    ''' </summary>
    Sub AdmissionLedger()
        Try
            Dim Year As String = MAINFORM.FinancialYear
            ConOpen()
            Dim SqlString = "Select Row_Number() Over (Order by AdmissionNo) as  SNo,AdmissionNo,'REGISTER OF ADMISSIONS AND WITHDRAWALS OF '+@Year as Financialyear,Name,Father + '  ' + Mother as FMName,Permanentaddress,Fatherdetails as Occupation,CourseDetails1 + ' '+Course1 as Previouseschool,CONVERT(NVarchar(20),AdmissionDate  ,103) as AdmissionDate,CONVERT(NVarchar(20),DOB,103)+' ['+ISNULL(DOBName,'')+']' as  DOB,'INDIAN' As Nationality,Religion,Caste,Subcaste,Mothertongue ,AdmissionClass ,MediumofInstruction   from Master_Student Where AcademicYear=@Year Order by AdmissionNo"
            Da = New SqlClient.SqlDataAdapter(SqlString, Con_Open)
            AddParameter("@Year", Year)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim s2 As New Admissionregistery
            Try
                Da.Fill(ds, "AdmissionLedger")
            Catch ex As Exception

            End Try
            s2.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = s2
        Catch ex As Exception
            ConClosed()

        End Try
    End Sub
    ''' <summary>
    ''' Class attendance for one section and month. fromdate is split on "/", and the month key is
    ''' the third part, then "-", then the first part, each passed through Val. A value shaped
    ''' m/d/y, such as "07/01/y", gives "y-7" with the leading zero dropped. Fewer than three parts
    ''' throw, and the catch closes the connection.
    ''' </summary>
    Sub Attendancereport()
        Try
            ConOpen()
            Dim vals() As String = fromdate.Split("/")
            Dim SqlString = "Select * From Studentattendance Where  (Section=@Section) And Month=@Month"
            Da = New SqlClient.SqlDataAdapter(SqlString, Con_Open)
            AddParameter("@Section", textname1)
            AddParameter("@Month", Val(vals(2)) & "-" & Val(vals(0)))
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim s2 As New Classattendance
            Da.Fill(ds, "Studentattendance")
            s2.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = s2
        Catch ex As Exception
            ConClosed()
        End Try
    End Sub
    ''' <summary>
    ''' A student appears when either the class or the section matches; rows are sorted by Section,
    ''' then GroupData.
    ''' </summary>
    Sub Studentlist()
        Try
            ConOpen()
            Dim vals() As String = fromdate.Split("/")
            Dim SqlString = "Select * From VIEW_Student_Master Where  (Class=@Class) Or (Section=@Section) Order By Section,GroupData"
            Da = New SqlClient.SqlDataAdapter(SqlString, Con_Open)
            AddParameter("@Class", textname1)
            AddParameter("@Section", textname2)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim s2 As New Studentdata
            Da.Fill(ds, "VIEW_Student_Master")
            s2.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = s2
        Catch ex As Exception
            ConClosed()
        End Try
    End Sub
    Sub Feespendingreport()
        Try
            ConOpen()
            Dim SqlString = "Select * From Consolidatefeespending Where  (Class=@Class or @Class='') And Fees=@Fees"
            Da = New SqlClient.SqlDataAdapter(SqlString, Con_Open)
            AddParameter("@Class", textname1)
            AddParameter("@Fees", textname2)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim s2 As New Feespending
            Da.Fill(ds, "Consolidatefeespending")
            s2.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = s2
        Catch ex As Exception
            ConClosed()
        End Try
    End Sub

    ''' <summary>
    ''' Bus fee balances. The first SELECT lists students in Master_Busstudent with their bus,
    ''' stage, period, summed "Bus Fees" balance and count of such fee rows. The UNION ALL adds
    ''' students not enrolled on any bus whose bus fee balance is nonzero, grouped under "Bus
    ''' Balance". Both halves must keep the same fifteen columns in the same order.
    ''' </summary>
    Sub Bus_Feespendingreport()
        Try
            ' The search result is pasted into IN (...), so it must be a list of quoted bus names;
            ' "" means no route filter.
            Dim Value As String = busFeessearch()
            ConOpen()
            Dim wh As String = ""
            If Value <> "" Then
                wh = " and  BusRoute In (Select ID from Master_Busroute Where Busno In (Select ID from Master_Bus Where Name In (" & Value & " ) )) "
            End If
            ' Section shows "TC" for students with Tcadmitted 1. Period is Startdate in style 3
            ' (dd/mm/yy), followed by "-" and Enddate only when Enddate is set.
            Dim Where1 As String = " Select IDNo as ID, (Select Name from Master_Company where ID=1) as School," &
                "IsNull((Select  (Select Name from Master_Bus Where K.Busno=id)  from Master_busroute k  Where ID=M.BusRoute),'') as Groupby," &
                " (Select City from Master_Company where ID=1) as Address," &
                "'Report for Bus fees' as ReportTitle," &
                " (Select ' '+Name +'('+AdmissionNo+')' from Master_Student Where M.Student=ID) AS Name," &
                " (Select AdmissionNo from Master_Student Where M.Student=ID) AS AdmissionNo," &
                " (Select Name from Master_Class Where (Select Class  from Master_Student Where M.Student =ID) =ID) AS Class," &
                " (Select ControllerName from Master_Class Where (Select Class  from Master_Student Where M.Student =ID) =ID) as CID," &
                "(Select Case When  IsNull((Select Tcadmitted  from Master_Student Where M.Student =ID),0)=1 Then 'TC' Else Name End from Master_Section Where ID=(Select Section from Master_Student Where M.Student =ID)) AS Section," &
                "(Select CurrentacYear from Master_Student Where M.Student =ID) as AcademicYear," &
                "Convert(nvarchar(20),Startdate,3)+Case When Enddate is not null then '-'+IsNull(Convert(nvarchar(20),Enddate,3),'') else '' end as Period," &
                "(Select Name from Master_BusRoute Where ID=M.BusRoute) as Stage," &
                "(Select Sum(Balance)  from Master_studentclassfees Where Student=M.Student and Feestype='Bus Fees') as Balance," &
                "(Select Count(*)  from Master_studentclassfees Where Student=M.Student And FeesType='Bus Fees') as Due" &
                " from Master_Busstudent M where Student<>0  " & wh

            Dim Where2 As String = " Union All " &
               " Select Null as ID, (Select Name from Master_Company where ID=1) as School,'Bus Balance' as Groupby," &
               " (Select City from Master_Company where ID=1) as Address," &
               "'Report for Busfees' as ReportTitle," &
               " ' '+Name +'('+AdmissionNo+')'  AS Name," &
               "  AdmissionNo," &
               " (Select Name from Master_Section Where M.Section =ID) AS Class," &
               " (Select ControllerName from Master_Class Where M.Class =ID) as CID," &
               "(Select Case When  IsNull(Tcadmitted,0)=1 Then 'TC' Else Name End from Master_Section Where ID=M.Section) AS Section," &
               "CurrentacYear  as AcademicYear," &
               "Null as Period," &
                "(Select Name from Master_BusRoute Where ID=M.BusRoute) as Stage," &
               "(Select Sum(Balance)  from Master_studentclassfees Where Student=M.ID and Feestype='Bus Fees') as Balance," &
               "(Select Count(*)  from Master_studentclassfees Where Student=M.ID And FeesType='Bus Fees') as Due" &
               " from Master_student M Where ID Not In (Select Student from Master_BusStudent) And " &
               "(Select Sum(Balance)  from Master_studentclassfees Where Student=M.ID and Feestype='Bus Fees')<>0"


            ' Both halves run as one statement, and the combined rows fill the FeestypeBalance
            ' table in ds.
            Da = New SqlClient.SqlDataAdapter(Where1 & Where2, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim s2 As New Fees_Balance_BUS_SPL
            Da.Fill(ds, "FeestypeBalance")
            s2.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = s2
        Catch ex As Exception
            ConClosed()
        End Try
    End Sub


    ''' <summary>
    ''' Bonafide certificate. The chosen admission number is stored in the textname1 field, so it
    ''' stays there for later reports. The #accademic# marker in Descriptions is replaced by
    ''' MAINFORM.FinancialYear, and a null emis becomes "". On error, the message and the SQL text
    ''' go to Error_Update before the connection is closed.
    ''' </summary>
    Sub Bonofidecertificate()
        Dim SqlString As String = ""
        Try
            pc.Visible = True
            textname1 = Studentsearch(False, "Class Student")

            ConOpen()
            Dim Financialyear As String = MAINFORM.FinancialYear

            SqlString = "SELECT [AdmissionNo],[Headmaster],[Class],[Gender],[Section],[Schoolname],[Address1],[Address2],[Name] ,[RollNo],[AcademicYear],[Father],[Mother]  ,[Permanentaddress] ,[Presentaddress]  ,REPLACE([Descriptions],'#accademic#',@Year) AS Descriptions,Images,dob,isnull(emis,'') as emis FROM BONOFIDE Where (AdmissionNo=@AdmissionNo)"
            Da = New SqlClient.SqlDataAdapter(SqlString, Con_Open)
            AddParameter("@Year", Financialyear)
            AddParameter("@AdmissionNo", textname1)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim s As New Bonofide
            Da.Fill(ds, "BONOFIDE")
            s.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = s
        Catch ex As Exception
            Error_Update(ex.Message & SqlString)
            ConClosed()
        End Try
    End Sub
    Sub Atheleticcertificates(Optional ByVal MNC As String = "")
        Try
            ConOpen()
            Dim Name As Object = Studentsearch(True, "Class Student")
            If Name = "" Then
                Exit Sub
            End If
            Dim Financialyear As String = MAINFORM.FinancialYear
            Dim Events As String = InputBox("Name of the Event", "Event")
            Dim sqlstr = "SELECT [AdmissionNo],Convert(NVarchar(20),DOB,103) as DOB,DOBName,Emis," & _
"(Select HeadMaster from master_company where id=1) as [Headmaster]," & _
"(Select Classname from Master_Class Where B.Class=ID) as Class,Conduct as [Gender]," & _
"(Select Sectionname from Master_Section Where B.Section =ID) as Section," & _
"(Select Name+',' +City + '-'+PIN from master_company where id=1) as [Schoolname],(Select Zone from master_company where id=1) AS Zone,(Select Division from master_company where id=1) as Division,(Select Revenue from master_company where id=1) as Revenue,(Select Educational from master_company where id=1) as Educational,(Select Address1 from master_company where id=1) as [Address1],(Select Address2  from master_company where id=1) as [Address2],[Name] ,[RollNo],CurrentAcYear as [AcademicYear],[Father],[Mother] ,AadharNo as AadhaarNo , [Permanentaddress]+','+Phone AS [Permanentaddress]  ,Case When lower(Gender) Like '%Fe%' Then 'Daughter of' Else 'Son of' End as [Presentaddress]  ,CurrentAcYear AS Descriptions,(Select Images from Master_student where id=b.id) as Images,@Event as Selvan,'' as Son,IdentityMarks as Identity1,IdentityMarks2 as Identity2 FROM Master_Student b Where (AdmissionNo=@AdmissionNo)"
            If MNC = "C" Then
                Dim schoolname, schooladdress1, schooladdress2 As String
                schoolname = SingleString("Select Value1  from General_Settings Where Description='CUSTOM_SCHOOL'")
                schooladdress1 = SingleString("Select Value2  from General_Settings Where Description='CUSTOM_SCHOOL'")
                schooladdress2 = SingleString("Select Value3  from General_Settings Where Description='CUSTOM_SCHOOL'")

            End If
            Da = New SqlClient.SqlDataAdapter(sqlstr, Con_Open)
            AddParameter("@Event", Events)
            AddParameter("@AdmissionNo", Name)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim s As New Atheleticcertificate
            Try
                Da.Fill(ds, "BONOFIDE")
            Catch ex As Exception

            End Try
            s.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = s
        Catch ex As Exception
            ConClosed()
        End Try
    End Sub
    ''' <summary>
    ''' Conduct certificate with Gender fixed to 'GOOD'. In Descriptions, #accademic# becomes the
    ''' financial year and #personality# becomes the student's Conduct, or "" when that is null. The
    ''' subquery must find at most one student per admission number, or SQL Server raises an error.
    ''' </summary>
    Sub Conduct_Certificate()
        Try
            pc.Visible = True
            ConOpen()
            ' Stored in the shared field, so the selection stays visible to later reports.
            textname1 = Studentsearch(False, "All Fees Student")
            Dim Financialyear As String = MAINFORM.FinancialYear
            Dim SqlString = "SELECT [AdmissionNo],[Headmaster],[Class],'GOOD' AS [Gender],[Section],[Schoolname],[Address1],[Address2],[Name] ,[RollNo],[AcademicYear],[Father],[Mother]  ,[Permanentaddress] ,[Presentaddress]  ,REPLACE(REPLACE([Descriptions],'#accademic#',@Year),'#personality#',(Select IsNull(Conduct,'') From Master_Student Where AdmissionNo=@AdmissionNo)) AS Descriptions,emis  FROM CONDUCTCERTIFICATE Where (AdmissionNo=@AdmissionNo)"
            Da = New SqlClient.SqlDataAdapter(SqlString, Con_Open)
            AddParameter("@Year", Financialyear)
            AddParameter("@AdmissionNo", textname1)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim s As New Conductcertificate
            Try
                Da.Fill(ds, "BONOFIDE")
            Catch ex As Exception

            End Try
            s.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = s
        Catch ex As Exception
            ConClosed()
        End Try
    End Sub
    ''' <summary>
    ''' Lists Master_DaIlyactivities rows whose Date lies between fromdate and todate inclusive,
    ''' with the school details repeated on each row.
    ''' </summary>
    Sub Dailyactivities()
        Try
            ConOpen()
            If textname2 = "" Then
                textname2 = MAINFORM.Usertype.Tag
            End If
            Dim SqlString = "SELECT Date,(sELECT nAME From Master_Company where ID=1) as Schoolname,(sELECT Address1  From Master_Company where ID=1) as Address1,(sELECT Address2  From Master_Company where ID=1) as Address2,[Time],[Head],[Message],[Remarks] FROM [Master_DaIlyactivities] Where Date Between @FromDate and @ToDate"
            Da = New SqlClient.SqlDataAdapter(SqlString, Con_Open)
            AddParameter("@FromDate", fromdate)
            AddParameter("@ToDate", todate)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim s As New Dailyactivities
            Da.Fill(ds, "Master_DaIlyactivities")
            s.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = s
        Catch ex As Exception
            ConClosed()
        End Try
    End Sub
    ''' <summary>
    ''' Activities for the student whose admission number is in textname1. Studentname joins the
    ''' name, roll number, admission number and section, and a null in any part leaves it null.
    ''' </summary>
    Sub Extraactivities()
        Try
            ConOpen()
            If textname2 = "" Then
                textname2 = MAINFORM.Usertype.Tag
            End If
            Dim SqlString = "SELECT Date,(sELECT 'Name:'+Name+',RollNo:'+RollNo+',AdmissionNo:'+AdmissionNo+',Class:'+(Select Name From master_Section Where ID=M.Section)   From Master_Student M where ID=S.Student) as Studentname,(sELECT nAME From Master_Company where ID=1) as Schoolname,(sELECT Address1  From Master_Company where ID=1) as Address1,(sELECT Address2  From Master_Company where ID=1) as Address2,[Time],[Head],[Message],[Remarks] FROM [Master_Studentactivities] S Where (select AdmissionNo From Master_Student Where ID=S.Student)=@AdmissionNo"
            Da = New SqlClient.SqlDataAdapter(SqlString, Con_Open)
            AddParameter("@AdmissionNo", textname1)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim s As New Studentactivities
            Da.Fill(ds, "Master_Studentactivities")
            s.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = s
        Catch ex As Exception
            ConClosed()
        End Try
    End Sub
    ''' <summary>
    ''' Marks for one exam and one section. The section ID is looked up by the name in textname2,
    ''' with quotes doubled. The name itself only feeds the heading "REPORT FOR &lt;exam&gt; TO
    ''' &lt;section&gt;".
    ''' </summary>
    Sub Marklist()
        Try
            ConOpen()
            Dim vals() As String = fromdate.Split("/")
            Dim Str As String
            Dim Section As Integer
            Section = SingleInteger("Select ID from Master_Section Where Name='" & Replace(textname2, "'", "''") & "'", False)
            Str = "SELECT 'REPORT FOR '+@Exam+'  TO '+@SectionName AS Reportname,(Select Name from Master_Company Where ID=1) as Schoolname,(Select Address1  from Master_Company Where ID=1) as Address1,(Select Address2  from Master_Company Where ID=1) as Address2,[Student],[Subject],[Minimum],[Maximum],[Mark],[Result] FROM [View_Studentmarklist] Where Exam=@Exam " & _
                " And  Section=@Section"
            Da = New SqlClient.SqlDataAdapter(Str, Con_Open)
            AddParameter("@Exam", textname1)
            AddParameter("@SectionName", textname2)
            AddParameter("@Section", Section)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim s As New CRTMarklist
            Da.Fill(ds, "View_Studentmarklist")
            s.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = s
        Catch ex As Exception
            ConClosed()
        End Try
    End Sub
    ''' <summary>
    ''' Marks for one student across all exams; TITLELabel_Click does not call it. The admission
    ''' number in textname1 is turned into the student ID used by the filter, and into a heading
    ''' built from admission number, name, roll number and section.
    ''' </summary>
    Sub studentMarklist()
        Try
            ConOpen()
            Dim vals() As String = fromdate.Split("/")
            Dim ID As Integer = SingleInteger("Select ID from Master_Student Where AdmissionNo='" & Replace(textname1, "'", "''") & "'", False)
            Dim name As String = SingleString("Select 'AdmissionNo:'+ AdmissionNo+' Name: '+ Name+ ' RollNo: '+RollNo + ' Class:'+(Select Name from Master_Section Where M.Section=ID) from Master_Student M Where AdmissionNo='" & Replace(textname1, "'", "''") & "'")
            Dim Str As String = "SELECT 'REPORT FOR '+@Title AS Reportname,Exam,(Select Name from Master_Company Where ID=1) as Schoolname,(Select Address1  from Master_Company Where ID=1) as Address1,(Select Address2  from Master_Company Where ID=1) as Address2,[Student],[Subject],[Minimum],[Maximum],[Mark],[Result] FROM [View_Studentmarklist] Where StudentID=@StudentID"
            Da = New SqlClient.SqlDataAdapter(Str, Con_Open)
            AddParameter("@Title", name)
            AddParameter("@StudentID", ID)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim s As New CRTStudentmarklist
            Da.Fill(ds, "View_Studentmarklist")
            s.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = s
        Catch ex As Exception
            ConClosed()
        End Try
    End Sub
    ''' <summary>
    ''' All Studentattendance rows for the admission number in textname1, shown with
    ''' shortattendancereports.
    ''' </summary>
    Sub IN_Attendancereport()
        Try
            ConOpen()
            Dim vals() As String = fromdate.Split("/")
            Dim SqlString = "Select * From Studentattendance Where  (AdmissionNo=@AdmissionNo)"
            Da = New SqlClient.SqlDataAdapter(SqlString, Con_Open)
            AddParameter("@AdmissionNo", textname1)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim s2 As New shortattendancereports
            Da.Fill(ds, "Studentattendance")
            s2.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = s2
        Catch ex As Exception
            ConClosed()
        End Try
    End Sub
    ''' <summary>
    ''' Runs the dispatcher with whatever Lreport and filter fields are currently set.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        TITLELabel_Click()
    End Sub
End Class
