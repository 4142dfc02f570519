' Provides field behaviour and final validation for a student enquiry dialog built on a DevExpress
' form. The listed input controls share three handlers: Enter highlights the field, Leave resets
' it, and KeyDown adds keyboard shortcuts. On F5, a date picker or a search dialog fills Text with
' the shown value and Tag with an ID or a formatted date. BTNOk_Click reads those Tag values to
' decide whether required picks were made, so for those fields a typed value alone does not count.
' Class and section labels come from two chained searches; a class change is only flagged there
' and is written through ChangeClass once OK passes every check.
Partial Public Class frmSTUDENT_Enquiry
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' sender is typed Object, so BACKCOLOR is resolved by late binding against whichever control
    ''' raised Enter; the highlight stays until Text_Leave sets it back to white.
    ''' </summary>
    Private Sub Text_ENTER(sender As Object, e As EventArgs) Handles Motherdetailstxt.Enter, Fatherdetailstxt.Enter, Mothertxt.Enter, Presentaddresstxt.Enter, _
                                                                     Identity1Markstxt.Enter, Permanentaddresstxt.Enter, Physicalstatustxt.Enter, Bloodtxt.Enter, _
                                                                     MailIDTxt.Enter, DOBTxt.Enter, Religiontxt.Enter, busroutetxt.Enter, Gendertxt.Enter, _
                                                                    ADatetxt.Enter, Nametxt.Enter, Admissiontxt.Enter, AdmissionClass.Enter, _
                                                                    Tamilnametxt.Enter, hostelroomtxt.Enter, _
                                                                    Phonetxt.Enter, Castetxt.Enter, Subcastetxt.Enter, _
                                                                    Citytxt.Enter, Othertransporttxt.Enter, Identity2Markstxt.Enter, _
                                                                    Whatsapptxt.Enter, aadhartxt.Enter, _
                                                                    EMIStxt.Enter, Incometxt.Enter, Fathertxt.Enter, _
                                                                    Coursedetails1txt.Enter, Course1txt.Enter, Studytxt.Enter, _
                                                                    Mediumtxt.Enter, Releavedatetxt.Enter
        sender.BACKCOLOR = Color.Bisque
    End Sub
    ''' <summary>
    ''' Each If below is checked independently on every key press. Ctrl+S calls BTNOk_Click directly
    ''' with Nothing arguments, which is harmless because that handler never reads sender or e.
    ''' </summary>
    Private Sub Text_DOWN(sender As Object, e As KeyEventArgs) Handles Motherdetailstxt.KeyDown, Fatherdetailstxt.KeyDown, Mothertxt.KeyDown, Presentaddresstxt.KeyDown, _
                                                                       Identity1Markstxt.KeyDown, Permanentaddresstxt.KeyDown, Physicalstatustxt.KeyDown, Bloodtxt.KeyDown, _
                                                                       MailIDTxt.KeyDown, DOBTxt.KeyDown, Religiontxt.KeyDown, busroutetxt.KeyDown, Gendertxt.KeyDown, _
                                                                    ADatetxt.KeyDown, Nametxt.KeyDown, Admissiontxt.KeyDown, AdmissionClass.KeyDown, _
                                                                    Tamilnametxt.KeyDown, hostelroomtxt.KeyDown, _
                                                                    Phonetxt.KeyDown, Castetxt.KeyDown, Subcastetxt.KeyDown, _
                                                                    Citytxt.KeyDown, Othertransporttxt.KeyDown, Identity2Markstxt.KeyDown, Whatsapptxt.KeyDown, aadhartxt.KeyDown, _
                                                                    EMIStxt.KeyDown, Incometxt.KeyDown, Fathertxt.KeyDown, _
                                                                    Coursedetails1txt.KeyDown, Course1txt.KeyDown, Studytxt.KeyDown, _
                                                                    Mediumtxt.KeyDown, Releavedatetxt.KeyDown

        ' Setting DialogResult on a form shown with ShowDialog closes it, so Escape in any listed
        ' field behaves like the Cancel button.
        If e.KeyCode = Keys.Escape Then Me.DialogResult = Windows.Forms.DialogResult.Cancel
        If My.Computer.Keyboard.CtrlKeyDown Then If e.KeyCode = Keys.S Then BTNOk_Click(Nothing, Nothing)
        ' Enter is turned into a Tab keystroke so the user moves to the next control in tab order.
        If e.KeyCode = Keys.Enter Then Call SendKeys.Send("{TAB}")
        If e.KeyCode = Keys.F5 Then
            ' Two Select Case blocks test the sender's Name: the first covers the three date
            ' fields and the second covers the lookup fields. The two name sets do not overlap,
            ' and a field named in neither ignores F5.
            Select Case sender.Name
                Case ADatetxt.Name, _
                    DOBTxt.Name, _
                     Releavedatetxt.Name
                    ' Tag keeps a year-first yyyy-MM-dd string while Text shows dd/MM/yyyy. Val of
                    ' such a Tag returns the leading year digits, which are nonzero, and this is
                    ' what lets BTNOk_Click accept the admission date.
                    Using frmDate = New frmDatesearch
                        If frmDate.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            sender.Tag = Format(frmDate.MCalender.Value, "yyyy-MM-dd")
                            sender.Text = Format(frmDate.MCalender.Value, "dd/MM/yyyy")
                        End If
                    End Using
                Case Else
            End Select
            Select Case sender.Name
                Case busroutetxt.Name
                    Dim BR As Integer = Val(busroutetxt.Tag)
                    Using searchFrm = New frmSEARCH
                        ' Each lookup query returns an ID column first and a display column after
                        ' it; on OK the dialog's Quota goes to Text and QuotaID goes to Tag. For
                        ' bus routes, the BusNo column is filled by a subquery that returns the
                        ' bus Name for the route's BusNo.
                        searchFrm.Query = "SELECT ID,Name,(Select Name From Master_Bus Where ID=Sh.BusNo) as BusNo,Distance  FROM [Master_BusRoute] SH  Where Name Like '#values#%'  Order By Name"
                        If searchFrm.ShowDialog() = Windows.Forms.DialogResult.OK Then busroutetxt.Text = searchFrm.Quota : busroutetxt.Tag = searchFrm.QuotaID
                    End Using
                Case hostelroomtxt.Name
                    Using searchFrm = New frmSEARCH
                        ' Only a nonzero hostel room Tag satisfies BTNOk_Click when hostelchk is
                        ' checked, so the room has to be picked here.
                        searchFrm.Query = "SELECT ID,Name,MaxPersons,Assert,RoomSize  FROM [Master_Hostelroom]  Where Name Like '#values#%'  Order By Name"
                        If searchFrm.ShowDialog() = Windows.Forms.DialogResult.OK Then hostelroomtxt.Text = searchFrm.Quota : hostelroomtxt.Tag = searchFrm.QuotaID
                    End Using
                Case Castetxt.Name
                    Using searchFrm = New frmSEARCH
                        ' Caste choices come from a fixed list of literals rather than a table,
                        ' and the list returns 0 in its ID column.
                        searchFrm.Query = "With T as (select 'OC' as Caste Union All select 'BC' as Caste   Union All select 'BCC' as Caste Union All select 'MBC' as Caste Union All select 'SC' as Caste Union All select 'ST' as Caste Union All select 'DNC' as Caste  Union All select 'BCM' as Caste) Select 0 as ID,Caste From T where Caste <>'' Order By Caste"
                        If searchFrm.ShowDialog() = Windows.Forms.DialogResult.OK Then Castetxt.Text = searchFrm.Quota : Castetxt.Tag = searchFrm.QuotaID
                    End Using
                Case Subcastetxt.Name
                    Using searchFrm = New frmSEARCH
                        ' Sub-caste choices are the distinct non-empty values already stored in
                        ' master_student. A new value therefore has to be typed and saved once
                        ' before it appears in this list.
                        searchFrm.Query = "With T as (select Distinct(SubCaste) as SubCaste from master_student) Select 0 as ID,SubCaste From T where SubCaste <>'' Order By SubCaste"
                        If searchFrm.ShowDialog() = Windows.Forms.DialogResult.OK Then Subcastetxt.Text = searchFrm.Quota : Subcastetxt.Tag = searchFrm.QuotaID
                    End Using
                Case Religiontxt.Name
                    Using searchFrm = New frmSEARCH
                        ' Religion, transport and gender use fixed literal lists with ID 0, like
                        ' caste, so their Tag carries no table key.
                        searchFrm.Query = "With T as (select 'HINDU' AS Religion Union All select 'MUSLIM' Union All select 'CHRISTIAN' Union All select 'JAIN' ) Select 0 as ID,Religion From T where Religion <>'' Order By Religion"
                        If searchFrm.ShowDialog() = Windows.Forms.DialogResult.OK Then Religiontxt.Text = searchFrm.Quota : Religiontxt.Tag = searchFrm.QuotaID
                    End Using
                Case Othertransporttxt.Name
                    Using searchFrm = New frmSEARCH
                        searchFrm.Query = "With T as (select 'VAN' AS Vehicle Union All select 'AUTO' Union All select 'CAR' Union All select 'BUS' Union All select 'BIKE' Union All select 'CYLCE' Union All select 'PARENTS' Union All select 'WALK' ) Select 0 as ID,Vehicle From T where Vehicle <>'' Order By Vehicle"
                        If searchFrm.ShowDialog() = Windows.Forms.DialogResult.OK Then Othertransporttxt.Text = searchFrm.Quota : Othertransporttxt.Tag = searchFrm.QuotaID
                    End Using
                Case Gendertxt.Name
                    Using searchFrm = New frmSEARCH
                        searchFrm.Query = "With T as (select 'MALE' as Gender UNION ALL Select 'FEMALE' as Gender ) Select 0 as ID,Gender From T where Gender <>'' Order By Gender"
                        If searchFrm.ShowDialog() = Windows.Forms.DialogResult.OK Then Gendertxt.Text = searchFrm.Quota : Gendertxt.Tag = searchFrm.QuotaID
                    End Using
                Case Bloodtxt.Name
                    Using searchFrm = New frmSEARCH
                        ' Blood group, admission class and medium work like sub-caste: they list
                        ' distinct non-empty values already saved on students.
                        searchFrm.Query = "With T as (select Distinct(Blood) as Blood from master_student) Select 0 as ID,Blood From T where Blood <>'' Order By Blood"
                        If searchFrm.ShowDialog() = Windows.Forms.DialogResult.OK Then Bloodtxt.Text = searchFrm.Quota : Bloodtxt.Tag = searchFrm.QuotaID
                    End Using
                Case AdmissionClass.Name
                    Using searchFrm = New frmSEARCH
                        searchFrm.Query = "With T as (select Distinct(AdmissionClass) as Data from master_student) Select 0 as ID,Data From T where Data <>'' Order By Data"
                        If searchFrm.ShowDialog() = Windows.Forms.DialogResult.OK Then AdmissionClass.Text = searchFrm.Quota : AdmissionClass.Tag = searchFrm.QuotaID
                    End Using
                Case Mediumtxt.Name
                    Using searchFrm = New frmSEARCH
                        searchFrm.Query = "With T as (select Distinct(MediumofInstruction) as Data from master_student) Select 0 as ID,Data From T where Data <>'' Order By Data"
                        If searchFrm.ShowDialog() = Windows.Forms.DialogResult.OK Then Mediumtxt.Text = searchFrm.Quota : Mediumtxt.Tag = searchFrm.QuotaID
                    End Using
                Case Else
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Restores the white background set aside by Text_ENTER, whether focus moves by Tab, by the
    ''' Enter key or by mouse.
    ''' </summary>
    Private Sub Text_Leave(sender As Object, e As EventArgs) Handles Motherdetailstxt.Leave, Fatherdetailstxt.Leave, Mothertxt.Leave, Presentaddresstxt.Leave, _
                                                                    Identity1Markstxt.Leave, Permanentaddresstxt.Leave, Physicalstatustxt.Leave, Bloodtxt.Leave, _
                                                                    MailIDTxt.Leave, DOBTxt.Leave, Religiontxt.Leave, busroutetxt.Leave, Gendertxt.Leave, _
                                                                   ADatetxt.Leave, Nametxt.Leave, Admissiontxt.Leave, AdmissionClass.Leave, Tamilnametxt.Leave, _
                                                                   hostelroomtxt.Leave, Phonetxt.Leave, Castetxt.Leave, _
                                                                   Subcastetxt.Leave, Citytxt.Leave, Othertransporttxt.Leave, Identity2Markstxt.Leave, Whatsapptxt.Leave, aadhartxt.Leave, _
                                                                   EMIStxt.Leave, Incometxt.Leave, Fathertxt.Leave, _
                                                                   Coursedetails1txt.Leave, Course1txt.Leave, Studytxt.Leave, _
                                                                   Mediumtxt.Leave, Releavedatetxt.Leave
        sender.BACKCOLOR = Color.White
    End Sub
    ''' <summary>
    ''' Checks run in order, and the first failure shows a message and exits without setting
    ''' DialogResult, so the form stays open for correction. DialogResult becomes OK only after
    ''' every check passes and any pending class change has been written.
    ''' </summary>
    Private Sub BTNOk_Click(sender As Object, e As EventArgs) Handles BTNOk.Click
        If Mode = "NEW" Then
            ' In NEW mode a nonzero count of enquiries with the same AdmissionNo blocks the save.
            ' Single quotes are doubled so that a number containing an apostrophe still forms a
            ' valid SQL literal.
            If General_Class.SingleInteger("Select Count(*) From Master_Student_Enquiry Where AdmissionNo='" & Admissiontxt.Text.Replace("'", "''") & "'", False) <> 0 Then MsgBox("Roll No Already Exist") : Exit Sub
        End If
        ' Gender and Name are uppercased in the controls themselves, so the caller reads the
        ' uppercased text. The name check strips spaces, so a name made only of spaces is
        ' rejected.
        Gendertxt.Text = Gendertxt.Text.ToUpper
        Nametxt.Text = Nametxt.Text.ToUpper
        If Nametxt.Text.Replace(" ", "") = "" Then MsgBox("Required Name") : Exit Sub
        ' A DBNull Tag is replaced with an empty string before Val. Val("") returns 0, which
        ' triggers the required message, the same as a date that was never picked.
        If IsDBNull(ADatetxt.Tag) Then ADatetxt.Tag = ""
        If Val(ADatetxt.Tag) = 0 Then MsgBox("Required Admission Date") : Exit Sub
        ' A bus route is required only when buschk is checked; a route counts as chosen only when
        ' its Tag has a nonzero Val.
        If buschk.CheckState = Windows.Forms.CheckState.Checked Then
            Dim Reqired As String = ""
            If IsDBNull(busroutetxt.Tag) Then busroutetxt.Tag = ""
            If Val(busroutetxt.Tag) = 0 Then Reqired &= " Bus Route "
            If Reqired <> "" Then MsgBox(" Required " & Reqired) : Exit Sub
        End If
        If hostelchk.CheckState = Windows.Forms.CheckState.Checked Then
            Dim Reqired As String = ""
            If IsDBNull(hostelroomtxt.Tag) Then hostelroomtxt.Tag = ""
            If Val(hostelroomtxt.Tag) = 0 Then Reqired &= " Hostel Route "
            If Reqired <> "" Then MsgBox(" Required " & Reqired) : Exit Sub
        End If

        ' ClassChanged is set only by LClass_Click. An exception from ChangeClass is shown to the
        ' user and stops the save, leaving the dialog open without an OK result.
        If ClassChanged Then
            Try
                ChangeClass(oldclass, Val(LClass.Tag), Val(LID.Text))
            Catch ex As Exception
                MsgBox(ex.Message) : Exit Sub
            End Try
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Cancelling writes nothing, because class updates are issued only from BTNOk_Click.
    ''' </summary>
    Private Sub BTNCancel_Click(sender As Object, e As EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    ''' <summary>
    ''' The class and section are picked in two steps, and the section list is filtered by the
    ''' chosen class ID. Both labels are updated only after the section is confirmed, so cancelling
    ''' either dialog leaves the previous class and section unchanged.
    ''' </summary>
    Private Sub LClass_Click(sender As Object, e As EventArgs) Handles LClass.Click

        Dim ClassID As Integer = 0
        Dim ClassName As String = ""


        Using sFRM = New frmSEARCH
            sFRM.Query = "SELECT  ID,Name as Class,Remarks,ControllerName  FROM [Master_Class] Where Name Like '#values#%'  Order By ControllerName"
            If sFRM.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ClassName = sFRM.LName.Text
                ' LName.Tag is converted to Integer on assignment; this ID then filters the
                ' section query and becomes LClass.Tag.
                ClassID = sFRM.LName.Tag
            Else
                Exit Sub
            End If

        End Using


        Using sFRM = New frmSEARCH
            sFRM.Query = "SELECT  ID,Name as Section,RoomNo,RoomName  FROM [Master_Section] Where Name Like '#values#%' and Class='" & ClassID & "'  Order By ID"
            If sFRM.ShowDialog() = Windows.Forms.DialogResult.OK Then
                LClass.Text = ClassName
                LClass.Tag = ClassID
                LSection.Text = sFRM.LName.Text
                LSection.Tag = sFRM.LName.Tag
                ' A change is flagged only when the class name is not TC, LID holds a nonzero
                ' student ID and the picked ID differs from oldclass. For example, oldclass 3, a
                ' picked class 5 and LID 12 set ClassChanged to True.
                If ClassName.ToUpper <> "TC" Then
                    If Val(LID.Text) <> 0 Then
                        If oldclass <> ClassID Then
                            ' The updates are written when OK is pressed, so cancelling the form
                            ' leaves the stored class as it was.
                            ClassChanged = True
                        End If
                    End If
                End If
            Else
                Exit Sub
            End If
        End Using
    End Sub
    ''' <summary>
    ''' The student row and its class fee rows are updated one after the other. Any exception is
    ''' passed on to the caller.
    ''' </summary>
    Public Sub ChangeClass(OldClass As Integer, newClass As Integer, StudID As Integer)
        Try

            ' With newClass 5 and StudID 12, this runs UPDATE Master_Student SET Class =5 WHERE ID
            ' =12. The next statement uses the same values against the Student column, moving
            ' every fee row of that student to class 5.
            General_Class.Cmd_Execute("UPDATE  Master_Student SET Class =" & newClass & " WHERE ID =" & StudID)
            General_Class.Cmd_Execute("UPDATE  Master_StudentClassfees SET Class =" & newClass & " WHERE Student =" & StudID)
        Catch ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Changes only the section within the class already held in LClass.Tag, and lists at most the
    ''' first 20 sections ordered by ID. Cancelling keeps the current section.
    ''' </summary>
    Private Sub LSection_Click(sender As Object, e As EventArgs) Handles LSection.Click

        Using sFRM = New frmSEARCH

            sFRM.Query = "SELECT top(20) ID,Name as Section  FROM [Master_Section] Where Name Like '#values#%' and Class='" & LClass.Tag & "'  Order By ID"
            If sFRM.ShowDialog() = Windows.Forms.DialogResult.OK Then

                LSection.Text = sFRM.LName.Text
                LSection.Tag = sFRM.LName.Tag
            Else
                Exit Sub
            End If
        End Using

    End Sub
End Class
