' Partial form code for one student that changes, removes and picks bus routes and lets the user
' pick section, student type, photo and serial number. ChangeBusRoute and the bus checkbox handler
' both check first whether any receipt line points at the student's fee rows for the route in
' MAINFORM.FinancialYear. If there are none, the rows are simply deleted. If there are, the fees
' are moved to the other route or the removal is refused. Lookup handlers open frmSEARCH with a
' query and copy the chosen text and ID into the control's Text and Tag.
Partial Public Class frmSTUDENT_DATA
    Inherits DevExpress.XtraEditors.XtraForm

    Sub ChangeBusRoute(ByVal RouteID As Integer, ByVal NewRouteID As Integer, ByVal StudID As Integer)
        Try
            ' With no receipt lines yet, nothing has to be carried across, so the old route's fee
            ' rows for this year are dropped and the method stops without adding any rows for
            ' NewRouteID.
            If General_Class.SingleInteger("Select Count(*) from Feesreceipt_Body Where Studentfees  in (Select Id From Master_StudentClassfees Where RouteID='" & RouteID & "' And Student='" & StudID & "' And AcademicYear='" & Replace(MAINFORM.FinancialYear, "'", "''") & "')", False) = 0 Then
                General_Class.Cmd_Execute("Delete From Master_StudentClassfees Where RouteID='" & RouteID & "' And Student='" & StudID & "' And AcademicYear='" & Replace(MAINFORM.FinancialYear, "'", "''") & "'")
                Exit Sub
            End If

            Dim DTclassfees As New DataTable
            Dim Routechange As Boolean = False
            Dim Classfeescurrent As Integer
            ' Each class fee of the old route is matched to a fee of the new route by the same
            ' Description. For example, old "Term 1" with ID 12 matched to new "Term 1" with ID 30
            ' moves the student's rows and receipts from 12 to 30.
            DTclassfees = General_Class.Get_Datatable("SELECT ID,Description,GroupName ,Description,Amount  FROM Master_Classfees where RouteID=" & RouteID & " And Financialyear='" & Replace(MAINFORM.FinancialYear, "'", "''") & "'")
            For K As Integer = 0 To DTclassfees.Rows.Count - 1
                ' A failure on one fee, such as a failed lookup or conversion, is swallowed here,
                ' so that fee is skipped and the remaining fees are still processed.
                Try
                    Dim Classfeesoff As Integer = Val(DTclassfees.Rows(K).Item(0))

                    Classfeescurrent = General_Class.SingleString("Select ID from Master_Classfees where RouteID =" & NewRouteID & " And Financialyear='" & Replace(MAINFORM.FinancialYear, "'", "''") & "'  And Description ='" & DTclassfees.Rows(K).Item(1).ToString().Replace("'", "''") & "'")

                    ' Both IDs must be positive, so a fee with no same-named counterpart on the
                    ' new route is left on the old route.
                    If Classfeescurrent > 0 And Classfeesoff > 0 Then
                        ' The new route's fee ID goes into Classfees, but GroupName, Description
                        ' and Amount are copied from the old route's row.
                        General_Class.Cmd_Execute("UPDATE  Master_StudentClassfees SET " &
                            "RouteID  =" & NewRouteID &
                            ",Classfees  =" & Classfeescurrent &
                            ",GroupName='" & DTclassfees.Rows(K).Item("Groupname").ToString().Replace("'", "''") &
                            "' ,Description='" & DTclassfees.Rows(K).Item("Description").ToString().Replace("'", "''") &
                            "',Amount='" & Val(DTclassfees.Rows(K).Item("Amount")) &
                            "' WHERE Student =" & StudID & " AND Classfees=" & Classfeesoff & "")

                        ' Receipt lines are repointed by the old fee ID so that payments already
                        ' made count against the matching fee of the new route.
                        General_Class.Cmd_Execute("UPDATE  Feesreceipt_Body SET " &
                            "Classfees =" & Classfeescurrent &
                            " WHERE Student =" & StudID & " AND Classfees =" & Classfeesoff)

                        Routechange = True
                    End If
                Catch ex As Exception

                End Try
            Next
            ' Only when at least one fee was moved is CMD_CLASSFEES_INSERT run for the student.
            If Routechange = True Then
                General_Class.CMD_CLASSFEES_INSERT(StudID)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LSection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LSection.Click
        Using FRM As New frmSEARCH
            ' The query limits sections to the class whose ID is in LClass.Tag and returns at most
            ' 20, ordered by ID. Quotes in the tag are doubled to keep the SQL literal intact.
            FRM.Query = "SELECT top(20) ID,Name as Section  FROM [Master_Section] Where Name Like '#values#%' and Class='" & Replace(CStr(LClass.Tag), "'", "''") & "'  Order By ID"

            ' On cancel, the section's text and tag stay as they were.
            If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
                LSection.Text = FRM.LName.Text
                LSection.Tag = FRM.LName.Tag
            Else
                Exit Sub
            End If
        End Using

    End Sub

    Private Sub frmSTUDENTDATA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            SerialNO.Text = General_Class.SingleString("select SerialNo from master_student Where ID='" & id & "'")
            id = Val(LID.Text)
            ' A zero ID, which includes a non-numeric LID text, skips loading, so the form opens
            ' with empty fields. Any load error is shown in a message box and the form still
            ' opens.
            If id <> 0 Then


                LoadData()
                LOADClassfees()

            End If

        Catch ex As Exception
            MsgBox(ex.Message)


        End Try

    End Sub
    Private Sub frmSTUDENTDATANEW_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Roundshapemod.RoundShape(PR, 48)
    End Sub
    Private Sub frmSTUDENT_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Admissiontxt.Focus()
    End Sub
    Private Sub BTNOk_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNOk.MouseHover, BTNCancel.MouseHover

    End Sub
    Private Sub BTNOk_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNOk.Leave, BTNCancel.Leave

    End Sub


    Private Sub TImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TImage.Click

        Dim Open As New OpenFileDialog()
        Open.Filter = "IMAGEFILES(*.jpg;*.gif;*.bmp;*.png;)|*.jpg;*.JPG;*.gif;*.bmp;*.png;"

        If Open.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The sender's name is checked, so only the TImage picture box takes the file. Its Tag
            ' keeps the chosen path next to the displayed image.
            Select Case CType(sender, PictureBox).Name
                Case "TImage"
                    TImage.ImageLocation = Open.FileName()
                    TImage.Tag = Open.FileName
            End Select
        End If
    End Sub
    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        If MsgBox("Confirm to Delete " & Nametxt.Text & " Details?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' Setting DialogResult closes the modal form, but only when Cmd_Execute reports
            ' success. On failure the form stays open.
            Dim Cancel As Boolean = General_Class.Cmd_Execute("Delete from Master_Student Where ID='" & id & "'")
            If Cancel = True Then
                Me.DialogResult = DialogResult.OK
            End If
        End If
    End Sub

    Private Sub LID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LID.Click
    End Sub

    Private Sub SerialNO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SerialNO.Click

        Try
            Dim Serialno_str As String = InputBox("Enter Serial No", , SerialNO.Text)
            ' An empty entry, which is also what InputBox returns on Cancel, leaves the serial
            ' number unchanged.
            If Serialno_str = "" Then Exit Sub
            SerialNO.Text = Serialno_str
            ' Val turns non-numeric input into 0, and that 0 is what gets stored. The
            ' label keeps the raw text.
            Dim Cancel As Boolean = General_Class.Cmd_Execute("Update  Master_Student Set SerialNo='" & Val(SerialNO.Text) & "' Where ID='" & id & "'")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Label54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)



    End Sub

    Private Sub StudentTypetxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StudentTypetxt.Click
        Using FRM As New frmSEARCH
            ' The three student types are built as fixed rows. Every row has ID 0, so the tag set
            ' from FRM.QuotaID cannot tell them apart.
            FRM.Query = "With T as (select 'REGULAR' as Gender" &
                                        " UNION ALL" &
                                        " Select 'SELFFINANCE' as Gender" &
                                        " UNION ALL" &
                                        " Select 'RTE' as Gender" &
                                        " )" &
                                        " Select 0 as ID,Gender" &
                                        " From T" &
                                        " where Gender <>''" &
                                        " Order By Gender"
            If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
                StudentTypetxt.Text = FRM.Quota
                StudentTypetxt.Tag = FRM.QuotaID
            End If
        End Using
    End Sub

    Private Sub buschk_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles buschk.CheckStateChanged
        If buschk.CheckState = CheckState.Unchecked Then

            ' Bus transport can be removed only while no receipt lines exist for this route's fees
            ' this year. Otherwise a message is shown and the box is ticked again.
            If General_Class.SingleInteger("Select Count(*) from Feesreceipt_Body Where Studentfees  in (Select Id From Master_StudentClassfees Where RouteID='" & Val(busroutetxt.Tag) & "' And Student='" & Val(LID.Text) & "' And AcademicYear='" & Replace(MAINFORM.FinancialYear, "'", "''") & "')", False) = 0 Then
                If MsgBox("Confirm To Remove Bus Transport from This Student", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    General_Class.Cmd_Execute("Delete From Master_StudentClassfees Where RouteID='" & Val(busroutetxt.Tag) & "' And Student='" & Val(LID.Text) & "' And AcademicYear='" & Replace(MAINFORM.FinancialYear, "'", "''") & "'")
                    ' After the fee rows are deleted, the route tag is reset to 0 and the text and
                    ' join date are cleared, so later reads of busroutetxt.Tag see no route.
                    busroutetxt.Tag = 0
                    busroutetxt.Text = ""
                    Busjoindatetxt.Tag = ""
                    Busjoindatetxt.Text = ""
                Else
                    ' Re-checking the box raises CheckStateChanged again, but the handler acts
                    ' only on Unchecked, so it does not loop.
                    buschk.CheckState = CheckState.Checked
                End If
            Else
                MsgBox("Fees Already Paid For This Bus Route")
                buschk.CheckState = CheckState.Checked
            End If
        End If

    End Sub

End Class
