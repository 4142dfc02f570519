Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing.Printing
Imports CrystalDecisions.Shared

Partial Public Class frmStudentform
    Inherits System.Windows.Forms.Form

#Region "Report"

    ''' <summary>
    ''' Builds one month's attendance for the chosen sections as a CTE of four Union All parts with
    ''' the same columns. The first part holds every daily record with a two-digit day. The next
    ''' three give, per student, the count of Status=1 rows tagged 'P', the count of Status=0 rows
    ''' tagged 'A', and the count of all rows tagged 'T'. The result fills the Classattendance
    ''' report in the viewer, and cancelling either prompt leaves the viewer as it was.
    ''' </summary>
    Public Sub Attendancereport()
        Try
            ConOpen()
            Dim Dates As Object
            Dates = Datesearch()
            ' An empty answer from the date prompt ends the report with nothing shown.
            If Dates = "" Then
                Exit Sub
            End If
            Dim A1 As String = Dates.ToString
            ' The date text is split on '/' and read as day/month/year, so words1(1) is the month
            ' and words1(2) the year. Val strips leading zeros, so a month part of "03" becomes 3.
            ' That matches the SQL key built from Year(Date)+'-'+Month(Date), where months also
            ' have no padding.
            Dim words1 As String() = A1.Split(New Char() {"/"c})
            Dim Cls As Object
            Cls = Classsearch()
            ' Classsearch gives the chosen section names as quoted SQL literals, which go straight
            ' into the In (...) lists and into the report title. 'NO SECTION' or an empty answer
            ' cancels.
            If Cls = "'NO SECTION'" Or Cls = "" Then
                Exit Sub
            End If
            Dim Query As String = ""
            ' Each part repeats the company name and address from Master_Company row 1 and looks
            ' up the student's name, admission number and section through nested subqueries, so
            ' the Union All columns line up by position.
            Query = " With T as ("
            ' Days below 10 get a leading zero, so day 7 becomes '07' and every day value has two
            ' characters. Status is the raw mark for that day.
            Query += "" & _
                             " select " & _
                                        "(Select Name from Master_Company  where ID=1) as School," & _
                        "(Select Address1 +' '+City  from Master_Company  where ID=1) as Address1," & _
                                        "(Select Name+'-'+AdmissionNo from Master_Student Where S.Student=ID) as Student," & _
                                        "(Select AdmissionNo from Master_Student Where S.Student=ID) as AdmissionNo," & _
                                        "(Select (Select Name from Master_Section  Where Ms.Section = ID)  " & _
                                        "from Master_Student MS Where S.Student=ID) as Section," & _
                                        "(Select (Select Name from Master_Section  Where Ms.Section = ID)  " & _
                                        "from Master_Student MS Where S.Student=ID) as Description," & _
                                        "Status," & _
                                        "(Case When Len(Day(Date))=1 Then '0'+CONVERT(NVarchar(20),Day(Date)) Else CONVERT(NVarchar(20),Day(Date))  End)  as Day," & _
                                        "Convert(NVarchar(20),Year(Date))+'-'+" & _
                                        "Convert(Nvarchar(20),Month(Date)) as Month from Studentattendance_Body S" & _
                                        " Where Convert(NVarchar(20),Year(Date))+'-'+" & _
                                        "Convert(Nvarchar(20),Month(Date))='" & _
                                         Val(words1(2)) & "-" & Val(words1(1)) & _
                                         "' And (Select (Select Name from Master_Section  Where Ms.Section = ID)  " & _
                                         "from Master_Student MS Where S.Student=ID) In (" & Cls & ")"

            ' Union All keeps every row, whereas a plain Union would merge identical rows, such as
            ' two records of one student on the same day.
            Query += " Union All"

            ' Present summary: one row per student for the month, with Status holding the count of
            ' Status=1 days and Day holding 'P' in place of a day number. Grouping by the month
            ' key and Student keeps the correlated subqueries on S.Student valid in the grouped
            ' select.
            Query += " select " & _
                 "(Select Name from Master_Company  where ID=1) as School," & _
                  "(Select Address1 +' '+City  from Master_Company  where ID=1) as Address1," & _
                 "(Select Name+'-'+AdmissionNo from Master_Student Where S.Student=ID) as Student," & _
                  "(Select AdmissionNo from Master_Student Where S.Student=ID) as AdmissionNo," & _
                                        "(Select (Select Name from Master_Section  Where Ms.Section = ID)  " & _
                                        "from Master_Student MS Where S.Student=ID) as Section," & _
                                        "(Select (Select Name from Master_Section  Where Ms.Section = ID)  " & _
                                        "from Master_Student MS Where S.Student=ID) as Description," & _
                     "Count(*) as Status," & _
                    "'P' as Day ," & _
               "Convert(NVarchar(20),Year(Date))+'-'+" & _
        "Convert(Nvarchar(20),Month(Date)) as Month from Studentattendance_Body S" & _
         " Where Convert(NVarchar(20),Year(Date))+'-'+" & _
        "Convert(Nvarchar(20),Month(Date))='" & _
       Val(words1(2)) & "-" & Val(words1(1)) & _
                "'  And (Select (Select Name from Master_Section  Where Ms.Section = ID)  " & _
                                         "from Master_Student MS Where S.Student=ID) In (" & Cls & ") And Status=1" & _
        " Group By Convert(NVarchar(20),Year(Date))+'-'+" & _
        "Convert(Nvarchar(20),Month(Date)),Student"

            Query += " Union All"

            ' Absent summary, in the same shape with Status=0 and Day 'A'. A student with no
            ' absences gets no 'A' row.
            Query += " select " & _
                                "(Select Name from Master_Company  where ID=1) as School," & _
                                  "(Select Address1 +' '+City  from Master_Company  where ID=1) as Address1," & _
                                        "(Select Name+'-'+AdmissionNo from Master_Student Where S.Student=ID) as Student," & _
                                        "(Select AdmissionNo from Master_Student Where S.Student=ID) as AdmissionNo," & _
                                              "(Select (Select Name from Master_Section  Where Ms.Section = ID)  " & _
                                        "from Master_Student MS Where S.Student=ID) as Section," & _
                                        "(Select (Select Name from Master_Section  Where Ms.Section = ID)  " & _
                                        "from Master_Student MS Where S.Student=ID) as Description," & _
                                        "Count(*) as Status,'A' as Day ," & _
                                        "Convert(NVarchar(20),Year(Date))+'-'+" & _
                                        "Convert(Nvarchar(20),Month(Date)) as Month" & _
                                       " from Studentattendance_Body S" & _
                                       " Where Convert(NVarchar(20),Year(Date))+'-'+" & _
                                        "Convert(Nvarchar(20),Month(Date))='" & _
                                       Val(words1(2)) & "-" & Val(words1(1)) & _
                                       "'  And (Select (Select Name from Master_Section  Where Ms.Section = ID)  " & _
                                         "from Master_Student MS Where S.Student=ID) In (" & Cls & ") And Status=0" & _
                                          " Group By Convert(NVarchar(20),Year(Date))+'-'+" & _
                                         "Convert(Nvarchar(20),Month(Date)),Student"

            Query += " Union All"

            ' Total summary: there is no Status filter, so Day 'T' counts every record of the
            ' student in the month. For example, 20 present and 2 absent give 22 when those are
            ' the only two statuses.
            Query += " select " & _
                        "(Select Name from Master_Company  where ID=1) as School," & _
                        "(Select Address1 +' '+City  from Master_Company  where ID=1) as Address1," & _
                                        "(Select Name+'-'+AdmissionNo from Master_Student Where S.Student=ID) as Student," & _
                                        "(Select AdmissionNo from Master_Student Where S.Student=ID) as AdmissionNo," & _
                                        "(Select (Select Name from Master_Section  Where Ms.Section = ID)  " & _
                                        "from Master_Student MS Where S.Student=ID) as Section," & _
                                        "(Select (Select Name from Master_Section  Where Ms.Section = ID)  " & _
                                        "from Master_Student MS Where S.Student=ID) as Description," & _
                                        "Count(*) as Status,'T' as Day ," & _
                                        "Convert(NVarchar(20),Year(Date))+'-'+" & _
                                        "Convert(Nvarchar(20),Month(Date)) as Month" & _
                                        " from Studentattendance_Body S" & _
                                       " Where Convert(NVarchar(20),Year(Date))+'-'+" & _
                                        "Convert(Nvarchar(20),Month(Date))='" & _
                                       Val(words1(2)) & "-" & Val(words1(1)) & _
                                       "'  And (Select (Select Name from Master_Section  Where Ms.Section = ID)  " & _
                                         "from Master_Student MS Where S.Student=ID) In (" & Cls & ")" & _
                                          " Group By Convert(NVarchar(20),Year(Date))+'-'+" & _
                                         "Convert(Nvarchar(20),Month(Date)),Student"

            Query += " )SELECT [School],[Address1],[Student],"
            ' Cls is spliced in as an SQL expression, so a single section 'X' yields 'X' + ' Class
            ' Report', that is "X Class Report".
            Query += "" & Cls & " + ' Class Report' as Report,"

            Query += "[Status] ,[Day] " & _
                " FROM T"

            ' Da and DT are not declared here, so each report run replaces the adapter and table
            ' they held.
            Da = New SqlClient.SqlDataAdapter(Query, Con_Open())
            DT = New DataTable
            Da.Fill(DT)

            Dim DS As New DataSet
            Dim CRpt As New Classattendance
            ' Crystal matches DataSet tables to the report's tables by name, so "Classattendance"
            ' must stay the name the report was built on. The adapter runs the query again for
            ' this fill.
            Da.Fill(DS, "Classattendance")
            CRpt.SetDataSource(DS)

            CrystalReportViewer1.ReportSource = CRpt
        Catch ex As Exception
            ' Any failure lands here, closes the connection and shows nothing. ConClosed is not
            ' reached when the report succeeds.
            ConClosed()
        End Try


    End Sub


    Private Sub ByContactToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByContactToolStripMenuItem.Click
        Attendancereport()
    End Sub

    Private Sub BTN_TCIssued_Click(sender As Object, e As EventArgs) Handles BTN_TCIssued.Click
        Try
            ' Errors from the TC report are dropped here without a message.
            ByTCIssued()
        Catch ex As Exception

      End Try
    End Sub

    Private Sub ClasswiseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClasswiseToolStripMenuItem.Click
        ByNEWAdmissionSection("Class")
    End Sub

    Private Sub ClassMarkListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClassMarkListToolStripMenuItem.Click
        Class_Marklist()
    End Sub
    ''' <summary>
    ''' Asks for the exam(s) first and then the section(s). Both answers are quoted lists used in In
    ''' (...) filters, and either cancel token ends the report. Each Exams_MarkList row of a
    ''' matching student and exam becomes one line with the subject name, the subject code in Type
    ''' and the mark, bound to StudentClassMark through the "Exammark" table.
    ''' </summary>
    Public Sub Class_Marklist()
        Try
            ConOpen()
            Dim Exam As Object
            Exam = Class_Exam()
            If Exam = "'NO SECTION'" Or Exam = "" Then
                Exit Sub
            End If
            Dim Cls As Object
            Cls = Classsearch()
            If Cls = "'NO SECTION'" Or Cls = "" Then
                Exit Sub
            End If
            Dim Type As String = Cls.ToString
            ' Quotes are removed only for display, so the answer 'A','B' shows as Class:A,B.
            Dim Type1 As String = Type.Replace("'", "")
            ' The student's section is found by two nested lookups, from student to section ID to
            ' section name, and compared by name, so two sections that share a name both match.
            Dim Query As String = "Select " & _
                " (Select Name from Master_Company Where ID=1) as School," & _
               "(Select Address1 +', '+Address2+' '+City  from Master_Company Where ID=1) as Address," & _
                "(Select Name +' ('+AdmissionNo+')' From Master_Student Where ID=E.Student ) as Student," & _
                "'Class:" & Type1 & "' as Class," & _
                " (Select Name  from Master_Exam Where ID=E.Exam ) as Exam ," & _
                "(Select Name from Master_Examsubject Where ID=E.Subject ) as Subject ," & _
                "(Select Subjectcode from Master_Examsubject Where ID=E.Subject ) as Type ," & _
                "Mark  " & _
                " from Exams_MarkList E Where  " & _
                " (Select Name from Master_Section Where ID=(Select Section From Master_Student Where ID=E.Student ) ) In (" & Cls & ") And (Select Name  from Master_Exam Where ID=E.Exam ) In (" & _
                " " & Exam & ")"

            Da = New SqlClient.SqlDataAdapter(Query, Con_Open())
            DT = New DataTable
            Da.Fill(DT)

            Dim DS As New DataSet
            Dim CRpt As New StudentClassMark
            Da.Fill(DS, "Exammark")
            CRpt.SetDataSource(DS)

            CrystalReportViewer1.ReportSource = CRpt

        Catch ex As Exception
            ConClosed()
        End Try
    End Sub

    ''' <summary>
    ''' Produces four kinds of row per student and exam, told apart by the Type suffix. Subject
    ''' code+'/M' carries the mark and code+'/G' the grade. 'T/M' carries the marks summed per
    ''' subject name, and 'T/G' the grade of that sum. Grades come from the Marklist_Gradeslab rows
    ''' whose Type is the subject code and whose Min..Max range holds the mark.
    ''' </summary>
    Public Sub Class_Marklist_Grade()
        Try
            ConOpen()


            Dim Exam As Object
            Exam = Class_Exam()
            If Exam = "'NO SECTION'" Or Exam = "" Then
                Exit Sub
            End If
            Dim Cls As Object
            Cls = Classsearch()
            If Cls = "'NO SECTION'" Or Cls = "" Then
                Exit Sub
            End If
            Dim Type As String = Cls.ToString
            Dim Type1 As String = Type.Replace("'", "")
            ' The mark is converted to text because the grade parts return slab names in the same
            ' column. Union All takes the column name Grade and its type from this first part, and
            ' mixing numbers with text would make SQL Server try to turn grade names into numbers.
            Dim Query As String = "Select " & _
                " (Select Name from Master_Company Where ID=1) as School," & _
               "(Select Address1 +', '+Address2+' '+City  from Master_Company Where ID=1) as Address," & _
                "(Select Name +' ('+AdmissionNo+')' From Master_Student Where ID=E.Student ) as Student," & _
                "'Class:" & Type1 & "' as Class," & _
                " (Select Name  from Master_Exam Where ID=E.Exam ) as Exam ," & _
                "(Select Name from Master_Examsubject Where ID=E.Subject ) as Subject ," & _
                "(Select Subjectcode from Master_Examsubject Where ID=E.Subject )+'/M' as Type ," & _
                "Convert(NVarchar(20),Mark) as Grade  " & _
                " from Exams_MarkList E Where  " & _
                " (Select Name from Master_Section Where ID=(Select Section From Master_Student Where ID=E.Student ) ) In (" & Cls & ") And (Select Name  from Master_Exam Where ID=E.Exam ) In (" & _
                " " & Exam & ")"

            ' A mark outside every slab of its subject code, or a code with no slabs, leaves the
            ' grade NULL.
            Query += " Union All  " & _
                        " Select  " & _
                        "(Select Name from Master_Company Where ID=1) as School," & _
                       "(Select Address1 +', '+Address2+' '+City  from Master_Company Where ID=1) as Address," & _
                        "(Select Name +' ('+AdmissionNo+')' From Master_Student Where ID=E.Student ) as Student," & _
                        "'Class:" & Type1 & "' as Class," & _
                        " (Select Name  from Master_Exam Where ID=E.Exam ) as Exam ," & _
                        "(Select Name from Master_Examsubject Where ID=E.Subject ) as Subject ," & _
                       "(Select Subjectcode from Master_Examsubject Where ID=E.Subject )+'/G' as Type ," & _
                       "(Select Name from Marklist_Gradeslab Where Type=(Select Subjectcode from Master_Examsubject Where ID=E.Subject ) And E.Mark Between Min And Max  )  " & _
                        " from Exams_MarkList E Where  " & _
                        " (Select Name from Master_Section Where ID=(Select Section From Master_Student Where ID=E.Student ) ) In (" & Cls & ") And (Select Name  from Master_Exam Where ID=E.Exam ) In (" & _
                        " " & Exam & ")"

            ' The derived table T drops rows whose subject code is empty or NULL, then sums the
            ' marks per student, exam and subject name. Two records whose subjects share a name,
            ' say with marks 40 and 35, give one T/M row of 75.
            Query += " Union All  " & _
                        " Select (Select Name from Master_Company Where ID=1) as School," & _
                        "(Select Address1 +', '+Address2+' '+City  from Master_Company Where ID=1) as Address," & _
                        "Student ,Class ,Exam ,Subject,'T/M' as Type ," & _
                        "Convert(NVarchar(20),Sum(Mark)) as Mark from (Select  (Select Name +' ('+AdmissionNo+')' From Master_Student Where ID=E.Student ) as Student," & _
                        "'Class:" & Type1 & "' as Class," & _
                        " (Select Name  from Master_Exam Where ID=E.Exam ) as Exam ," & _
                       "(Select Name from Master_Examsubject Where ID=E.Subject ) as Subject,(Select Subjectcode from Master_Examsubject Where ID=E.Subject ) as SCode ," & _
                        "E.Mark   " & _
                        " from Exams_MarkList E Where  " & _
                        "(Select Name from Master_Section Where ID=(Select Section From Master_Student Where ID=E.Student ) ) In (" & Cls & ") And (Select Name  from Master_Exam Where ID=E.Exam ) In (" & _
                        " " & Exam & "))T Where SCode <>'' Group By Student,Subject  ,Exam ,Class"

            ' Same grouping as T/M, but the sum is graded. Max(SCode) picks one code from the
            ' group to choose the slab set, so 75 is looked up among that code's ranges.
            Query += " Union All  " & _
                        " Select (Select Name from Master_Company Where ID=1) as School," & _
                        "(Select Address1 +', '+Address2+' '+City  from Master_Company Where ID=1) as Address," & _
                        "Student ,Class ,Exam ,Subject,'T/G' as Type ," & _
                        "(Select Name from Marklist_Gradeslab Where Type=Max(SCode) And Sum(Mark) Between Min And Max ) as Mark from (Select  (Select Name +' ('+AdmissionNo+')' From Master_Student Where ID=E.Student ) as Student," & _
                        "'Class:" & Type1 & "' as Class," & _
                        " (Select Name  from Master_Exam Where ID=E.Exam ) as Exam ," & _
                       "(Select Name from Master_Examsubject Where ID=E.Subject ) as Subject,(Select Subjectcode from Master_Examsubject Where ID=E.Subject ) as SCode ," & _
                        "E.Mark   " & _
                        " from Exams_MarkList E Where  " & _
                        "(Select Name from Master_Section Where ID=(Select Section From Master_Student Where ID=E.Student ) ) In (" & Cls & ") And (Select Name  from Master_Exam Where ID=E.Exam ) In (" & _
                        " " & Exam & ") )T Where SCode <>'' Group By Student,Subject  ,Exam ,Class"

            Da = New SqlClient.SqlDataAdapter(Query, Con_Open())
            DT = New DataTable
            Da.Fill(DT)

            Dim DS As New DataSet
            Dim CRpt As New StudentClassMarkWithGrade
            Da.Fill(DS, "Exammark")
            CRpt.SetDataSource(DS)

            CrystalReportViewer1.ReportSource = CRpt

        Catch ex As Exception
            ConClosed()
        End Try
    End Sub
    ''' <summary>
    ''' Grade-only version with three kinds of row. There is a grade per subject (code+'/G') and a
    ''' graded total per subject name ('T/G'). There is also one overall 'Grade' row per student and
    ''' exam, which grades the average mark across the class's subjects using the slabs whose Type
    ''' is empty. Output goes to StudentClassGrade.
    ''' </summary>
    Public Sub Class_Gradelist()
        Try
            ConOpen()


            Dim Exam As Object
            Exam = Class_Exam()
            If Exam = "'NO SECTION'" Or Exam = "" Then
                Exit Sub
            End If
            Dim Cls As Object
            Cls = Classsearch()
            If Cls = "'NO SECTION'" Or Cls = "" Then
                Exit Sub
            End If
            Dim Type As String = Cls.ToString
            Dim Type1 As String = Type.Replace("'", "")

            Dim Query As String = " "
            ' ii is the number of distinct subject names in Master_ExamSubject for the class whose
            ' section is named Type1. It is the divisor for the overall grade below.
            Dim ii As Integer = SingleInteger("SELECT COUNT(*) FROM (Select dISTINCT(nAME) from Master_ExamSubject Where Class =(Select cLASS from Master_Section Where Name='" & Type1 & "'))t", False)
            Query += " Select  " & _
                   "(Select Name from Master_Company Where ID=1) as School," & _
                  "(Select Address1 +', '+Address2+' '+City  from Master_Company Where ID=1) as Address," & _
                   "(Select Name +' ('+AdmissionNo+')' From Master_Student Where ID=E.Student ) as Student," & _
                   "'Class:" & Type1 & "' as Class," & _
                   " (Select Name  from Master_Exam Where ID=E.Exam ) as Exam ," & _
                   "(Select Name from Master_Examsubject Where ID=E.Subject ) as Subject ," & _
                  "(Select Subjectcode from Master_Examsubject Where ID=E.Subject )+'/G' as Type ," & _
                  "(Select Name from Marklist_Gradeslab Where Type=(Select Subjectcode from Master_Examsubject Where ID=E.Subject ) And E.Mark Between Min And Max  ) as Grade " & _
                   " from Exams_MarkList E Where  " & _
                   " (Select Name from Master_Section Where ID=(Select Section From Master_Student Where ID=E.Student ) ) In (" & Cls & ") And (Select Name  from Master_Exam Where ID=E.Exam ) In (" & _
                   " " & Exam & ")"

            Query += " Union All  " & _
                        " Select (Select Name from Master_Company Where ID=1) as School," & _
                        "(Select Address1 +', '+Address2+' '+City  from Master_Company Where ID=1) as Address," & _
                        "Student ,Class ,Exam ,Subject,'T/G' as Type ," & _
                        "(Select Name from Marklist_Gradeslab Where Type=Max(SCode) And Sum(Mark) Between Min And Max ) as Mark from (Select  (Select Name +' ('+AdmissionNo+')' From Master_Student Where ID=E.Student ) as Student," & _
                        "'Class:" & Type1 & "' as Class," & _
                        " (Select Name  from Master_Exam Where ID=E.Exam ) as Exam ," & _
                       "(Select Name from Master_Examsubject Where ID=E.Subject ) as Subject,(Select Subjectcode from Master_Examsubject Where ID=E.Subject ) as SCode ," & _
                        "E.Mark   " & _
                        " from Exams_MarkList E Where  " & _
                        "(Select Name from Master_Section Where ID=(Select Section From Master_Student Where ID=E.Student ) ) In (" & Cls & ") And (Select Name  from Master_Exam Where ID=E.Exam ) In (" & _
                        " " & Exam & ") )T Where SCode <>'' Group By Student,Subject  ,Exam ,Class"
            ' The overall row sums every mark of the student in the exam, with no subject-code
            ' filter, and divides by ii. For example, 360 marks over 4 subjects gives 90, which is
            ' graded by the slabs with Type=''.
            Query += " Union All  " & _
                        " Select (Select Name from Master_Company Where ID=1) as School," & _
                        "(Select Address1 +', '+Address2+' '+City  from Master_Company Where ID=1) as Address," & _
                        "Student ,'Class:" & Type1 & "' as Class ," & _
                        "Exam ,'Total' as Subject," & _
                        "'Grade' as Type ," & _
                       "(Select Name from Marklist_Gradeslab Where Type='' And Sum(Mark)/" & ii & " Between Min And Max ) as Mark from (Select  (Select Name +' ('+AdmissionNo+')' From Master_Student Where ID=E.Student ) as Student," & _
                        " (Select Name  from Master_Exam Where ID=E.Exam ) as Exam ,E.Mark   " & _
                        " from Exams_MarkList E Where  " & _
                        "(Select Name from Master_Section Where ID=(Select Section From Master_Student Where ID=E.Student ) ) In (" & Cls & ") And (Select Name  from Master_Exam Where ID=E.Exam ) In (" & _
                        " " & Exam & ") )T Group By Student  ,Exam "

            Da = New SqlClient.SqlDataAdapter(Query, Con_Open())
            DT = New DataTable
            Da.Fill(DT)

            Dim DS As New DataSet
            Dim CRpt As New StudentClassGrade
            Da.Fill(DS, "Exammark")
            CRpt.SetDataSource(DS)

            CrystalReportViewer1.ReportSource = CRpt

        Catch ex As Exception
            ConClosed()
        End Try
    End Sub
    Private Sub ByCoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByCoToolStripMenuItem.Click
        ByCommunity()
    End Sub
    Private Sub ByCommunitylistToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByCommunitylistToolStripMenuItem.Click
        ByComunityList()
    End Sub
    ''' <summary>
    ''' Lists students of the chosen communities, matched against Caste, in the chosen sections,
    ''' ordered by section name and then student name. Each row has the first letter of the gender,
    ''' the DOB as dd/mm/yyyy and a "Class:..., Section:..." group heading. Output goes to
    ''' CRT_Sectiondata through the "Section_Data" table. Unlike the report methods above, its catch
    ''' does not call ConClosed.
    ''' </summary>
    Public Sub ByComunityList()
        Try
            ConOpen()
            Dim Community As Object
            Community = Community_Search()
            If Community = "'NO SECTION'" Or Community = "" Then
                Exit Sub
            End If
            Dim Cls As Object
            Cls = Classsearch()
            If Cls = "'NO SECTION'" Or Cls = "" Then
                Exit Sub
            End If
            ' Quotes are stripped for the title only, so 'X' gives "X Community". The quoted form
            ' stays in the Caste filter.
            Dim By As String = Community.ToString.Replace("'", "")
            Dim Query As String
            Query = "Select (Select Name from Master_Company where ID=1) as School,'" & By & " Community' as ReportTitle,(Select City from Master_Company where ID=1) as Address,RollNo,Name,AdmissionNo,Left(IsNull(Gender,''),1) as Gender,Convert(NVarchar(20),DOB,103) as DOB,'Class:'+(Select Name  from Master_Class  Where M.Class =ID)+', Section:'+(Select Name  from Master_Section Where M.Section =ID) as Groupname,(Select Name  from Master_Section Where M.Section =ID) as Section ,Phone ,Father " & _
                          " from Master_Student M Where Caste In (" & Community & ") And (Select Name  from Master_Section Where M.Section =ID) In  (" & Cls & ") Order By (Select Name  from Master_Section Where M.Section =ID),Name"

            Da = New SqlClient.SqlDataAdapter(Query, Con_Open())
            DT = New DataTable
            Da.Fill(DT)

            Dim DS As New DataSet
            Dim CRpt As New CRT_Sectiondata

            Da.Fill(DS, "Section_Data")
            CRpt.SetDataSource(DS)

            CrystalReportViewer1.ReportSource = CRpt
        Catch ex As Exception

        End Try
    End Sub


    Private Sub Classmarklistwithgrade_Click(sender As Object, e As EventArgs) Handles Classmarklistwithgrade.Click
        Try
            ' Errors from the graded mark list are dropped without a message.
            ' Class_Marklist_Grade's own catch already closes the connection.
            Class_Marklist_Grade()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BTNGradeList_Click(sender As Object, e As EventArgs) Handles BTNGradeList.Click
        Class_Gradelist()
    End Sub
    Private Sub BTNCommunityBG_Click(sender As Object, e As EventArgs) Handles BTNCommunityBG.Click
        ByCommunityBG()
    End Sub


    Private Sub ToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem7.Click
        BySection("", " Class Wise ")
    End Sub

    Private Sub ByTransportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByTransportToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' The three BySectionAll calls split students by transport. Each passes a filter fragment
    ''' starting with " And" that tests the Bus and Hostel flags, with NULL read as 0. A student
    ''' with both flags appears in both the Bus list and the Hostel list, and not in the Regular
    ''' list.
    ''' </summary>
    Private Sub ByBusToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByBusToolStripMenuItem.Click
        BySectionAll(" And IsNull(Bus,0)=1 ", "Bus ", "Bus")
    End Sub

    Private Sub ByHostelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByHostelToolStripMenuItem.Click
        BySectionAll("  And IsNull(Hostel,0)=1 ", "Hostel ", "")
    End Sub

    Private Sub ByOthersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByOthersToolStripMenuItem.Click
        BySectionAll("  And IsNull(Bus,0)=0  And IsNull(Hostel,0)=0  ", "Regular ", "")
    End Sub

#End Region
End Class
