' Builds certificate reports for students and shows them in CrystalReportViewer1, and routes this
' form's menu items and buttons to the report builders. Each certificate builder writes a SQL
' string, opens the shared connection with General_Class.ConOpen, and fills the form-level Da and
' DT. It then fills a DataSet table under the name the report binds to and sets the report as
' ReportSource. School name, address and district for the custom variant are stored in the
' General_Settings row described CUSTOM_SCHOOL, which ByStudentCustom_Click writes and the "C"
' paths read. Several handlers pass a menu item's caption or control Name as the mode, so renaming
' those items changes which branch runs.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraGrid
Imports CrystalDecisions.CrystalReports.Engine
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient

Partial Public Class frmStudentform
    Inherits System.Windows.Forms.Form

#Region "Transfer Certificate"
    ''' <summary>
    ''' STR picks the report layout ("10" or "12"). Type must be a menu caption with its spaces
    ''' removed: "ByStudent", "BySerialNo" or "ByRegister". Any other Type leaves sQuery empty.
    ''' </summary>
    Sub Transfercertificate(ByVal STR As String, ByVal Type As String)
        Dim columnStr As String = ""

        Try
            ' A failure in Get_Columns is swallowed and leaves columnStr empty, so the later
            ' SELECT has no column list.
            columnStr = General_Class.Get_Columns("TransferCertificate")
            ' The list is lowercased so the match on certificatedate is found. That column is
            ' replaced by today's date as a dd/MM/yyyy text literal, so the certificate shows the
            ' print date instead of a stored one.
            columnStr = columnStr.ToLower.Replace("certificatedate", "'" & Format(Now.Date, "dd/MM/yyyy") & "' as CertificateDate")
        Catch ex As Exception
        End Try


        Dim sQuery As String = ""

        If Type = "ByStudent" Then
            ' The single-student view hides the group tree. The two range views below show it,
            ' because they can return many certificates.
            CrystalReportViewer1.DisplayGroupTree = False
            Dim Stud_Search As Object = General_Class.Studentsearch(True, "Class Student")
            ' An empty search result leaves the viewer unchanged.
            If Stud_Search = "" Then
                Exit Sub
            End If
            ' Single quotes in the admission number are doubled so the value stays inside the SQL
            ' literal.
            sQuery = "Select " & columnStr & " From TransferCertificate H Where (AdmissionNo='" & Replace(CStr(Stud_Search), "'", "''") & "') "

        ElseIf Type = "BySerialNo" Then

            Try
                CrystalReportViewer1.DisplayGroupTree = True
                ' Input is expected as start-end. For example, "3-7" gives S1 = 3 and E1 = 7.
                ' Cancel or text without a hyphen leaves SNo with one element, so SNo(1) throws
                ' and the Catch exits with no report.
                Dim Stud_Search As String = InputBox("Enter SerialNo Like 1-100 !", "Serial No")
                Dim SNo() As String = Stud_Search.Split("-")
                Dim S1, E1 As Integer
                S1 = Val(SNo(0))
                E1 = Val(SNo(1))

                ' Only rows whose TCAdmittedYear is the current calendar year match. TCSerialNo is
                ' converted to decimal so the range compares numerically; as text, "10" would sort
                ' before "9".
                sQuery = "Select " & columnStr & " From TransferCertificate H Where TCAdmittedYear='" & Now.Year & "'  And Convert(Decimal(15,0),TCSerialNo) Between " & S1 & " And  " & E1 & ""

            Catch ex As Exception
                Exit Sub
            End Try
        ElseIf Type = "ByRegister" Then

            Try
                CrystalReportViewer1.DisplayGroupTree = True
                Dim Register_No As String = InputBox("Enter RegisterNo Like 1-100 !", "Register No")
                Dim SNo() As String = Register_No.Split("-")
                Dim S1, E1 As Integer
                S1 = Val(SNo(0))
                E1 = Val(SNo(1))

                ' Same range rule as the serial path, applied to TCRegister.
                sQuery = "Select " & columnStr & " From TransferCertificate H Where  TCAdmittedYear='" & Now.Year & "'  And Convert(Decimal(15,0),TCRegister) Between " & S1 & " And  " & E1 & ""

            Catch ex As Exception
                Exit Sub
            End Try
        End If

        ' icount counts failed fill-and-bind attempts in the loop below.
        Dim icount As Integer = 0

        Try
            General_Class.ConOpen()

            Da = New SqlDataAdapter(sQuery, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)

            Dim ds As New DataSet()
            Dim objrpt As Object

            ' "10" selects CRTTransfercerticate and "12" selects CRTTransfercerticate12. Any other
            ' STR leaves objrpt as Nothing.
            If STR = "10" Then
                objrpt = New CRTTransfercerticate()
            ElseIf STR = "12" Then
                objrpt = New CRTTransfercerticate12()
            End If

            ' Traced: success on the first try leaves icount at 0 and exits. A first failure sets
            ' icount to 1, then to 2, and the loop tries again. After the second try, icount is
            ' either 2 (success) or 3 (failure), and the loop exits either way, so there are at
            ' most two attempts.
            Do
                Try
                    ' "TransferCertificate" is the table name the report binds to.
                    Da.Fill(ds, "TransferCertificate")
                    objrpt.SetDataSource(ds)
                Catch ex As Exception
                    icount = icount + 1
                End Try


                If icount = 1 Then
                    icount = icount + 1
                Else
                    Exit Do
                End If

            Loop


            ' Runs even after two failed attempts, so the viewer gets whatever objrpt holds.
            CrystalReportViewer1.ReportSource = objrpt

        Catch ex As Exception
            ' ConClosed runs only on the error path. After success, the connection stays as
            ' ConOpen left it.
            General_Class.ConClosed()
        End Try


    End Sub

    Private Sub HSCClick_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click, ToolStripMenuItem3.Click, ToolStripMenuItem2.Click
        ' The caption becomes the Type argument, e.g. "By Serial No" becomes "BySerialNo". These
        ' items use the "12" layout.
        Dim TCType As String = sender.Text.ToString.Replace(" ", "")
        Transfercertificate("12", TCType)
    End Sub

