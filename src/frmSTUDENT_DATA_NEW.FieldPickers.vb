' Handles keyboard entry, lookup pickers, save checks and class, section and route reassignment
' for the student data form. One KeyDown handler serves every input. Enter moves focus forward,
' Ctrl+S runs the OK logic and Escape cancels. F5 opens a date or value picker that puts display
' text in Text and a value in Tag. BTNOk_Click validates, then calls Storeinfo before closing with
' OK. LClass_Click picks a class and then a section and hands them to ChangeClass, which remaps
' the student's fee rows by description before moving the student; ChangeBusRoute does the same
' for a route; Mode, oldclass and ClassChanged are state shared with the rest of the form.
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms

Partial Public Class frmSTUDENT_DATA_NEW
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' One handler serves every data-entry control, the checkboxes included, and it branches on
    ''' sender.Name. A control gets the Enter and F5 behaviour only when it is added to this Handles
    ''' list. The key checks are separate If blocks, so after Escape or Ctrl+S the rest of the
    ''' handler still runs for the same key.
    ''' </summary>
    Private Sub Text_DOWN(sender As Object, e As KeyEventArgs) Handles Generaltxt.KeyDown, Vocationaltxt.KeyDown, Registernotxt.KeyDown, CertificateNotxt.KeyDown, TMRCodeNotxt.KeyDown, Releavedatetxt.KeyDown, TCAppliedtxt.KeyDown, TCIssuedtxt.KeyDown, Releaveclasstxt.KeyDown, Promotetxt.KeyDown, Conducttxt.KeyDown, Mediumtxt.KeyDown, Medicalinspectiontxt.KeyDown, Firstlanguagetxt.KeyDown, Scholarshiptxt.KeyDown, Coursedetails1txt.KeyDown, Course1txt.KeyDown, Marksinfotxt.KeyDown, BankIFSCTxt.KeyDown, BankBranchtxt.KeyDown, BankTxt.KeyDown, BankAccNoTxt.KeyDown, BankAccHolderTxt.KeyDown, Identity1Markstxt.KeyDown, DOBTxt.KeyDown, Bloodtxt.KeyDown, Identity2Markstxt.KeyDown, Physicalstatustxt.KeyDown, ParentsMeettxt.KeyDown, Materialissuedchk.KeyDown, CCertificatechk.KeyDown, Marksheetchk.KeyDown, BCertificatechk.KeyDown, TCChk.KeyDown, Religiontxt.KeyDown, Castetxt.KeyDown, Subcastetxt.KeyDown, Presentaddresstxt.KeyDown, Motherdetailstxt.KeyDown, Mothertxt.KeyDown, Fathertxt.KeyDown, Incometxt.KeyDown, Citytxt.KeyDown, Fatherdetailstxt.KeyDown, Permanentaddresstxt.KeyDown, Whatsapptxt.KeyDown, Phonetxt.KeyDown, MailIDTxt.KeyDown, Othertransporttxt.KeyDown, EMIStxt.KeyDown, aadhartxt.KeyDown, Admissiontxt.KeyDown, Nametxt.KeyDown, Tamilnametxt.KeyDown, Rollnotxt.KeyDown, ADatetxt.KeyDown, AdmissionClass.KeyDown, Studytxt.KeyDown, Gendertxt.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' Setting DialogResult closes a form shown with ShowDialog and returns Cancel to its
            ' caller; no data is stored.
            Me.DialogResult = DialogResult.Cancel
        End If
        ' Ctrl+S reuses the OK button's logic. Passing Nothing is harmless because BTNOk_Click
        ' reads neither sender nor e.
        If My.Computer.Keyboard.CtrlKeyDown Then
            If e.KeyCode = Keys.S Then
                BTNOk_Click(Nothing, Nothing)
            End If
        End If

        ' sender is typed Object, so .Name is resolved by late binding at run time, and controls
        ' are told apart by comparing names.
        Dim Controlname As String = sender.Name
        ' Two fields break the plain Enter order. MailIDTxt jumps to Gendertxt. BankIFSCTxt
        ' switches T_TAB to the TR_TAB page before focusing Conducttxt, so the control that gets
        ' focus is on the page being shown.
        If Controlname = MailIDTxt.Name And e.KeyCode = Keys.Enter Then
            Gendertxt.Focus()
        ElseIf Controlname = BankIFSCTxt.Name And e.KeyCode = Keys.Enter Then
            T_TAB.SelectedPage = TR_TAB
            Conducttxt.Focus()
        ElseIf e.KeyCode = Keys.Enter Then
            ' Every other Enter press is sent on as a Tab keystroke, so focus follows the form's
            ' tab order.
            SendKeys.Send("{TAB}")
        End If
        ' F5 opens a picker only for the controls named in the checks below; on any other control
        ' it does nothing.
        If e.KeyCode = Keys.F5 Then
            If Controlname = ADatetxt.Name Or Controlname = DOBTxt.Name Or Controlname = Releavedatetxt.Name Or Controlname = TCAppliedtxt.Name Or Controlname = TCIssuedtxt.Name Or Controlname = ParentsMeettxt.Name Then
                Using F As New frmDatesearch
                    If F.ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' Tag keeps the sortable yyyy-MM-dd text and Text shows dd/MM/yyyy, so day
                        ' 5 of month 3 reads "05/03/…" on screen while Tag holds "…-03-05".
                        ' BTNOk_Click tests ADatetxt.Tag, not its Text.
                        sender.Tag = Format(F.MCalender.Value, "yyyy-MM-dd")
                        sender.Text = Format(F.MCalender.Value, "dd/MM/yyyy")
                    End If
                End Using

            End If
            ' The caste list is a fixed set built inline with UNION ALL. Every row carries a
            ' constant ID of 0, as in all the lookups below, so these pickers supply a name and no
            ' database key.
            If Controlname = Castetxt.Name Then
                Using F As New frmSEARCH
                    F.Query = "With T as (select 'OC' as Caste Union All select 'BC' as Caste   Union All select 'BCC' as Caste Union All select 'MBC' as Caste Union All select 'SC' as Caste Union All select 'ST' as Caste Union All select 'DNC' as Caste  Union All select 'BCM' as Caste) Select 0 as ID,Caste From T where Caste <>'' Order By Caste"
                    If F.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        Castetxt.Text = F.Quota
                        Castetxt.Tag = F.QuotaID
                    End If
                End Using
            End If
            ' Subcaste and the other lookups read from master_student offer only the distinct
            ' values already saved there. A value never stored before has to be typed by hand.
            ' Rows whose value is empty or NULL are dropped, because NULL <> '' is not true in
            ' SQL.
            If Controlname = Subcastetxt.Name Then
                Using FA As New frmSEARCH
                    FA.Query = "With T as (select Distinct(SubCaste) as SubCaste from master_student) Select 0 as ID,SubCaste From T where SubCaste <>'' Order By SubCaste"
                    If FA.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        Subcastetxt.Text = FA.Quota
                        Subcastetxt.Tag = FA.QuotaID
                    End If
                End Using
            End If
            If Controlname = Generaltxt.Name Then
                Using FA As New frmSEARCH
                    FA.Query = "With T as (select Distinct(Generalcourse) as Generalcourse from master_student) Select 0 as ID,Generalcourse From T where Generalcourse <>'' Order By Generalcourse"
                    If FA.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        Generaltxt.Text = FA.Quota
                        Generaltxt.Tag = FA.QuotaID
                    End If
                End Using
            End If
            If Controlname = Vocationaltxt.Name Then
                Using FA As New frmSEARCH
                    FA.Query = "With T as (select Distinct(Vocationalcourse) as Vocationalcourse from master_student) Select 0 as ID,Vocationalcourse From T where Vocationalcourse <>'' Order By Vocationalcourse"
                    If FA.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        Vocationaltxt.Text = FA.Quota
                        Vocationaltxt.Tag = FA.QuotaID
                    End If
                End Using
            End If
            ' Only the first SELECT names the column, because UNION ALL takes its column names
            ' from the first branch.
            If Controlname = Religiontxt.Name Then
                Using FA As New frmSEARCH
                    FA.Query = "With T as (select 'HINDU' AS Religion Union All select 'MUSLIM' Union All select 'CHRISTIAN' Union All select 'JAIN' ) Select 0 as ID,Religion From T where Religion <>'' Order By Religion"
                    If FA.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        Religiontxt.Text = FA.Quota
                        Religiontxt.Tag = FA.QuotaID
                    End If
                End Using
            End If
            ' The transport choices are a fixed list. What is picked here is written to the text
            ' box exactly as it stands in the list.
            If Controlname = Othertransporttxt.Name Then
                Using FA As New frmSEARCH
                    FA.Query = "With T as (select 'VAN' AS Vehicle Union All select 'AUTO' Union All select 'CAR' Union All select 'BUS' Union All select 'BIKE' Union All select 'CYLCE' Union All select 'PARENTS' Union All select 'WALK' ) Select 0 as ID,Vehicle From T where Vehicle <>'' Order By Vehicle"
                    If FA.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        Othertransporttxt.Text = FA.Quota
                        Othertransporttxt.Tag = FA.QuotaID
                    End If
                End Using
            End If
            If Controlname = Gendertxt.Name Then
                Using FA As New frmSEARCH
                    ' The values are already upper case, which matches the upper-casing
                    ' BTNOk_Click applies to Gendertxt before it saves.
                    FA.Query = "With T as (select 'MALE' as Gender UNION ALL Select 'FEMALE' as Gender ) Select 0 as ID,Gender From T where Gender <>'' Order By Gender"
                    If FA.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        Gendertxt.Text = FA.Quota
                        Gendertxt.Tag = FA.QuotaID
                    End If
                End Using
            End If
            If Controlname = Bloodtxt.Name Then
                Using FA As New frmSEARCH
                    FA.Query = "With T as (select Distinct(Blood) as Blood from master_student) Select 0 as ID,Blood From T where Blood <>'' Order By Blood"
                    If FA.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        Bloodtxt.Text = FA.Quota
                        Bloodtxt.Tag = FA.QuotaID
                    End If
                End Using
            End If
            If Controlname = AdmissionClass.Name Then
                Using FA As New frmSEARCH
                    ' From here on each lookup aliases its column as Data, so every query hands
                    ' the dialog the same two-column shape: ID, Data.
                    FA.Query = "With T as (select Distinct(AdmissionClass) as Data from master_student) Select 0 as ID,Data From T where Data <>'' Order By Data"
                    If FA.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        AdmissionClass.Text = FA.Quota
                        AdmissionClass.Tag = FA.QuotaID
                    End If
                End Using
            End If
            If Controlname = Releaveclasstxt.Name Then
                Using FA As New frmSEARCH
                    FA.Query = "With T as (select Distinct(ReleaveClass) as Data from master_student) Select 0 as ID,Data From T where Data <>'' Order By Data"
                    If FA.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        Releaveclasstxt.Text = FA.Quota
                        Releaveclasstxt.Tag = FA.QuotaID
                    End If
                End Using
            End If
            If Controlname = Conducttxt.Name Then
                Using FA As New frmSEARCH
                    FA.Query = "With T as (select Distinct(Conduct) as Data from master_student) Select 0 as ID,Data From T where Data <>'' Order By Data"
                    If FA.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        Conducttxt.Text = FA.Quota
                        Conducttxt.Tag = FA.QuotaID
                    End If
                End Using
            End If
            If Controlname = Firstlanguagetxt.Name Then
                Using FA As New frmSEARCH
                    ' Firstlanguagetxt takes its choices from the Mothertongue column. The column
                    ' name differs from the field name.
                    FA.Query = "With T as (select Distinct(Mothertongue) as Data from master_student) Select 0 as ID,Data From T where Data <>'' Order By Data"
                    If FA.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        Firstlanguagetxt.Text = FA.Quota
                        Firstlanguagetxt.Tag = FA.QuotaID
                    End If
                End Using
            End If
            If Controlname = Mediumtxt.Name Then
                Using FA As New frmSEARCH
                    FA.Query = "With T as (select Distinct(MediumofInstruction) as Data from master_student) Select 0 as ID,Data From T where Data <>'' Order By Data"
                    If FA.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        Mediumtxt.Text = FA.Quota
                        Mediumtxt.Tag = FA.QuotaID
                    End If
                End Using
            End If
            If Controlname = Medicalinspectiontxt.Name Then
                Using FA As New frmSEARCH
                    FA.Query = "With T as (select Distinct(MedicalInspection) as Data from master_student) Select 0 as ID,Data From T where Data <>'' Order By Data"
                    If FA.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        Medicalinspectiontxt.Text = FA.Quota
                        Medicalinspectiontxt.Tag = FA.QuotaID
                    End If
                End Using
            End If
            If Controlname = Promotetxt.Name Then
                Using FA As New frmSEARCH
                    FA.Query = "With T as (select Distinct(Promotedstatus) as Data from master_student) Select 0 as ID,Data From T where Data <>'' Order By Data"
                    If FA.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        Promotetxt.Text = FA.Quota
                        Promotetxt.Tag = FA.QuotaID
                    End If
                End Using
            End If
        End If
    End Sub

    ''' <summary>
    ''' Every field's background is reset to white when focus leaves it. BACKCOLOR binds late to
    ''' BackColor, because VB member names ignore case.
    ''' </summary>
    Private Sub Text_Leave(sender As Object, e As EventArgs) Handles Generaltxt.Leave, Vocationaltxt.Leave, Registernotxt.Leave, CertificateNotxt.Leave, TMRCodeNotxt.Leave, Releavedatetxt.Leave, TCAppliedtxt.Leave, TCIssuedtxt.Leave, Releaveclasstxt.Leave, Promotetxt.Leave, Conducttxt.Leave, Mediumtxt.Leave, Medicalinspectiontxt.Leave, Firstlanguagetxt.Leave, Scholarshiptxt.Leave, Coursedetails1txt.Leave, Course1txt.Leave, Marksinfotxt.Leave, BankIFSCTxt.Leave, BankBranchtxt.Leave, BankTxt.Leave, BankAccNoTxt.Leave, BankAccHolderTxt.Leave, Identity1Markstxt.Leave, DOBTxt.Leave, Bloodtxt.Leave, Identity2Markstxt.Leave, Physicalstatustxt.Leave, ParentsMeettxt.Leave, Religiontxt.Leave, Castetxt.Leave, Subcastetxt.Leave, Presentaddresstxt.Leave, Motherdetailstxt.Leave, Mothertxt.Leave, Fathertxt.Leave, Incometxt.Leave, Citytxt.Leave, Fatherdetailstxt.Leave, Permanentaddresstxt.Leave, Whatsapptxt.Leave, Phonetxt.Leave, MailIDTxt.Leave, Othertransporttxt.Leave, EMIStxt.Leave, aadhartxt.Leave, Admissiontxt.Leave, Nametxt.Leave, Tamilnametxt.Leave, Rollnotxt.Leave, ADatetxt.Leave, AdmissionClass.Leave, Studytxt.Leave, Gendertxt.Leave
        sender.BACKCOLOR = Color.White
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order: duplicate admission number (NEW mode only), roll number, name,
    ''' admission date. Only the first failure is shown, and only a full pass stores the data and
    ''' closes the form.
    ''' </summary>
    Private Sub BTNOk_Click(sender As Object, e As EventArgs) Handles BTNOk.Click
        If Mode = "NEW" Then
            ' A nonzero count of rows with the same AdmissionNo stops the save. Quotes are doubled
            ' so the text stays inside its SQL literal; for example A'1 is sent as 'A''1'.
            If General_Class.SingleInteger("Select Count(*) From Master_Student Where AdmissionNo='" & Admissiontxt.Text.Replace("'", "''") & "'", False) <> 0 Then
                MsgBox("Roll No Already Exist")
                Exit Sub
            End If
        End If
        ' Gender and name are upper-cased in the controls before Storeinfo reads them, so they are
        ' saved in upper case.
        Gendertxt.Text = Gendertxt.Text.ToUpper
        Nametxt.Text = Nametxt.Text.ToUpper
        ' All spaces are removed before the emptiness test, so a field holding only blanks counts
        ' as empty.
        If Rollnotxt.Text.Replace(" ", "") = "" Then
            MsgBox("Required Roll Number")
        ElseIf Nametxt.Text.Replace(" ", "") = "" Then
            MsgBox("Required Name")
        Else
            ' A DBNull Tag is replaced with an empty string so that Val receives text. Val("") is
            ' 0, so the check below then fails.
            If IsDBNull(ADatetxt.Tag) Then
                ADatetxt.Tag = ""
            End If
            ' Val reads leading digits and stops at the first '-', so a picked date such as
            ' "2024-…" gives 2024, which is nonzero. An empty or unset Tag gives 0.
            If Val(ADatetxt.Tag) = 0 Then
                MsgBox("Required Admission Date")
            Else
                ' Storeinfo runs before DialogResult is set, so the form closes only after the
                ' store has returned.
                Storeinfo()
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        End If
    End Sub

    ''' <summary>
    ''' Picks a new class and then a section, and applies them straight to the database through
    ''' ChangeClass. Cancelling either dialog leaves the labels and data unchanged.
    ''' </summary>
    Private Sub LClass_Click(sender As Object, e As EventArgs) Handles LClass.Click
        Dim NewClass As Integer = 0
        Dim NewClassname As String = ""


        Using SE As New frmSEARCH()
            SE.Query = "SELECT  ID,Name as Class,Remarks,ControllerName  FROM [Master_Class] Where Name Like '#values#%'  Order By ControllerName"
            If SE.ShowDialog = Windows.Forms.DialogResult.OK Then
                NewClassname = SE.LName.Text
                ' LName.Tag is converted implicitly to Integer here, so it has to hold a numeric
                ' class ID.
                NewClass = SE.LName.Tag
            Else
                Exit Sub
            End If
        End Using
        ' A class named TC, in any case, is not applied by this handler. The same holds while LID
        ' is 0 or when the picked class equals oldclass: nothing is changed and the labels are not
        ' updated.
        If NewClassname.ToUpper <> "TC" Then
            If Val(LID.Text) <> 0 Then
                If oldclass <> NewClass Then
                    Using SE As New frmSEARCH()
                        ' Only sections belonging to the chosen class ID are listed.
                        SE.Query = "SELECT  ID,Name as Section,RoomNo,RoomName  FROM [Master_Section] Where Name Like '#values#%' and Class='" & NewClass & "'  Order By ID"
                        If SE.ShowDialog = Windows.Forms.DialogResult.OK Then
                            ' The labels are set before ChangeClass runs. If it throws, its
                            ' message is shown and the handler leaves before ClassChanged and
                            ' oldclass are updated.
                            LClass.Text = NewClassname
                            LClass.Tag = NewClass
                            LSection.Text = SE.LName.Text
                            LSection.Tag = SE.LName.Tag
                            Try
                                ChangeClass(oldclass, NewClass, Val(LID.Text), Val(LSection.Tag))
                            Catch ex As Exception
                                MsgBox(ex.Message)
                                Exit Sub
                            End Try
                            ' ClassChanged tells the rest of the form that a move took place.
                            ' oldclass now tracks the current class, so picking the same class
                            ' again does nothing.
                            ClassChanged = True
                            oldclass = NewClass
                        Else
                            Exit Sub
                        End If
                    End Using
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Each statement runs on its own, with no transaction around them. An error outside the fee
    ''' loop ends the method and is raised to the caller, and updates that already ran stay applied.
    ''' </summary>
    Public Sub ChangeClass(ByVal OldClass As Integer, ByVal newClass As Integer, ByVal StudID As Integer, ByVal Sec As Integer)
        ' The old fee rows are found from the class stored on the student record. Each is paired
        ' with the new class's fee that has the same Description, within MAINFORM.FinancialYear.
        Try
            Dim DT As New DataTable
            Dim StudentClass As Integer = 0
            Dim Donefeesupdate As Boolean = False
            StudentClass = General_Class.SingleInteger("Select Class from Master_Student Where ID=" & StudID, False)
            DT = General_Class.Get_Datatable("SELECT ID,Description,GroupName ,Description,Amount  FROM Master_Classfees where Class=" & StudentClass & " And Financialyear='" & MAINFORM.FinancialYear & "'")
            For i As Integer = 0 To DT.Rows.Count - 1
                ' Each fee row has its own Try, so a failing row is skipped and the rest are still
                ' remapped.
                Try
                    Dim OldID As Integer = Val(DT.Rows(i)(0))
                    Dim NewID As Integer = General_Class.SingleString("Select ID from Master_Classfees where Class =" & (newClass) & " And Financialyear='" & MAINFORM.FinancialYear & "'  And Description ='" & DT.Rows(i)(1).ToString.Replace("'", "''") & "'")
                    ' Both IDs must be positive. A fee with no same-named fee in the new class
                    ' keeps pointing at the old class's fee.
                    If NewID > 0 And OldID > 0 Then
                        ' GroupName and Amount are taken from the new class's fee row, and
                        ' Description is the matched name. For example, old fee 12 "Tuition" maps
                        ' to the new class's "Tuition" fee 40, and the student's row becomes
                        ' Classfees 40 with fee 40's Amount.
                        General_Class.Cmd_Execute("UPDATE  Master_StudentClassfees SET Classfees  =" & NewID & ",GroupName=(Select GroupName From Master_Classfees Where ID=" & NewID & ") ,Description='" & DT.Rows(i)("Description").ToString.Replace("'", "''") & "',Amount=(Select Amount From Master_Classfees Where ID=" & NewID & ") WHERE Student =" & StudID & " AND Classfees=" & OldID & " ")
                        ' Receipt lines paid against the old fee ID are moved to the new ID, so
                        ' the student's payments stay linked to the remapped fee.
                        General_Class.Cmd_Execute("UPDATE  Feesreceipt_Body SET Classfees =" & NewID & " WHERE Student =" & StudID & " AND Classfees =" & OldID)
                        Donefeesupdate = True
                    End If
                Catch ex As Exception
                End Try
            Next
            ' The student's class and section always change. The fee rows' class is updated and
            ' fees inserted only when at least one fee was remapped.
            General_Class.Cmd_Execute("UPDATE  Master_Student SET Class =" & newClass & ",Section='" & Sec & "' WHERE ID =" & StudID)
            If Donefeesupdate = True Then
                General_Class.Cmd_Execute("UPDATE  Master_StudentClassfees SET Class =" & newClass & " WHERE Student =" & StudID)
                ' CMD_CLASSFEES_INSERT is called last, after the student record and the fee rows
                ' already carry the new class.
                General_Class.CMD_CLASSFEES_INSERT(StudID)
            End If
        Catch ex As Exception
            ' Throw re-raises the same exception, so LClass_Click can show its message.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Moves a student's route fees from RouteID to NewRouteID within MAINFORM.FinancialYear, using
    ''' the same match-by-Description scheme as ChangeClass.
    ''' </summary>
    Public Sub ChangeBusRoute(ByVal RouteID As Integer, ByVal NewRouteID As Integer, ByVal StudID As Integer)
        Try
            ' If no receipt line refers to the student's fee rows for the old route, those rows
            ' are deleted outright and the method returns. Nothing is remapped or inserted for the
            ' new route on that path.
            If General_Class.SingleInteger("Select Count(*) from Feesreceipt_Body Where Studentfees  in (Select Id From Master_StudentClassfees Where RouteID='" & RouteID & "' And Student='" & StudID & "' And AcademicYear='" & MAINFORM.FinancialYear & "')", False) = 0 Then
                General_Class.Cmd_Execute("Delete From Master_StudentClassfees Where RouteID='" & RouteID & "' And Student='" & StudID & "' And AcademicYear='" & MAINFORM.FinancialYear & "'")
                Exit Sub

            End If
            Dim DT As New DataTable
            Dim Donefeesupdate As Boolean = False
            ' When payments exist, the old route's fee definitions are loaded so each can be
            ' paired by Description with a fee on the new route.
            DT = General_Class.Get_Datatable("SELECT ID,Description,GroupName ,Description,Amount  FROM Master_Classfees where RouteID=" & RouteID & " And Financialyear='" & MAINFORM.FinancialYear & "'")
            For i As Integer = 0 To DT.Rows.Count - 1
                Try
                    Dim OldID As Integer = Val(DT.Rows(i)(0))
                    Dim NewID As Integer = General_Class.SingleString("Select ID from Master_Classfees where RouteID =" & (NewRouteID) & " And Financialyear='" & MAINFORM.FinancialYear & "'  And Description ='" & DT.Rows(i)(1).ToString.Replace("'", "''") & "'")
                    If NewID > 0 And OldID > 0 Then
                        ' Unlike ChangeClass, GroupName, Description and Amount come from the old
                        ' route's fee row; only RouteID and Classfees switch to the new ones.
                        ' Example: old fee 7 "Bus" with Amount 500 matched to new fee 9 leaves the
                        ' row at Classfees 9 and Amount 500.
                        General_Class.Cmd_Execute("UPDATE  Master_StudentClassfees SET RouteID  =" & NewRouteID & ",Classfees  =" & NewID & ",GroupName='" & DT.Rows(i)("Groupname").ToString.Replace("'", "''") & "' ,Description='" & DT.Rows(i)("Description").ToString.Replace("'", "''") & "',Amount='" & Val(DT.Rows(i)("Amount")) & "' WHERE Student =" & StudID & " AND Classfees=" & OldID)
                        ' Receipt lines are re-pointed to the new fee ID, so recorded payments
                        ' follow the remapped fee.
                        General_Class.Cmd_Execute("UPDATE  Feesreceipt_Body SET Classfees =" & NewID & " WHERE Student =" & StudID & " AND Classfees =" & OldID)
                        Donefeesupdate = True
                    End If
                Catch ex As Exception
                End Try
            Next
            ' Further fees are inserted only when at least one route fee was remapped.
            If Donefeesupdate = True Then
                General_Class.CMD_CLASSFEES_INSERT(StudID)
            End If
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Changes only the section labels. Unlike LClass_Click, it writes nothing to the database, and
    ''' it lists at most 20 sections of the class held in LClass.Tag.
    ''' </summary>
    Private Sub LSection_Click(sender As Object, e As EventArgs) Handles LSection.Click

        Using SE As New frmSEARCH()
            SE.Query = "SELECT top(20) ID,Name as Section  FROM [Master_Section] Where Name Like '#values#%' and Class='" & LClass.Tag & "'  Order By ID"
            If SE.ShowDialog = Windows.Forms.DialogResult.OK Then
                LSection.Text = SE.LName.Text
                LSection.Tag = SE.LName.Tag
            Else
                Exit Sub
            End If
        End Using

    End Sub
End Class
