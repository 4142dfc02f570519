Partial Public Class frmStudentform
    Inherits System.Windows.Forms.Form

    Sub ByTCIssued()
        Try

            Call General_Class.ConOpen()
            ' Class and section here come from the RELEAVECLASS text on the student row rather
            ' than from Master_Class or Master_Section, so no lookup subqueries are needed. DOB
            ' style 103 renders as dd/mm/yyyy. A missing TCSerialNo shows as 0. Gender is cut to
            ' its first letter, and a null gender becomes an empty string.
            Dim a As String = "Select (Select Name from Master_Company where ID=1) as School,'TC Issued Report' as ReportTitle,(Select City from Master_Company where ID=1) as Address,RollNo,Name,AdmissionNo,Left(IsNull(Gender,''),1) as Gender,Convert(NVarchar(20),DOB,103) as DOB,'Class:'+RELEAVECLASS as Groupname,RELEAVECLASS as Section ,IsNull(TCSerialNo,0) as SerialNo,Phone ,Father  from Master_Student M Where  IsNull(TCAdmitted,0)=1  Order By TCSerialNo"
            Da = New System.Data.SqlClient.SqlDataAdapter(a, Con_Open)
            DT = New DataTable
            ' DT is filled with the same rows as a separate table. The report reads only the
            ' DataSet filled below, so the query runs twice.
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim Section As New CRT_TCDetails
            ' "Section_Data" is the table name the report binds to. SetDataSource matches DataSet
            ' tables to the report's tables by name, so renaming it here alone would leave the
            ' report without data.
            Da.Fill(ds, "Section_Data")
            Section.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = Section

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Lists students admitted this academic year, meaning AdmissionType NEWADMISSION and
    ''' CurrentACYear equal to MAINFORM.FinancialYear, in CRT_Sectiondata. When Str is "Class", the
    ''' user first picks classes and the list is limited to them. Any other Str lists every class.
    ''' Cancelling the picker, or getting a 'NO SECTION' result, exits before the viewer changes.
    ''' </summary>
    Sub ByNEWAdmissionSection(Str As String)
        Try
            Call ConOpen()
            Dim whr As String = ""
            If Str = "Class" Then
                Dim a = Class_search()
                ' Both checks are needed. "" comes from a cancelled or failed Class_search, and
                ' 'NO SECTION' is compared with its quotes, as the picker returns it.
                If a = "'NO SECTION'" Or a = "" Then Exit Sub
                ' The picked text is placed verbatim inside IN (...) against class names, so it
                ' has to be a ready-made SQL list of quoted names. whr starts with And because it
                ' is appended after the CurrentACYear condition.
                whr = " And (Select Name  from Master_Class Where M.Class =ID) In (" & a & ") "
            End If
            Dim s As String = "Select (Select Name from Master_Company where ID=1) as School,'Class Wise Student Report' as ReportTitle,(Select City from Master_Company where ID=1) as Address,RollNo,Name,AdmissionNo,Left(IsNull(Gender,''),1) as Gender,Convert(NVarchar(20),DOB,103) as DOB,'Class:'+(Select Name  from Master_Class  Where M.Class =ID)+', Section:'+(Select Name  from Master_Section Where M.Section =ID) as Groupname,(Select Name  from Master_Section Where M.Section =ID) as Section ,Phone ,Father  from Master_Student M Where AdmissionType='NEWADMISSION' AND CurrentACYear =@YEAR " & whr & " Order By (Select Name  from Master_Section Where M.Section =ID),Name"
            Da = New System.Data.SqlClient.SqlDataAdapter(s, Con_Open)
            ' If(..., "") stops the parameter from receiving Nothing, which ADO.NET treats as a
            ' value that was not supplied. With "", the query only matches students whose
            ' CurrentACYear is empty.
            Da.SelectCommand.Parameters.AddWithValue("@YEAR", If(MAINFORM.FinancialYear, ""))
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim Section As New CRT_Sectiondata
            Da.Fill(ds, "Section_Data")
            Section.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = Section
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Lists students whose section is named exactly NEWADMISSION, who are not TC-admitted, and who
    ''' have at least one FEESRECEIPT_HEADER row on the picked date. Results go to CRT_Sectiondata.
    ''' A cancelled date picker exits with the viewer unchanged.
    ''' </summary>
    Sub BySectionAdmission()
        Try
            Call ConOpen()
            Dim Dte As Object, Ft() As String
            Dte = Datesearch()
            If Dte = "" Then Exit Sub
            ' Datesearch returns the picked day twice, as "yyyy-MM-dd,dd/MM/yyyy". Ft(0) is the
            ' ISO form used to match receipt dates, and Ft(1) is the display form appended to the
            ' report title.
            Ft = Dte.ToString.Split(",")
            Dim s As String = "Select (Select Name from Master_Company where ID=1) as School,'New Admission Student Report On '+@TITLE as ReportTitle,(Select City from Master_Company where ID=1) as Address,RollNo,Name,AdmissionNo,Left(IsNull(Gender,''),1) as Gender,Convert(NVarchar(20),DOB,103) as DOB,'Class:'+(Select Name  from Master_Class  Where M.Class =ID)+', Section:'+(Select Name  from Master_Section Where M.Section =ID) as Groupname,(Select Name  from Master_Section Where M.Section =ID) as Section ,Phone ,Father  from Master_Student M Where IsNull(TCAdmitted,0)=0 And (Select Name  from Master_Section Where M.Section =ID) In ('NEWADMISSION') AND ID IN (SELECT STUDENT FROM FEESRECEIPT_HEADER WHERE DATE=@DATE) Order By (Select Name  from Master_Section Where M.Section =ID),Name"
            Da = New System.Data.SqlClient.SqlDataAdapter(s, Con_Open)
            Da.SelectCommand.Parameters.AddWithValue("@TITLE", Ft(1))
            Da.SelectCommand.Parameters.AddWithValue("@DATE", Ft(0))
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim Section As New CRT_Sectiondata
            Da.Fill(ds, "Section_Data")
            Section.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = Section
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Builds the admission summary CRT_AdmissionStudent for one picked date. With Fees empty, it
    ''' covers students who have any receipt header that day. Otherwise it covers only students with
    ''' receipt body lines that day for class fees whose Feestype is in Fees, which must already be
    ''' a SQL list of quoted fee types.
    ''' </summary>
    Sub ByReceiptAdmission(Optional Fees As String = "")
        Try
            Call ConOpen()
            Dim Dte As Object = Datesearch()
            If Dte = "" Then Exit Sub
            Dim Ft = Dte.ToString.Split(",")
            Dim Whr, Whr1 As String
            Whr = ""
            Whr1 = ""
            If Fees = "" Then
                Whr1 = "SELECT STUDENT FROM FEESRECEIPT_HEADER WHERE DATE=@DATE"
            Else
                Whr1 = "SELECT Student  from FEESRECEIPT_body where classfees in (select ID from Master_Classfees Where Feestype In (" & Fees & ")) And DATE=@DATE"
            End If

            ' The first branch of T yields one row per matching student with T = 1. G is the
            ' upper-cased gender, and A_Type is NEWADMISSION or OLDADMISSION according to
            ' AdmissionType. Cls and CID are the student's class name and ControllerName.
            Whr = "  With T as (Select (Select Name from Master_Company where ID=1) as School," &
                      "(Select City from Master_Company where ID=1) as Address,'Feesreceipt On '+@TITLE as ReportTitle," &
                      "(Case When 'NEWADMISSION' =AdmissionType Then 'NEWADMISSION' Else 'OLDADMISSION' END) as A_Type,UPPER(GENDER) as G,1 AS T,(Select Name from Master_Class Where ID=S.Class ) as Cls,(Select ControllerName  from Master_Class Where S.Class =ID) as CID FROM Master_Student  S  Where IsNull(TCAdmitted,0)=0 And ID IN (" & Whr1 & ")"
            Whr = Whr & " Union All "
            ' This branch and the next add one MALE row and one FEMALE row with T = 0 for every
            ' class. Each class and gender therefore has a row even with no matching students, and
            ' T tells real students apart from these filler rows. Their Name and ControllerName
            ' land in Cls and CID because a UNION takes its column names from the first branch.
            ' Their A_Type is NEWADMISSION only for a class whose name is '1'.
            Whr = Whr & " Select (Select Name from Master_Company where ID=1) as " _
                      & "School,(Select City from Master_Company where ID=1) as Address,'New Admission Student Report On '+@TITLE as ReportTitle," _
                      & "(CasE When Name='1' Then 'NEWADMISSION' Else 'OLDADMISSION' END)  AS  A_Type,'MALE' as G,0 as T,Name,ControllerName   from Master_Class"
            Whr = Whr & " Union All"
            ' The outer select pads class names with leading spaces so that a text sort gives
            ' school order. A one-character name gets one space, LKG and UKG get two, and PKG gets
            ' three, so ' 9' sorts before '10' and '   PKG' before '  LKG' before ' 1'. Rows are
            ' ordered by CID, classes named TC are dropped, and ReportTitle is renamed Report.
            ' Filler rows carry a different title text from student rows.
            Whr = Whr & " Select (Select Name from Master_Company where ID=1)" _
                      & " as School,(Select City from Master_Company where ID=1) as Address,'New Admission Student Report On '+@TITLE as ReportTitle," _
                      & "(CasE When Name='1' Then 'NEWADMISSION' Else 'OLDADMISSION' END) AS A_Type,'FEMALE' as G,0 as T,Name,ControllerName   from Master_Class)Select School,Address,ReportTitle As Report,A_Type,G,T,(Case When Len(Cls)=1 Then ' '+Cls When Cls='PKG' Then '   PKG' When Cls='LKG' Then '  LKG' " _
                      & " When Cls='UKG' Then '  UKG' else Cls End) as Cls,CID from T  Where Cls<>'TC' Order by CID"
            Da = New System.Data.SqlClient.SqlDataAdapter(Whr, Con_Open)
            ' @DATE is used in whichever receipt subquery Whr1 holds, and @TITLE in all three
            ' title expressions, so one value of each serves every branch.
            Da.SelectCommand.Parameters.AddWithValue("@DATE", Ft(0))
            Da.SelectCommand.Parameters.AddWithValue("@TITLE", Ft(1))
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim Section As New CRT_AdmissionStudent
            Da.Fill(ds, "AdmissionStudent")
            Section.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = Section
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Community report CRT_CommunityBG with one row per current student: not TC-admitted, and
    ''' class name not tc or left in any letter case. Each row has Caste as G, T = 1 and a gender
    ''' letter. No picker is shown. The title embeds today's date from the client clock, formatted
    ''' as month name, day and year, and written into the SQL text as a literal.
    ''' </summary>
    Sub ByCommunityBG()
        Try
            Call General_Class.ConOpen()
            Dim Whr As String = ""
            ' Class names are padded for text sorting. Names starting 10, 11 or 12 stay as they
            ' are, PKG gets three spaces, LKG and UKG get two, and every other name gets one, so '
            ' 9' sorts before '10'. Gender maps a whole value of male to M and female to F in any
            ' case. Anything else, including null, becomes U.
            Whr = "  With T as (Select (Select Name from Master_Company where ID=1) as School," _
                           & "(Select City from Master_Company where ID=1) as Address,'Community Report On  " & Format(DateAndTime.Now, " MMMM dd yyyy") & "' as Report," _
             & "'' as A_Type,Caste as G,1 AS T,(Select Case When Name Like '10%' Or Name Like '11%' or Name Like '12%' Then Name When Name Like 'PKG%' Then '   '+Name  When Name Like 'LKG%' Or  Name Like 'UKG%' Then '  '+Name Else ' '+Name End from Master_Class Where ID=S.Class ) as Cls,(Select ControllerName  from Master_Class Where S.Class =ID) as CID," _
             & "(Case When lower(Gender)='male' then  'M' When lower(Gender)='female' Then 'F' else 'U' End) as Gender" _
             & " FROM Master_Student  S Where IsNull(TCAdmitted,0)=0 And (Select lower(Name) from Master_Class Where S.Class=ID) Not In ('tc','left') )Select * from T oRDER bY cid"
            Da = New System.Data.SqlClient.SqlDataAdapter(Whr, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim Section As New CRT_CommunityBG
            Da.Fill(ds, "AdmissionStudent")
            Section.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = Section
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same community rows as ByCommunityBG but without the Gender column and without excluding the
    ''' tc and left classes, bound to CRT_Community. Both methods fill a DataSet table named
    ''' AdmissionStudent.
    ''' </summary>
    Sub ByCommunity()
        Try
            Call General_Class.ConOpen()
            Dim Whr As String = ""
            Whr = "  With T as (Select (Select Name from Master_Company where ID=1) as School," _
                           & "(Select City from Master_Company where ID=1) as Address,'Community Report On  " & Format(DateAndTime.Now, " MMMM dd yyyy") & "' as Report," _
             & "'' as A_Type,Caste as G,1 AS T,(Select Case When Name Like '10%' Or Name Like '11%' or Name Like '12%' Then Name When Name Like 'PKG%' Then '   '+Name  When Name Like 'LKG%' Or  Name Like 'UKG%' Then '  '+Name Else ' '+Name End from Master_Class Where ID=S.Class ) as Cls,(Select ControllerName  from Master_Class Where S.Class =ID) as CID" _
             & " FROM Master_Student  S where IsNull(TCAdmitted,0)=0  )Select * from T oRDER bY cid"
            Da = New System.Data.SqlClient.SqlDataAdapter(Whr, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim Section As New CRT_Community
            Da.Fill(ds, "AdmissionStudent")
            Section.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = Section
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Class and section strength for the current academic year in CRT_Strength. The inner query
    ''' gives each non-TC student Total 1, plus Male or Female 1 from the first letter of Gender in
    ''' any case. The outer query sums these per Class text and Section. Genders 'Male', 'female',
    ''' '' and null in one section yield Male 1, Female 1, Total 4, so Total can exceed Male plus
    ''' Female.
    ''' </summary>
    Sub ByStrength()
        Try
            Call General_Class.ConOpen()
            Dim Whr As String = ""
            ' The grouped Class text is 'Code:' + ControllerName + ' Class:' + class name. The TC
            ' and LEFT exclusions therefore match those letters anywhere in that text, the code
            ' included.
            Whr = "Select (Select Name from Master_Company where ID=1) as School," _
            & "(Select City from Master_Company where ID=1) as Address" _
            & ",Class,Section,Sum(Female) as Female,Sum(Male) as Male,Sum(Total) as Total" _
            & " from (Select 1 as Total,(Case When Lower(Left(IsNull(Gender,''),1))='m' then 1 else 0 end) as Male," _
            & "(Case When Lower(Left(IsNull(Gender,''),1))='f' then 1 else 0 end) as Female,(Select 'Code:'+IsNull(ControllerName,'')+' Class:'+Name  from Master_Class  Where M.Class =ID) as Class," _
            & "(Select Name  from Master_Section Where M.Section =ID) as Section from Master_Student M Where CURRENTACYEAR=@YEAR and IsNull(TCAdmitted,0)=0)T Where Class Not Like '%TC%' AND Class Not Like '%LEFT%' Group By Class,Section"
            Da = New System.Data.SqlClient.SqlDataAdapter(Whr, Con_Open)
            Da.SelectCommand.Parameters.AddWithValue("@YEAR", If(MAINFORM.FinancialYear, ""))
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim Strength As New CRT_Strength
            Da.Fill(ds, "Strength_Data")
            Strength.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = Strength
        Catch ex As Exception
            ' This report alone in this file shows the exception text. The others either ignore
            ' errors or only close the connection.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same strength counts, restricted to AdmissionType NEWADMISSION and CurrentACYear equal to
    ''' MAINFORM.FinancialYear. These filters sit in the outer query on columns the inner query
    ''' already passed through IsNull, so a null type or year compares as an empty string.
    ''' </summary>
    Sub ByAdmissionStrength()
        Try
            Call General_Class.ConOpen()
            Dim Whr As String = ""
            Whr = "Select (Select Name from Master_Company where ID=1) as School," _
            & "(Select City from Master_Company where ID=1) as Address" _
            & ",Class,Section,Sum(Female) as Female,Sum(Male) as Male,Sum(Total) as Total" _
            & " from (Select 1 as Total,(Case When Lower(Left(IsNull(Gender,''),1))='m' then 1 else 0 end) as Male," _
            & "(Case When Lower(Left(IsNull(Gender,''),1))='f' then 1 else 0 end) as Female,(Select 'Code:'+IsNull(ControllerName,'')+' Class:'+Name  from Master_Class  Where M.Class =ID) as Class," _
          & "(Select Name  from Master_Section Where M.Section =ID) as Section,IsNull(CurrentACYear,'') as CurrentACYear,IsNull(AdmissionType,'') as AdmissionType from Master_Student M Where IsNull(TCAdmitted,0)=0 )T Where AdmissionType='NEWADMISSION' AND CurrentACYear =@YEAR And Class<>'TC' Group By Class,Section"
            Da = New System.Data.SqlClient.SqlDataAdapter(Whr, Con_Open)
            Da.SelectCommand.Parameters.AddWithValue("@YEAR", If(MAINFORM.FinancialYear, ""))
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim Strength As New CRT_Strength
            Da.Fill(ds, "Strength_Data")
            Strength.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = Strength
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Lists non-TC students marked absent on the picked date, meaning a Studentattendance_Body row
    ''' with Status 0 for that day; By_Student also counts Status 0 as an absence. The match is an
    ''' IN test on the student ID, so a student with several such rows that day still appears once.
    ''' </summary>
    Sub BYAbsenties()
        Try
            Call ConOpen()
            Dim Dte As Object, Ft() As String
            Dte = Datesearch()
            If Dte = "" Then Exit Sub
            Ft = Dte.ToString.Split(",")
            Dim s As String
            s = "Select (Select Name from Master_Company where ID=1) as School," &
                "@TITLE+' Absenties Student Report' as ReportTitle,(Select City from Master_Company where ID=1) as Address," &
                "RollNo,Name,AdmissionNo,Left(IsNull(Gender,''),1) as Gender,Convert(NVarchar(20),DOB,103) as DOB,'Class:'+(Select Name  from Master_Class  Where M.Class =ID)+', Section:'+(Select Name  from Master_Section Where M.Section =ID) " &
                "as Groupname,(Select Name  from Master_Section Where M.Section =ID) as Section ,Phone ,Father  from Master_Student M Where IsNull(TCAdmitted,0)=0 And ID In (select Student from Studentattendance_Body Where Date=@DATE And Status=0)" &
                " Order By (Select Name  from Master_Section Where M.Section =ID),Name"
            Da = New System.Data.SqlClient.SqlDataAdapter(s, Con_Open)
            Da.SelectCommand.Parameters.AddWithValue("@TITLE", Ft(1))
            Da.SelectCommand.Parameters.AddWithValue("@DATE", Ft(0))
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim Section As New CRT_Sectiondata
            Da.Fill(ds, "Section_Data")
            Section.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = Section
        Catch ex As Exception


        End Try
    End Sub
    ''' <summary>
    ''' Lists non-TC students whose birthday falls on the picked day in any year. DATENAME(MM) and
    ''' DATENAME(DD) give the month name and day number as text, so both sides become a month name
    ''' followed by digits and the year never enters the comparison. A null DOB never matches.
    ''' </summary>
    Sub BYBirthdayDetails()
        Try
            Call ConOpen()
            Dim Dte As Object, Ft() As String
            Dte = Datesearch()
            If Dte = "" Then Exit Sub
            Ft = Dte.ToString.Split(",")
            Dim s As String
            s = "Select (Select Name from Master_Company where ID=1) as School," &
                "@TITLE+' Birthday Student Report' as ReportTitle,(Select City from Master_Company where ID=1) as Address," &
                "RollNo,Name,AdmissionNo,Left(IsNull(Gender,''),1) as Gender,Convert(NVarchar(20),DOB,103) as DOB,'Class:'+(Select Name  from Master_Class  Where M.Class =ID)+', Section:'+(Select Name  from Master_Section Where M.Section =ID) " &
                "as Groupname,(Select Name  from Master_Section Where M.Section =ID) as Section ,Phone ,Father  from Master_Student M Where IsNull(TCAdmitted,0)=0 And ID In (Select ID from MasteR_student Where DATENAME (MM,@DATE) + DATENAME (DD," _
                & "@DATE)=DATENAME (MM,DOB) + DATENAME (DD,DOB ))" &
                " Order By (Select Name  from Master_Section Where M.Section =ID),Name"
            Da = New System.Data.SqlClient.SqlDataAdapter(s, Con_Open)
            Da.SelectCommand.Parameters.AddWithValue("@TITLE", Ft(1))
            Da.SelectCommand.Parameters.AddWithValue("@DATE", Ft(0))
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim Section As New CRT_Sectiondata
            Da.Fill(ds, "Section_Data")
            Section.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = Section
        Catch ex As Exception


        End Try
    End Sub
    ''' <summary>
    ''' Handles the Bydiscountlist item despite its name, opening the discount-reason list.
    ''' </summary>
    Private Sub BySectionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Bydiscountlist.Click
        Call ByDiscountSection()
    End Sub
    Private Sub ByStrengthToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByStrengthToolStripMenuItem.Click
        Call ByStrength()
    End Sub
    Private Sub ByCommunityToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByCommunityToolStripMenuItem.Click

    End Sub
    ''' <summary>
    ''' Lists the current students of the sections the user picks, from VIEW_Student_Master, ordered
    ''' by Section and GroupData, in the Studentdata report. A cancelled picker or 'NO SECTION'
    ''' exits. An error outside the inner fill closes the connection through General_Class.ConClosed
    ''' without a message.
    ''' </summary>
    Sub Studentlist()
        Try

            Call General_Class.ConOpen()
            Dim vls As Object
            vls = Classsearch()
            If vls = "'NO SECTION'" Or vls = "" Then Exit Sub
            Dim Qry As String = "Select * From VIEW_Student_Master Where  IsNull(TCAdmitted,0)=0 And Section In (" & vls & ") Order By Section,GroupData"
            Da = New System.Data.SqlClient.SqlDataAdapter(Qry, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim Studentlist As New Studentdata
            ' If filling the DataSet fails, the error is ignored and the report is still bound to
            ' whatever the DataSet then holds.
            Try
                Da.Fill(ds, "VIEW_Student_Master")
            Catch ex As Exception

            End Try
            Studentlist.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = Studentlist

        Catch ex As Exception
            Call General_Class.ConClosed()
        End Try
    End Sub
    Private Sub ByGenerallistToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByGenerallistToolStripMenuItem.Click
        Call Studentlist()
    End Sub
    ''' <summary>
    ''' Prints a bonafide certificate (Bonofide report) for one student chosen by admission number,
    ''' with the academic year from Acc_Year. Some fields carry data unrelated to their names:
    ''' Permanentaddress holds Selvi or Selvan, and Presentaddress holds 'Daughter of' or 'Son of',
    ''' both chosen by a LIKE '%Fe%' test on the lowered Gender. Descriptions repeats the academic
    ''' year. For a class named tc, the Class field shows the section name instead.
    ''' </summary>
    Sub Bonofidecertificate(Optional MNC As String = "")
        Try
            Call General_Class.ConOpen()
            Dim accyear As String = ""
            Dim Admiss = General_Class.Studentsearch(True, "Class Student")
            If Admiss = "" Then Exit Sub
            ' accyear is passed as "", so Acc_Year always does its class lookup here.
            accyear = Acc_Year(accyear, Admiss)
            Dim QRY As String
            QRY = "SELECT [AdmissionNo],Convert(NVarchar(20),DOB,103) as DOB,Emis,(select Logo from master_company where ID=1)as Images1,(Select HeadMaster from master_company where id=1) as [Headmaster],(select " _
            & " case when lower(name)='tc' then (select Name from Master_Section where  B.Section=ID) else  Classname end from Master_Class Where  B.Class=ID) as Class,[Gender],(Select Sectionname from Master_Section Where B.Section =ID) as Section" _
            & ",(Select Name from master_company where id=1) as [Schoolname],(Select Address1 from master_company where id=1) as [Address1],(Select Address2  from master_company where id=1) as [Address2],[Name] ,[RollNo],@ACCYEAR as [AcademicYear],[Father],[Mother] " _
            & " ,Case When lower(Gender) Like '%Fe%' Then 'Selvi' Else 'Selvan' End as [Permanentaddress] ,Case When lower(Gender) Like '%Fe%' Then 'Daughter of' Else 'Son of' End as [Presentaddress] " _
            & " ,@ACCYEAR AS Descriptions,(Select Images from Master_student where id=b.id) as Images FROM Master_Student  b Where (AdmissionNo=@ADMISSIONNO)"
            ' With MNC "C", the school name and two address lines come from Value1 to Value3 of
            ' the General_Settings row described CUSTOM_SCHOOL instead of Master_Company. Each
            ' subquery is swapped for a literal by exact text replacement. The search strings must
            ' match QRY character for character, double spaces included, or the Master_Company
            ' value silently stays. Doubling single quotes keeps a name containing an apostrophe a
            ' valid literal.
            If MNC = "C" Then
                Dim School, Address1, Address2 As String
                School = SingleString("Select Value1  from General_Settings Where Description='CUSTOM_SCHOOL'")
                Address1 = SingleString("Select Value2  from General_Settings Where Description='CUSTOM_SCHOOL'")
                Address2 = SingleString("Select Value3  from General_Settings Where Description='CUSTOM_SCHOOL'")
                Try
                    QRY = QRY.Replace("certificatedate", "'" & Format(Now.Date, "dd/MM/yyyy") & "' as CertificateDate")
                    QRY = QRY.Replace("(Select Name from master_company where id=1) as [Schoolname]", "'" & Replace(School, "'", "''") & "' as Schoolname")
                    QRY = QRY.Replace("(Select Address1 from master_company where id=1) as [Address1]", "'" & Replace(Address1, "'", "''") & "' as Address1")
                    QRY = QRY.Replace("(Select Address2  from master_company where id=1) as [Address2]", "'" & Replace(Address2, "'", "''") & "' as Address2")
                Catch ex As Exception

                End Try
            End If

            Da = New System.Data.SqlClient.SqlDataAdapter(QRY, Con_Open)
            ' @ACCYEAR fills both AcademicYear and Descriptions. If(accyear, "") keeps Nothing
            ' from reaching the parameter.
            Da.SelectCommand.Parameters.AddWithValue("@ACCYEAR", If(accyear, ""))
            Da.SelectCommand.Parameters.AddWithValue("@ADMISSIONNO", CStr(Admiss))
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New DataSet
            Dim bon As New Bonofide
            Da.Fill(ds, "BONOFIDE")
            bon.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = bon
        Catch ex As Exception
            Call General_Class.ConClosed()
        End Try
    End Sub

    ''' <summary>
    ''' Returns accyear unchanged unless it is empty. Otherwise it reads the year range from the Tag
    ''' of MAINFORM.Usertype, expected as start-end. For a student whose class name contains TC, it
    ''' steps the range back one year when the start equals the current year and today is January to
    ''' May. With a Tag of Y-(Y+1), where Y is the current year, a TC student in March gets (Y-1)-Y,
    ''' while any other student gets the Tag unchanged.
    ''' </summary>
    Function Acc_Year(ByVal accyear As String, ByVal admiss As String) As String
        Dim Tc_Class As String
        If accyear = "" Then
            Tc_Class = ""
            Dim ClassDa As New System.Data.SqlClient.SqlDataAdapter("SELECT NAME FROM MASTER_CLASS WHERE ID IN (SELECT CLASS FROM MASTER_STUDENT WHERE AdmissionNo=@ADMISSIONNO)", Con_Open)
            ClassDa.SelectCommand.Parameters.AddWithValue("@ADMISSIONNO", If(admiss, ""))
            Dim ClassDt As New DataTable
            ClassDa.Fill(ClassDt)
            ' With no matching student, Tc_Class stays empty, so the TC adjustment is skipped and
            ' the Tag is returned as is.
            If ClassDt.Rows.Count > 0 Then Tc_Class = Convert.ToString(ClassDt.Rows(0)(0))
            accyear = DirectCast(MAINFORM.Usertype, DevExpress.XtraBars.BarItem).Tag
            Try
                If Tc_Class.Contains("TC") Then
                    Dim tcyear() As String = accyear.Split("-")
                    ' Val reads only the leading digits of the part before the first dash. A
                    ' non-numeric start gives 0, which never equals the current year, so nothing
                    ' changes.
                    If Val(tcyear(0)) = Now.Year Then
                        If DateAndTime.Now.Month >= 1 And DateAndTime.Now.Month <= 5 Then
                            accyear = (DateAndTime.Now.Year - 1).ToString & "-" & DateAndTime.Now.Year.ToString
                        End If
                    End If
                End If
            Catch ex As Exception

            End Try
        End If
        Return accyear
    End Function
End Class