#End Region

    Private Sub frmStudentform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

#Region "Admission Analysis"

    Private Sub BTN_ByAdmission_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_ByAdmission.Click
        BySectionAdmission()
    End Sub

    Private Sub SSLC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BySerialNoToolStripMenuItem.Click, ByStudentToolStripMenuItem.Click, ByRegisterToolStripMenuItem.Click
        ' Same caption-to-Type mapping as HSCClick_Click, but with the "10" layout.
        Dim TCType As String = sender.Text.ToString.Replace(" ", "")
        Transfercertificate("10", TCType)
    End Sub

    Private Sub BTN_Newadmission_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Newadmission.Click
        ByNEWAdmissionSection("")
    End Sub


    Private Sub BTN_AdmissionStrength_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_AdmissionStrength.Click
        ByAdmissionStrength()
    End Sub

#End Region


    ''' <summary>
    ''' Edits the CUSTOM_SCHOOL row: Value1 holds the school, Value2 the address and Value3 the
    ''' district. Value4 is always written as empty.
    ''' </summary>
    Private Sub ByStudentCustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BySettingsToolStripMenuItem.Click

        Try
            Dim Schoolname, Address, District As String
            Schoolname = General_Class.SingleString("Select Value1  from General_Settings Where Description='CUSTOM_SCHOOL'")
            Address = General_Class.SingleString("Select Value2  from General_Settings Where Description='CUSTOM_SCHOOL'")
            District = General_Class.SingleString("Select Value3  from General_Settings Where Description='CUSTOM_SCHOOL'")

            Dim NewSchoolname, NewAddress, NewDistrict As String
            ' Each prompt starts with the stored value; Cancel or a blank answer keeps it.
            NewSchoolname = InputBox("Enter School", "School", Schoolname)
            If NewSchoolname = "" Then NewSchoolname = Schoolname
            NewAddress = InputBox("Enter Address", "Address", Address)
            If NewAddress = "" Then NewAddress = Address
            NewDistrict = InputBox("Enter District", "District", District)
            If NewDistrict = "" Then NewDistrict = District

            ' Inserts the row the first time. After that it updates every row with that
            ' description.
            If (General_Class.SingleInteger("Select COUNT(*) from General_Settings Where Description='CUSTOM_SCHOOL' ", False)) = 0 Then
                General_Class.Cmd_Execute("Insert Into General_Settings (Description ,Value1,Value2,Value3 ,Value4 )Values('CUSTOM_SCHOOL','" & Replace(NewSchoolname, "'", "''") & "','" & Replace(NewAddress, "'", "''") & "','" & Replace(NewDistrict, "'", "''") & "','')")
            Else
                General_Class.Cmd_Execute("Update General_Settings Set Value1 ='" & Replace(NewSchoolname, "'", "''") & "',Value2 ='" & Replace(NewAddress, "'", "''") & "',Value3 ='" & Replace(NewDistrict, "'", "''") & "',Value4 ='' Where Description='CUSTOM_SCHOOL'")
            End If

        Catch ex As Exception

        End Try


    End Sub


    ''' <summary>
    ''' Shows the "10" layout transfer certificate for one student. School, address and
    ''' studied-school come from CUSTOM_SCHOOL instead of the stored columns.
    ''' </summary>
    Private Sub ByStudentToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByStudentToolStripMenuItem1.Click

        Dim columnStr As String = ""

        Dim Schoolname, Address, District As String
        ' These are read before the Try, so an error here is not caught in this method.
        Schoolname = General_Class.SingleString("Select Value1  from General_Settings Where Description='CUSTOM_SCHOOL'")
        Address = General_Class.SingleString("Select Value2  from General_Settings Where Description='CUSTOM_SCHOOL'")
        District = General_Class.SingleString("Select Value3  from General_Settings Where Description='CUSTOM_SCHOOL'")

        Try
            columnStr = General_Class.Get_Columns("TransferCertificate")
            columnStr = columnStr.ToLower.Replace("certificatedate", "'" & Format(Now.Date, "dd/MM/yyyy") & "' as CertificateDate")
            ' Each search text starts with a comma, so a School or Address column must follow
            ' another column in the list to be replaced.
            columnStr = columnStr.ToLower.Replace(",school", ",'" & Replace(Schoolname, "'", "''") & "' as School")
            columnStr = columnStr.ToLower.Replace(",address", ",'" & Replace(Address, "'", "''") & "' as Address")
            ' Studiedschool becomes the school and district joined by a hyphen, e.g. "X School-Y".
            columnStr = columnStr.ToLower.Replace(",studiedschool", ",'" & Replace(Schoolname, "'", "''") & "-" & Replace(District, "'", "''") & "' as Studiedschool")
            ' Uppercasing comes after the lowercase replaces, so the embedded school, address and
            ' district literals also print in capitals.
            columnStr = columnStr.ToUpper
        Catch ex As Exception
        End Try


        Dim OrderStr As String = ""

        CrystalReportViewer1.DisplayGroupTree = False
        Dim Stud_Search As Object = General_Class.Studentsearch(True, "Class Student")
        ' An empty selection does nothing.
        If Stud_Search = "" Then
        Else
            OrderStr = "Select " & columnStr & " From TransferCertificate H Where (AdmissionNo='" & Replace(CStr(Stud_Search), "'", "''") & "') "

            Try
                General_Class.ConOpen()

                Da = New SqlDataAdapter(OrderStr, General_Class.Con_Open)
                DT = New DataTable
                Da.Fill(DT)

                Dim ds As New DataSet()
                Dim objrpt As New CRTTransfercerticate

                Da.Fill(ds, "TransferCertificate")
                objrpt.SetDataSource(ds)

                CrystalReportViewer1.ReportSource = objrpt

            Catch ex As Exception
                General_Class.ConClosed()
            End Try

        End If


    End Sub

    Private Sub ConductCertificateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConductCertificateToolStripMenuItem.Click, C_CT.Click
        ' C_CT passes "C" to ask for the custom-school version. The menu item passes its own
        ' control Name unchanged.
        Dim Str As String = sender.Name

        If Str = "C_CT" Then
            Str = "C"
        End If

        Conduct_Certificate(Str)

    End Sub

