' Gives the student data form shared keyboard and focus behaviour for a fixed set of textboxes.
' Entering a box tints it bisque and leaving it restores white, so the focused field stands out.
' One KeyDown handler serves all of the boxes: Escape sets a cancel result, Ctrl+S calls the OK
' button handler and Enter moves to the next field. F5 opens a picker chosen by the sender's Name,
' which is either a calendar dialog for date fields or frmSEARCH loaded with a SQL query for
' lookup fields. Each picker writes the shown value to Text and an id or alternate form to Tag,
' and a changed bus route is passed on to ChangeBusRoute.
Partial Public Class frmSTUDENTDATANEW
    Inherits System.Windows.Forms.Form

    'Handles Text.Enter' To Enable Specfic Textbox  
    Private Sub Text_ENTER(sender As Object, e As EventArgs) Handles Registernotxt.Enter, Rollnotxt.Enter, Nametxt.Enter, Tamilnametxt.Enter, Gendertxt.Enter, Physicalstatustxt.Enter, DOBTxt.Enter, _
    Religiontxt.Enter, Castetxt.Enter, Subcastetxt.Enter, Studytxt.Enter, Vocationaltxt.Enter, Identity1Markstxt.Enter, Identity2Markstxt.Enter, Admissiontxt.Enter, ADatetxt.Enter, AdmissionClass.Enter, _
    Fathertxt.Enter, Mothertxt.Enter, Fatherdetailstxt.Enter, Motherdetailstxt.Enter, Presentaddresstxt.Enter, Permanentaddresstxt.Enter, _
     Conducttxt.Enter, Releavedatetxt.Enter, Releaveclasstxt.Enter, TCIssuedtxt.Enter, TCAppliedtxt.Enter, _
    Phonetxt.Enter, Generaltxt.Enter, Coursedetails1txt.Enter, Course1txt.Enter, Bloodtxt.Enter, _
     EMIStxt.Enter, Scholarshiptxt.Enter, Incometxt.Enter, Promotetxt.Enter, aadhartxt.Enter, _
     CertificateNotxt.Enter, TMRCodeNotxt.Enter, Marksinfotxt.Enter, Whatsapptxt.Enter, MailIDTxt.Enter, Citytxt.Enter, Firstlanguagetxt.Enter, Mediumtxt.Enter, _
     Medicalinspectiontxt.Enter, hostelroomtxt.Enter, hosteljoindatetxt.Enter, Busjoindatetxt.Enter, busroutetxt.Enter, Othertransporttxt.Enter

        ' The property is set late-bound on Object and resolved at run time, so any sender with a
        ' BackColor property works; Text_Leave undoes the tint.
        sender.BACKCOLOR = Color.Bisque
    End Sub

    'DOWN Textbox handles - KeyDown 'Enable Specfic Textboxes Here.
    Private Sub Text_DOWN(sender As Object, e As KeyEventArgs) Handles Registernotxt.KeyDown, Rollnotxt.KeyDown, Nametxt.KeyDown, Tamilnametxt.KeyDown, Gendertxt.KeyDown, Physicalstatustxt.KeyDown, DOBTxt.KeyDown, _
    Religiontxt.KeyDown, Castetxt.KeyDown, Subcastetxt.KeyDown, Studytxt.KeyDown, Vocationaltxt.KeyDown, Identity1Markstxt.KeyDown, Identity2Markstxt.KeyDown, Admissiontxt.KeyDown, ADatetxt.KeyDown, AdmissionClass.KeyDown, _
    Fathertxt.KeyDown, Mothertxt.KeyDown, Fatherdetailstxt.KeyDown, Motherdetailstxt.KeyDown, Presentaddresstxt.KeyDown, Permanentaddresstxt.KeyDown, _
    Conducttxt.KeyDown, Releavedatetxt.KeyDown, Releaveclasstxt.KeyDown, TCIssuedtxt.KeyDown, TCAppliedtxt.KeyDown, _
   Phonetxt.KeyDown, Generaltxt.KeyDown, Coursedetails1txt.KeyDown, Course1txt.KeyDown, Bloodtxt.KeyDown, _
    EMIStxt.KeyDown, Scholarshiptxt.KeyDown, Incometxt.KeyDown, Promotetxt.KeyDown, aadhartxt.KeyDown, _
    CertificateNotxt.KeyDown, TMRCodeNotxt.KeyDown, Marksinfotxt.KeyDown, Whatsapptxt.KeyDown, MailIDTxt.KeyDown, Citytxt.KeyDown, Firstlanguagetxt.KeyDown, Mediumtxt.KeyDown, _
    Medicalinspectiontxt.KeyDown, hostelroomtxt.KeyDown, hosteljoindatetxt.KeyDown, Busjoindatetxt.KeyDown, busroutetxt.KeyDown, Othertransporttxt.KeyDown, ParentsMeettxt.KeyDown
        ' Setting DialogResult on a form shown with ShowDialog closes it with Cancel. The rest of
        ' the handler still runs, but no other branch reacts to Escape.
        If e.KeyCode = Keys.Escape Then
            DialogResult = Windows.Forms.DialogResult.Cancel
        End If

        ' Ctrl+S saves through the same path as the OK button. That handler receives Nothing for
        ' both sender and e, so it must not rely on either.
        If My.Computer.Keyboard.CtrlKeyDown Then
            If e.KeyCode = Keys.S Then
                BTNOk_Click(Nothing, Nothing)
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            ' Enter sends a Tab keystroke, which moves focus to the next control in tab order, so
            ' entry can go from field to field without the mouse.
            SendKeys.Send("{TAB}")
        End If



        'Name of the Textbox 
        '''''''''''''''''''''''''Date Selection By Pressing F5''''''''''''''''''''''''''''
        If e.KeyCode = Keys.F5 Then
            ' The picker is chosen by comparing the sender's Name with each control's Name. The
            ' blocks are separate If statements rather than ElseIf, so every test runs, and each
            ' block tests different controls.
            Dim n As String = sender.Name
            If n = ADatetxt.Name Or n = Busjoindatetxt.Name Or n = DOBTxt.Name Or n = hosteljoindatetxt.Name Or n = Releavedatetxt.Name Or n = TCAppliedtxt.Name Or n = TCIssuedtxt.Name Or n = ParentsMeettxt.Name Then
                ' Date fields share one calendar dialog, and its MCalender value is read only
                ' after OK.
                Dim f As New frmDatesearch
                Try
                    If f.ShowDialog = DialogResult.OK Then
                        ' Tag gets the year-first form and Text the day-first form of the same
                        ' date, so code that reads Tag sees a different string from the one on
                        ' screen. The slash in the display format is the culture's date separator,
                        ' so it may not print as a slash.
                        sender.Tag = Format(f.MCalender.Value, "yyyy-MM-dd")
                        sender.Text = Format(f.MCalender.Value, "dd/MM/yyyy")

                    End If
                Finally
                    ' Finally disposes the dialog after OK, after Cancel, or when ShowDialog or
                    ' the assignments throw.
                    If Not f Is Nothing Then f.Dispose()
                End Try
            End If
            If n = busroutetxt.Name Then
                ' The previous route id is read before the dialog can overwrite Tag. An unset or
                ' non-numeric Tag reads as 0.
                Dim oldid As Integer = Val(busroutetxt.Tag)
                Dim f As New frmSEARCH


                Try
                    ' Lists routes with the bus name looked up from Master_Bus by the route's
                    ' BusNo and returned under the column name BusNo. The '#values#' marker sits
                    ' in a prefix LIKE pattern on the route name.
                    f.Query = "SELECT ID,Name,(Select Name From Master_Bus Where ID=Sh.BusNo) as BusNo,Distance " & _
                    " FROM [Master_BusRoute] SH  Where Name Like '#values#%'  Order By Name"

                    ' On Cancel neither Text nor Tag changes and ChangeBusRoute is not called.
                    If f.ShowDialog = DialogResult.OK Then
                        busroutetxt.Text = f.Quota
                        busroutetxt.Tag = f.QuotaID
                        ' ChangeBusRoute runs only for a real change to a nonzero route. With Tag
                        ' 3 before, picking 7 calls ChangeBusRoute(3, 7, LID); picking 3 again, or
                        ' a row whose id is 0, makes no call. A student with no route before
                        ' passes 0 as the old id, and the record id comes from LID.Text through
                        ' Val.
                        If oldid <> Val(busroutetxt.Tag) And Val(busroutetxt.Tag) <> 0 Then
                            ChangeBusRoute(oldid, Val(busroutetxt.Tag), Val(LID.Text))
                        End If

                    End If
                Finally
                    If Not f Is Nothing Then f.Dispose()
                End Try
            End If


            If n = hostelroomtxt.Name Then
                Dim f As New frmSEARCH
                Try
                    ' Room picks put f.Quota in Text and f.QuotaID in Tag. Unlike bus routes, a
                    ' changed room triggers no follow-up call.
                    f.Query = "SELECT ID,Name,MaxPersons,Assert,RoomSize " & _
                    " FROM [Master_Hostelroom]  Where Name Like '#values#%'  Order By Name"

                    If f.ShowDialog = DialogResult.OK Then
                        hostelroomtxt.Text = f.Quota
                        hostelroomtxt.Tag = f.QuotaID

                    End If
                Finally
                    If Not f Is Nothing Then f.Dispose()
                End Try
            End If

            If n = Castetxt.Name Then
                Dim f As New frmSEARCH
                Try
                    ' Caste choices are a fixed list built from literal rows and sorted
                    ' alphabetically, not in the order written. Every row has ID 0, so the ID
                    ' column cannot tell choices apart and Text carries the selection.
                    f.Query = "With T as (select 'OC' as Caste Union All select 'BC' as Caste  " & _
                   " Union All select 'BCC' as Caste Union All select 'MBC' as Caste Union All select 'SC' as Caste Union All select 'ST' as Caste Union All select 'DNC' as Caste  Union All select 'BCM' as Caste) Select 0 as ID,Caste From T where Caste <>'' Order By Caste"



                    If f.ShowDialog = DialogResult.OK Then
                        Castetxt.Text = f.Quota
                        Castetxt.Tag = f.QuotaID

                    End If
                Finally
                    If Not f Is Nothing Then f.Dispose()
                End Try
            End If

            If n = Subcastetxt.Name Then
                Dim f As New frmSEARCH
                Try
                    ' Sub-castes are offered from values already saved on students, so a new
                    ' sub-caste must be typed by hand the first time. The <> '' test drops both
                    ' empty strings and NULLs, because a NULL compared with '' is never true.
                    f.Query = "With T as (select Distinct(SubCaste) as SubCaste from master_student) Select 0 as ID,SubCaste From T where SubCaste <>'' Order By SubCaste"


                    If f.ShowDialog = DialogResult.OK Then
                        Subcastetxt.Text = f.Quota
                        Subcastetxt.Tag = f.QuotaID

                    End If
                Finally
                    If Not f Is Nothing Then f.Dispose()
                End Try
            End If


            If n = Generaltxt.Name Then
                Dim f As New frmSEARCH
                Try
                    ' General courses follow the same distinct-value pattern as sub-caste, so the
                    ' list grows only as students are saved with new values.
                    f.Query = "With T as (select Distinct(Generalcourse) as Generalcourse from master_student) Select 0 as ID,Generalcourse From T where Generalcourse <>'' Order By Generalcourse"



                    If f.ShowDialog = DialogResult.OK Then
                        Generaltxt.Text = f.Quota
                        Generaltxt.Tag = f.QuotaID

                    End If
                Finally
                    If Not f Is Nothing Then f.Dispose()
                End Try
            End If

            If n = Vocationaltxt.Name Then
                Dim f As New frmSEARCH
                Try
                    ' Vocational courses come from the stored Vocationalcourse values, with empty
                    ' and NULL entries left out.
                    f.Query = "With T as (select Distinct(Vocationalcourse) as Vocationalcourse from master_student) Select 0 as ID,Vocationalcourse From T where Vocationalcourse <>'' Order By Vocationalcourse"


                    If f.ShowDialog = DialogResult.OK Then
                        Vocationaltxt.Text = f.Quota
                        Vocationaltxt.Tag = f.QuotaID

                    End If
                Finally
                    If Not f Is Nothing Then f.Dispose()
                End Try
            End If

            If n = Religiontxt.Name Then
                Dim f As New frmSEARCH
                Try
                    ' Religion uses the fixed-list pattern: four literal rows, all with ID 0,
                    ' sorted by name.
                    f.Query = "With T as (select 'HINDU' AS Religion " & _
                        "Union All select 'MUSLIM' Union All select 'CHRISTIAN' Union All select 'JAIN' ) Select 0 as ID,Religion From T where Religion <>'' Order By Religion"

                    If f.ShowDialog = DialogResult.OK Then
                        Religiontxt.Text = f.Quota
                        Religiontxt.Tag = f.QuotaID

                    End If
                Finally
                    If Not f Is Nothing Then f.Dispose()
                End Try
            End If

            If n = Othertransporttxt.Name Then
                Dim f As New frmSEARCH
                Try
                    ' Transport modes are a fixed list of eight literal rows, sorted
                    ' alphabetically, so BIKE appears first and WALK last.
                    f.Query = "With T as (select 'VAN' AS Vehicle " & _
                        "Union All select 'AUTO' Union All select 'CAR' Union All select 'BUS' Union All select 'BIKE' Union All select 'CYCLE' Union All select 'PARENTS' Union All select 'WALK' ) Select 0 as ID,Vehicle From T where Vehicle <>'' Order By Vehicle"

                    If f.ShowDialog = DialogResult.OK Then
                        Othertransporttxt.Text = f.Quota
                        Othertransporttxt.Tag = f.QuotaID

                    End If
                Finally
                    If Not f Is Nothing Then f.Dispose()
                End Try
            End If

            If n = Gendertxt.Name Then
                Dim f As New frmSEARCH
                Try
                    ' Gender offers two fixed choices in alphabetical order, so FEMALE is listed
                    ' before MALE.
                    f.Query = "With T as (select 'MALE' as Gender UNION ALL Select 'FEMALE' as Gender ) Select 0 as ID,Gender From T where Gender <>'' Order By Gender"



                    If f.ShowDialog = DialogResult.OK Then
                        Gendertxt.Text = f.Quota
                        Gendertxt.Tag = f.QuotaID

                    End If
                Finally
                    If Not f Is Nothing Then f.Dispose()
                End Try
            End If

            If n = Bloodtxt.Name Then
                Dim f As New frmSEARCH
                Try
                    ' Blood groups are drawn only from values already stored on students, not from
                    ' a fixed list.
                    f.Query = "With T as (select Distinct(Blood) as Blood from master_student) Select 0 as ID,Blood From T where Blood <>'' Order By Blood"


                    If f.ShowDialog = DialogResult.OK Then
                        Bloodtxt.Text = f.Quota
                        Bloodtxt.Tag = f.QuotaID

                    End If
                Finally
                    If Not f Is Nothing Then f.Dispose()
                End Try
            End If

            If n = AdmissionClass.Name Then
                Dim f As New frmSEARCH
                Try
                    ' The Data alias gives this lookup and the ones below the same column name,
                    ' whatever the source column is called.
                    f.Query = "With T as (select Distinct(AdmissionClass) as Data from master_student) Select 0 as ID,Data From T where Data <>'' Order By Data"


                    If f.ShowDialog = DialogResult.OK Then
                        AdmissionClass.Text = f.Quota
                        AdmissionClass.Tag = f.QuotaID

                    End If
                Finally
                    If Not f Is Nothing Then f.Dispose()
                End Try
            End If

            If n = Releaveclasstxt.Name Then
                Dim f As New frmSEARCH
                Try
                    ' Relieving class choices come from the ReleaveClass column of existing
                    ' students.
                    f.Query = "With T as (select Distinct(ReleaveClass) as Data from master_student) Select 0 as ID,Data From T where Data <>'' Order By Data"


                    If f.ShowDialog = DialogResult.OK Then
                        Releaveclasstxt.Text = f.Quota
                        Releaveclasstxt.Tag = f.QuotaID

                    End If
                Finally
                    If Not f Is Nothing Then f.Dispose()
                End Try
            End If

            If n = Conducttxt.Name Then
                Dim f As New frmSEARCH
                Try
                    ' Conduct choices are the distinct non-empty Conduct values already on record.
                    f.Query = "With T as (select Distinct(Conduct) as Data from master_student) Select 0 as ID,Data From T where Data <>'' Order By Data"


                    If f.ShowDialog = DialogResult.OK Then
                        Conducttxt.Text = f.Quota
                        Conducttxt.Tag = f.QuotaID

                    End If
                Finally
                    If Not f Is Nothing Then f.Dispose()
                End Try
            End If

            If n = Firstlanguagetxt.Name Then
                Dim f As New frmSEARCH
                Try
                    ' The language field draws its choices from the Mothertongue column, not from
                    ' a column named after the field.
                    f.Query = "With T as (select Distinct(Mothertongue) as Data from master_student) Select 0 as ID,Data From T where Data <>'' Order By Data"


                    If f.ShowDialog = DialogResult.OK Then
                        Firstlanguagetxt.Text = f.Quota
                        Firstlanguagetxt.Tag = f.QuotaID

                    End If
                Finally
                    If Not f Is Nothing Then f.Dispose()
                End Try
            End If

            If n = Mediumtxt.Name Then
                Dim f As New frmSEARCH
                Try
                    ' Medium choices come from the MediumofInstruction column.
                    f.Query = "With T as (select Distinct(MediumofInstruction) as Data from master_student) Select 0 as ID,Data From T where Data <>'' Order By Data"


                    If f.ShowDialog = DialogResult.OK Then
                        Mediumtxt.Text = f.Quota
                        Mediumtxt.Tag = f.QuotaID

                    End If
                Finally
                    If Not f Is Nothing Then f.Dispose()
                End Try
            End If

            If n = Medicalinspectiontxt.Name Then
                Dim f As New frmSEARCH
                Try
                    ' Medical inspection choices are the distinct MedicalInspection values already
                    ' stored.
                    f.Query = "With T as (select Distinct(MedicalInspection) as Data from master_student) Select 0 as ID,Data From T where Data <>'' Order By Data"


                    If f.ShowDialog = DialogResult.OK Then
                        Medicalinspectiontxt.Text = f.Quota
                        Medicalinspectiontxt.Tag = f.QuotaID

                    End If
                Finally
                    If Not f Is Nothing Then f.Dispose()
                End Try
            End If

            If n = Promotetxt.Name Then
                Dim f As New frmSEARCH
                Try
                    ' Promotion choices come from the Promotedstatus column.
                    f.Query = "With T as (select Distinct(Promotedstatus) as Data from master_student) Select 0 as ID,Data From T where Data <>'' Order By Data"


                    If f.ShowDialog = DialogResult.OK Then
                        Promotetxt.Text = f.Quota
                        Promotetxt.Tag = f.QuotaID

                    End If
                Finally
                    If Not f Is Nothing Then f.Dispose()
                End Try
            End If
        End If
    End Sub

    'Leave the Text Textboxes DATA'''''''''''''''''''''''''''''''''''''''
    'Handles Text.Leave
    Private Sub Text_Leave(sender As Object, e As EventArgs) Handles Registernotxt.Leave, Rollnotxt.Leave, Nametxt.Leave, Tamilnametxt.Leave, Gendertxt.Leave, Physicalstatustxt.Leave, DOBTxt.Leave, _
    Religiontxt.Leave, Castetxt.Leave, Subcastetxt.Leave, Studytxt.Leave, Vocationaltxt.Leave, Identity1Markstxt.Leave, Identity2Markstxt.Leave, Admissiontxt.Leave, ADatetxt.Leave, AdmissionClass.Leave, _
    Fathertxt.Leave, Mothertxt.Leave, Fatherdetailstxt.Leave, Motherdetailstxt.Leave, Presentaddresstxt.Leave, Permanentaddresstxt.Leave, _
     Conducttxt.Leave, Releavedatetxt.Leave, Releaveclasstxt.Leave, TCIssuedtxt.Leave, TCAppliedtxt.Leave, _
    Phonetxt.Leave, Generaltxt.Leave, Coursedetails1txt.Leave, Course1txt.Leave, Bloodtxt.Leave, _
     EMIStxt.Leave, Scholarshiptxt.Leave, Incometxt.Leave, Promotetxt.Leave, aadhartxt.Leave, _
     CertificateNotxt.Leave, TMRCodeNotxt.Leave, Marksinfotxt.Leave, Whatsapptxt.Leave, MailIDTxt.Leave, Citytxt.Leave, Firstlanguagetxt.Leave, Mediumtxt.Leave, _
     Medicalinspectiontxt.Leave, hostelroomtxt.Leave, hosteljoindatetxt.Leave, Busjoindatetxt.Leave, busroutetxt.Leave, Othertransporttxt.Leave
        ' Restores the white set in place of Text_ENTER's bisque, so a highlighted box returns to
        ' normal when focus moves on.
        sender.BACKCOLOR = Color.White
    End Sub
End Class
