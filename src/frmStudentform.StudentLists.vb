Imports System.Data.Sql
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class frmStudentform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The extra text is appended straight after [Groupfield] in By_Student's column list, so it
    ''' starts with a comma. This variant adds the student photo and school logo columns.
    ''' </summary>
    Private Sub BTN_Student_With_Photo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Student_With_Photo.Click
        Try
            By_Student(",[Images],[Logo]")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' An empty string leaves the column list unchanged, giving the report without Images and Logo.
    ''' </summary>
    Private Sub BTN_Student_Without_Photo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Student_Without_Photo.Click
        Try
            By_Student("")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Shows the section picker with its defaults and returns its SectionStr on OK; cancel or any
    ''' error returns "". Callers splice the result into IN (...) lists and also treat the value 'NO
    ''' SECTION' as no choice.
    ''' </summary>
    Public Function Classsearch() As String
        Try
            Dim Str As String = ""
            Using frm As New frmClasssearch
                If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Str = frm.SectionStr
                End If
            End Using
            Return Str
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Same dialog with Types set to "Class". Returns "" on cancel or error.
    ''' </summary>
    Public Function ClassName_search() As String
        Try
            Dim Str As String = ""
            Using frm As New frmClasssearch
                frm.Types = "Class"
                If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Str = frm.SectionStr
                End If
            End Using
            Return Str
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Lets the user pick from the distinct Reasonofdiscount values in Master_Studentclassfees.
    ''' ByDiscountSection uses the result both in its IN list and, with quotes removed, as the
    ''' report title.
    ''' </summary>
    Public Function Discount_search() As String
        Try
            Dim Str As String = ""
            Using frm As New frmClasssearch
                frm.Types = "Discount"
                frm.Query = "Select Distinct Reasonofdiscount from Master_Studentclassfees"
                frm.Text = "Discount"
                If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Str = frm.SectionStr
                End If
            End Using
            Return Str
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Offers class names ordered by ControllerName, then Name, through ClassQry.
    ''' ByNEWAdmissionSection compares the result with Master_Class names.
    ''' </summary>
    Public Function Class_search() As String
        Try
            Dim Str As String = ""
            Using frm As New frmClasssearch
                frm.ClassQry = "select Name  from Master_Class  Order BY ControllerName ,Name"
                If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Str = frm.SectionStr
                End If
            End Using
            Return Str
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Offers the distinct Caste values across all students.
    ''' </summary>
    Public Function Community_Search() As String
        Try
            Dim Str As String = ""
            Using frm As New frmClasssearch
                frm.ClassQry = "Select Distinct Caste from Master_Student"
                If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Str = frm.SectionStr
                End If
            End Using
            Return Str
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Offers exam names in ID order.
    ''' </summary>
    Public Function Class_Exam() As String
        Try
            Dim Str As String = ""
            Using frm As New frmClasssearch
                frm.ClassQry = "Select Name From Master_Exam  Order BY ID"
                If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Str = frm.SectionStr
                End If
            End Using
            Return Str
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Returns the day picked in frmDate as two comma-separated forms, yyyy-MM-dd then dd/MM/yyyy,
    ''' or "" on cancel or error. Callers split on the comma. Only SelectionStart is read, so a
    ''' range selection yields its first day. In the second form the slash becomes the current
    ''' culture's date separator, which only affects the title text.
    ''' </summary>
    Public Function Datesearch() As String
        Try
            Dim Str As String = ""
            Using frm As New frmDate
                If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Str = Format(frm.MCalender.SelectionStart.Date, "yyyy-MM-dd") & "," & Format(frm.MCalender.SelectionStart.Date, "dd/MM/yyyy")
                End If
            End Using
            Return Str
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Shows the full student record report CRTStudent for one admission number picked through
    ''' Studentsearch. Str is appended to the column list, so it must be empty or begin with a
    ''' comma. Three further queries add ledger, balance and monthly attendance tables to the same
    ''' DataSet, which is bound to a CRTStudentledger instance. On any error the connection is
    ''' closed and the message shown.
    ''' </summary>
    Public Sub By_Student(ByVal Str As String)
        Try
            Dim YN As Integer = 0
            ConOpen()
            Dim StdName = Studentsearch(False, "Class Student")
            If StdName = "" Then Exit Sub
            Dim QRY As String = "Select [SchoolName] ,[SchoolAddress1],[SchoolAddress2],[AdmissionNo] ,[Name],[AdmissionDate] ,[RollNo] ,[PHONE],[Class],[Section] ,[Gender] ,[Groupdata]," & _
                                "[Bus],[BusRoute],[BusJoinDate] ,[Hostel],[HostelRoomNo] ,[HostelJoindate],[Father]  ,[Mother] ,[Parents] ,[Fatherdetails] ,[Motherdetails] ,[Course1] ,[Course2]," & _
                                "[Course3] ,[Coursedetails1] ,[Coursedetails2] ,[Coursedetails3] ,[Caste],[Subcaste],[Community],[Religion],[dob] ,[MailID] ,[Blood] ,[IdentityMarks] ,[Presentaddress]" & _
                                " ,[Permanentaddress] ,[Physicalstatus]  ,[Study]  ,[DOBName] ,[AdmissionClass] ,[ReleaveClass] ,[ReleaveDate]  ,[Promotion] ,[Scholorship] ,[MedicalInspection] ,[TCApplyDate] ,[TCDate] ,[AcademicYear]  " & _
                                 ",[Mothertongue] ,[MediumofInstruction]  ,[AdmissionDatename] ,[Standardstudied],[SerialNo] ,[TC],[Birthcertificate]  ,[Communitycertificate] ,[Marksheet] ,[Certify],[Markinfo] ,[Tamilname] ,[Conduct],[City]" & _
                                 ",[Certificatestatus] ,[Groupfield] " & Str & " From VIEW_Student_Master"
            QRY = QRY & " Where (AdmissionNo=@StdName ) "
            Da = New SqlDataAdapter(QRY, Con_Open())
            Da.SelectCommand.Parameters.AddWithValue("@StdName", StdName)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New DataSet
            Dim CR As New CRTStudent
            ' The loop body runs once. A successful fill leaves YN at 0 and the If exits, while a
            ' failure sets YN and rethrows to the outer handler before the check.
            While True
                Try
                    Da.Fill(DS, "VIEW_Student_Master")
                    CR.SetDataSource(DS)
                Catch ex As Exception
                    YN = 1
                    Throw
                End Try
                If YN <> 1 Then Exit While
                YN = 0
            End While

            ' Each following query reuses @StdName, the picked admission number, matched against
            ' that view's own column: Name here, AdmNo in the balance view.
            QRY = "Select * From View_Studentledgerinfo  Where (Name=@StdName)"
            Da = New SqlDataAdapter(QRY, Con_Open())
            Da.SelectCommand.Parameters.AddWithValue("@StdName", StdName)
            DT = New DataTable
            Da.Fill(DT)
            Dim DSStudentledger As New CRTStudentledger
            Da.Fill(DS, "View_Studentledgerinfo")
            DSStudentledger.SetDataSource(DS)
            QRY = "Select * From View_Studentbalance Where AdmNo=@StdName "
            Da = New SqlDataAdapter(QRY, Con_Open())
            Da.SelectCommand.Parameters.AddWithValue("@StdName", StdName)
            DT = New DataTable
            Da.Fill(DT)
            Da.Fill(DS, "View_Studentbalance")
            DSStudentledger.SetDataSource(DS)

            ' T has one row per attendance record of the student: Present is the raw Status,
            ' Absent is 1 when Status is 0, and Totaldays is 1. Month becomes year-month text with
            ' a zero added for single-digit months, so month 3 ends in -03. The outer query sums
            ' per month and computes average as present over total days times 100, with *1.0
            ' forcing decimal division, so 18 present of 20 records gives 90.
            QRY = "With T as (select (Select Name from Master_Company  where ID=1) as School,(Select Address1 +' '+City " & _
                  " from Master_Company  where ID=1) as Address1,(Select AdmissionNo  from Master_Student Where S.Student=ID) as AdmissionNo," & _
                  "(Select RollNo+'-'+AdmissionNo+'-'+Name from Master_Student Where S.Student=ID) as Student,(Select " & _
                  "(Select Name from Master_Section  Where Ms.Section = ID)  from Master_Student MS Where S.Student=ID) as Section," & _
                  "(Select (Select Name from Master_Section  Where Ms.Section = ID)  from Master_Student MS Where S.Student=ID) as Description," & _
                  "Status,Day(Date) as Day,Convert(NVarchar(20),Year(Date))+'-'+Case When Len(Month(Date))=1 then '0' else '' end " & _
                  "+Convert(Nvarchar(20),Month(Date)) as Month,Status  as Present,(Case When Status=0 Then 1 Else 0 end)  as Absent,0 as Holiday," & _
                  "1 as Totaldays,'' As Remarks from Studentattendance_Body S Where S.Student In " & _
                  "(Select ID  from Master_Student " & _
                  "Where  AdmissionNo=@StdName)  )" & _
                  "Select School,AdmissionNo,Address1,Student,Section,Description,Month,sum(Present) as present,sum(Absent) as absent," & _
                  "sum(Holiday) as Holiday,((sum(Present)*1.0)/(sum(Totaldays)*1.0))*100.00 as average,sum(Totaldays) as totaldays from T  group by School,Address1," & _
                  "Student,Section,Description,Month,AdmissionNo "

            Da = New SqlDataAdapter(QRY, Con_Open())
            Da.SelectCommand.Parameters.AddWithValue("@StdName", StdName)
            DT = New DataTable
            Da.Fill(DT)
            Da.Fill(DS, "Shortattendance")
            DSStudentledger.SetDataSource(DS)

            ' Hides the viewer's group tree panel before showing the student report.
            CrystalReportViewer1.DisplayGroupTree = False
            CrystalReportViewer1.ReportSource = CR
        Catch ex As Exception
            ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Lists current students of the sections picked through Classsearch, in CRT_Sectiondata. KStr
    ''' goes inside a quoted title literal, so the default gives ' Class Wise  Student Report'. Str
    ''' is appended after the section IN filter, so any condition passed must begin with And or Or.
    ''' Errors are shown in a message box.
    ''' </summary>
    Public Sub BySection(Optional ByVal Str As String = "", Optional ByVal KStr As String = " Class Wise ")
        Try
            ConOpen()
            Dim ClassId = Classsearch()
            ' The picked values are later compared with Master_Section names, not class names.
            If ClassId = "'NO SECTION'" Or ClassId = "" Then Exit Sub
            Dim QRY As String = "Select (Select Name from Master_Company where ID=1) as School,'" & KStr & " Student Report' as ReportTitle,(Select City from Master_Company where ID=1) as Address,RollNo,Name,AdmissionNo,Left(IsNull(Gender,''),1) as Gender,Convert(NVarchar(20),DOB,103) as DOB,'Class:'+(Select Name  from Master_Class  Where M.Class =ID)+', Section:'+" & _
                                "(Select Name  from Master_Section Where M.Section =ID) as Groupname,(Select Name  from Master_Section Where M.Section =ID) as Section,(Select Name  from Master_Class Where M.Class =ID) as Class ,Phone ,Father " & _
                                " from Master_Student M Where  IsNull(TCAdmitted,0)=0 And (Select Name  from Master_Section Where M.Section =ID) In (" & ClassId & ") " & Str & " " & _
                                " Order By (Select Name  from Master_Section Where M.Section =ID),Name"
            Da = New SqlDataAdapter(QRY, Con_Open())
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New DataSet
            Dim CR As New CRT_Sectiondata
            Da.Fill(DS, "Section_Data")
            CR.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = CR
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Lists every current student without a picker, narrowed only by Str, in CRT_SectionNdata.
    ''' GStr "Bus" replaces the class-and-section group heading with the bus route name; any other
    ''' value keeps class and section. Rows are still ordered by section name, then student name.
    ''' </summary>
    Public Sub BySectionAll(Optional ByVal Str As String = "", Optional ByVal KStr As String = " Class Wise ", Optional ByVal GStr As String = "")
        Try
            ConOpen()
            Dim GroupString As String = " 'Class:'+(Select Name  from Master_Class  Where M.Class =ID)+', Section:'+(Select Name  from Master_Section Where M.Section =ID) "
            If GStr = "Bus" Then
                GroupString = "  (Select Name from Master_Busroute where ID=M.BusRoute) "
            End If
            Dim QRY As String = "Select (Select Name from Master_Company where ID=1) as School,'" & KStr & " Student Report' as ReportTitle,(Select City from Master_Company where ID=1) as Address,RollNo,Name,AdmissionNo,Left(IsNull(Gender,''),1) as Gender,Convert(NVarchar(20),DOB,103) as DOB," & GroupString & " as Groupname,(Select Name  from Master_Section Where M.Section =ID)" & _
                                " as Section,(Select Name  from Master_Class Where M.Class =ID) as Class ,Phone ,Father " & _
                                " from Master_Student M Where IsNull(TCAdmitted,0)=0 " & Str & "  Order By (Select Name  from Master_Section Where M.Section =ID),Name"
            Da = New SqlDataAdapter(QRY, Con_Open())
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New DataSet
            Dim CR As New CRT_SectionNdata
            Da.Fill(DS, "Section_Data")
            CR.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = CR
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Lists students having a Master_Studentclassfees row whose ReasonofDiscount is among the
    ''' picked reasons, in CRT_DiscountSectiondata. The title is the picked list with quotes
    ''' stripped, so picking 'A','B' gives 'A,B Studentlist'. The match is an IN test, so a student
    ''' with several matching fee rows appears once.
    ''' </summary>
    Public Sub ByDiscountSection()
        Try
            ConOpen()
            Dim ClassId = Discount_search()
            If ClassId = "'NO SECTION'" Or ClassId = "" Then Exit Sub
            Dim QRY As String = "Select (Select Name from Master_Company where ID=1) as School,'" & ClassId.ToString.Replace("'", "") & " Studentlist' as ReportTitle,(Select City from Master_Company where ID=1) as Address,RollNo,Name,AdmissionNo,Left(IsNull(Gender,''),1) as Gender,Convert(NVarchar(20),DOB,103) as DOB,'Class:'+(Select Name  from Master_Class  Where M.Class =ID)+', Section:'+" & _
                                "(Select Name  from Master_Section Where M.Section =ID) as Groupname,(Select Name  from Master_Section Where M.Section =ID) as Section ,Phone ,Father " & _
                                " from Master_Student M Where ID In (Select Student from Master_Studentclassfees Where IsNull(TCAdmitted,0)=0 And " & _
                                "ReasonofDiscount In  (" & ClassId & ")) Order By (Select Name  from Master_Section Where M.Section =ID),Name"
            Da = New SqlDataAdapter(QRY, Con_Open())
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New DataSet
            Dim CR As New CRT_DiscountSectiondata
            Da.Fill(DS, "Section_Data")
            CR.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = CR
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
