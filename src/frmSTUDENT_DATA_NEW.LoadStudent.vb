' Loads one student record into the edit form and handles the form's small edits: the photo, the
' serial number, the student type and deletion. On load, the student ID is read from LID and
' LoadData fills every field from Master_Student, then LOADClassfees runs. The shared ID value is
' used as the key by every query and update here, so it must be set before these handlers act.
' Database work goes through helpers such as Get_Datatable, SingleInteger and Cmd_Execute, which
' build SQL by joining ID and text values into the statement.
Imports DevExpress.XtraEditors, System.Text, System.IO
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Partial Public Class frmSTUDENT_DATA_NEW
    Inherits XtraForm

    ''' <summary>
    ''' Any exception raised while loading, including one from LoadData when no row matches the ID,
    ''' is swallowed here, so the form opens with whatever fields were filled before the failure.
    ''' </summary>
    Private Sub frmSTUDENTDATA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            T_TAB.SelectedPageIndex = 0
            SerialNO.Text = SingleString("select SerialNo from master_student Where ID='" & ID & "'")
            ' Val turns a blank or non-numeric LID into 0, and an ID of 0 skips both loaders,
            ' leaving the form empty for a new entry.
            ID = Val(LID.Text)
            If ID <> 0 Then
                LoadData()
                LOADClassfees()
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shown fires after Load once the form is visible, so focus set here reaches the admission
    ''' number box.
    ''' </summary>
    Private Sub frmSTUDENT_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Admissiontxt.Focus()

    End Sub

    ''' <summary>
    ''' Only a sender named TImage is acted on; any other PictureBox wired to this handler would
    ''' open the dialog and then change nothing.
    ''' </summary>
    Private Sub TImage_Click(sender As Object, e As EventArgs) Handles TImage.Click
        Dim ofd As New OpenFileDialog
        ofd.Filter = "IMAGEFILES(*.jpg;*.gif;*.bmp;*.png;)|*.jpg;*.JPG;*.gif;*.bmp;*.png;"

        If ofd.ShowDialog = DialogResult.OK Then
            Select Case CType(sender, PictureBox).Name


                Case "TImage"
                    ' ImageLocation shows the picked file, while Tag keeps the same path as a
                    ' plain string on the control.
                    TImage.ImageLocation = ofd.FileName
                    TImage.Tag = ofd.FileName
            End Select
        End If
    End Sub
    ''' <summary>
    ''' The student is removed only after a Yes answer. Setting DialogResult to OK closes the modal
    ''' form and tells the caller the delete went through. If Cmd_Execute returns False, the form
    ''' stays open.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        If MsgBox("Confirm to Delete " & Nametxt.Text & " Details?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Dim Exe As Boolean = Cmd_Execute("Delete from Master_Student Where ID='" & ID & "'")
            If Exe Then
                DialogResult = Windows.Forms.DialogResult.OK
                Exit Sub
            End If

        End If
    End Sub

    Private Sub LID_Click(sender As Object, e As EventArgs) Handles LID.Click

    End Sub

    ''' <summary>
    ''' The box shows exactly what was typed, but the database gets Val of it. An entry of 12A
    ''' stores 12, and a non-numeric entry stores 0.
    ''' </summary>
    Private Sub SerialNO_Click(sender As Object, e As EventArgs) Handles SerialNO.Click
        Try
            ' Cancelling returns an empty string, and then nothing is saved.
            Dim Name As String = InputBox("Enter Serial No", "", Val(SerialNO.Text), -1, -1)
            If Name = "" Then Exit Sub
            SerialNO.Text = Name
            Dim Sts As Boolean = Cmd_Execute("Update  Master_Student Set SerialNo='" & Val(SerialNO.Text) & "' Where ID='" & ID & "'")
        Catch ex As Exception

        End Try
    End Sub


    Private Sub Label54_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' The search dialog lists groups of category student Category. On OK, the two values it
    ''' exposes become the box's text and its Tag. On cancel, both keep their current values.
    ''' </summary>
    Private Sub StudentTypetxt_Click(sender As Object, e As EventArgs) Handles StudentTypetxt.Click
        Using FRM As New frmSEARCH
            Try

                FRM.Query = " Select  ID,Name From Master_Group where Category='student Category' "
                If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
                    StudentTypetxt.Text = FRM.Quota
                    StudentTypetxt.Tag = FRM.QuotaID
                End If
            Finally

            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Expects ID to hold an existing student. It reads the first row of the result, so when no row
    ''' matches, Rows(0) throws back to the caller.
    ''' </summary>
    Sub LoadData()
        ' The query returns formatted copies of the dates, using SQL Server style 103
        ' (dd/mm/yyyy), for display. It also returns the raw date columns, which the code below
        ' passes to Format for the yyyy-MM-dd Tag values.
        Dim Dt As New DataTable
        ' Every IsNull wrapper turns NULL into '' or 0 so the direct Text assignments below never
        ' see DBNull.
        Dt = Get_Datatable("SELECT ID,Section,IsNull((Select Name From Master_Section Where ID=Sh.Section),'') as SectionName,Class,IsNull((Select Name From Master_Class Where ID=sh.Class),'') as ClassName,AdmissionNo,Name,Convert(NVarchar(20),AdmissionDate,103) as ADate,AdmissionDate,IsNull(RollNo,'') as RollNo,IsNull(Gender,'') as Gender,Bus,IsNull(Convert(NVarchar(20),BusJoinDate,103),'') as BusJoinDate,IsNull((Select Name From Master_BusRoute Where ID=sh.Busroute),'') as BusRoute,Hostel,IsNull(Convert(NVarchar(20),HostelJoinDate,103),'') as HostelJoinDate,IsNull((Select Name From Master_HostelRoom Where ID=sh.HostelRoomNo),'') as HostelRoomNo,BusJoinDate as BJDate,IsNull(BusRoute,'') as BusRouteID,HostelJoinDate as HJDate,IsNull(HostelRoomNo,'') as HostelRoomNoID,IsNull(Phone,'') as Phone,IsNull(Father,'') as Father,IsNull(Mother,'') as Mother,IsNull(Fatherdetails,'') as Fatherdetails,IsNull(Motherdetails,'') as Motherdetails,IsNull(Course1,'') as Course1,isNull(MarkInfo,'') as MarkINFO,Course2,IsNull(Coursedetails1,'') as Coursedetails1,Coursedetails2,Coursedetails3,IsNull(Caste,'') as Caste,IsNull(Religion,'') as Religion,DOB,IsNull(MailID,'') as MailID,IsNull(Blood,'') as Blood,IsNull(IdentityMarks,'') as IdentityMarks,IsNull(Presentaddress,'') as Presentaddress,IsNull(Permanentaddress,'') as Permanentaddress,IsNull(Physicalstatus,'') as Physicalstatus,IsNull(Study,'') as Study,Phone,IsNull(SubCaste,'') as SubCaste,isNull(DobName,'') as DobName,IsNull(AdmissionDateName,'') as AdmissionDateName,IsNull(AdmissionClass,'') as AdmissionClass,IsNull(ReleaveClass,'') as ReleaveClass,Releavedate,IsNull(Promotion,'') as  Promotion,IsNull(Scholorship,'') as  Scholorship,IsNull(MedicalInspection,'') as  MedicalInspection,TCApplydate,TCDate,IsNull(Mothertongue,'') as  Mothertongue,IsNull(MediumofInstruction,'') as  MediumofInstruction,isNull(Tamilname,'') as Tamilname,isNull(AdmissionClass,'') as AdmissionClass,IsNull(Conduct,0) as Conduct,IsNull(TC,0) as TC,IsNull(Birthcertificate,0) as Birthcertificate,IsNull(CommunityCertificate,0) as Communitycertificate,IsNull(Marksheet,0) as Marksheet,IsNull(City,'') as City,iSnULL(Othertransport,'') AS Othertransport,IsNull(IdentityMarks2,'') as IdentityMarks2,IsNull(Registerno,'') as Registerno,IsNull(TMRCodeNo,'') as TMRCodeNo,IsNull(Generalcourse,'') as Generalcourse,IsNull(Vocationalcourse,'') as Vocationalcourse,IsNull(CertificateNo,'') as CertificateNo,IsNull(Emis,'') as Emis,IsNull(AnnualIncome,0) as AnnualIncome,IsNull(AadharNo,'') as AadharNo,IsNull(StudentType,'') as StudentType,IsNull(Whatsapp,'') as Whatsapp,Isnull(Materialissued,0)as Materialissued,ParentsMeet,IsNull(Bank,'') as Bank,IsNull(BankAccNo,'') as BankAccNo,IsNull(BankAccHolder,'') as BankAccHolder,IsNull(BankIFSC,'') as BankIFSC ,IsNull(BankBranch,'') as BankBranch FROM Master_Student SH Where ID ='" & ID & "' Order By Name")
        ' Mode is set to EDIT before any field is filled, marking that the form now holds an
        ' existing student.
        Mode = "EDIT"
        Dim i As Integer = 0
        Admissiontxt.Text = Dt.Rows(i).Item("AdmissionNo")
        Nametxt.Text = Dt.Rows(i).Item("Name")
        LID.Text = ID
        ' ADDate and ADMissionSINCEIN are indexed by part: 0 holds the day number, 1 the month
        ' name and 2 the year.
        Dim Admissionyr, ADDate(3), Momyr, StudentSINCEyear, Accademicyear As String
        Admissionyr = ""
        Dim ADMissionSINCEIN(3) As String

        Momyr = ""
        StudentSINCEyear = ""
        Accademicyear = ""
        Try
            ' If the admission date cannot be formatted, the whole block is skipped, leaving the
            ' admission date box and the academic year unset.
            ADatetxt.Text = Dt.Rows(i).Item("ADate")
            ADatetxt.Tag = Format(Dt.Rows(i).Item("AdmissionDate"), "yyyy-MM-dd")

            ADDate(i) = Val(Format(Dt.Rows(i).Item("AdmissionDate"), "dd"))
            ADDate(1) = Format(Dt.Rows(i).Item("AdmissionDate"), "MMMM")
            ADDate(2) = Val(Format(Dt.Rows(i).Item("AdmissionDate"), "yyyy"))
            Admissionyr = Val(ADDate(2))

            ' The academic year spans the admission year and the next. An admission in 2019 gives
            ' 2019-2020.
            Accademicyear = Admissionyr & "-" & (Val(ADDate(2)) + 1)
            Accademicyeartxt.Text = Accademicyear
        Catch ex As Exception

        End Try

        Rollnotxt.Text = Dt.Rows(i).Item("RollNo")
        Gendertxt.Text = Dt.Rows(i).Item("Gender")
        LSection.Tag = Val(Dt.Rows(i).Item("Section"))
        LClass.Text = Dt.Rows(i).Item("ClassName")
        LSection.Text = Dt.Rows(i).Item("SectionName")
        Try
            ' The photo is fetched in its own query. A NULL value leaves the current image in
            ' TImage, and any failure in decoding it is ignored.
            Dim Values As Object = Get_Datatable("Select IMages From Master_Student Where  ID='" & ID & "'").Rows(i).Item(0)
            If IsDBNull(Values) = False Then
                TImage.Image = Get_Image(Values)
            End If


        Catch ex As Exception

        End Try

        Fathertxt.Text = Dt.Rows(i).Item("Father")
        Mothertxt.Text = Dt.Rows(i).Item("Mother")
        Try
            Fatherdetailstxt.Text = Dt.Rows(i).Item("Fatherdetails")
            Motherdetailstxt.Text = Dt.Rows(i).Item("Motherdetails")
        Catch ex As Exception

        End Try
        Course1txt.Text = Dt.Rows(i).Item("Course1")
        Marksinfotxt.Text = Dt.Rows(i).Item("MarkINFO")
        Coursedetails1txt.Text = Dt.Rows(i).Item("Coursedetails1")
        Try
            Castetxt.Text = Dt.Rows(i).Item("Caste")
        Catch ex As Exception

        End Try
        Try
            Religiontxt.Text = Dt.Rows(i).Item("Religion")
            ' A NULL DOB leaves the DOB box and its Tag untouched, and the day and year parts stay
            ' Nothing.
            If IsDBNull(Dt.Rows(i).Item("DOB")) = False Then
                DOBTxt.Tag = Format(Dt.Rows(i).Item("DOB"), "yyyy-MM-dd")
                DOBTxt.Text = Format(Dt.Rows(i).Item("DOB"), "dd/MM/yyyy")
                Try
                    ADMissionSINCEIN(0) = Val(Format(Dt.Rows(i).Item("DOB"), "dd"))

                    ADMissionSINCEIN(1) = Format(Dt.Rows(i).Item("DOB"), "MMMM")
                    ADMissionSINCEIN(2) = Val(Format(Dt.Rows(i).Item("DOB"), "yyyy"))
                Catch EX As Exception


                End Try

            End If
            MailIDTxt.Text = Dt.Rows(i).Item("MailID")
            Bloodtxt.Text = Dt.Rows(i).Item("Blood")
            Identity1Markstxt.Text = Dt.Rows(i).Item("IdentityMarks")
            Presentaddresstxt.Text = Dt.Rows(i).Item("Presentaddress")
            Permanentaddresstxt.Text = Dt.Rows(i).Item("Permanentaddress")
            Physicalstatustxt.Text = Dt.Rows(i).Item("Physicalstatus")
            Studytxt.Text = Dt.Rows(i).Item("Study")
            Phonetxt.Text = Dt.Rows(i).Item("Phone")
            Subcastetxt.Text = Dt.Rows(i).Item("SubCaste")
        Catch ex As Exception
            ' Only this block passes its error to Error_Update. The other Try blocks in LoadData
            ' drop their exceptions silently.
            Error_Update(ex.Message)
        End Try
        Try


            ' Day and year are converted to words while the month name stays as text. A DOB of 5
            ' March 2010 becomes the NumToWord result for 5, then March, then the NumToWord result
            ' for 2010, joined with hyphens.
            ADMissionSINCEIN(0) = NumToWord(Val(ADMissionSINCEIN(0)), "ENGLISH")
            ADMissionSINCEIN(2) = NumToWord(Val(ADMissionSINCEIN(2)), "ENGLISH")


            StudentSINCEyear = ADMissionSINCEIN(0) & "-" & ADMissionSINCEIN(1) & "-" & ADMissionSINCEIN(2)

        Catch ex As Exception

        End Try
        Try
            ' The admission year, already used for the academic year, is converted to words here
            ' and kept in Momyr.
            ADDate(2) = NumToWord(Val(ADDate(2)), "ENGLISH")


            Momyr = ADDate(2)
        Catch ex As Exception

        End Try
        Releaveclasstxt.Text = Dt.Rows(i).Item("ReleaveClass")
        ' Release, TC and parents-meet dates are optional. Each is shown only when not NULL, with
        ' Tag holding yyyy-MM-dd and Text holding dd/MM/yyyy.
        If IsDBNull(Dt.Rows(i).Item("Releavedate")) = False Then
            Releavedatetxt.Tag = Format(Dt.Rows(i).Item("Releavedate"), "yyyy-MM-dd")
            Releavedatetxt.Text = Format(Dt.Rows(i).Item("Releavedate"), "dd/MM/yyyy")
        End If
        Promotetxt.Text = Dt.Rows(i).Item("Promotion")
        Scholarshiptxt.Text = Dt.Rows(i).Item("Scholorship")
        Medicalinspectiontxt.Text = Dt.Rows(i).Item("MedicalInspection")
        If IsDBNull(Dt.Rows(i).Item("TCApplyDate")) = False Then
            TCAppliedtxt.Tag = Format(Dt.Rows(i).Item("TCApplyDate"), "yyyy-MM-dd")
            TCAppliedtxt.Text = Format(Dt.Rows(i).Item("TCApplyDate"), "dd/MM/yyyy")
        End If
        If IsDBNull(Dt.Rows(i).Item("TCDate")) = False Then
            TCIssuedtxt.Tag = Format(Dt.Rows(i).Item("TCDate"), "yyyy-MM-dd")
            TCIssuedtxt.Text = Format(Dt.Rows(i).Item("TCDate"), "dd/MM/yyyy")
        End If
        If IsDBNull(Dt.Rows(i).Item("ParentsMeet")) = False Then
            ParentsMeettxt.Tag = Format(Dt.Rows(i).Item("ParentsMeet"), "yyyy-MM-dd")
            ParentsMeettxt.Text = Format(Dt.Rows(i).Item("ParentsMeet"), "dd/MM/yyyy")
        End If
        Firstlanguagetxt.Text = Dt.Rows(i).Item("Mothertongue")
        Mediumtxt.Text = Dt.Rows(i).Item("MediumofInstruction")
        Medicalinspectiontxt.Text = Dt.Rows(i).Item("MedicalInspection")
        Tamilnametxt.Text = Dt.Rows(i).Item("Tamilname")

        ' The stored flag maps onto CheckState by value: 0 is Unchecked, 1 is Checked and 2 is
        ' Indeterminate. A NULL flag arrives as 0.
        TCChk.CheckState = Val(Dt.Rows(i).Item("TC"))
        CCertificatechk.CheckState = Val(Dt.Rows(i).Item("Communitycertificate"))
        BCertificatechk.CheckState = Val(Dt.Rows(i).Item("BirthCertificate"))
        Marksheetchk.CheckState = Val(Dt.Rows(i).Item("Marksheet"))
        AdmissionClass.Text = Dt.Rows(i).Item("AdmissionClass")
        Conducttxt.Text = Dt.Rows(i).Item("Conduct")
        Citytxt.Text = Dt.Rows(i).Item("City")
        Othertransporttxt.Text = Dt.Rows(i).Item("Othertransport")
        Identity2Markstxt.Text = Dt.Rows(i).Item("IdentityMarks2")
        Registernotxt.Text = Dt.Rows(i).Item("Registerno")
        TMRCodeNotxt.Text = Dt.Rows(i).Item("TMRCodeNo")
        Generaltxt.Text = Dt.Rows(i).Item("Generalcourse")
        Vocationaltxt.Text = Dt.Rows(i).Item("Vocationalcourse")
        CertificateNotxt.Text = Dt.Rows(i).Item("CertificateNo")
        Whatsapptxt.Text = Dt.Rows(i).Item("Whatsapp")
        EMIStxt.Text = Dt.Rows(i).Item("Emis")

        Materialissuedchk.CheckState = Val(Dt.Rows(i).Item("Materialissued"))
        Try
            aadhartxt.Text = Dt.Rows(i).Item("AadharNo")
            Incometxt.Text = Val(Dt.Rows(i).Item("AnnualIncome"))

            StudentTypetxt.Text = Dt.Rows(i).Item("StudentType")
            BankTxt.Text = Dt.Rows(i).Item("Bank")
            BankAccNoTxt.Text = Dt.Rows(i).Item("BankAccNo")
            BankAccHolderTxt.Text = Dt.Rows(i).Item("BankAccHolder")
            BankIFSCTxt.Text = Dt.Rows(i).Item("BankIFSC")
            BankBranchtxt.Text = Dt.Rows(i).Item("BankBranch")
        Catch ex As Exception

        End Try

        ' Any class-fee row whose discount reason is RTE, matched case-insensitively by upper,
        ' turns the form background SpringGreen. A count of 0 leaves the colour as it is.
        Dim Count As Integer = SingleInteger("Select COUNT(*) from Master_StudentClassfees Where upper(ReasonofDiscount)='RTE' And Student='" & ID & "'", False)
        If Count <> 0 Then
            Me.BackColor = Color.SpringGreen
        End If
        ' The group ID is looked up again by the loaded name, replacing any Tag set earlier.
        ' Single quotes are doubled so that a name containing an apostrophe does not end the SQL
        ' literal early.
        StudentTypetxt.Tag = SingleInteger("Select ID from Master_Group where Name='" & Replace(StudentTypetxt.Text, "'", "''") & "'", False)

        Dim STCategory As Decimal = Val(StudentTypetxt.Tag)
        Dim R As Decimal = 0
        Try
            ' R is the fractional part of ID / 4, which picks one of four colours. For example, ID
            ' 5 gives 1.25 and R 0.25, ID 6 gives 0.5, ID 7 gives 0.75, and ID 8 gives R 0.
            R = Val(STCategory / 4)
            R = R - Math.Floor(R)
        Catch ex As Exception

        End Try
        ' An ID of 0 means no group matched the name, so the box keeps its default colours.
        If STCategory <> 0 Then
            If R = 0.25 Then
                StudentTypetxt.BackColor = Color.DarkGreen
                StudentTypetxt.ForeColor = Color.White
            End If
            If R = 0.5 Then
                StudentTypetxt.BackColor = Color.DarkRed
                StudentTypetxt.ForeColor = Color.White
            End If
            If R = 0.75 Then
                StudentTypetxt.BackColor = Color.DarkBlue
                StudentTypetxt.ForeColor = Color.White
            End If
            ' An ID that is an exact multiple of 4 lands here and gets black text on
            ' DarkGoldenrod, not white text like the other three cases.
            If R = 0 Then
                StudentTypetxt.BackColor = Color.DarkGoldenrod
                StudentTypetxt.ForeColor = Color.Black
            End If
        End If

    End Sub


End Class
