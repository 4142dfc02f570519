' Fills the student form with one Master_Student record, chosen by the form's id, and switches the
' form to edit mode. LoadData runs one wide query whose subselects turn section, class, bus route
' and hostel room IDs into names, then copies each column into its control. Dates go into Text as
' dd/MM/yyyy and into Tag as yyyy-MM-dd, and lookup IDs go into Tag. A second query loads the
' photo, and a count on Master_StudentClassfees may recolour the form. Try blocks that catch and
' ignore errors leave a failing field's control, and the rest of that block, unchanged.
Imports System.Drawing
Partial Public Class frmSTUDENT_DATA
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Requires id to match a Master_Student row: with an empty result, Rows(0) throws at the first
    ''' field, before Try guards any step, so no control is filled.
    ''' </summary>
    Sub LoadData()
        Dim i As Integer
        Dim dttable As New DataTable
        ' Text columns are wrapped in IsNull so they come back as '' or 0 rather than DBNull and
        ' can go straight into Text. Date columns such as DOB, Releavedate, TCApplydate, TCDate
        ' and ParentsMeet are left raw, so they are tested with IsDBNull below. The Convert style
        ' 103 gives dd/mm/yyyy strings for display.
        dttable = General_Class.Get_Datatable("SELECT ID,Section,IsNull((Select Name From Master_Section Where ID=Sh.Section),'') as SectionName,Class,IsNull((Select Name From Master_Class Where ID=sh.Class),'') as ClassName,AdmissionNo,Name,Convert(NVarchar(20),AdmissionDate,103) as ADate,AdmissionDate,IsNull(RollNo,'') as RollNo,IsNull(Gender,'') as Gender,Bus,IsNull(Convert(NVarchar(20),BusJoinDate,103),'') as BusJoinDate,IsNull((Select Name From Master_BusRoute Where ID=sh.Busroute),'') as BusRoute,Hostel,IsNull(Convert(NVarchar(20),HostelJoinDate,103),'') as HostelJoinDate,IsNull((Select Name From Master_HostelRoom Where ID=sh.HostelRoomNo),'') as HostelRoomNo,BusJoinDate as BJDate,IsNull(BusRoute,'') as BusRouteID,HostelJoinDate as HJDate,IsNull(HostelRoomNo,'') as HostelRoomNoID,IsNull(Phone,'') as Phone,IsNull(Father,'') as Father,IsNull(Mother,'') as Mother,IsNull(Fatherdetails,'') as Fatherdetails,IsNull(Motherdetails,'') as Motherdetails,IsNull(Course1,'') as Course1,isNull(MarkInfo,'') as MarkINFO,Course2,IsNull(Coursedetails1,'') as Coursedetails1,Coursedetails2,Coursedetails3,IsNull(Caste,'') as Caste,IsNull(Religion,'') as Religion,DOB,IsNull(MailID,'') as MailID,IsNull(Blood,'') as Blood,IsNull(IdentityMarks,'') as IdentityMarks,IsNull(Presentaddress,'') as Presentaddress,IsNull(Permanentaddress,'') as Permanentaddress,IsNull(Physicalstatus,'') as Physicalstatus,IsNull(Study,'') as Study,Phone,IsNull(SubCaste,'') as SubCaste,isNull(DobName,'') as DobName,IsNull(AdmissionDateName,'') as AdmissionDateName,IsNull(AdmissionClass,'') as AdmissionClass,IsNull(ReleaveClass,'') as ReleaveClass,Releavedate,IsNull(Promotion,'') as  Promotion,IsNull(Scholorship,'') as  Scholorship,IsNull(MedicalInspection,'') as  MedicalInspection,TCApplydate,TCDate,IsNull(Mothertongue,'') as  Mothertongue,IsNull(MediumofInstruction,'') as  MediumofInstruction,isNull(Tamilname,'') as Tamilname,isNull(AdmissionClass,'') as AdmissionClass,IsNull(Conduct,0) as Conduct,IsNull(TC,0) as TC,IsNull(Birthcertificate,0) as Birthcertificate,IsNull(CommunityCertificate,0) as Communitycertificate,IsNull(Marksheet,0) as Marksheet,IsNull(City,'') as City,iSnULL(Othertransport,'') AS Othertransport,IsNull(IdentityMarks2,'') as IdentityMarks2,IsNull(Registerno,'') as Registerno,IsNull(TMRCodeNo,'') as TMRCodeNo,IsNull(Generalcourse,'') as Generalcourse,IsNull(Vocationalcourse,'') as Vocationalcourse,IsNull(CertificateNo,'') as CertificateNo,IsNull(Emis,'') as Emis,IsNull(AnnualIncome,0) as AnnualIncome,IsNull(AadharNo,'') as AadharNo,IsNull(StudentType,'') as StudentType,IsNull(Whatsapp,'') as Whatsapp,Isnull(Materialissued,0)as Materialissued,ParentsMeet FROM Master_Student SH Where ID ='" & id & "' Order By Name")
        Mode = "EDIT"
        i = 0
        ' i stays 0 throughout, so every read below takes the first row, and the ID filter should
        ' return at most one.
        Admissiontxt.Text = dttable.Rows(i).Item("AdmissionNo")
        Nametxt.Text = dttable.Rows(i).Item("Name")
        LID.Text = id
        Dim Y As String = ""
        ' Slots 0 to 2 hold day, month name and year; slot 3 is never filled.
        Dim dob() As String = New String(3) {}
        Dim ADate() As String = New String(3) {}

        Dim RIM As String = ""
        Dim ADT As String = ""
        Dim ACAD As String = ""

        Try

            ADatetxt.Text = dttable.Rows(i).Item("ADate")

            ADatetxt.Tag = Format(dttable.Rows(i).Item("AdmissionDate"), "yyyy-MM-dd")
            ' ADate(i) is ADate(0) here, because i is 0. Val strips the leading zero, so day "05"
            ' is stored as "5".
            ADate(i) = Val(Format(dttable.Rows(i).Item("AdmissionDate"), "dd"))
            ADate(1) = Format(dttable.Rows(i).Item("AdmissionDate"), "MMMM")
            ADate(2) = Val(Format(dttable.Rows(i).Item("AdmissionDate"), "yyyy"))
            Y = Val(ADate(2))
            ' Builds the academic year from the admission year. Because + binds tighter than &,
            ' admission year 2019 gives "2019" & "-" & 2020, which is "2019-2020". A DBNull
            ' AdmissionDate makes Format throw, and the Try skips the whole block, leaving
            ' Accademicyeartxt as it was.
            ACAD = Y & "-" & Val(ADate(2)) + 1
            Accademicyeartxt.Text = ACAD

        Catch ex As Exception

        End Try
        Rollnotxt.Text = dttable.Rows(i).Item("RollNo")
        Gendertxt.Text = dttable.Rows(i).Item("Gender")
        ' Val turns the stored flag into a CheckState value: 0 is Unchecked, 1 is Checked and 2 is
        ' Indeterminate.
        buschk.CheckState = Val(dttable.Rows(i).Item("Bus"))
        Busjoindatetxt.Text = dttable.Rows(i).Item("BusJoinDate")
        busroutetxt.Text = dttable.Rows(i).Item("BusRoute")

        hostelchk.CheckState = Val(dttable.Rows(i).Item("Hostel"))
        hosteljoindatetxt.Text = dttable.Rows(i).Item("HostelJoinDate")
        hostelroomtxt.Text = dttable.Rows(i).Item("HostelRoomNo")

        ' The Tags keep the raw join dates and the route and room IDs, while the Text fields above
        ' show the formatted date and the looked-up names.
        Busjoindatetxt.Tag = dttable.Rows(i).Item("BJDate")
        busroutetxt.Tag = dttable.Rows(i).Item("BusRouteID")
        hosteljoindatetxt.Tag = dttable.Rows(i).Item("HJDate")
        hostelroomtxt.Tag = dttable.Rows(i).Item("HostelRoomNoID")
        LClass.Tag = Val(dttable.Rows(i).Item("Class"))
        LSection.Tag = Val(dttable.Rows(i).Item("Section"))
        ' The class and section names are shown; the numeric IDs are kept in Tag above.
        LClass.Text = dttable.Rows(i).Item("ClassName")
        LSection.Text = dttable.Rows(i).Item("SectionName")
        Try
            Dim chk As Object
            ' The photo is fetched by a separate query on the same id. A DBNull column leaves
            ' TImage untouched, and any error from the query or from Get_Image is ignored.
            chk = General_Class.Get_Datatable("Select IMages From Master_Student Where  ID='" & id & "'").Rows(i).Item(0)
            Dim checksh = Not IsDBNull(chk)
            If checksh Then

                TImage.Image = General_Class.Get_Image(chk)

            End If
        Catch ex As Exception

        End Try
        Fathertxt.Text = dttable.Rows(i).Item("Father")
        Mothertxt.Text = dttable.Rows(i).Item("Mother")

        Try
            Fatherdetailstxt.Text = dttable.Rows(i).Item("Fatherdetails")
            Motherdetailstxt.Text = dttable.Rows(i).Item("Motherdetails")
        Catch ex As Exception

        End Try
        Course1txt.Text = dttable.Rows(i).Item("Course1")
        Marksinfotxt.Text = dttable.Rows(i).Item("MarkINFO")
        Coursedetails1txt.Text = dttable.Rows(i).Item("Coursedetails1")
        Try

            Castetxt.Text = dttable.Rows(i).Item("Caste")
        Catch ex As Exception

        End Try

        Try
            Religiontxt.Text = dttable.Rows(i).Item("Religion")
            ' DOB is nullable, so the date controls and the dob parts are set only when a value
            ' exists. Otherwise dob keeps its empty strings.
            Dim dtOk2 = Not IsDBNull(dttable.Rows(i).Item("DOB"))
            If dtOk2 Then
                DOBTxt.Tag = Format(dttable.Rows(i).Item("DOB"), "yyyy-MM-dd")
                DOBTxt.Text = Format(dttable.Rows(i).Item("DOB"), "dd/MM/yyyy")
                Try
                    dob(i) = Val(Format(dttable.Rows(i).Item("DOB"), "dd"))
                    dob(1) = Format(dttable.Rows(i).Item("DOB"), "MMMM")
                    dob(2) = Val(Format(dttable.Rows(i).Item("DOB"), "yyyy"))

                Catch ex As Exception

                End Try

            End If
            MailIDTxt.Text = dttable.Rows(i).Item("MailID")
            Bloodtxt.Text = dttable.Rows(i).Item("Blood")
            Identity1Markstxt.Text = dttable.Rows(i).Item("IdentityMarks")
            Presentaddresstxt.Text = dttable.Rows(i).Item("Presentaddress")
            Permanentaddresstxt.Text = dttable.Rows(i).Item("Permanentaddress")
            Physicalstatustxt.Text = dttable.Rows(i).Item("Physicalstatus")

            Studytxt.Text = dttable.Rows(i).Item("Study")
            Phonetxt.Text = dttable.Rows(i).Item("Phone")

            Subcastetxt.Text = dttable.Rows(i).Item("SubCaste")
        Catch ex As Exception

        End Try

        Try
            ' The day and year are passed through General_Class.NumToWord with "ENGLISH", while
            ' dob(1) already holds the month name. RIM joins the three with hyphens, for example
            ' day, "March", year.
            dob(0) = General_Class.NumToWord(Val(dob(0)), "ENGLISH")

            dob(2) = General_Class.NumToWord(Val(dob(2)), "ENGLISH")

            RIM = dob(0) & "-" & dob(1) & "-" & dob(2)

        Catch ex As Exception

        End Try


        Try
            ' Only the admission year is converted, and ADT takes the result. If the admission
            ' block failed earlier, ADate(2) is Nothing and Val gives 0.
            ADate(2) = General_Class.NumToWord(Val(ADate(2)), "ENGLISH")


            ADT = ADate(2)

        Catch ex As Exception

        End Try
        Releaveclasstxt.Text = dttable.Rows(i).Item("ReleaveClass")

        Dim dtOk As Object
        ' dtOk is declared as Object but holds the Boolean result, which the If evaluates.
        dtOk = Not IsDBNull(dttable.Rows(i).Item("Releavedate"))
        If dtOk Then


            Releavedatetxt.Tag = Format(dttable.Rows(i).Item("Releavedate"), "yyyy-MM-dd")
            Releavedatetxt.Text = Format(dttable.Rows(i).Item("Releavedate"), "dd/MM/yyyy")


        End If
        Promotetxt.Text = dttable.Rows(i).Item("Promotion")
        Scholarshiptxt.Text = dttable.Rows(i).Item("Scholorship")
        Medicalinspectiontxt.Text = dttable.Rows(i).Item("MedicalInspection")
        Dim dt3 As Object
        dt3 = Not IsDBNull(dttable.Rows(i).Item("TCApplyDate"))
        If dt3 Then

            TCAppliedtxt.Tag = Format(dttable.Rows(i).Item("TCApplyDate"), "yyyy-MM-dd")
            TCAppliedtxt.Text = Format(dttable.Rows(i).Item("TCApplyDate"), "dd/MM/yyyy")
        End If
        Dim dt4 As Object
        dt4 = Not IsDBNull(dttable.Rows(i).Item("TCDate"))
        If dt4 Then

            TCIssuedtxt.Tag = Format(dttable.Rows(i).Item("TCDate"), "yyyy-MM-dd")
            TCIssuedtxt.Text = Format(dttable.Rows(i).Item("TCDate"), "dd/MM/yyyy")
        End If
        Dim dt6 As Object
        dt6 = Not IsDBNull(dttable.Rows(i).Item("ParentsMeet"))
        If dt6 Then

            ParentsMeettxt.Tag = Format(dttable.Rows(i).Item("ParentsMeet"), "yyyy-MM-dd")
            ParentsMeettxt.Text = Format(dttable.Rows(i).Item("ParentsMeet"), "dd/MM/yyyy")
        End If

        ' Medicalinspectiontxt was already set from the same column above, so this line writes the
        ' same value again.
        Firstlanguagetxt.Text = dttable.Rows(i).Item("Mothertongue")
        Mediumtxt.Text = dttable.Rows(i).Item("MediumofInstruction")
        Medicalinspectiontxt.Text = dttable.Rows(i).Item("MedicalInspection")

        Tamilnametxt.Text = dttable.Rows(i).Item("Tamilname")
        ' The document flags come from IsNull(...,0) in the query, so a missing flag gives 0,
        ' which is Unchecked.
        TCChk.CheckState = Val(dttable.Rows(i).Item("TC"))
        CCertificatechk.CheckState = Val(dttable.Rows(i).Item("Communitycertificate"))
        BCertificatechk.CheckState = Val(dttable.Rows(i).Item("BirthCertificate"))
        Marksheetchk.CheckState = Val(dttable.Rows(i).Item("Marksheet"))
        AdmissionClass.Text = dttable.Rows(i).Item("AdmissionClass")
        Conducttxt.Text = dttable.Rows(i).Item("Conduct")
        Citytxt.Text = dttable.Rows(i).Item("City")
        Othertransporttxt.Text = dttable.Rows(i).Item("Othertransport")
        Identity2Markstxt.Text = dttable.Rows(i).Item("IdentityMarks2")
        Registernotxt.Text = dttable.Rows(i).Item("Registerno")

        TMRCodeNotxt.Text = dttable.Rows(i).Item("TMRCodeNo")
        Generaltxt.Text = dttable.Rows(i).Item("Generalcourse")

        Vocationaltxt.Text = dttable.Rows(i).Item("Vocationalcourse")

        CertificateNotxt.Text = dttable.Rows(i).Item("CertificateNo")

        Whatsapptxt.Text = dttable.Rows(i).Item("Whatsapp")
        EMIStxt.Text = dttable.Rows(i).Item("Emis")
        Materialissuedchk.CheckState = Val(dttable.Rows(i).Item("Materialissued"))
        Try
            aadhartxt.Text = dttable.Rows(i).Item("AadharNo")

            ' AnnualIncome defaults to 0, so a missing income shows as "0" rather than as blank.
            Incometxt.Text = Val(dttable.Rows(i).Item("AnnualIncome"))

            StudentTypetxt.Text = dttable.Rows(i).Item("StudentType")
        Catch ex As Exception

        End Try

        Dim SQUERY As Integer
        ' id is converted to Integer here. A non-numeric id throws, because this step is outside
        ' any Try.
        Dim IDD As Integer = id
        ' Counts this student's fee rows whose ReasonofDiscount, upper-cased, equals 'RTE'.
        ' Matching is case-insensitive, so 'rte' counts too.
        SQUERY = General_Class.SingleInteger("Select COUNT(*) from Master_StudentClassfees Where upper(ReasonofDiscount)='RTE' And Student='" & IDD & "'", False)
        Dim CHK1 = SQUERY <> 0
        If CHK1 Then
            ' Any matching fee row, one or more, turns the form background SpringGreen. With none,
            ' the colour is left as it was.
            Me.BackColor = Color.SpringGreen
        End If
    End Sub
End Class