#Region "Attendance Certificate"


    ''' <summary>
    ''' MNC "C" takes school details from CUSTOM_SCHOOL. Any other value, including a menu item's
    ''' Name, keeps the master_company values.
    ''' </summary>
    Sub Attendace_Certificate(Optional ByVal MNC As String = "")

        Try

            ' AttendanceAutoComplete keeps the first answer for later calls. 1 means the figures
            ' are typed each time, and 2 means the stored Presentday, Workday and Attendance
            ' columns are used. Only 0 triggers the question.
            If AttendanceAutoComplete = 0 Then
                If MsgBox("Manual Press Yes!,Pre-Entries Press No!", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    AttendanceAutoComplete = 1
                Else
                    AttendanceAutoComplete = 2
                End If
            End If


            General_Class.ConOpen()
            Dim cyear As String
            cyear = ""
            Dim Stud_Search As Object = General_Class.Studentsearch(True, "Class Student")

            If Stud_Search = "" Then
                Exit Sub
            End If

            ' cyear is still empty here, so it always comes from MAINFORM.Usertype.Tag.
            If cyear = "" Then
                cyear = MAINFORM.Usertype.Tag
                Dim Year_Split() As String
                Try
                    Year_Split = cyear.Split("-")
                    ' If the tag's first year equals the current year and the month is January to
                    ' May, the label moves back a year. For example, "N-(N+1)" becomes "(N-1)-N".
                    If Val(Year_Split(0)) = Now.Year Then
                        If Now.Month >= 1 And Now.Month <= 5 Then
                            cyear = (Now.Year - 1).ToString & "-" & Now.Year.ToString
                        End If
                    End If
                Catch ex As Exception
                End Try

            End If


            Dim WorksDay, Present, Attendance As String
            WorksDay = 0
            Present = "0"
            Attendance = 0

            If AttendanceAutoComplete = 1 Then
                ' Worked example: 200 working days and 180 present give 180 / 200 * 100 = 90,
                ' rounded to 2 decimals.
                WorksDay = Val(InputBox("No of Working Days", "Working Days"))
                Present = Val(InputBox("No of Present Days", "Presents"))
                Attendance = Math.Round(((Val(Present) / Val(WorksDay)) * 100), 2)
                ' The typed figures are quoted so they enter the SQL as string literals. The other
                ' branch inserts IsNull expressions that default to 0.
                Present = "'" & Present & "'"
                WorksDay = "'" & WorksDay & "'"
                Attendance = "'" & Attendance & "'"
            Else
                Present = " IsNull(Presentday,0) "
                Attendance = " IsNull(Attendance,0) "
                WorksDay = " IsNull(Workday,0) "
            End If

            Dim sQuery As String

            ' The report fields are filled under the report's own names. The attendance percentage
            ' is aliased Gender, working days Selvan, present days Son, the honorific
            ' Permanentaddress, the relation phrase Presentaddress and the year label
            ' Descriptions. For a class named tc, Class takes the first two characters of the
            ' cleaned section name.
            sQuery = "SELECT [AdmissionNo],Convert(NVarchar(20),DOB,103) as DOB,Emis,(select Logo from master_company where ID=1)as Images1,(Select HeadMaster from master_company where id=1) as [Headmaster],(select  case when lower(name)='tc' then (select Left(dbo.RemoveChar(Name),2) from Master_Section where  B.Section=ID) else  dbo.RemoveChar(name) end from Master_Class Where  B.Class=ID) as Class," & Attendance & " as [Gender],(Select Upper(Replace(Replace(Replace(replace(lower(Name),dbo.removechar(Name),''),'(',''),')',''),'tc','')) from Master_Section Where B.Section =ID) as Section,(Select Name from master_company where id=1) as [Schoolname],(Select Address1 from master_company where id=1) as [Address1],(Select Address2  from master_company where id=1) as [Address2],[Name] ,[RollNo],[AcademicYear],[Father],[Mother] " & _
              " ,Case When lower(Gender) Like '%Fe%' Then 'Selvi' Else 'Selvan' End as [Permanentaddress]" & _
              " ,Case When lower(Gender) Like '%Fe%' Then 'Daughter of' Else 'Son of' End as [Presentaddress] " & _
              " ,'" & cyear & "' AS Descriptions,(Select Images from Master_student where id=b.id) as Images," & WorksDay & " as Selvan," & Present & " as Son FROM Master_Student " & _
              " b Where (AdmissionNo='" & Replace(CStr(Stud_Search), "'", "''") & "')"

            ' "C" takes the school name and address from the CUSTOM_SCHOOL row instead of
            ' master_company.
            If MNC = "C" Then

                Dim Schoolname, Address, District As String
                Schoolname = General_Class.SingleString("Select Value1  from General_Settings Where Description='CUSTOM_SCHOOL'")
                Address = General_Class.SingleString("Select Value2  from General_Settings Where Description='CUSTOM_SCHOOL'")
                District = General_Class.SingleString("Select Value3  from General_Settings Where Description='CUSTOM_SCHOOL'")

                Try
                    sQuery = sQuery.Replace("certificatedate", "'" & Format(Now.Date, "dd/MM/yyyy") & "' as CertificateDate")
                    ' String.Replace is case-sensitive, so these search texts must match the
                    ' SELECT above exactly. Otherwise the master_company values remain.
                    sQuery = sQuery.Replace("(Select Name from master_company where id=1) as [Schoolname]", "'" & Replace(Schoolname, "'", "''") & "' as Schoolname")
                    sQuery = sQuery.Replace("(Select Address1 from master_company where id=1) as [Address1]", "'" & Replace(Address, "'", "''") & "' as Address1")
                Catch ex As Exception
                End Try

            End If

            Da = New SqlDataAdapter(sQuery, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)

            Dim ds As New DataSet
            Dim objrpt As New Attendancertificate

            Try
                ' "BONOFIDE" is the table name the report binds to. A fill error is ignored, and
                ' the report is then bound to a DataSet that may have no rows.
                Da.Fill(ds, "BONOFIDE")
            Catch ex As Exception
            End Try
            objrpt.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = objrpt
        Catch ex As Exception
            ' The connection is closed only when an error reaches this Catch.
            General_Class.ConClosed()
        End Try

    End Sub


    Private Sub AttendanceCertificateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AttendanceCertificateToolStripMenuItem.Click, C_AC.Click

        Try

            ' C_AC maps to "C". The menu item passes its own Name, which keeps the master_company
            ' details.
            Dim Str As String = sender.Name

            If Str = "C_AC" Then
                Str = "C"
            End If

            Call Attendace_Certificate(Str)

        Catch ex As Exception

        End Try


    End Sub

#End Region

#Region "By Fees Wise Receipt"

    Private Sub FeeswiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeeswiseToolStripMenuItem.Click
        Dim FeesTypeStr As Object = Feessearch()
        ' "'NO SECTION'" or an empty result ends without a report.
        If FeesTypeStr = "'NO SECTION'" Or FeesTypeStr = "" Then
            Exit Sub
        End If
        ByReceiptAdmission(FeesTypeStr)
    End Sub

    ''' <summary>
    ''' Shows frmClasssearch in Fees mode over a fixed union query of eight fee types. It returns
    ''' SectionStr only on OK; on any other result it returns empty, and an exception also returns
    ''' empty.
    ''' </summary>
    Function Feessearch() As String
        Try
            Dim SectionStr As Object
            SectionStr = ""
            Using FrmFeesType As New frmClasssearch
                FrmFeesType.Types = "Fees"
                FrmFeesType.Query = "Select 'School Fees' as Data Union All Select 'Hostel Fees' Union All Select 'Bus Fees' Union All Select 'Book Fees' Union All Select 'Uniform Fees' Union All Select  'Extracurricular Fees' Union All Select 'Exam Fees' Union All Select 'Admission Fees'"
                If FrmFeesType.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    SectionStr = FrmFeesType.SectionStr
                End If
            End Using

            Return SectionStr
        Catch ex As Exception
            Return ""
        End Try
    End Function


#End Region

    Private Sub AllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllToolStripMenuItem.Click
        ' Passes an empty fee type instead of one picked through Feessearch.
        ByReceiptAdmission("")
    End Sub

    Private Sub BTN_AbsentiesDe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_AbsentiesDe.Click
        BYAbsenties()

    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        BYBirthdayDetails()
    End Sub

#Region "Bonofide Certificate"
    Private Sub ByBonofideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByBonofideToolStripMenuItem.Click, C_BF.Click
        ' C_BF maps to "C". The menu item passes its own Name to Bonofidecertificate.
        Dim Str As String = sender.Name
        If Str = "C_BF" Then
            Str = "C"
        End If
        Bonofidecertificate(Str)
    End Sub


#End Region

End Class
