''' <summary>
''' Lists student enquiry records in a grid and lets the user edit one through the
''' frmSTUDENT_Enquiry dialog. On load, LoadData queries Master_Student_Enquiry, fills DGV and
''' stores each record's ID in its row Tag. Clicking a cell in the Edit column passes that Tag to
''' EditData. EditData reads the record, its image and its class, fills the dialog, and on OK writes
''' the fields back with one UPDATE built by string concatenation, using SqlText to escape the text
''' values. The grid is then reloaded. Every method wraps its work in empty Catch blocks, so a
''' failure ends that step silently and keeps whatever rows or fields were set before it.
''' </summary>
Public Class Master_Student_Followup

    Private Sub Master_Student_Followup_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadData()
    End Sub
    Sub LoadData()
        Try
            ' Clearing first matters because EditData is followed by LoadData, and without it each
            ' edit would append a second copy of every row.
            DGV.Rows.Clear()
            Dim DT As New DataTable
            ' Style 3 gives dd/mm/yy and style 103 gives dd/mm/yyyy, so 5 March 2021 shows as
            ' 05/03/21 for the admission and birth dates but 05/03/2021 for the release date. The
            ' class name comes from a correlated subquery and is NULL when no Master_Class row
            ' matches.
            DT = Get_Datatable("select ID,Admissionno,Name,Convert(Nvarchar(20),AdmissionDate,3) as AdmissionDate,(Select Name from Master_Class where id=m.class) as Class ,Convert(Nvarchar(20),Releavedate,103) as Releavedate,Convert(Nvarchar(20),dob,3) as Dob,Father ,Mother,City,Phone from master_student_enquiry m Order By Releavedate")
            ' Grid row i always matches table row i, because the grid was just emptied and exactly
            ' one row is added on each pass. The outer Try means one failing assignment stops the
            ' load and leaves only the rows filled so far.
            For i = 0 To DT.Rows.Count - 1
                DGV.Rows.Add()
                ' The record ID kept in the row Tag is what DGV_CellClick hands to EditData.
                DGV.Rows(i).Tag = DT.Rows(i)("ID")
                DGV.Rows(i).Cells(AdmissionNo.Name).Value = DT.Rows(i)("Admissionno")
                DGV.Rows(i).Cells(StName.Name).Value = DT.Rows(i)("Name")
                ' The date cells have their own Try blocks, so a failure there skips only that
                ' cell and not the rest of the load.
                Try
                    DGV.Rows(i).Cells(AdmissionDate.Name).Value = DT.Rows(i)("AdmissionDate")
                Catch ex As Exception
                End Try
                Try
                    DGV.Rows(i).Cells(DOB.Name).Value = DT.Rows(i)("Dob")
                Catch ex As Exception

                End Try
                DGV.Rows(i).Cells(AdmissionClass.Name).Value = DT.Rows(i)("Class")
                DGV.Rows(i).Cells(Fathername.Name).Value = DT.Rows(i)("Father")
                DGV.Rows(i).Cells(MotherName.Name).Value = DT.Rows(i)("Mother")
                DGV.Rows(i).Cells(City.Name).Value = DT.Rows(i)("City")
                DGV.Rows(i).Cells(Phone.Name).Value = DT.Rows(i)("Phone")
                ' These columns only show captions. DGV_CellClick acts on the Edit column alone.
                DGV.Rows(i).Cells(Admission.Name).Value = "Admission"
                DGV.Rows(i).Cells(Edit.Name).Value = "Edit"
                Try
                    DGV.Rows(i).Cells(ReleaveDate.Name).Value = DT.Rows(i)("Releavedate")
                Catch ex As Exception

                End Try
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds the text that goes inside a quoted SQL literal by doubling single quotes, so O'Brien
    ''' becomes O''Brien. Nothing or DBNull becomes an empty string.
    ''' </summary>
    Private Function SqlText(value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return ""
        Return value.ToString().Replace("'", "''")
    End Function

    ''' <summary>
    ''' Loads one enquiry record into a modal dialog. If the user confirms, the dialog values are
    ''' written back to the same ID and the image is stored if one was chosen. Any exception ends
    ''' the method with nothing saved after that point.
    ''' </summary>
    Public Sub EditData(id As Integer)
        Try
            Dim ch As String = ""
            ' Each array has four slots, indexes 0 to 3. Index 0 holds the day, 1 the month name
            ' and 2 the year.
            Dim dobsplit(3), adsplit(3) As String
            Dim ad As String = "", d As String = ""
            Dim img As Object
            Dim folowupdate As String = ""
            Using frm As New frmSTUDENT_Enquiry
                frm.Mode = "EDIT"
                Try
                    ' Rows(0) throws when no record has this ID. The Catch then skips the image
                    ' and the method goes on.
                    img = Get_Datatable("Select IMages From Master_Student_Enquiry Where  ID='" & id & "'").Rows(0).Item(0)
                    If Not IsDBNull(img) Then

                        frm.TImage.Image = Get_Image(img)
                    End If
                Catch ex As Exception

                End Try
                Dim DT As New DataTable
                ' The values below are read by position as well as by name, so they depend on this
                ' column order: 0 Father, 1 Mother, 2 and 3 the details, 4 Course1, 7
                ' Coursedetails1, 10 Caste, 11 Religion, 12 DOB, and 13 to 21 MailID through
                ' SubCaste. Columns without IsNull can come back as DBNull, and assigning that to
                ' a Text property throws, which is why those reads sit inside Try blocks.
                DT = Get_Datatable("Select  Father,Mother,IsNull(Fatherdetails,'') as Fatherdetails,IsNull(Motherdetails,'') as Motherdetails,Course1,isNull(MarkInfo,'') as MarkINFO,Course2,Coursedetails1,Coursedetails2,Coursedetails3,IsNull(Caste,'') as Caste,Religion,DOB,MailID,Blood,IdentityMarks,Presentaddress,Permanentaddress,Physicalstatus,Study,Phone,SubCaste,isNull(DobName,'') as DobName,IsNull(AdmissionDateName,'') as AdmissionDateName,IsNull(AdmissionClass,'') as AdmissionClass,IsNull(ReleaveClass,'') as ReleaveClass,Releavedate,IsNull(Promotion,'') as  Promotion,IsNull(Scholorship,'') as  Scholorship,IsNull(MedicalInspection,'') as  MedicalInspection,TCApplydate,TCDate,IsNull(Mothertongue,'') as  Mothertongue,IsNull(MediumofInstruction,'') as  MediumofInstruction,isNull(Tamilname,'') as Tamilname,isNull(AdmissionClass,'') as AdmissionClass,IsNull(Conduct,0) as Conduct,IsNull(TC,0) as TC,IsNull(Birthcertificate,0) as Birthcertificate,IsNull(CommunityCertificate,0) as Communitycertificate,IsNull(Marksheet,0) as Marksheet,IsNull(City,'') as City,iSnULL(Othertransport,'') AS Othertransport,IsNull(IdentityMarks2,'') as IdentityMarks2,IsNull(Registerno,'') as Registerno,IsNull(TMRCodeNo,'') as TMRCodeNo,IsNull(Generalcourse,'') as Generalcourse,IsNull(Vocationalcourse,'') as Vocationalcourse,IsNull(CertificateNo,'') as CertificateNo,IsNull(Emis,'') as Emis,IsNull(AnnualIncome,0) as AnnualIncome,IsNull(AadharNo,'') as AadharNo,IsNull(StudentType,'') as StudentType,IsNull(Whatsapp,'') as Whatsapp,Admissionno,Name,ID,Convert(Nvarchar(20),AdmissionDate,103) as ADate,AdmissionDate,Gender,bus,IsNull(Busroute,'') as Busroute,IsNull((Select Name from Master_Busroute where id=m.BusRoute ),'') as Busroutename,hostel,IsNull(HostelRoomNo,'') as HostelRoomNo ,IsNull((select Name from Master_Hostelroom  where id=m.HostelRoomNo),'') as Hostelroomname,Class ,(Select Name from Master_Class where id=m.class) as classname,section ,(Select Name from Master_Section  where id=m.section) as sectionname From Master_Student_Enquiry m Where ID='" & id & "'")
                ' The loop runs once for each row matching the ID. With no rows, the dialog opens
                ' showing only the image, if any, and the id.
                For i = 0 To DT.Rows.Count - 1
                    ' These values are read from Master_Student, not the enquiry table. They are
                    ' replaced at the classname and class assignments below whenever that block
                    ' gets that far.
                    frm.LClass.Text = SingleString("Select (Select Name From Master_Class Where ID=M.Class) From Master_Student M Where ID='" & id & "'")
                    frm.LClass.Tag = SingleString("Select Class From Master_Student Where ID='" & id & "'")

                    frm.Fathertxt.Text = DT.Rows(i)(0)
                    frm.Mothertxt.Text = DT.Rows(i)(1)


                    Try
                        frm.Fatherdetailstxt.Text = DT.Rows(i)(2)
                        frm.Motherdetailstxt.Text = DT.Rows(i)(3)
                    Catch ex As Exception

                    End Try
                    Try
                        frm.Admissiontxt.Text = DT.Rows(i)("AdmissionNo")
                        frm.Nametxt.Text = DT.Rows(i)("Name")
                        frm.LID.Text = DT.Rows(i)("ID")
                        Try
                            frm.ADatetxt.Text = DT.Rows(i)("Adate")
                            ' The Tag keeps yyyy-MM-dd for the UPDATE while the Text shows
                            ' dd/mm/yyyy.
                            frm.ADatetxt.Tag = Format(DT.Rows(i)("AdmissionDate"), "yyyy-MM-dd")

                            adsplit(0) = Val(Format(DT.Rows(i)("AdmissionDate"), "dd"))
                            adsplit(1) = Format(DT.Rows(i)("AdmissionDate"), "MMMM")
                            adsplit(2) = Val(Format(DT.Rows(i)("AdmissionDate"), "yyyy"))

                            ' An admission date of 2021-06-14 gives ch = 2021. Because + binds
                            ' tighter than &, folowupdate becomes "2021-2022". If AdmissionDate is
                            ' NULL, Format throws and folowupdate stays empty.
                            ch = Val(adsplit(2))

                            folowupdate = ch & "-" & Val(adsplit(2)) + 1

                            frm.Accademicyeartxt.Text = folowupdate
                        Catch ex As Exception

                        End Try
                        frm.Gendertxt.Text = DT.Rows(i)("Gender")
                        ' The stored Bus value is used directly as the CheckState number.
                        frm.buschk.CheckState = DT.Rows(i)("Bus")


                        ' The Text shows the route name and the Tag keeps its ID. Only the Tag is
                        ' written back.
                        frm.busroutetxt.Text = DT.Rows(i)("Busroutename")
                        frm.busroutetxt.Tag = DT.Rows(i)("Busroute")

                        frm.hostelchk.CheckState = DT.Rows(i)("hostel")


                        frm.hostelroomtxt.Text = DT.Rows(i)("hostelroomname")
                        frm.hostelroomtxt.Tag = DT.Rows(i)("HostelRoomNo")

                        ' This block reaches these lines only if every earlier assignment in it
                        ' succeeded.
                        frm.LClass.Text = DT.Rows(i)("classname")
                        frm.LClass.Tag = DT.Rows(i)("class")

                        frm.LSection.Text = DT.Rows(i)("sectionname")
                        frm.LSection.Tag = DT.Rows(i)("section")

                    Catch ex As Exception

                    End Try

                    frm.Course1txt.Text = DT.Rows(i)(4)

                    frm.Coursedetails1txt.Text = DT.Rows(i)(7)


                    Try
                        frm.Castetxt.Text = DT.Rows(i)(10)
                    Catch ex As Exception

                    End Try
                    Try
                        frm.Religiontxt.Text = DT.Rows(i)(11)
                        ' dobsplit is filled only when DOB is not NULL. Otherwise the word form
                        ' built below stays empty.
                        If Not IsDBNull(DT.Rows(i)(12)) Then
                            frm.DOBTxt.Tag = Format(DT.Rows(i)(12), "yyyy-MM-dd")
                            frm.DOBTxt.Text = Format(DT.Rows(i)(12), "dd/MM/yyyy")
                            Try
                                dobsplit(0) = Val(Format(DT.Rows(i)(12), "dd"))
                                dobsplit(1) = Format(DT.Rows(i)(12), "MMMM")
                                dobsplit(2) = Val(Format(DT.Rows(i)(12), "yyyy"))
                            Catch ex As Exception

                            End Try
                        End If

                        frm.MailIDTxt.Text = DT.Rows(i)(13)

                        frm.Bloodtxt.Text = DT.Rows(i)(14)

                        frm.Identity1Markstxt.Text = DT.Rows(i)(15)

                        frm.Presentaddresstxt.Text = DT.Rows(i)(16)
                        frm.Permanentaddresstxt.Text = DT.Rows(i)(17)

                        frm.Physicalstatustxt.Text = DT.Rows(i)(18)
                        frm.Studytxt.Text = DT.Rows(i)(19)
                        frm.Phonetxt.Text = DT.Rows(i)(20)
                        frm.Subcastetxt.Text = DT.Rows(i)(21)

                    Catch ex As Exception

                    End Try


                    Try
                        ' This builds DOBName as day in words, month name and year in words,
                        ' joined by hyphens, for example for 14 June 2010.
                        dobsplit(0) = NumToWord(Val(dobsplit(0)), "ENGLISH")
                        dobsplit(2) = NumToWord(Val(dobsplit(2)), "ENGLISH")
                        d = dobsplit(0) & "-" & dobsplit(1) & "-" & dobsplit(2)
                    Catch ex As Exception

                    End Try

                    Try

                        ' AdmissionDateName holds only the admission year, in words.
                        adsplit(2) = NumToWord(Val(adsplit(2)), "ENGLISH")
                        ad = adsplit(2)
                    Catch ex As Exception

                    End Try

                    If Not IsDBNull(DT.Rows(i)("Releavedate")) Then
                        frm.Releavedatetxt.Tag = Format(DT.Rows(i)("Releavedate"), "yyyy-MM-dd")
                        frm.Releavedatetxt.Text = Format(DT.Rows(i)("Releavedate"), "dd/MM/yyyy")
                    End If
                    ' These columns are all wrapped in IsNull in the query, so they arrive as
                    ' empty strings rather than DBNull and need no Try.
                    frm.Tamilnametxt.Text = DT.Rows(i)("Tamilname")
                    frm.AdmissionClass.Text = DT.Rows(i)("AdmissionClass")
                    frm.Citytxt.Text = DT.Rows(i)("City")
                    frm.Othertransporttxt.Text = DT.Rows(i)("Othertransport")
                    frm.Identity2Markstxt.Text = DT.Rows(i)("IdentityMarks2")
                    Try
                        frm.aadhartxt.Text = DT.Rows(i)("AadharNo")
                        ' Val turns the stored income into a number, so NULL, which becomes 0 in
                        ' the query, shows as 0.
                        frm.Incometxt.Text = Val(DT.Rows(i)("AnnualIncome"))
                        frm.StudentTypetxt.Text = DT.Rows(i)("StudentType")
                        frm.EMIStxt.Text = DT.Rows(i)("Emis")
                        frm.Whatsapptxt.Text = DT.Rows(i)("Whatsapp")
                        frm.Mediumtxt.Text = DT.Rows(i)("MediumofInstruction")
                    Catch ex As Exception

                    End Try

                Next
                frm.id = id


                Dim AdmissionCheck As Integer
                ' This counts fee rows for this student whose discount reason is RTE in any letter
                ' case. Any match colours the dialog background.
                AdmissionCheck = SingleInteger("Select COUNT(*) from Master_StudentClassfees Where upper(ReasonofDiscount)='RTE' And Student='" & id & "'", False)
                If AdmissionCheck <> 0 Then
                    frm.BackColor = Color.SpringGreen
                End If

                ' Nothing is written unless the dialog returns OK.
                If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' These defaults go into the SQL unquoted, so they become SQL NULL. They are
                    ' replaced by a quoted value only when the dialog supplies one.
                    Dim Busrouteid As String = "NULL"
                    Dim hostelid As String = "NULL"
                    Dim releavedate As String = "NULL"
                    Dim dobdate As String = "NULL"

                    ' Turning a missing Tag into "" lets Val run. Val("") is 0, so an empty or 0
                    ' route ID saves NULL.
                    If frm.busroutetxt.Tag Is Nothing Then frm.busroutetxt.Tag = ""
                    If Val(frm.busroutetxt.Tag) <> 0 Then
                        Busrouteid = "'" & frm.busroutetxt.Tag & "'"
                    End If

                    If frm.hostelroomtxt.Tag Is Nothing Then frm.hostelroomtxt.Tag = ""
                    If Val(frm.hostelroomtxt.Tag) <> 0 Then
                        hostelid = "'" & frm.hostelroomtxt.Tag & "'"
                    End If
                    If frm.DOBTxt.Tag Is Nothing Then frm.DOBTxt.Tag = ""
                    ' The DOB column gets the raw Tag text. The DOBName words are rebuilt from it
                    ' below.
                    If frm.DOBTxt.Tag <> "" Then
                        dobdate = "'" & frm.DOBTxt.Tag & "'"


                        Try
                            Try
                                ' The Tag is read as month/day/year: element 0 becomes the month
                                ' name and elements 1 and 2 are turned into words. Any failure
                                ' here leaves d as it was built before the dialog opened.
                                dobsplit = frm.DOBTxt.Tag.Split("/")
                            Catch ex As Exception

                            End Try
                            dobsplit(1) = NumToWord(Val(dobsplit(1)), "ENGLISH")
                            dobsplit(2) = NumToWord(Val(dobsplit(2)), "ENGLISH")
                            Dim mon As Integer
                            mon = Val(dobsplit(0))
                            dobsplit(0) = MonthName(mon)
                            d = dobsplit(1) & "-" & dobsplit(0) & "-" & dobsplit(2)
                        Catch ex As Exception

                        End Try
                    End If


                    Try

                        Dim Y As Integer
                        ' The third "/"-separated part of the admission Tag is taken as the year.
                        ' If that fails, ad keeps the year-in-words built from the stored date.
                        Y = frm.ADatetxt.Tag.Split("/")(2)

                        ad = NumToWord(Y, "ENGLISH")
                    Catch ex As Exception

                    End Try

                    If frm.Releavedatetxt.Tag Is Nothing Then frm.Releavedatetxt.Tag = ""
                    ' Any Tag containing 1900 is treated as no date and saved as NULL.
                    If frm.Releavedatetxt.Tag.ToString.Contains("1900") Then frm.Releavedatetxt.Tag = ""
                    ' A release date is sent quoted only when the Tag is non-empty.
                    If frm.Releavedatetxt.Tag <> "" Then

                        releavedate = "'" & frm.Releavedatetxt.Tag & "'"

                    End If

                    ' Text fields pass through SqlText. Tags, dates and check states are inserted
                    ' as they are, and Tamilname uses N'' so Unicode text survives. AcademicYear
                    ' is the folowupdate value computed from the admission date loaded before the
                    ' dialog opened, so changing the date in the dialog does not change it.
                    Dim success As Boolean = Cmd_Execute("Update Master_Student_Enquiry Set AdmissionNo='" & SqlText(frm.Admissiontxt.Text) & "',Name='" & SqlText(frm.Nametxt.Text) & "',Phone='" & SqlText(frm.Phonetxt.Text) & "',AdmissionDate='" & frm.ADatetxt.Tag & "',Gender='" & SqlText(frm.Gendertxt.Text) & "',Bus='" & frm.buschk.CheckState & "',Hostel='" & frm.hostelchk.CheckState & "',BusRoute=" & Busrouteid & ",HostelRoomNo=" & hostelid & ",Father='" & SqlText(frm.Fathertxt.Text) & "' ,Mother='" & SqlText(frm.Mothertxt.Text) & "' ,Fatherdetails='" & SqlText(frm.Fatherdetailstxt.Text) & "' ,Motherdetails='" & SqlText(frm.Motherdetailstxt.Text) & "' ,Course1='" & SqlText(frm.Course1txt.Text) & "'  ,Coursedetails1='" & SqlText(frm.Coursedetails1txt.Text) & "' ,Caste='" & SqlText(frm.Castetxt.Text) & "' ,Religion='" & SqlText(frm.Religiontxt.Text) & "' ,DOB=" & dobdate & " ,MailID='" & SqlText(frm.MailIDTxt.Text) & "' ,Blood='" & SqlText(frm.Bloodtxt.Text) & "' ,Emis='" & SqlText(frm.EMIStxt.Text) & "',IdentityMarks='" & SqlText(frm.Identity1Markstxt.Text) & "',IdentityMarks2='" & SqlText(frm.Identity2Markstxt.Text) & "',Presentaddress='" & SqlText(frm.Presentaddresstxt.Text) & "' ,Permanentaddress='" & SqlText(frm.Permanentaddresstxt.Text) & "' ,Physicalstatus='" & SqlText(frm.Physicalstatustxt.Text) & "' ,Study='" & SqlText(frm.Studytxt.Text) & "' ,SubCaste='" & SqlText(frm.Subcastetxt.Text) & "',DOBName='" & d & "',AdmissionDateName='" & ad & "',AcademicYear='" & folowupdate & "',Releavedate=" & releavedate & ",MediumofInstruction='" & SqlText(frm.Mediumtxt.Text) & "',Tamilname=N'" & SqlText(frm.Tamilnametxt.Text) & "',AdmissionClass='" & SqlText(frm.AdmissionClass.Text) & "',City='" & SqlText(frm.Citytxt.Text) & "',Othertransport='" & SqlText(frm.Othertransporttxt.Text) & "',Class='" & frm.LClass.Tag & "',Section='" & frm.LSection.Tag & "', AadharNo='" & SqlText(frm.aadhartxt.Text) & "', AnnualIncome='" & Val(frm.Incometxt.Text) & "',StudentType='" & SqlText(frm.StudentTypetxt.Text) & "',Whatsapp='" & SqlText(frm.Whatsapptxt.Text) & "' Where ID='" & id & "'")
                    If success Then
                        ' The image is written only after the UPDATE succeeds and only when the
                        ' dialog has put a value in TImage.Tag.
                        If frm.TImage.Tag <> "" Then WriteImage(frm.TImage.Tag, "Images", "ID=" & id, "Master_Student_Enquiry", False, 512000L)
                        ' Success is reported through this form's own DialogResult.
                        DialogResult = Windows.Forms.DialogResult.OK
                    End If
                End If
            End Using
        Catch ex As Exception
        End Try
    End Sub


    Private Sub DGV_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellClick
        ' Header clicks arrive with index -1 and are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        If DGV.Columns(e.ColumnIndex).Name = Edit.Name Then
            ' The row Tag holds the record ID set in LoadData. The grid is reloaded afterwards
            ' whether or not anything was saved.
            EditData(DGV.Rows(e.RowIndex).Tag)
            LoadData()
        End If
    End Sub
End Class
