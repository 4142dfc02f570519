' Collects and validates one student's record and keeps that student's fee rows in step when the
' class or bus route changes. BTNOk_Click writes nothing to the database; it only validates the
' fields and closes the form with OK. Class change, deletion, serial number and bus removal are
' written to the database immediately. Choosing a class runs two frmSEARCH dialogs, class and then
' section, and only when both succeed does ChangeClass move the student's fee rows, with oldclass
' and ClassChanged recording that the move is done. Date, route and room fields keep their chosen
' values in Tag, and validation reads them through Val.
Partial Public Class frmSTUDENTDATANEW
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks run in order, and the first failure shows a message and leaves the form open. The
    ''' duplicate admission-number check runs only in NEW mode, so editing a record never trips over
    ''' its own number.
    ''' </summary>
    Private Sub BTNOk_Click(sender As Object, e As EventArgs) Handles BTNOk.Click
        If Mode = "NEW" Then
            If SingleInteger("Select Count(*) From Master_Student Where AdmissionNo='" & Admissiontxt.Text.Replace("'", "''") & "'", False) <> 0 Then
                MsgBox("Roll No Already Exist")
                Exit Sub
            End If
        End If
        ' Gender and name are upper-cased before any check, so the fields change even when a later
        ' check fails.
        Gendertxt.Text = Gendertxt.Text.ToUpper
        Nametxt.Text = Nametxt.Text.ToUpper
        ' Spaces are stripped before comparing, so a field holding only spaces counts as empty.
        If Rollnotxt.Text.Replace(" ", "") = "" Then
            MsgBox("Required Roll Number")
            Exit Sub
        End If
        If Nametxt.Text.Replace(" ", "") = "" Then
            MsgBox("Required Name")
            Exit Sub
        End If
        ' A DBNull Tag becomes "" so Val gets a string; Val("") is 0, and any Tag whose Val is 0
        ' counts as no date chosen.
        If IsDBNull(ADatetxt.Tag) Then ADatetxt.Tag = ""
        If Val(ADatetxt.Tag) = 0 Then
            MsgBox("Required Admission Date")
            Exit Sub
        End If
        ' Bus fields are required only while the box is ticked, and all missing items go into one
        ' message; with both missing it reads " Required  Bus Date, Bus Route ".
        If buschk.CheckState = CheckState.Checked Then
            Dim Message As String = ""
            If IsDBNull(Busjoindatetxt.Tag) Then Busjoindatetxt.Tag = ""
            If Val(Busjoindatetxt.Tag) = 0 Then
                Message &= " Bus Date,"
            End If
            If IsDBNull(busroutetxt.Tag) Then busroutetxt.Tag = ""
            If Val(busroutetxt.Tag) = 0 Then
                Message &= " Bus Route "
            End If
            If Message <> "" Then
                MsgBox(" Required " & Message)
                Exit Sub
            End If
        End If
        ' Hostel fields follow the same rule as the bus fields, checking both the join date and
        ' the room Tag.
        If hostelchk.CheckState = CheckState.Checked Then
            Dim Message As String = ""
            If IsDBNull(hosteljoindatetxt.Tag) Then hosteljoindatetxt.Tag = ""
            If Val(hosteljoindatetxt.Tag) = 0 Then
                Message &= " Hostel Date,"
            End If
            If IsDBNull(hostelroomtxt.Tag) Then hostelroomtxt.Tag = ""
            If Val(hostelroomtxt.Tag) = 0 Then
                Message &= " Hostel Route "
            End If
            If Message <> "" Then
                MsgBox(" Required " & Message)
                Exit Sub
            End If
        End If
        ' Setting DialogResult on a modal form closes it and returns OK to the caller.
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub BTNCancel_Click(sender As Object, e As EventArgs) Handles BTNCancel.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub LClass_Click(sender As Object, e As EventArgs) Handles LClass.Click
        Dim ClassID As Integer = 0
        Dim Class_Name As String = ""
        Using frm As New frmSEARCH
            frm.Query = "SELECT  ID,Name as Class,Remarks,ControllerName  FROM [Master_Class] Where Name Like '#values#%'  Order By ControllerName"
            If frm.ShowDialog = DialogResult.OK Then
                ' ClassID comes from the chosen row's Tag through implicit conversion to Integer.
                Class_Name = frm.LName.Text
                ClassID = frm.LName.Tag
            Else
                ' Cancelling the class dialog leaves both labels and the stored class untouched.
                Exit Sub
            End If
        End Using
        Using frm As New frmSEARCH
            ' Only sections whose Class column equals the chosen class ID are offered.
            frm.Query = "SELECT  ID,Name as Section,RoomNo,RoomName  FROM [Master_Section] Where Name Like '#values#%' and Class='" & ClassID & "'  Order By ID"
            If frm.ShowDialog = DialogResult.OK Then
                ' Labels change only after both dialogs return OK, so cancelling at the section
                ' step keeps the old class and section shown.
                LClass.Text = Class_Name
                LClass.Tag = ClassID
                LSection.Text = frm.LName.Text
                LSection.Tag = frm.LName.Tag

            Else
                Exit Sub
            End If
        End Using
        ' No fee move happens when the class is named TC in any case, when LID is 0 (no saved
        ' student), or when the class equals oldclass.
        If Class_Name.ToUpper <> "TC" Then
            If Val(LID.Text) <> 0 Then
                If oldclass <> ClassID Then
                    ' Fees are moved only after a section has been chosen for the new class.
                    ChangeClass(oldclass, ClassID, Val(LID.Text))
                    ' Updating oldclass means choosing the same class again later does not run the
                    ' move a second time.
                    ClassChanged = True
                    oldclass = ClassID
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each fee of the old class in the current financial year is matched by Description to a fee
    ''' of the new class. For example, if old fee 5 "TUITION" matches new fee 12, the student's rows
    ''' with Classfees 5 and their receipt rows become 12. GroupName, Description and Amount are
    ''' copied from the old fee row.
    ''' </summary>
    Public Sub ChangeClass(ByVal OldClass As Integer, ByVal newClass As Integer, ByVal StudID As Integer)
        Try

            Dim DTOLD As New DataTable
            Dim Classchanged As Boolean = False
            DTOLD = Get_Datatable("SELECT ID,Description,GroupName ,Description,Amount  FROM Master_Classfees where Class=" & OldClass & " And Financialyear='" & MAINFORM.FinancialYear & "'")
            For I As Integer = 0 To DTOLD.Rows.Count - 1
                ' An error on one fee row is swallowed and the loop goes on to the next row.
                Try
                    Dim OldFeesID As Integer = Val(DTOLD.Rows(I).Item(0))
                    Dim NewFeesID As Integer = SingleString("Select ID from Master_Classfees where Class =" & newClass & " And Financialyear='" & MAINFORM.FinancialYear & "'  And Description ='" & DTOLD.Rows(I).Item(1).ToString.Replace("'", "''") & "'")
                    ' A row is moved only when both IDs are positive; any other row stays on the
                    ' old fee.
                    If NewFeesID > 0 And OldFeesID > 0 Then
                        Cmd_Execute("UPDATE  Master_StudentClassfees SET Classfees  =" & NewFeesID & ",GroupName='" & DTOLD.Rows(I).Item("Groupname").ToString.Replace("'", "''") & "' ,Description='" & DTOLD.Rows(I).Item("Description").ToString.Replace("'", "''") & "',Amount='" & Val(DTOLD.Rows(I).Item("Amount")) & "' WHERE Student =" & StudID & " AND Classfees=" & OldFeesID)
                        Cmd_Execute("UPDATE  Feesreceipt_Body SET Classfees =" & NewFeesID & " WHERE Student =" & StudID & " AND Classfees =" & OldFeesID)
                        Classchanged = True
                    End If
                Catch ex As Exception

                End Try

            Next
            ' The student's class is changed only if at least one fee row moved. If no description
            ' matched, Master_Student keeps the old class even though the labels show the new one.
            If Classchanged Then
                Cmd_Execute("UPDATE  Master_Student SET Class =" & newClass & " WHERE ID =" & StudID)
                Cmd_Execute("UPDATE  Master_StudentClassfees SET Class =" & newClass & " WHERE Student =" & StudID)
                CMD_CLASSFEES_INSERT(StudID)
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' When no receipt exists this year against the old route's fee rows, those rows are deleted
    ''' and the method returns without adding rows for the new route. Otherwise old fees are matched
    ''' to new-route fees by Description, as in ChangeClass, and RouteID is updated as well.
    ''' </summary>
    Public Sub ChangeBusRoute(ByVal RouteID As Integer, ByVal NewRouteID As Integer, ByVal StudID As Integer)

        Try
            If SingleInteger("Select Count(*) from Feesreceipt_Body Where Studentfees  in (Select Id From Master_StudentClassfees Where RouteID='" & RouteID & "' And Student='" & StudID & "' And AcademicYear='" & MAINFORM.FinancialYear & "')", False) = 0 Then
                Cmd_Execute("Delete From Master_StudentClassfees Where RouteID='" & RouteID & "' And Student='" & StudID & "' And AcademicYear='" & MAINFORM.FinancialYear & "'")

                Exit Sub
            End If
            Dim DTOLD As New DataTable
            Dim Classchanged As Boolean = False
            DTOLD = Get_Datatable("SELECT ID,Description,GroupName ,Description,Amount  FROM Master_Classfees where RouteID=" & RouteID & " And Financialyear='" & MAINFORM.FinancialYear & "'")
            For I As Integer = 0 To DTOLD.Rows.Count - 1
                Try
                    Dim OldFeesID As Integer = Val(DTOLD.Rows(I).Item(0))
                    Dim NewFeesID As Integer = SingleString("Select ID from Master_Classfees where RouteID =" & NewRouteID & " And Financialyear='" & MAINFORM.FinancialYear & "'  And Description ='" & DTOLD.Rows(I).Item(1).ToString.Replace("'", "''") & "'")
                    If NewFeesID > 0 And OldFeesID > 0 Then
                        Cmd_Execute("UPDATE  Master_StudentClassfees SET RouteID  =" & NewRouteID & ",Classfees  =" & NewFeesID & ",GroupName='" & DTOLD.Rows(I).Item("Groupname").ToString.Replace("'", "''") & "' ,Description='" & DTOLD.Rows(I).Item("Description").ToString.Replace("'", "''") & "',Amount='" & Val(DTOLD.Rows(I).Item("Amount")) & "' WHERE Student =" & StudID & " AND Classfees=" & OldFeesID)
                        Cmd_Execute("UPDATE  Feesreceipt_Body SET Classfees =" & NewFeesID & " WHERE Student =" & StudID & " AND Classfees =" & OldFeesID)
                        Classchanged = True
                    End If
                Catch ex As Exception

                End Try

            Next
            ' Unlike ChangeClass, nothing in Master_Student is updated here; only fee rows change.
            If Classchanged Then

                CMD_CLASSFEES_INSERT(StudID)
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub LSection_Click(sender As Object, e As EventArgs) Handles LSection.Click
        Using frm As New frmSEARCH
            ' The section list is limited to the class in LClass.Tag and to 20 rows. Changing only
            ' the section never moves fees.
            frm.Query = "SELECT top(20) ID,Name as Section  FROM [Master_Section] Where Name Like '#values#%' and Class='" & LClass.Tag & "'  Order By ID"
            If frm.ShowDialog = DialogResult.OK Then
                LSection.Text = frm.LName.Text
                LSection.Tag = frm.LName.Tag
            Else
                Exit Sub
            End If
        End Using
    End Sub


    Private Sub frmSTUDENTDATA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' A failed lookup is swallowed and the label keeps its design-time text.
            SerialNO.Text = SingleString("select SerialNo from master_student Where ID='" & id & "'")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub frmSTUDENTDATANEW_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' The rounded shape is reapplied on each resize with radius 48, since the panel's size
        ' changes.
        RoundShape(PR, 48)
    End Sub
    Private Sub frmSTUDENT_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Admissiontxt.Focus()
    End Sub
    Private Sub BTNOk_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOk.MouseHover, BTNCancel.MouseHover
    End Sub

    Private Sub BTNOk_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOk.Leave, BTNCancel.Leave
    End Sub

    Private Sub TImage_Click(sender As Object, e As EventArgs) Handles TImage.Click
        Dim ofd As New OpenFileDialog
        ofd.Filter = "IMAGEFILES(*.jpg;*.gif;*.bmp;*.png;)|*.jpg;*.JPG;*.gif;*.bmp;*.png;"
        If ofd.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' The handler chooses by the sender's name, so only the TImage box reacts. Tag keeps
            ' the chosen file path next to the shown image.
            Select Case CType(sender, PictureBox).Name
                Case "TImage"
                    TImage.ImageLocation = ofd.FileName
                    TImage.Tag = ofd.FileName
            End Select
        End If
    End Sub

    Private Sub LinkLabel9_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        If MsgBox("Confirm to Delete " & Nametxt.Text & " Details?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' The form closes with OK only when Cmd_Execute reports success; otherwise it stays
            ' open.
            Dim Result As Boolean = Cmd_Execute("Delete from Master_Student Where ID='" & id & "'")
            If Result Then DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub


    Private Sub LID_Click(sender As Object, e As EventArgs) Handles LID.Click

    End Sub

    Private Sub SerialNO_Click(sender As Object, e As EventArgs) Handles SerialNO.Click
        Try
            ' The prompt shows Val of the current text as its default. Cancel or a blank entry
            ' returns "" and stops with nothing written.
            Dim cap As String = InputBox("Enter Serial No", "", Val(SerialNO.Text))
            If cap = "" Then Exit Sub
            SerialNO.Text = cap
            ' Non-numeric input gives Val 0, so 0 is stored while the label shows the
            ' raw text.
            Dim rs As Boolean = Cmd_Execute("Update  Master_Student Set SerialNo='" & Val(SerialNO.Text) & "' Where ID='" & id & "'")
        Catch ex As Exception

        End Try
    End Sub



    Private Sub Label54_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub StudentTypetxt_Click(sender As Object, e As EventArgs) Handles StudentTypetxt.Click
        Using frm As New frmSEARCH
            ' The three student types are built in SQL as fixed rows, each with ID 0. The choice
            ' is read from Quota and QuotaID rather than LName.
            frm.Query = "With T as (select 'REGULAR' as Gender UNION ALL Select 'SELFFINANCE' as Gender UNION ALL Select 'RTE' as Gender ) Select 0 as ID,Gender From T where Gender <>'' Order By Gender"
            If frm.ShowDialog = DialogResult.OK Then
                StudentTypetxt.Text = frm.Quota
                StudentTypetxt.Tag = frm.QuotaID
            Else
                Exit Sub
            End If
        End Using
    End Sub

    Private Sub buschk_CheckStateChanged(sender As Object, e As EventArgs) Handles buschk.CheckStateChanged
        ' Only unticking is handled here; ticking the box does nothing in this method. Setting the
        ' box back to Checked raises this event again, but the Unchecked test ends that second
        ' call at once.
        If buschk.CheckState = CheckState.Unchecked Then
            ' The bus can be removed only when no receipt exists for this route's fees this year.
            ' If a receipt exists, nothing is deleted, a message is shown and the box is ticked again.
            If SingleInteger("Select Count(*) from Feesreceipt_Body Where Studentfees  in (Select Id From Master_StudentClassfees Where RouteID='" & Val(busroutetxt.Tag) & "' And Student='" & Val(LID.Text) & "' And AcademicYear='" & MAINFORM.FinancialYear & "')", False) = 0 Then

                If MsgBox("Confirm To Remove Bus Transport from This Student", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Cmd_Execute("Delete From Master_StudentClassfees Where RouteID='" & Val(busroutetxt.Tag) & "' And Student='" & Val(LID.Text) & "' And AcademicYear='" & MAINFORM.FinancialYear & "'")
                    ' Route and join date are cleared so the form no longer shows the removed
                    ' route.
                    busroutetxt.Tag = 0
                    busroutetxt.Text = ""
                    Busjoindatetxt.Tag = ""
                    Busjoindatetxt.Text = ""
                Else
                    buschk.CheckState = CheckState.Checked
                End If

            Else
                MsgBox("Fees Already Paid For This Bus Route")
                buschk.CheckState = CheckState.Checked
            End If
        End If
    End Sub

End Class
