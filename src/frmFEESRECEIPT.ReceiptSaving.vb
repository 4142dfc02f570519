Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmFEESRECEIPT
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reads the row by column position: 8 is the class ID kept in Classtxt.Tag and 9 its name, 10
    ''' is the section ID and 11 its name. Three columns carry the alias Name, so only position
    ''' tells them apart, and reordering the SELECT breaks the mapping. If no student matches, the
    ''' fields keep their values. A NULL DOB becomes an empty string, and style 103 formats dates as
    ''' dd/mm/yyyy.
    ''' </summary>
    Public Sub SET_StudentDetails(ByVal stuid As Integer)
        Dim Dt1 As DataTable = Get_Datatable("Select Father,Mother,IsNull(Convert(nVarchar(20),DOB,103),'') as DOB,Phone,Convert(nVarchar(20),AdmissionDate,103) as AdmissionDate,RollNo,Name,AdmissionNo,Class,(Select Name From Master_Class Where ID=s.Class) as Name,Section,(Select Name From Master_Section Where ID=s.Section) as Name From Master_Student s Where ID='" & stuid & "' ")

        For irow As Integer = 0 To Dt1.Rows.Count - 1
            Fathertxt.Text = Dt1.Rows(irow)(0)
            Mothertxt.Text = Dt1.Rows(irow)(1)
            DOBtxt.Text = Dt1.Rows(irow)(2)
            Phonetxt.Text = Dt1.Rows(irow)(3)
            AdmissionDatetxt.Text = Dt1.Rows(irow)(4)
            RollNOtxt.Text = Dt1.Rows(irow)(5)
            Nametxt.Text = Dt1.Rows(irow)(6)
            Admissiontxt.Text = Dt1.Rows(irow)(7)
            Classtxt.Tag = Dt1.Rows(irow)(8)
            Classtxt.Text = Dt1.Rows(irow)(9)
            SectionTXT.Tag = Dt1.Rows(irow)(10)
            SectionTXT.Text = Dt1.Rows(irow)(11)
        Next


    End Sub
    ''' <summary>
    ''' The current cell is first moved to Receipt when that column is visible, otherwise to the
    ''' check column. The Space toggle therefore runs only when Receipt is hidden. Any exception,
    ''' such as having no current row, is swallowed.
    ''' </summary>
    Private Sub PGrid_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles PGrid.KeyDown
        Try


            If Receipt.Visible = True Then

                PGrid.CurrentCell = PGrid.CurrentRow.Cells("Receipt")
            Else
                PGrid.CurrentCell = PGrid.CurrentRow.Cells(Chkselect.Name)
            End If
            Dim Cindex As Integer = PGrid.CurrentCell.ColumnIndex
            Dim index As Integer = PGrid.CurrentCell.RowIndex
            If PGrid.Columns(PGrid.CurrentCell.ColumnIndex).Name = Chkselect.Name Then
                If e.KeyCode = Keys.Space Then

                    ' With Balance 1500, checking sets the value to 1 and Receipt to 1500 (payment
                    ' in full). A second Space sets both back to 0. Cindex is the check column
                    ' here, so both writes go to the same cell.
                    If PGrid.Rows(index).Cells(Chkselect.Name).Value = CheckState.Checked Then

                        PGrid.Rows(index).Cells(Cindex).Value = 0
                        PGrid.Rows(index).Cells("Receipt").Value = 0
                        PGrid.Rows(index).Cells(Chkselect.Name).Value = CheckState.Unchecked

                    Else
                        PGrid.Rows(index).Cells(Cindex).Value = 1
                        PGrid.Rows(index).Cells("Receipt").Value = Val(PGrid.Rows(index).Cells("Balance").Value)
                        PGrid.Rows(index).Cells(Chkselect.Name).Value = CheckState.Checked
                    End If

                    RowSummations(PGrid.CurrentCell.RowIndex)
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Math.Abs lets a value of -1 count as selected, the same as 1. A selected row gets its whole
    ''' Balance as Receipt and any other value clears Receipt. RowSummations runs after an edit in
    ''' any column, even when the check handling threw.
    ''' </summary>
    Private Sub PGrid_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PGrid.CellEndEdit
        Dim I As Integer
        Try
            If PGrid.Columns(e.ColumnIndex).Name = Chkselect.Name Then


                I = Math.Abs(Val(PGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value))

                If I = 1 Then

                    PGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = 1
                    PGrid.Rows(e.RowIndex).Cells("Receipt").Value = Val(PGrid.Rows(e.RowIndex).Cells("Balance").Value)

                Else
                    PGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = 0
                    PGrid.Rows(e.RowIndex).Cells("Receipt").Value = 0
                End If

            End If
        Catch ex As Exception

        End Try
        RowSummations(e.RowIndex)
    End Sub
    ''' <summary>
    ''' When Receipt exceeds Balance it is set to 0, not capped at the balance: Balance 1000 and
    ''' Receipt 1200 leave Receipt at 0 and Currentbalance at 1000. Receipt 400 gives 600. Errors
    ''' are swallowed, and Summations still runs.
    ''' </summary>
    Public Sub RowSummations(ByVal I As Integer)

        Try
            If ((Val(PGrid.Rows(I).Cells("Balance").Value) - Val(PGrid.Rows(I).Cells("Receipt").Value)) < 0) Then
                PGrid.Rows(I).Cells("Receipt").Value = 0
            End If

            PGrid.Rows(I).Cells("Currentbalance").Value = ((Val(PGrid.Rows(I).Cells("Balance").Value) - (Val(PGrid.Rows(I).Cells("Receipt").Value))))

        Catch ex As Exception

        End Try

        Summations()

    End Sub

    ''' <summary>
    ''' With two rows of Balance 1000 and 500 and Receipt 400 and 500, LOpeningbalance shows 1500,
    ''' LAmount 900 and LTotalBalance 600 (600 plus 0). The cash handler then reruns with Nothing as
    ''' its arguments, so every change of total reaches it.
    ''' </summary>
    Public Sub Summations()
        Dim amount As Decimal = 0
        Dim balance As Decimal = 0
        Dim tbalance As Decimal = 0
        For I As Integer = 0 To PGrid.Rows.Count - 1

            amount = amount + Val(PGrid.Rows(I).Cells("Receipt").Value)


            balance = balance + Val(PGrid.Rows(I).Cells("Currentbalance").Value)
            tbalance = tbalance + Val(PGrid.Rows(I).Cells("Balance").Value)
        Next
        LOpeningbalance.Text = tbalance
        LTotalBalance.Text = balance
        LAmount.Text = amount

        TCashreceipt_TextChanged(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' When cash received is below the amount (for example 900 due and 800 given), this returns
    ''' with focus on the cash box. A zero amount saves nothing. After SaveHeader succeeds, printing
    ''' (only for PStr "PRINT"), SMS and the reset each run in their own Try, so a failure in one
    ''' does not stop the others. Send_sms receives the Action that SaveHeader set.
    ''' </summary>
    Private Sub BTNSave_Click(sender As System.Object, e As System.EventArgs, Optional ByVal PStr As String = "")
        If Val(TCashreceipt.Text) < Val(LAmount.Text) Then
            TCashreceipt.Focus()

            Exit Sub
        End If
        If Val(LAmount.Text) = 0 Then Exit Sub

        If SaveHeader() = True Then
            PGrid.Focus()

            If PStr = "PRINT" Then
                Try
                    Set_PrintInfo(TSType.Text, TVNo.Text, False)
                Catch ex As Exception

                End Try

            End If

            Try

                Send_sms(TSType.Text, Action, TVNo.Text)

            Catch ex As Exception

            End Try


            Try

                BTNNew_Click(sender, e)

                Clear()

            Catch ex As Exception

            End Try


        End If
    End Sub

    ''' <summary>
    ''' Everything runs in one transaction: the header, one body row for each nonzero Receipt, then
    ''' CMD_UPDATE, and the result of the commit is returned. Any failed step rolls back and returns
    ''' False. A NEW receipt draws its number first. Whether the header is inserted or updated
    ''' depends on whether the VNo already exists, not on Mode.
    ''' </summary>
    Public Function SaveHeader() As Boolean
        If Validation() = False Then Return False
        If Mode = "NEW" Then
            TVNo.Text = General_Class.InvoiceID("FEESRECEIPT", "FEESRECEIPT_HEADER", "", "", 0, Format(DateValue, "dd/MM/yy"))
        End If

        Dim btrans As Boolean
        Dim VFType As String = ""


        ' Read before the transaction begins. The payment account's root, in upper case, goes to
        ' Mode and its ID to Contra.
        VFType = General_Class.SingleString("SELECT root FROM MASTER_ACCOUNT WHERE ID='" & LMode.Tag & "'").ToUpper

        General_Class.BeginTransaction()
        ' The existence check runs inside the transaction, so its answer decides between insert
        ' and update.
        If General_Class.SingleInteger("Select Count(*) From Feesreceipt_Header Where VNo='" & TVNo.Text & "'", False) = 0 Then


            btrans = General_Class.Cmd_Execute("INSERT INTO Feesreceipt_Header(VNo , Date , Time , Student , Amount , Cashreceipt , Cashrefund , Payerdetails,Username,Type,Mode,Contra) " & _
                                               "Values('" & TVNo.Text & "','" & _
                                                         Format(DateValue, "yyyy-MM-dd") & "','" & _
                                                         Format(Now, "hh:mm tt") & "','" & _
                                                         Val(Nametxt.Tag) & "','" & _
                                                         Val(LAmount.Text) & "','" & _
                                                         Val(TCashreceipt.Text) & "','" & _
                                                         Val(LRefund.Text) & "','" & _
                                                         "','" & MAINFORM.Username.Tag & "','','" & _
                                                         VFType & "','" & _
                                                         Val(LMode.Tag) & "')")

            If btrans = False Then
                General_Class.EndTransaction(False)
                MsgBox(TVNo.Text & " storing failed, please check the error")
                Return False
            End If
            Action = "insert"
        Else
            btrans = General_Class.Cmd_Execute("UPDATE Feesreceipt_Header SET " & _
                                               "Date='" & Format(DateValue, "yyyy-MM-dd") & "'," & _
                                               "Time='" & Format(Now, "hh:mm tt") & "'," & _
                                               "Student='" & Val(Nametxt.Tag) & "'," & _
                                               "Amount='" & val(LAmount.Text) & "'," & _
                                               "Cashreceipt='" & Val(TCashreceipt.Text) & "'," & _
                                               "Cashrefund='" & Val(LRefund.Text) & "'," & _
                                               "Payerdetails=''," & _
                                               "Username='" & Val(MAINFORM.Username.Tag) & "'," & _
                                               "Type=''," & _
                                               "Mode='" & VFType & "'," & _
                                               "Contra='" & Val(LMode.Tag) & "' Where VNo='" & TVNo.Text & "'")

            ' The old body rows are deleted only after the header update succeeds, and the result
            ' of the delete is not checked. The loop below writes the body again.
            If btrans Then
                General_Class.Cmd_Execute("delete from Feesreceipt_body where vno='" & TVNo.Text & "'")
            End If
            Action = "update"
        End If
        If btrans Then

            Dim fee As String
            ' Rows with a zero Receipt write no body row. Each body row points to the fee line
            ' through the grid row's Tag (Studentfees) and the Particular cell's Tag (Classfees).
            ' RefVNo is stored empty. A failure reports the row counting from 1.
            For I As Integer = 0 To PGrid.RowCount - 1
                If Val(PGrid.Rows(I).Cells("Receipt").Value) = 0 Then
                    Continue For
                End If

                fee = ""


                btrans = General_Class.Cmd_Execute("INSERT INTO Feesreceipt_Body ( VNo , Date , Studentfees , Amount ,  Time , Username , Type,Student,Classfees,RefVNo )" & _
                                                   "VALUES('" & TVNo.Text & "','" & _
                                                           Format(DateValue, "yyyy-MM-dd") & "','" & _
                                                           Val(PGrid.Rows(I).Tag) & "','" & _
                                                           Val(PGrid.Rows(I).Cells("Receipt").Value) & "','" & _
                                                           Format(Now, "hh:mm tt") & "'," & _
                                                           Val(MAINFORM.Username.Tag) & ",'','" & _
                                                           Val(Nametxt.Tag) & "','" & _
                                                           PGrid.Rows(I).Cells("Particular").Tag & "','" & _
                                                           fee & _
                                                           "' )")
                If btrans = False Then
                    General_Class.EndTransaction(False)


                    MsgBox(TVNo.Text & " failed, please check the error")
                    LStatus.Text = "Please Check Line No " & (I + 1)
                    Return False
                End If
            Next
            If btrans = True Then
                ' The extra filter limits CMD_UPDATE to this student, and it runs before the
                ' commit so it is part of the same transaction.
                General_Class.CMD_UPDATE(" And Student=" & Val(Nametxt.Tag))
                Return General_Class.EndTransaction(True)

            Else
                General_Class.EndTransaction(False)
                MsgBox(TVNo.Text & " failed, please check the error")
                Return False
            End If
        Else
            General_Class.EndTransaction(False)
            MsgBox(TVNo.Text & " failed, please check the error")
            Return False
        End If


    End Function

    ''' <summary>
    ''' Takes the prefix whose Feestype+FeesName equals the fee line's Feestype+FeesTerm, then takes
    ''' the largest number after "prefix-" among the RefVNo values and adds 1. With TF-7 and TF-12
    ''' stored, the result is "TF-13". Any error returns an empty string.
    ''' </summary>
    Public Function LoadReceive_VNo(ByVal sf As Integer) As String
        Try
            Dim prefix As String = SingleString("Select Prefix  from generalfees_settings where Feestype+ FeesName=(SELECT Feestype+FeesTerm  FROM MASTER_STUDENTCLASSFEES WHERE ID='" & sf & "')")

            Dim InVno As Integer = SingleInteger("SELECT MAX(CONVERT(BIGINT,(REPLACE(RefVNo,'" & prefix & "-','')))) FROM FEESRECEIPT_BODY WHERE RefVNo LIKE '" & prefix & "-%' ", False) + 1
            Return prefix & "-" & InVno
        Catch ex As Exception
            Return ""

        End Try

    End Function


    Private Sub TDate_Click(sender As System.Object, e As System.EventArgs) Handles TDate.Click, Label81.Click
        ' The date cannot be changed while the DATEFIXED option is 1.
        If MAINFORM.GENERAL_OPTIONS_1("DATEFIXED") = 1 Then Exit Sub
        Dim DateForm As New DATESEARCH
        Try
            DateForm.MCalender.SetDate(DateValue)
        Catch ex As Exception

        End Try

        If DateForm.ShowDialog() = Windows.Forms.DialogResult.OK Then

            TDate.Text = Format(DateForm.MCalender.SelectionStart.Date, "dddd dd,MMMM,yyyy")
            DateValue = DateForm.MCalender.SelectionStart.Date
            ' In any mode but EDIT, the receipt number is drawn again, because InvoiceID takes the
            ' date.
            If Mode <> "EDIT" Then
                TVNo.Text = General_Class.InvoiceID("FEESRECEIPT", "FEESRECEIPT_HEADER", "", "", 0, Format(DateValue, "dd/MM/yy"))

            End If

        End If
    End Sub


    ''' <summary>
    ''' The date goes back to now only when MANUALDATE is 0, so a date picked by hand carries over
    ''' to the next receipt. Nametxt.Tag is left as it is; only its Text is reset. A new number is
    ''' drawn for the date, Mode becomes NEW, and CASHINHAND sets the payment account.
    ''' </summary>
    Public Sub Clear()
        PGrid.Rows.Clear()
        Admissiontxt.Text = "0.00"
        Nametxt.Text = "0.00"
        RollNOtxt.Text = "0.00"
        Classtxt.Text = "0.00"
        SectionTXT.Text = "0.00"
        Fathertxt.Text = "0.00"
        Mothertxt.Text = "0.00"
        Fathertxt.Text = "0.00"
        DOBtxt.Text = "0.00"
        Phonetxt.Text = "0.00"
        AdmissionDatetxt.Text = "0.00"
        LLastBill.Text = "0.00"
        LLastInvoice.Text = "0.00"
        LLastamount.Text = "0.00"
        If Val(MAINFORM.GENERAL_OPTIONS_1("MANUALDATE")) = 0 Then
            TDate.Text = Format(Now, "dddd dd,MMMM,yyyy")
            DateValue = Now
        End If
        LOpeningbalance.Text = "0.00"
        LAmount.Text = "0.00"
        LOpeningbalance.Text = "0.00"
        TCashreceipt.Text = ""

        LTotalBalance.Text = "0.00"


        TVNo.Text = General_Class.InvoiceID("FEESRECEIPT", "FEESRECEIPT_HEADER", "", "", 0, Format(DateValue, "dd/MM/yy"))
        BTNDELETE.Visible = False
        Mode = "NEW"


        CASHINHAND()

    End Sub
    ''' <summary>
    ''' Picks the account that has ACCOUNTTYPE 1 and is not a group. Any name other than "CASH IN
    ''' HAND" is shown in OrangeRed, and that name in black.
    ''' </summary>
    Public Sub CASHINHAND()
        LMode.Tag = SingleInteger("SELECT ID  FROM MASTER_ACCOUNT WHERE ACCOUNTTYPE=1 AND ISGROUP=0 ", False)
        LMode.Text = SingleString("SELECT Name  FROM MASTER_ACCOUNT WHERE ID='" & Val(LMode.Tag) & "'")
        LMode.Name = "0"
        If LMode.Text = "CASH IN HAND" Then LMode.ForeColor = Color.Black Else LMode.ForeColor = Color.OrangeRed

    End Sub

    Private Sub BTNNew_Click(sender As System.Object, e As System.EventArgs) Handles BTNNew.Click, BTN_Refresh.Click
        Clear()

        ModeDetails()




        ' Column visibility follows ChkSelectVisible and ChkReceiptVisible. Focus goes to the
        ' first row's Receipt cell, or to its check cell. With an empty grid, Rows(0) throws and
        ' the error is swallowed.
        Try
            If ChkSelectVisible Then PGrid.Columns(Chkselect.Name).Visible = True
            If Not ChkReceiptVisible Then PGrid.Columns(Receipt.Name).Visible = False
            If Receipt.Visible = True Then
                PGrid.CurrentCell = PGrid.Rows(0).Cells("Receipt")
            ElseIf Chkselect.Visible = True Then
                PGrid.CurrentCell = PGrid.Rows(0).Cells(Chkselect.Name)
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub frmCASHRECEIPT_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Template()
        TDate.Text = Format(Now, "dddd dd,MMMM,yyyy")
        DateValue = Now
        ' The reset runs first. Clear keeps Nametxt.Tag, so a student set by the caller still
        ' loads their fees when Id is 0.
        BTNNew_Click(sender, e)

        If Id <> 0 Then
            Get_Info(Id)
        Else
            If Val(Nametxt.Tag) <> 0 Then Studentfeesassign(Nametxt.Tag)
        End If

    End Sub
    Private Sub frmCASHRECEIPT_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown

        PGrid.Focus()
    End Sub

    ''' <summary>
    ''' Every grid row needs a Particular Tag, including rows whose Receipt is 0. The status shows
    ''' the failing row counted from zero.
    ''' </summary>
    Public Function Validation() As Boolean
        If Val(Nametxt.Tag) = 0 Then LStatus.Text = "Required Student..." : Return False
        For I As Integer = 0 To PGrid.Rows.Count - 1
            If Val(PGrid.Rows(I).Cells("Particular").Tag) = 0 Then LStatus.Text = "Required Fees Particular..,Rows No:" & I : Return False
        Next
        Return True
    End Function

    Private Sub BTNSearch_Click(sender As System.Object, e As System.EventArgs) Handles BTNSearch.Click
        If Val(MAINFORM.GENERAL_OPTIONS_1("INDIVIDUAL_FEES_VOUCHER")) = 1 Then Exit Sub
        ' Searching is refused while the grid holds rows, so unsaved entries are not overwritten.
        If PGrid.Rows.Count <> 0 Then LStatus.Text = "Please Clear/Save Data...," : Exit Sub

        Dim SEARCH As New SEARCHDIALOG
        SEARCH.Tag = "RECEIPT"
        ' Limits the search to receipts dated DateValue and entered by the current user. The
        ' chosen VNo is then loaded through Get_Info.
        SEARCH.AccessibleDescription = " And Date='" & Format(DateValue, "yyyy-MM-dd") & "' And Username='" & MAINFORM.Username.Tag & "'"
        If SEARCH.ShowDialog = Windows.Forms.DialogResult.OK Then Get_Info(SEARCH.SEARCHTXT.Text)

    End Sub

End Class
