Imports System.Globalization

''' <summary>
''' Student helpers shared by the student dialogs (frmSTUDENT_DATA, frmSTUDENT_DATA_NEW,
''' frmSTUDENTDATANEW, frmSTUDENT_Enquiry): their fields have the same control names, so one
''' list maps the controls a dialog holds to the columns of Master_Student and
''' Master_Student_Enquiry.
''' </summary>
Partial Module General_Class

    ''' <summary>Column, control name, kind: T text, N number, C check box, D date (Tag), K picked ID (Tag).</summary>
    Private ReadOnly StudentFields As String(,) = {
        {"AdmissionNo", "Admissiontxt", "T"}, {"Name", "Nametxt", "T"}, {"RollNo", "Rollnotxt", "T"}, {"Gender", "Gendertxt", "T"},
        {"Class", "LClass", "K"}, {"Section", "LSection", "K"}, {"AdmissionDate", "ADatetxt", "D"}, {"DOB", "DOBTxt", "D"},
        {"Bus", "buschk", "C"}, {"BusRoute", "busroutetxt", "K"}, {"BusJoinDate", "Busjoindatetxt", "D"},
        {"Hostel", "hostelchk", "C"}, {"HostelRoomNo", "hostelroomtxt", "K"}, {"HostelJoinDate", "hosteljoindatetxt", "D"},
        {"Phone", "Phonetxt", "T"}, {"Whatsapp", "Whatsapptxt", "T"}, {"Father", "Fathertxt", "T"}, {"Mother", "Mothertxt", "T"},
        {"Fatherdetails", "Fatherdetailstxt", "T"}, {"Motherdetails", "Motherdetailstxt", "T"}, {"Course1", "Course1txt", "T"},
        {"Coursedetails1", "Coursedetails1txt", "T"}, {"MarkInfo", "Marksinfotxt", "T"}, {"Caste", "Castetxt", "T"},
        {"SubCaste", "Subcastetxt", "T"}, {"Religion", "Religiontxt", "T"}, {"MailID", "MailIDTxt", "T"}, {"Blood", "Bloodtxt", "T"},
        {"Emis", "EMIStxt", "T"}, {"IdentityMarks", "Identity1Markstxt", "T"}, {"IdentityMarks2", "Identity2Markstxt", "T"},
        {"Presentaddress", "Presentaddresstxt", "T"}, {"Permanentaddress", "Permanentaddresstxt", "T"},
        {"Physicalstatus", "Physicalstatustxt", "T"}, {"Study", "Studytxt", "T"}, {"AdmissionClass", "AdmissionClass", "T"},
        {"ReleaveClass", "Releaveclasstxt", "T"}, {"Releavedate", "Releavedatetxt", "D"}, {"TCApplydate", "TCAppliedtxt", "D"},
        {"TCDate", "TCIssuedtxt", "D"}, {"ParentsMeet", "ParentsMeettxt", "D"}, {"Promotion", "Promotetxt", "T"},
        {"Scholorship", "Scholarshiptxt", "T"}, {"MedicalInspection", "Medicalinspectiontxt", "T"},
        {"Mothertongue", "Firstlanguagetxt", "T"}, {"MediumofInstruction", "Mediumtxt", "T"}, {"Tamilname", "Tamilnametxt", "T"},
        {"Conduct", "Conducttxt", "T"}, {"TC", "TCChk", "C"}, {"Birthcertificate", "BCertificatechk", "C"},
        {"CommunityCertificate", "CCertificatechk", "C"}, {"Marksheet", "Marksheetchk", "C"}, {"Materialissued", "Materialissuedchk", "C"},
        {"City", "Citytxt", "T"}, {"Othertransport", "Othertransporttxt", "T"}, {"Registerno", "Registernotxt", "T"},
        {"TMRCodeNo", "TMRCodeNotxt", "T"}, {"CertificateNo", "CertificateNotxt", "T"}, {"Generalcourse", "Generaltxt", "T"},
        {"Vocationalcourse", "Vocationaltxt", "T"}, {"AadharNo", "aadhartxt", "T"}, {"AnnualIncome", "Incometxt", "N"},
        {"StudentType", "StudentTypetxt", "T"}, {"Bank", "BankTxt", "T"}, {"BankAccNo", "BankAccNoTxt", "T"},
        {"BankAccHolder", "BankAccHolderTxt", "T"}, {"BankIFSC", "BankIFSCTxt", "T"}, {"BankBranch", "BankBranchtxt", "T"}}

    Private Function FieldControl(frm As Control, Name As String) As Control
        Dim found() As Control = frm.Controls.Find(Name, True)
        Return If(found.Length = 0, Nothing, found(0))
    End Function

    ''' <summary>A date Tag ("yyyy-MM-dd", a Date, or dd/MM/yyyy text) as a Date; Nothing when empty or not a date.</summary>
    Friend Function TagDate(Tag As Object) As Object
        If TypeOf Tag Is Date Then Return If(CDate(Tag).Year <= 1900, Nothing, Tag)
        Dim d As Date
        If Date.TryParseExact(Convert.ToString(Tag).Trim, {"yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss", "dd/MM/yyyy"}, CultureInfo.InvariantCulture, DateTimeStyles.None, d) AndAlso d.Year > 1900 Then Return d
        Return Nothing
    End Function

    ''' <summary>
    ''' Writes the student dialog's fields into TableName (Master_Student or Master_Student_Enquiry):
    ''' a new row when ID is 0, else the row ID. Only columns the table and the dialog both have are
    ''' written; a picked ID (class, section, route, room) that was never set is left as it is on
    ''' update. The photo (TImage.Tag = file) goes through WriteImage. Returns the row's ID (0 on failure).
    ''' </summary>
    Friend Function StoreStudent(frm As Control, TableName As String, ID As Integer) As Integer
        Dim tableCols As New HashSet(Of String)(Get_Columns(TableName).Split(","c), StringComparer.OrdinalIgnoreCase)
        Dim cols As New List(Of String), values As New List(Of Object)
        For i As Integer = 0 To StudentFields.GetUpperBound(0)
            Dim ctl As Control = FieldControl(frm, StudentFields(i, 1))
            If ctl Is Nothing OrElse Not tableCols.Contains(StudentFields(i, 0)) Then Continue For
            Dim v As Object
            Select Case StudentFields(i, 2)
                Case "N" : v = Val(ctl.Text)
                Case "C" : v = CInt(CType(ctl, CheckBox).CheckState)
                Case "D" : v = TagDate(ctl.Tag)
                Case "K"
                    If ID <> 0 AndAlso ctl.Tag Is Nothing Then Continue For
                    v = If(Val(Convert.ToString(ctl.Tag)) = 0, Nothing, CObj(CInt(Val(Convert.ToString(ctl.Tag)))))
                Case Else : v = ctl.Text
            End Select
            cols.Add(StudentFields(i, 0)) : values.Add(v)
        Next
        ' The words the certificates print: admission year, date of birth and the academic year.
        Dim adate As Object = TagDate(FieldControl(frm, "ADatetxt")?.Tag), dob As Object = TagDate(FieldControl(frm, "DOBTxt")?.Tag)
        If adate IsNot Nothing Then
            cols.Add("AdmissionDateName") : values.Add(NumToWord(CDate(adate).Year, "ENGLISH"))
            cols.Add("AcademicYear") : values.Add(CDate(adate).Year & "-" & (CDate(adate).Year + 1))
        End If
        If dob IsNot Nothing Then
            cols.Add("DobName") : values.Add(NumToWord(CDate(dob).Day, "ENGLISH") & "-" & Format(dob, "MMMM") & "-" & NumToWord(CDate(dob).Year, "ENGLISH"))
        End If
        If ID = 0 AndAlso tableCols.Contains("AdmissionType") Then
            cols.Add("AdmissionType") : values.Add("NEWADMISSION")
            cols.Add("CurrentACYear") : values.Add(MAINFORM.FinancialYear)
        End If
        Dim sql As String
        If ID = 0 Then
            Dim marks As New List(Of String)
            For i As Integer = 0 To cols.Count - 1
                marks.Add("@p" & i)
            Next
            sql = "Insert Into [" & TableName & "] ([" & String.Join("],[", cols) & "]) Values (" & String.Join(",", marks) & ")"
        Else
            Dim sets As New List(Of String)
            For i As Integer = 0 To cols.Count - 1
                sets.Add("[" & cols(i) & "]=@p" & i)
            Next
            sql = "Update [" & TableName & "] Set " & String.Join(",", sets) & " Where ID=@p" & cols.Count
            values.Add(ID)
        End If
        If Not Param_Execute(sql, values.ToArray) Then Return 0
        If ID = 0 Then
            Dim dt As DataTable = Param_Datatable("Select Max(ID) From [" & TableName & "] Where AdmissionNo=@p0", values(0))
            If dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0)(0)) Then Return 0
            ID = CInt(dt.Rows(0)(0))
        End If
        Dim photo As String = Convert.ToString(FieldControl(frm, "TImage")?.Tag)
        If photo <> "" Then WriteImage(photo, "Images", "ID=" & ID, TableName, False, 512000L)
        Return ID
    End Function

    ''' <summary>Saves a student dialog into Master_Student; a new student gets the fee rows of its class (and bus route).</summary>
    Friend Function SaveStudent(frm As Control, Mode As String, ID As Integer) As Integer
        Dim newID As Integer = StoreStudent(frm, "Master_Student", If(Mode = "NEW", 0, ID))
        If newID <> 0 AndAlso Mode = "NEW" Then CMD_CLASSFEES_INSERT(newID)
        Return newID
    End Function

    ''' <summary>
    ''' Admits a new student through frmSTUDENTDATANEW (it checks the fields and returns OK), then
    ''' saves it with its fees. With Enquiry (a Master_Student_Enquiry row) the dialog starts filled
    ''' from that enquiry. Returns the new student's ID, 0 when cancelled.
    ''' </summary>
    Friend Function AdmitStudent(Owner As IWin32Window, Optional Enquiry As DataRow = Nothing) As Integer
        Using frm As New frmSTUDENTDATANEW
            frm.Mode = "NEW"
            frm.LID.Text = "0"
            If Enquiry IsNot Nothing Then
                For i As Integer = 0 To StudentFields.GetUpperBound(0)
                    Dim ctl As Control = FieldControl(frm, StudentFields(i, 1))
                    Dim col As String = StudentFields(i, 0)
                    If ctl Is Nothing OrElse col = "AdmissionNo" OrElse col = "Releavedate" OrElse Not Enquiry.Table.Columns.Contains(col) OrElse IsDBNull(Enquiry(col)) Then Continue For
                    Select Case StudentFields(i, 2)
                        Case "C" : CType(ctl, CheckBox).CheckState = CType(CInt(Val(Enquiry(col))), CheckState)
                        Case "D"
                            ctl.Tag = Format(Enquiry(col), "yyyy-MM-dd") : ctl.Text = Format(Enquiry(col), "dd/MM/yyyy")
                        Case "K"
                            ctl.Tag = CInt(Enquiry(col))
                            ctl.Text = SingleString("Select Name From " & If(col = "Class", "Master_Class", If(col = "Section", "Master_Section", If(col = "BusRoute", "Master_BusRoute", "Master_Hostelroom"))) & " Where ID=" & CInt(Enquiry(col)))
                        Case Else : ctl.Text = Convert.ToString(Enquiry(col))
                    End Select
                Next
                ' The enquiry date is not the admission date: the admission is today. Its follow-up date (Releavedate) is no relieving date.
                frm.ADatetxt.Tag = Format(Today, "yyyy-MM-dd") : frm.ADatetxt.Text = Format(Today, "dd/MM/yyyy")
                If Not IsDBNull(Enquiry("Images")) Then frm.TImage.Image = Get_Image(Enquiry("Images"))
            End If
            If frm.ShowDialog(Owner) <> DialogResult.OK Then Return 0
            Return SaveStudent(frm, "NEW", 0)
        End Using
    End Function
End Module
