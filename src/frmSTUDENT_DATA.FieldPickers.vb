' Handles keyboard entry and pickers on the student form, checks the entries on OK, and moves a
' student's fees when the class changes. One KeyDown handler is shared by all the text fields:
' Escape cancels, Ctrl+S runs the OK path, Enter moves focus on, and F5 opens a date or list
' picker chosen by the sender's name. Each picker writes display text to Text and a key or
' year-first date to Tag. BTNOk_Click checks those Tags before it calls Storeinfo and closes with
' OK. LClass_Click picks a class and then a section and, for a student with an ID whose class
' differs from oldclass, calls ChangeClass to remap fee rows by Description within
' MAINFORM.FinancialYear.
Partial Public Class frmSTUDENT_DATA
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The F5 branch compares sender.Name with each picker field in turn, so a listed field with no
    ''' matching block gets no picker on F5 and only the Escape, Ctrl+S and Enter keys act on it.
    ''' </summary>
    Private Sub Text_DOWN(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles _
ParentsMeettxt.KeyDown, EMIStxt.KeyDown, aadhartxt.KeyDown, Admissiontxt.KeyDown, Nametxt.KeyDown, Tamilnametxt.KeyDown, Rollnotxt.KeyDown, ADatetxt.KeyDown, AdmissionClass.KeyDown, Registernotxt.KeyDown, CertificateNotxt.KeyDown, TMRCodeNotxt.KeyDown, Whatsapptxt.KeyDown, Phonetxt.KeyDown, hosteljoindatetxt.KeyDown, hostelroomtxt.KeyDown, MailIDTxt.KeyDown, busroutetxt.KeyDown, Busjoindatetxt.KeyDown, Othertransporttxt.KeyDown, Studytxt.KeyDown, Generaltxt.KeyDown, Vocationaltxt.KeyDown, Coursedetails1txt.KeyDown, Course1txt.KeyDown, Identity1Markstxt.KeyDown, Gendertxt.KeyDown, DOBTxt.KeyDown, Bloodtxt.KeyDown, Identity2Markstxt.KeyDown, Physicalstatustxt.KeyDown, Marksinfotxt.KeyDown, Presentaddresstxt.KeyDown, Motherdetailstxt.KeyDown, Mothertxt.KeyDown, Fathertxt.KeyDown, Incometxt.KeyDown, Citytxt.KeyDown, Fatherdetailstxt.KeyDown, Permanentaddresstxt.KeyDown, Releavedatetxt.KeyDown, TCAppliedtxt.KeyDown, TCIssuedtxt.KeyDown, Releaveclasstxt.KeyDown, Promotetxt.KeyDown, Religiontxt.KeyDown, Castetxt.KeyDown, Subcastetxt.KeyDown, Conducttxt.KeyDown, Mediumtxt.KeyDown, Medicalinspectiontxt.KeyDown, Firstlanguagetxt.KeyDown, Scholarshiptxt.KeyDown
        ' When the form is shown with ShowDialog, setting DialogResult closes it, so Escape leaves
        ' without running any of the checks in BTNOk_Click.
        If e.KeyCode = Keys.Escape Then Me.DialogResult = Windows.Forms.DialogResult.Cancel    '***ESC'
        ' The nested single-line If ends on this line, so the Enter and F5 checks below run for
        ' every key, whether Ctrl is held or not. BTNOk_Click is passed Nothing for both
        ' arguments, which works because it reads neither.
        If My.Computer.Keyboard.CtrlKeyDown = True Then If e.KeyCode = Keys.S Then BTNOk_Click(Nothing, Nothing)
            ' Enter is turned into a Tab keystroke so that focus moves to the next field in tab
            ' order.
            If e.KeyCode = Keys.Enter Then SendKeys.Send("{TAB}")
            If e.KeyCode = Keys.F5 Then
                ' sender is typed Object, so Name, Tag and Text on it are resolved late-bound at
                ' run time.
                Dim N As String = sender.Name
                If N = ADatetxt.Name Or N = Busjoindatetxt.Name Or N = DOBTxt.Name Or N = hosteljoindatetxt.Name Or N = Releavedatetxt.Name Or N = TCAppliedtxt.Name Or N = TCIssuedtxt.Name Or N = ParentsMeettxt.Name Then
                    Using Dr As New frmDatesearch
                        If Dr.ShowDialog = Windows.Forms.DialogResult.OK Then
                            ' Tag keeps the year-first form that BTNOk_Click reads with Val, and
                            ' Text shows the day-first form. If the calendar is cancelled, the
                            ' field keeps its old Tag and Text.
                            sender.Tag = Format(Dr.MCalender.Value, "yyyy-MM-dd") : sender.text = Format(Dr.MCalender.Value, "dd/MM/yyyy")
                        End If
                    End Using
                End If
                If N = busroutetxt.Name Then
                    ' The current route ID is read before the picker opens so that a change can be
                    ' detected afterwards. A blank Tag gives 0.
                    Dim OldBusRoute As Integer = Val(busroutetxt.Tag)
                    Using Dr As New frmSEARCH
                        ' frmSEARCH gets this query with the #values# token still inside a prefix
                        ' Like on Name. The subquery replaces the bus ID with the bus name.
                        Dr.Query = "SELECT ID,Name,(Select Name From Master_Bus Where ID=Sh.BusNo) as BusNo,Distance  FROM [Master_BusRoute] SH  Where Name Like '#values#%'  Order By Name"
                        If Dr.ShowDialog = Windows.Forms.DialogResult.OK Then
                            busroutetxt.Text = Dr.Quota : busroutetxt.Tag = Dr.QuotaID
                            ' Routes are moved only when the new pick is non-zero and differs from
                            ' the old ID, so picking the same route again does nothing.
                            ' Val(LID.Text) passes the student ID, which is 0 when LID is blank.
                            If OldBusRoute <> Val(busroutetxt.Tag) And Val(busroutetxt.Tag) <> 0 Then
                                ChangeBusRoute(OldBusRoute, Val(busroutetxt.Tag), Val(LID.Text))
                            End If
                        End If
                    End Using
                End If
                If N = hostelroomtxt.Name Then
                    Using Dr As New frmSEARCH
                        ' The room's ID goes into Tag, and that is the value BTNOk_Click requires
                        ' when the hostel box is checked.
                        Dr.Query = "SELECT ID,Name,MaxPersons,Assert,RoomSize  FROM [Master_Hostelroom]  Where Name Like '#values#%'  Order By Name"
                        If Dr.ShowDialog = Windows.Forms.DialogResult.OK Then
                            hostelroomtxt.Text = Dr.Quota : hostelroomtxt.Tag = Dr.QuotaID
                        End If
                    End Using
                End If
                If N = Castetxt.Name Then
                    Using Dr As New frmSEARCH
                        ' The caste list is built as a fixed CTE. Every row carries ID 0, so Text
                        ' is the only part that tells one choice from another.
                        Dr.Query = "With T as (select 'OC' as Caste Union All select 'BC' as Caste   Union All select 'BCC' as Caste Union All select 'MBC' as Caste Union All select 'SC' as Caste Union All select 'ST' as Caste Union All select 'DNC' as Caste  Union All select 'BCM' as Caste) Select 0 as ID,Caste From T where Caste <>'' Order By Caste"
                        If Dr.ShowDialog = Windows.Forms.DialogResult.OK Then
                            Castetxt.Text = Dr.Quota : Castetxt.Tag = Dr.QuotaID
                        End If
                    End Using
                End If
                If N = Subcastetxt.Name Then
                    Using Dr As New frmSEARCH
                        ' The list holds only distinct non-empty sub-castes already stored on
                        ' students, so a value that no student has yet does not appear in it.
                        Dr.Query = "With T as (select Distinct(SubCaste) as SubCaste from master_student) Select 0 as ID,SubCaste From T where SubCaste <>'' Order By SubCaste"
                        If Dr.ShowDialog = Windows.Forms.DialogResult.OK Then
                            Subcastetxt.Text = Dr.Quota : Subcastetxt.Tag = Dr.QuotaID
                        End If
                    End Using
                End If
                If N = Generaltxt.Name Then
                    Using Dr As New frmSEARCH
                        Dr.Query = "With T as (select Distinct(Generalcourse) as Generalcourse from master_student) Select 0 as ID,Generalcourse From T where Generalcourse <>'' Order By Generalcourse"
                        If Dr.ShowDialog = Windows.Forms.DialogResult.OK Then
                            Generaltxt.Text = Dr.Quota : Generaltxt.Tag = Dr.QuotaID
                        End If
                    End Using
                End If
                If N = Vocationaltxt.Name Then
                    Using Dr As New frmSEARCH
                        Dr.Query = "With T as (select Distinct(Vocationalcourse) as Vocationalcourse from master_student) Select 0 as ID,Vocationalcourse From T where Vocationalcourse <>'' Order By Vocationalcourse"
                        If Dr.ShowDialog = Windows.Forms.DialogResult.OK Then
                            Vocationaltxt.Text = Dr.Quota : Vocationaltxt.Tag = Dr.QuotaID
                        End If
                    End Using
                End If
                If N = Religiontxt.Name Then
                    Using Dr As New frmSEARCH
                        ' Religion is a fixed literal list; as with caste, each row gets ID 0.
                        Dr.Query = "With T as (select 'HINDU' AS Religion Union All select 'MUSLIM' Union All select 'CHRISTIAN' Union All select 'JAIN' ) Select 0 as ID,Religion From T where Religion <>'' Order By Religion"
                        If Dr.ShowDialog = Windows.Forms.DialogResult.OK Then
                            Religiontxt.Text = Dr.Quota : Religiontxt.Tag = Dr.QuotaID
                        End If
                    End Using
                End If
                If N = Othertransporttxt.Name Then
                    Using Dr As New frmSEARCH
                        ' The transport list is a fixed literal list, sorted by the query, with ID
                        ' 0 on every row.
                        Dr.Query = "With T as (select 'VAN' AS Vehicle Union All select 'AUTO' Union All select 'CAR' Union All select 'BUS' Union All select 'BIKE' Union All select 'CYLCE' Union All select 'PARENTS' Union All select 'WALK' ) Select 0 as ID,Vehicle From T where Vehicle <>'' Order By Vehicle"
                        If Dr.ShowDialog = Windows.Forms.DialogResult.OK Then
                            Othertransporttxt.Text = Dr.Quota : Othertransporttxt.Tag = Dr.QuotaID
                        End If
                    End Using
                End If
                If N = Gendertxt.Name Then
                    Using Dr As New frmSEARCH
                        ' Only two fixed values are offered. BTNOk_Click upper-cases whatever ends
                        ' up in Text.
                        Dr.Query = "With T as (select 'MALE' as Gender UNION ALL Select 'FEMALE' as Gender ) Select 0 as ID,Gender From T where Gender <>'' Order By Gender"
                        If Dr.ShowDialog = Windows.Forms.DialogResult.OK Then
                            Gendertxt.Text = Dr.Quota : Gendertxt.Tag = Dr.QuotaID
                        End If
                    End Using
                End If
                If N = Bloodtxt.Name Then
                    Using Dr As New frmSEARCH
                        ' As with the other Distinct lists, the choices come from values already
                        ' saved on master_student rows.
                        Dr.Query = "With T as (select Distinct(Blood) as Blood from master_student) Select 0 as ID,Blood From T where Blood <>'' Order By Blood"
                        If Dr.ShowDialog = Windows.Forms.DialogResult.OK Then
                            Bloodtxt.Text = Dr.Quota : Bloodtxt.Tag = Dr.QuotaID
                        End If
                    End Using
                End If
                If N = AdmissionClass.Name Then
                    Using Dr As New frmSEARCH
                        ' The admission-class choices come from class names already saved on
                        ' students, not from Master_Class.
                        Dr.Query = "With T as (select Distinct(AdmissionClass) as Data from master_student) Select 0 as ID,Data From T where Data <>'' Order By Data"
                        If Dr.ShowDialog = Windows.Forms.DialogResult.OK Then
                            AdmissionClass.Text = Dr.Quota : AdmissionClass.Tag = Dr.QuotaID
                        End If
                    End Using
                End If
                If N = Releaveclasstxt.Name Then
                    Using Dr As New frmSEARCH
                        Dr.Query = "With T as (select Distinct(ReleaveClass) as Data from master_student) Select 0 as ID,Data From T where Data <>'' Order By Data"
                        If Dr.ShowDialog = Windows.Forms.DialogResult.OK Then
                            Releaveclasstxt.Text = Dr.Quota : Releaveclasstxt.Tag = Dr.QuotaID
                        End If
                    End Using
                End If
                If N = Conducttxt.Name Then
                    Using Dr As New frmSEARCH
                        Dr.Query = "With T as (select Distinct(Conduct) as Data from master_student) Select 0 as ID,Data From T where Data <>'' Order By Data"
                        If Dr.ShowDialog = Windows.Forms.DialogResult.OK Then
                            Conducttxt.Text = Dr.Quota : Conducttxt.Tag = Dr.QuotaID
                        End If
                    End Using
                End If
                If N = Firstlanguagetxt.Name Then
                    Using Dr As New frmSEARCH
                        ' Firstlanguagetxt is filled from the Mothertongue column.
                        Dr.Query = "With T as (select Distinct(Mothertongue) as Data from master_student) Select 0 as ID,Data From T where Data <>'' Order By Data"
                        If Dr.ShowDialog = Windows.Forms.DialogResult.OK Then
                            Firstlanguagetxt.Text = Dr.Quota : Firstlanguagetxt.Tag = Dr.QuotaID
                        End If
                    End Using
                End If
                If N = Mediumtxt.Name Then
                    Using Dr As New frmSEARCH
                        Dr.Query = "With T as (select Distinct(MediumofInstruction) as Data from master_student) Select 0 as ID,Data From T where Data <>'' Order By Data"
                        If Dr.ShowDialog = Windows.Forms.DialogResult.OK Then
                            Mediumtxt.Text = Dr.Quota : Mediumtxt.Tag = Dr.QuotaID
                        End If
                    End Using
                End If
                If N = Medicalinspectiontxt.Name Then
                    Using Dr As New frmSEARCH
                        Dr.Query = "With T as (select Distinct(MedicalInspection) as Data from master_student) Select 0 as ID,Data From T where Data <>'' Order By Data"
                        If Dr.ShowDialog = Windows.Forms.DialogResult.OK Then
                            Medicalinspectiontxt.Text = Dr.Quota : Medicalinspectiontxt.Tag = Dr.QuotaID
                        End If
                    End Using
                End If
                If N = Promotetxt.Name Then
                    Using Dr As New frmSEARCH
                        Dr.Query = "With T as (select Distinct(Promotedstatus) as Data from master_student) Select 0 as ID,Data From T where Data <>'' Order By Data"
                        If Dr.ShowDialog = Windows.Forms.DialogResult.OK Then
                            Promotetxt.Text = Dr.Quota : Promotetxt.Tag = Dr.QuotaID
                        End If
                    End Using
                End If
            End If
    End Sub
    ''' <summary>
    ''' Every field's background is reset to white when it loses focus. sender is late-bound, as in
    ''' the KeyDown handler.
    ''' </summary>
    Private Sub Text_Leave(sender As Object, e As System.EventArgs) Handles _
EMIStxt.Leave, aadhartxt.Leave, Admissiontxt.Leave, Nametxt.Leave, Tamilnametxt.Leave, Rollnotxt.Leave, ADatetxt.Leave, AdmissionClass.Leave, Registernotxt.Leave, CertificateNotxt.Leave, TMRCodeNotxt.Leave, Whatsapptxt.Leave, Phonetxt.Leave, hosteljoindatetxt.Leave, hostelroomtxt.Leave, MailIDTxt.Leave, busroutetxt.Leave, Busjoindatetxt.Leave, Othertransporttxt.Leave, Studytxt.Leave, Generaltxt.Leave, Vocationaltxt.Leave, Coursedetails1txt.Leave, Course1txt.Leave, Identity1Markstxt.Leave, Gendertxt.Leave, DOBTxt.Leave, Bloodtxt.Leave, Identity2Markstxt.Leave, Physicalstatustxt.Leave, Marksinfotxt.Leave, Presentaddresstxt.Leave, Motherdetailstxt.Leave, Mothertxt.Leave, Fathertxt.Leave, Incometxt.Leave, Citytxt.Leave, Fatherdetailstxt.Leave, Permanentaddresstxt.Leave, Releavedatetxt.Leave, TCAppliedtxt.Leave, TCIssuedtxt.Leave, Releaveclasstxt.Leave, Promotetxt.Leave, Religiontxt.Leave, Castetxt.Leave, Subcastetxt.Leave, Conducttxt.Leave, Mediumtxt.Leave, Medicalinspectiontxt.Leave, Firstlanguagetxt.Leave, Scholarshiptxt.Leave
        sender.BACKCOLOR = Color.White
    End Sub
    Private Sub BTNOk_Click(sender As Object, e As System.EventArgs) Handles BTNOk.Click
        ' The duplicate check runs only in NEW mode and counts students with the same AdmissionNo.
        ' Single quotes are doubled so that a value containing a quote stays inside the SQL
        ' literal.
        If Mode = "NEW" Then
            If SingleInteger("Select Count(*) From Master_Student Where AdmissionNo='" & Admissiontxt.Text.Replace("'", "''") & "'", False) <> 0 Then
                MsgBox("Roll No Already Exist") : Exit Sub
            End If
        End If
        ' Gender and name are upper-cased before the checks, so the upper-case values are what
        ' Storeinfo receives.
        Gendertxt.Text = Gendertxt.Text.ToUpper
        Nametxt.Text = Nametxt.Text.ToUpper
        ' Spaces are stripped before the blank test, so a value made only of spaces counts as
        ' empty.
        If Rollnotxt.Text.Replace(" ", "") = "" Then MsgBox("Required Roll Number") : Exit Sub
        If Nametxt.Text.Replace(" ", "") = "" Then MsgBox("Required Name") : Exit Sub
        ' A DBNull Tag is replaced with an empty string so that Val is given a string it reads as
        ' 0.
        If IsDBNull(ADatetxt.Tag) Then ADatetxt.Tag = ""
        ' Val reads only the leading number. A picker Tag in yyyy-MM-dd form yields its year,
        ' which is non-zero and passes, while an empty Tag yields 0 and blocks the save. Any Tag
        ' that starts with a non-zero number passes.
        If Val(ADatetxt.Tag) = 0 Then MsgBox("Required Admission Date") : Exit Sub
        ' Missing bus details are gathered into one message. With both missing the text becomes "
        ' Required  Bus Date, Bus Route ", and the save stops.
        If buschk.CheckState = Windows.Forms.CheckState.Checked Then
            Dim Msg As String = ""
            If IsDBNull(Busjoindatetxt.Tag) Then Busjoindatetxt.Tag = ""
            If Val(Busjoindatetxt.Tag) = 0 Then Msg += " Bus Date,"
            If IsDBNull(busroutetxt.Tag) Then busroutetxt.Tag = ""
            If Val(busroutetxt.Tag) = 0 Then Msg += " Bus Route "
            If Msg <> "" Then MsgBox(" Required " & Msg) : Exit Sub
        End If

        ' The hostel check mirrors the bus check, using the join-date Tag and the room ID from the
        ' hostel room picker.
        If hostelchk.CheckState = Windows.Forms.CheckState.Checked Then
            Dim Msg As String = ""
            If IsDBNull(hosteljoindatetxt.Tag) Then hosteljoindatetxt.Tag = ""
            If Val(hosteljoindatetxt.Tag) = 0 Then Msg += " Hostel Date,"
            If IsDBNull(hostelroomtxt.Tag) Then hostelroomtxt.Tag = ""
            If Val(hostelroomtxt.Tag) = 0 Then Msg += " Hostel Route "
            If Msg <> "" Then MsgBox(" Required " & Msg) : Exit Sub
        End If
        ' Storeinfo runs only after every check has passed, and setting OK afterwards closes the
        ' dialog.
        Storeinfo()
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Cancelling does not undo fee moves that ChangeClass or ChangeBusRoute have already run
    ''' against the database while the form was being edited.
    ''' </summary>
    Private Sub BTNCancel_Click(sender As Object, e As System.EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub LClass_Click(sender As Object, e As EventArgs) Handles LClass.Click
        ' The class name and ID are read from the picker's LName label and its Tag, not from Quota
        ' and QuotaID as the field pickers do.
        Dim Classid As Integer = 0, CName As String = ""
        Using Dr As New frmSEARCH
            Dr.Query = "SELECT  ID,Name as Class,Remarks,ControllerName  FROM [Master_Class] Where Name Like '#values#%'  Order By ControllerName"
            If Dr.ShowDialog = Windows.Forms.DialogResult.OK Then
                CName = Dr.LName.Text
                Classid = Dr.LName.Tag
            Else
                Exit Sub
            End If
        End Using
        Using Dr As New frmSEARCH
            ' The section list is limited to the chosen class by quoting its ID into the query,
            ' and sections are ordered by ID.
            Dr.Query = "SELECT  ID,Name as Section,RoomNo,RoomName  FROM [Master_Section] Where Name Like '#values#%' and Class='" & Classid & "'  Order By ID"
            If Dr.ShowDialog = Windows.Forms.DialogResult.OK Then
                LClass.Text = CName : LClass.Tag = Classid : LSection.Text = Dr.LName.Text : LSection.Tag = Dr.LName.Tag
            Else
                Exit Sub
            End If
        End Using
        ' A class named TC, in any case, is never remapped. A student whose LID is blank or zero
        ' is not remapped either.
        If CName.ToUpper <> "TC" Then
            If Val(LID.Text) <> 0 Then
                ' oldclass tracks the class whose fees the student holds. Setting it to the new
                ' class after the call means a later pick remaps from there. ClassChanged is set
                ' here even when ChangeClass matched no fee.
                If oldclass <> Classid Then
                    ' Fees are moved here, after the section is picked. Cancelling the section
                    ' dialog leaves them unmoved along with LClass's old text and Tag.
                    ChangeClass(oldclass, Classid, Val(LID.Text))
                    ClassChanged = True
                    oldclass = Classid
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Moves one student's fee lines from OldClass to newClass for the current financial year by
    ''' matching each old fee to the new class's fee with the same Description. Example: old fees
    ''' Tuition 11 and Lab 12, new class having only Tuition 21 — the Tuition rows and receipts move
    ''' to 21, Lab stays on 12, and because one fee moved, the class is updated.
    ''' </summary>
    Public Sub ChangeClass(OldClass As Integer, newClass As Integer, StudID As Integer)
        ' The outer Try swallows failures such as loading the fee table, so the caller is not told
        ' that nothing moved.
        Try
            Dim Dt_Fees As New DataTable
            Dim Feesprocessed As Boolean = False
            ' Description is selected twice; Item(1) below and Item("Description") both read it.
            Dt_Fees = Get_Datatable("SELECT ID,Description,GroupName ,Description,Amount  FROM Master_Classfees where Class=" & OldClass & " And Financialyear='" & MAINFORM.FinancialYear & "'")
            For i As Integer = 0 To Dt_Fees.Rows.Count - 1
                ' A failure on one fee, whether in the lookup, the Integer conversion of its
                ' result or an update, is swallowed, and the loop goes on to the next fee.
                Try
                    Dim ClassfeesID As Integer = Val(Dt_Fees.Rows(i)(0)), NewClassfeesID As Integer = 0
                    ' SingleString's result is converted implicitly to Integer. Descriptions must
                    ' match exactly, including case and spacing as the database compares them.
                    NewClassfeesID = SingleString("Select ID from Master_Classfees where Class =" & newClass & " And Financialyear='" & MAINFORM.FinancialYear & "'  And Description ='" & Dt_Fees.Rows(i).Item(1).ToString.Replace("'", "''") & "'")
                    If NewClassfeesID > 0 And ClassfeesID > 0 Then
                        ' The student's row points at the new fee ID and takes the new fee's
                        ' GroupName and Amount; the Description is the same by the match above.
                        Cmd_Execute("UPDATE  Master_StudentClassfees SET Classfees  =" & NewClassfeesID & ",GroupName=(Select GroupName From Master_Classfees Where ID=" & NewClassfeesID & ") ,Description='" & Dt_Fees.Rows(i).Item("Description").ToString.Replace("'", "''") & "',Amount=(Select Amount From Master_Classfees Where ID=" & NewClassfeesID & ") WHERE Student =" & StudID & " AND Classfees=" & ClassfeesID)
                        ' Receipt lines already issued against the old fee are re-pointed too, so
                        ' that payments follow the fee to the new class.
                        Cmd_Execute("UPDATE  Feesreceipt_Body SET Classfees =" & NewClassfeesID & " WHERE Student =" & StudID & " AND Classfees =" & ClassfeesID)
                        Feesprocessed = True
                    End If
                Catch ex As Exception
                End Try
            Next
            ' The class itself is written only when at least one fee matched. With no match,
            ' Master_Student keeps the old class even though LClass_Click has already recorded the
            ' change.
            If Feesprocessed = True Then
                Cmd_Execute("UPDATE  Master_Student SET Class =" & newClass & " WHERE ID =" & StudID)
                Cmd_Execute("UPDATE  Master_StudentClassfees SET Class =" & newClass & " WHERE Student =" & StudID)
                ' CMD_CLASSFEES_INSERT is given the student ID only after both class columns have
                ' been updated.
                CMD_CLASSFEES_INSERT(StudID)
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
