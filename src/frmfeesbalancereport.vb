Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Public Class frmfeesbalancereport
    Dim Da As SqlDataAdapter
    Dim DT As DataTable
    Public Birthdate As String
    Public Star As String
    Public Community As String
    Public Caste As String
    Public Searchstar As String
    Public Resultstar As String
    Public Operators As String
    Public DataID As String
    Public Gender As String = ""
    Public datareport As String = ""
    Dim ComboCondi As String = ""
    Public Function Classsearch(Optional ByVal Genderr As Boolean = False) As String
        Try
            LoadCondi()
            If ComboBox1.Text = "All TC Class Student" Then
                ' Every section; the TC condition of LoadCondi then keeps the TC students.
                Return "Select Name From Master_Section"
            End If
            Dim Empmasterstring As String = ""
            Gender = ""
            Using frm As New frmClasssearch
                frm.G1.Visible = Genderr
                If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Gender = frm.gender.Text
                    Empmasterstring = frm.SectionStr
                End If
            End Using
            Return Empmasterstring
        Catch ex As Exception
            Return ""
        End Try
    End Function
    Public Function Class_search() As String
        Try
            Dim Empmasterstring As String = ""
            Using frm As New frmClasssearch
                frm.ClassQry = "select Name  from Master_Class  Order BY ControllerName ,Name"
                If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Empmasterstring = frm.SectionStr
                End If
            End Using
            Return Empmasterstring
        Catch ex As Exception
            Return ""
        End Try
    End Function
    Public Function Studentsearch() As String
        Try
            Dim Roll As String = ""
            Dim Adm As String = ""
            Dim StarValue As String = ""
            Dim Caste As String = ""
            Dim Community As String = ""
            Dim Condi As String = ""
            Try
                Dim Property_Status As Integer = Val(MAINFORM.GENERAL_OPTIONS_1!Stop_TC_Show) '//For Stop TC Value
                If Math.Abs(Property_Status) = 1 Then
                    Dim TCID As Integer = General_Class.SingleInteger("select ID from Master_Class Where Upper(Name)='TC'", False) '//Get Tc ID
                    Condi = " And Class<>'" & TCID & "'"
                End If
            Catch ex As Exception
            End Try
            Dim empno As String = ""
            Using frm As New frmSEARCH
                frm.Query = "SELECT Top(50) ID,AdmissionNo as AdmNo,Name,RollNo,Gender,(Select Name from Master_Section Where S.Section=ID) as Class FROM MASTER_STUDENT s  Where (RollNo Like '#values#%' or AdmissionNo Like '#values#%' or Name Like '#values#%') " & Condi & " Order By AdmissionNo,RollNo"
                frm.AccessibleName = "Student"
                If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    empno = frm.Quota
                End If
            End Using
            Return empno
        Catch ex As Exception
            Return ""
        End Try
    End Function
    Public Sub LoadCondi()
        Try
            ComboCondi = ""
            If ComboBox1.Text = "Current Student" Then
                ComboCondi = " And Student In (Select Id from Master_Student Where IsNull(TcAdmitted,0)=0 and Class Not In (Select ID from Master_Class Where Name like '%TC%' Or Name Like '%Left%') And Balance <>0  )"
            ElseIf ComboBox1.Text = "Current Student With No Dues" Then
                ComboCondi = " And Student In (Select Id from Master_Student Where IsNull(TcAdmitted,0)=0 and Class Not In (Select ID from Master_Class Where Name like '%TC%' Or Name Like '%Left%')) "
            ElseIf ComboBox1.Text = "TC Student" Then
                ComboCondi = " And Student In (Select Id from Master_Student Where  (IsNull(TcAdmitted,0)=1 Or Class In (Select ID from Master_Class Where Name like '%TC%' Or Name Like '%Left%')) And Balance <>0 ) "
            ElseIf ComboBox1.Text = "All TC Class Student" Then
                ComboCondi = " And Student In (Select Id from Master_Student Where  (IsNull(TcAdmitted,0)=1 Or Class In (Select ID from Master_Class Where Name like '%TC%' Or Name Like '%Left%')) And Balance <>0 ) "
            End If
        Catch ex As Exception

        End Try
    End Sub
    Sub BySection(ByVal Feestype As String)
        Try
            General_Class.ConOpen()
            Dim Classsearchc As Object
            Classsearchc = Classsearch()
            If Classsearchc = "'NO SECTION'" Or Classsearchc = "" Then Exit Sub
            Dim Report As String
            Dim cout As Integer
            Dim year As Integer
            If True Then
                cout = General_Class.SingleInteger("Select Count(*) from Generalfees_Settings Where Feestype='" & Feestype & "'", False)
                year = General_Class.SingleInteger("Select Count(*) from (select Distinct(Academicyear ) from Master_StudentClassfees Where Feestype='" & Feestype & "')T", False)
                Report = "With T as (Select (Select Name from Master_Company where ID=1) as School,(Select City from Master_Company where ID=1) as Address,'Report for " & Feestype & "' as ReportTitle, (Select ' '+Name +'('+AdmissionNo+')' from Master_Student Where S.Student=ID) AS Name, (Select AdmissionNo from Master_Student Where S.Student=ID) AS AdmissionNo, (Select Name from Master_Class Where (Select Class  from Master_Student Where S.Student =ID) =ID) AS Class, (Select ControllerName from Master_Class Where (Select Class  from Master_Student Where S.Student =ID) =ID) as CID,(Select Case When  IsNull((Select Tcadmitted  from Master_Student Where S.Student =ID),0)=1 Then 'TC' Else Name End from Master_Section Where ID=(Select Section from Master_Student Where S.Student =ID)) AS Section,Feestype ,FeesTerm,Balance,AcademicYear from Master_StudentClassfees S Where  Feestype='" & Feestype & "' And (Select Name from Master_Section Where ID=(Select Section from Master_Student Where S.Student =ID)) In (" & Classsearchc & ")   " & ComboCondi & "  )Select * from T  Order By CID,Section,Name"
            End If
            Da = New SqlDataAdapter(Report, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim Myds As Object
            Dim CrystalReport As Object
            If cout * year <= 12 Then CrystalReport = New CRT_FeestypeBalance_P Else CrystalReport = New CRT_FeestypeBalance_L
            Da.Fill(ds, "Feestypebalance")
            CrystalReport.SetDataSource(ds)
            Me.CrystalReportViewer1.ReportSource = CrystalReport
        Catch ex As Exception
        End Try
    End Sub
    Sub ByCustom(ByVal Feestype As String)
        Try
            General_Class.ConOpen()
            Dim Classsearchc As Object
            Classsearchc = Classsearch()
            If Classsearchc = "'NO SECTION'" Or Classsearchc = "" Then Exit Sub
            Dim Report As String
            Dim cout As Integer
            Dim year As Integer
            Dim Titlereportt As String
            If True Then
                cout = General_Class.SingleInteger("Select Count(*) from Generalfees_Settings Where Feestype In (" & Feestype & ")", False)
                year = General_Class.SingleInteger("Select Count(*) from (select Distinct(Academicyear ) from Master_StudentClassfees Where Feestype In (" & Feestype & "))T", False)
                Titlereportt = Feestype.Replace("'", "")
                Report = "With T as (Select (Select Name from Master_Company where ID=1) as School,(Select City from Master_Company where ID=1) as Address,'Balance Report for " & Titlereportt & "' as ReportTitle, (Select ' '+Name +'('+AdmissionNo+')' from Master_Student Where S.Student=ID) AS Name, (Select AdmissionNo from Master_Student Where S.Student=ID) AS AdmissionNo, (Select Name from Master_Class Where (Select Class  from Master_Student Where S.Student =ID) =ID) AS Class, (Select ControllerName from Master_Class Where (Select Class  from Master_Student Where S.Student =ID) =ID) as CID,(Select Name from Master_Section Where ID=(Select Section from Master_Student Where S.Student =ID)) AS Section,Feestype ,FeesTerm,Balance,AcademicYear from Master_StudentClassfees S Where Feestype In (" & Feestype & ") And (Select Name from Master_Section Where ID=(Select Section from Master_Student Where S.Student =ID)) In (" & Classsearchc & ") " & ComboCondi & ")Select * from T  Order By CID,Section,Name"
            End If
            Da = New SqlDataAdapter(Report, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim Myds As Object
            Dim CrystalReport As Object
            If cout * year <= 12 Then CrystalReport = New CRT_FeestypeBalance_P Else CrystalReport = New CRT_FeestypeBalance_L
            Da.Fill(ds, "Feestypebalance")
            CrystalReport.SetDataSource(ds)
            Me.CrystalReportViewer1.ReportSource = CrystalReport
        Catch ex As Exception
        End Try
    End Sub
    Sub ByTotalFees()
        Try
            General_Class.ConOpen()
            Dim Classsearchc As Object
            Classsearchc = Classsearch(True)
            If Classsearchc = "'NO SECTION'" Or Classsearchc = "" Then Exit Sub
            Dim Report As String
            Dim Titlereportt As String
            Dim TitleGender As String = ""
            If Not Gender = "" Then TitleGender = " and (Select Gender from Master_Student Where S.Student =ID)=@Gender"
            If True Then
                Report = "With T as (Select (Select Name from Master_Company where ID=1) as School,(Select City from Master_Company where ID=1) as Address,'Report for All balance' as ReportTitle, (Select ' '+Name +'('+AdmissionNo+')' from Master_Student Where S.Student=ID) AS Name, (Select AdmissionNo from Master_Student Where S.Student=ID) AS AdmissionNo, (Select Name from Master_Class Where (Select Class  from Master_Student Where S.Student =ID) =ID) AS Class, (Select ControllerName from Master_Class Where (Select Class  from Master_Student Where S.Student =ID) =ID) as CID,(Select Case When  IsNull((Select Tcadmitted  from Master_Student Where S.Student =ID),0)=1 Then 'TC' Else Name End from Master_Section Where ID=(Select Section from Master_Student Where S.Student =ID)) AS Section,Feestype ,Feestype as FeesTerm,Balance,AcademicYear from Master_StudentClassfees S Where  (Select Name from Master_Section Where ID=(Select Section from Master_Student Where S.Student =ID)) In (" & Classsearchc & ") " & TitleGender & " " & ComboCondi & ")Select * from T  Order By CID,Section,Name"
            End If
            Da = New SqlDataAdapter(Report, General_Class.Con_Open)
            If Not Gender = "" Then Da.SelectCommand.Parameters.AddWithValue("@Gender", Gender)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim Myds As Object
            Myds = New CRT_FeestypeBalance_alL
            Da.Fill(ds, "Feestypebalance")
            Myds.SetDataSource(ds)
            Me.CrystalReportViewer1.ReportSource = Myds
        Catch ex As Exception
        End Try
    End Sub
    Private Sub FeesClick_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_addSection.Click, ToolStripMenuItem8.Click, ToolStripMenuItem7.Click, ToolStripMenuItem6.Click, ToolStripMenuItem5.Click, ToolStripMenuItem4.Click, ToolStripMenuItem3.Click, ToolStripMenuItem2.Click, ToolStripMenuItem1.Click
        Dim Feestypes As String = sender.Text
        BySection(Feestypes)
    End Sub
    Private Sub BTN_Feesbalance_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Feesbalance.Click
        ByTotalFees()
    End Sub
    Public Function Feessearch() As String
        Try
            Dim Empmasterstring As Object
            Empmasterstring = ""
            Using frm As New frmClasssearch
                frm.Types = "Fees"
                frm.Query = "Select 'School Fees' as Data Union All Select 'Hostel Fees' Union All Select 'Bus Fees' Union All Select 'Book Fees' Union All Select 'Uniform Fees' Union All Select  'Extracurricular Fees' Union All Select 'Exam Fees' Union All Select 'Admission Fees'"
                If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Empmasterstring = frm.SectionStr
                End If
            End Using
            Return Empmasterstring
        Catch ex As Exception
            Return ""
        End Try
    End Function
    Public Function Feestermsearch(Optional ByVal condi As String = "") As String
        Try
            Dim Empmasterstring As Object
            Empmasterstring = ""
            Using frm As New frmClasssearch
                frm.Types = "Fees"
                frm.Query = "Select Feestype+'-'+Feesname  from Generalfees_settings " & condi & " order by Feestype,Feesname"
                If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Empmasterstring = frm.SectionStr
                End If
            End Using
            Return Empmasterstring
        Catch ex As Exception
            Return ""
        End Try
    End Function
    Sub ByCustomFeesterm()
        Try
            Dim Classsearchc As Object
            Dim Types As String
            Dim Report As String
            Dim ClassItem As String
            General_Class.ConOpen()
            Types = Feessearch()
            Dim S As String = ""
            Dim FeesQr As String = ""
            Dim Titlereportt As String = ""
            Dim Classreport As String = ""
            If Types <> "" Then S = " where feestype in (" & Types & ")"
            ClassItem = ""
            Classsearchc = Feestermsearch(S)
            If Not Classsearchc = "'NO SECTION'" Then FeesQr = " where Class  in (" & Classsearchc & ")" Else Exit Sub
            Classreport = ""
            Titlereportt = Classsearchc.Replace("'", "")

            If Types.ToString.ToLower.Contains("bus") Then
                If MsgBox("Need Bus wise report?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Dim Busno As String = General_Class.busFeessearch()
                    If Not Busno = "'NO SECTION'" Then Classreport = "Select (Select Name from Master_Company where ID=1) as School,(Select City from Master_Company where ID=1) as Address,'Report for " & Titlereportt & "'  as Report ,(Select Name  from Master_Student Where ID=M.Student )+' ('+(Select Name from Master_Section Where ID=(Select Section from Master_Student where M.Student=ID) ) +')' as Student ,(Select AdmissionNo from Master_Student Where ID=M.Student ) as AdmissionNo ,(Select Name from Master_Bus Where ID=(Select BusNo       from Master_Busroute Where ID=M.RouteID  )) as Class ,(Select Name       from Master_Busroute Where ID=M.RouteID  ) as Section,Feestype+'-'+FeesTerm  as Feestype,Datename(Month,Startdate)+'-'+DATENAME (Year,Startdate) as Monthyear,isNull(Openingbalance,0)+Amount as Amount,'" & MAINFORM.FinancialYear & "' as AcademicYear ,Paid,Balance ,IsNull(Discount,0)  as Discount,(Select ControllerName From Master_Class Where ID=(Select Class from Master_Student Where ID=M.Student)) as CID  from Master_Studentclassfees M Where Feestype+'-'+FeesTerm In(" & Classsearchc & ") " & ComboCondi & " And (Select Name from Master_Bus Where ID=(Select BusNo from Master_Busroute Where ID=M.RouteID  ))  In (" & Busno & ") " Else Exit Sub
                Else
                    GoTo Classtotal
                End If
            Else
Classtotal:
                ClassItem = Class_search()
                If ClassItem = "'NO SECTION'" Or ClassItem = "" Then Exit Sub
                Classreport = "Select (Select Name from Master_Company where ID=1) as School,(Select City from Master_Company where ID=1) as Address,'Report for " & Titlereportt & "'  as Report ,(Select Name  from Master_Student Where ID=M.Student ) as Student ,(Select AdmissionNo from Master_Student Where ID=M.Student ) as AdmissionNo ,(Select Name from Master_Class Where ID=(Select Class  from Master_Student where M.Student=ID) ) as Class ,(Select Name from Master_Section Where ID=(Select Section from Master_Student where M.Student=ID) ) as Section,Feestype+'-'+FeesTerm  as Feestype,Datename(Month,Startdate)+'-'+DATENAME (Year,Startdate) as Monthyear,isNull(Openingbalance,0)+Amount as Amount,'" & MAINFORM.FinancialYear & "' as AcademicYear ,Paid,Balance ,IsNull(Discount,0)  as Discount,(Select ControllerName From Master_Class Where ID=(Select Class from Master_Student Where ID=M.Student)) as CID  from Master_Studentclassfees M Where Feestype+'-'+FeesTerm In(" & Classsearchc & ") " & ComboCondi & " And (Select Name From Master_Class Where ID=(Select Class from Master_Student Where ID=M.Student))  In (" & ClassItem & ") "
            End If
            Da = New SqlDataAdapter(Classreport, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim CR As New Feestermbalances
            Da.Fill(ds, "Feesbalance")
            CR.SetDataSource(ds)
            Me.CrystalReportViewer1.ReportSource = CR
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BTN_Custom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Custom.Click
        Dim Feestype As Object = Feessearch()
        If Feestype = "'NO SECTION'" Or Feestype = "" Then Exit Sub
        ByCustom(Feestype)
    End Sub

    Private Sub TermFees_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TermFees.Click
        ByCustomFeesterm()
    End Sub
    Private Sub FeesSummary_All(ByVal sender As Object, ByVal e As System.EventArgs) Handles TermToolStripMenuItem.Click, AllToolStripMenuItem.Click, TypeToolStripMenuItem.Click, RTEToolStripMenuItem.Click, RTEFeesTypeToolStripMenuItem.Click
        Try
            Dim Classsearchc As String
            Dim Report As String
            Dim FeesCondi As String
            General_Class.ConOpen()
            Dim S As String = ""
            Dim Types As String = sender.Text
            FeesCondi = ""
            Classsearchc = ""
            Dim RTEQUERY As String = ""
            Dim RTETITLE As String = ""
            If Types.Contains("RTE") Then
                RTEQUERY = " WHERE StudentType='RTE'"
                Types = Types.Replace("RTE ", "")
                RTETITLE = "RTE:"
            End If

            If MsgBox("Do You Need With TC/Left Balance", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                If RTEQUERY = "" Then
                    S = " Where Class Not In (Select ID From Master_Class Where Name Like '%TC%' or Name Like '%LEFT%')"
                Else
                    S = " And Class Not In (Select ID From Master_Class Where Name Like '%TC%' or Name Like '%LEFT%')"
                End If
            End If

            If Me.TypeToolStripMenuItem.Text = Types Then
                Classsearchc = Feessearch()
                If Classsearchc = "" Then Exit Sub
                FeesCondi = " and Feestype In ( " & Classsearchc & ") "
            End If
            If Me.TermToolStripMenuItem.Text = Types Then
                Classsearchc = Feestermsearch()
                If Classsearchc = "" Then Exit Sub
                FeesCondi = " and Feestype+'-'+Feesterm In ( " & Classsearchc & ") "
            End If
            Report = "Select Cls,'" & MAINFORM.Usertype.Tag & " Summary Report ;" & RTETITLE & Classsearchc.Replace("'", "") & "' as SubTitle,(Select Name from Master_Company Where ID=1) as School,(Select City from Master_Company Where ID=1) as City,Class ,Section ,COUNT(*) as Student ,SUM(Opening) as Opening ,SUM(Amount) as Amount,IsNull(SUM(Opening),0)+IsNull(SUM(Amount),0) as Fees,SUM(Discount) as Discount,SUM(Old_Collection) as Old_Collection,SUM(Cur_Collection) as Cur_Collection,IsNull(SUM(Old_Collection),0) +IsNull(SUM(Cur_Collection),0) as Collection,SUM(Balance) as Balance " & _
                     " from (SELECT (Select Left(Dbo.Removechar(Name),2) from Master_Class Where M.Class =ID) as Cls,(Select Case When Left(Dbo.Removechar(Name),2)=0 then Name else Left(Dbo.Removechar(Name),2) end from Master_Class Where M.Class =ID) as Class ,(Select Name from Master_Section  Where M.Section  =ID) as Section  ,(select IsNull(Sum(Openingbalance),0) from Master_StudentClassfees Where  M.ID =Student #condi# ) as Opening,(select Sum(Amount)   from Master_StudentClassfees Where  M.ID =Student #condi# ) as Amount,(select  Sum(Paid)   from Master_StudentClassfees Where  M.ID =Student #condi# and Isnull(Openingbalance,0)<>0) as Old_Collection  ,(select  Sum(Paid)   from Master_StudentClassfees Where  M.ID =Student #condi# and Isnull(Openingbalance,0)=0 ) as Cur_Collection  ,(select Sum(Discount)   from Master_StudentClassfees Where  M.ID =Student #condi# ) as Discount ,(select Sum(Balance)   from Master_StudentClassfees Where  M.ID =Student #condi# ) as Balance  FROM Master_Student M " & RTEQUERY & S & " )T    Group By cls,Class,Section Order bY dbo.removechar(cls) ,dbo.removechar(Section )"
            Report = Report.Replace("#condi#", FeesCondi)
            Da = New SqlDataAdapter(Report, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim CR As New ClassFeessummary
            Da.Fill(ds, "Feessummary")
            CR.SetDataSource(ds)
            Me.CrystalReportViewer1.ReportSource = CR
        Catch ex As Exception
            General_Class.ConClosed()
        End Try
    End Sub
    Private Sub LStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub frmfeesbalancereport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        LoadCondi()
    End Sub
    Sub Bus_Feespendingreport()
        Try
            Dim Feestypes As String = General_Class.busFeessearch()
            Dim Condi As String
            General_Class.ConOpen()
            Condi = ""
            If Not Feestypes = "" Then Condi = " and  BusRoute In (Select ID from Master_Busroute Where Busno In (Select ID from Master_Bus Where Name In (" & Feestypes & " ) )) "
            Dim Report As String
            Report = " Select IDNo as ID, (Select Name from Master_Company where ID=1) as School,IsNull((Select  (Select Name from Master_Bus Where K.Busno=id)  from Master_busroute k  Where ID=M.BusRoute),'') as Groupby, (Select City from Master_Company where ID=1) as Address,'Report for Bus fees' as ReportTitle, (Select ' '+Name +'('+AdmissionNo+')' from Master_Student Where M.Student=ID) AS Name, (Select AdmissionNo from Master_Student Where M.Student=ID) AS AdmissionNo, (Select Name from Master_Class Where (Select Class  from Master_Student Where M.Student =ID) =ID) AS Class, (Select ControllerName from Master_Class Where (Select Class  from Master_Student Where M.Student =ID) =ID) as CID,(Select Case When  IsNull((Select Tcadmitted  from Master_Student Where M.Student =ID),0)=1 Then 'TC' Else Name End from Master_Section Where ID=(Select Section from Master_Student Where M.Student =ID)) AS Section,(Select CurrentacYear from Master_Student Where M.Student =ID) as AcademicYear,Convert(nvarchar(20),Startdate,3)+Case When Enddate is not null then '-'+IsNull(Convert(nvarchar(20),Enddate,3),'') else '' end as Period,(Select Name from Master_BusRoute Where ID=M.BusRoute) as Stage,(Select Sum(Balance)  from Master_studentclassfees Where Student=M.Student and Feestype='Bus Fees') as Balance,(Select Count(*)  from Master_studentclassfees Where Student=M.Student And FeesType='Bus Fees') as Due from Master_Busstudent M where Student<>0  " & Condi
            Report += " Union All "
            Report += " Select Null as ID, (Select Name from Master_Company where ID=1) as School,'Bus Balance' as Groupby, (Select City from Master_Company where ID=1) as Address,'Report for Busfees' as ReportTitle, ' '+Name +'('+AdmissionNo+')'  AS Name,  AdmissionNo, (Select Name from Master_Class Where M.Class =ID) AS Class, (Select ControllerName from Master_Class Where M.Class =ID) as CID,(Select Case When  IsNull(Tcadmitted,0)=1 Then 'TC' Else Name End from Master_Section Where ID=M.Section) AS Section,CurrentacYear  as AcademicYear,Null as Period,(Select Name from Master_BusRoute Where ID=M.BusRoute) as Stage,(Select Sum(Balance)  from Master_studentclassfees Where Student=M.ID and Feestype='Bus Fees') as Balance,(Select Count(*)  from Master_studentclassfees Where Student=M.ID And FeesType='Bus Fees') as Due from Master_student M Where ID Not In (Select Student from Master_BusStudent) And (Select Sum(Balance)  from Master_studentclassfees Where Student=M.ID and Feestype='Bus Fees')<>0"
            Da = New SqlDataAdapter(Report, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim CR As New Fees_Balance_BUS_SPL
            Da.Fill(ds, "FeestypeBalance")
            CR.SetDataSource(ds)
            Me.CrystalReportViewer1.ReportSource = CR
        Catch ex As Exception
            General_Class.ConClosed()
        End Try
    End Sub
    Private Sub BusStatementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BusStatementToolStripMenuItem.Click
        Bus_Feespendingreport()
    End Sub
    Private Sub BTN_Feesbalance_Detailed_Click(sender As Object, e As EventArgs) Handles BTN_Feesbalance_Detailed.Click
        Try
            General_Class.ConOpen()
            Dim Classsearchc As Object
            Classsearchc = Classsearch()
            If Classsearchc = "'NO SECTION'" Or Classsearchc = "" Then Exit Sub
            Dim Selected_TermFees As Object
            Selected_TermFees = Feestermsearch()
            Dim Feespaytype As String = ""
            If Not Selected_TermFees = "'NO SECTION'" Then Feespaytype = "(" & Selected_TermFees & ")" Else Exit Sub
            Dim Report As String
            Dim Titlereportt As String
            Dim Cout As Integer = General_Class.SingleInteger("Select Count(*) from Generalfees_Settings Where Feestype+'-'+Feesname In " & Feespaytype & "", False)
            Dim Year As Integer = General_Class.SingleInteger("Select Count(*) from (select Distinct(Academicyear ) from Master_StudentClassfees Where Feestype+'-'+Feesterm In " & Feespaytype & ")T", False)
            Titlereportt = Selected_TermFees.ToString.Replace("'", "")
            Report = "With T as (Select (Select Name from Master_Company where ID=1) as School,(Select City from Master_Company where ID=1) as Address,'Report for " & Titlereportt & "' as ReportTitle, (Select ' '+Name +'('+AdmissionNo+')' from Master_Student Where S.Student=ID) AS Name, (Select AdmissionNo from Master_Student Where S.Student=ID) AS AdmissionNo, (Select Name from Master_Class Where (Select Class  from Master_Student Where S.Student =ID) =ID) AS Class, (Select ControllerName from Master_Class Where (Select Class  from Master_Student Where S.Student =ID) =ID) as CID,(Select Case When  IsNull((Select Tcadmitted  from Master_Student Where S.Student =ID),0)=1 Then 'TC' Else Name End from Master_Section Where ID=(Select Section from Master_Student Where S.Student =ID)) AS Section,Feestype ,FeesTerm,Balance,AcademicYear from Master_StudentClassfees S Where  Feestype+'-'+Feesterm In " & Feespaytype & " And (Select Name from Master_Section Where ID=(Select Section from Master_Student Where S.Student =ID)) In (" & Classsearchc & ")   " & ComboCondi & "  )Select * from T  Order By CID,Section,Name"
            Da = New SqlDataAdapter(Report, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim Myds As Object
            Dim CrystalReport As Object
            If Year * Cout <= 12 Then CrystalReport = New CRT_FeestypeBalance_P Else CrystalReport = New CRT_FeestypeBalance_L
            Da.Fill(ds, "Feestypebalance")
            CrystalReport.SetDataSource(ds)
            Me.CrystalReportViewer1.ReportSource = CrystalReport

        Catch ex As Exception

        End Try
    End Sub
End Class
