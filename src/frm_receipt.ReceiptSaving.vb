Imports DevExpress.XtraEditors.Controls
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Columns
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient

Partial Public Class frm_receipt
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills PGrid with the student's fee lines that still carry a balance, filtered by the
    ''' logged-in user's type. It then loads the student's details and the totals.
    ''' </summary>
    Public Sub Studentfeesassign(ByVal stuid As Integer)
        Dim sqlstring As String
        Dim Feesdetails As New DataTable


        PGrid.Rows.Clear()

        ' The user type is the caption of MAINFORM's Usertype bar item. The tests below compare
        ' its lowercase form, so the caption's case does not matter.
        Dim tstr As String = CType(MAINFORM.Usertype, DevExpress.XtraBars.BarItem).Caption
        ' Any other type, such as ADMIN or MANAGER, keeps this blank filter and sees every fee
        ' line.
        sqlstring = " "
        If tstr.ToLower = "hostel" Then
            sqlstring = " And (Groupname='HOSTELFEES' or Groupname='INDIVIDUAL' or Feestype='Hostel Fees') "
        ElseIf tstr.ToLower = "bookfees" Then
            sqlstring = " And (Groupname='BOOKFEES' or Groupname='SAMACHEERBOOK' or Feestype='Book Fees') "
        ElseIf tstr.ToLower = "bus" Then
            sqlstring = " And (Groupname='BUSFEES' or  Feestype='Bus Fees')"
        ElseIf tstr.ToLower = "school" Then
            ' school sees only the lines that fall outside the groups and fee types claimed by the
            ' hostel, bookfees and bus filters above.
            sqlstring = " And (Groupname Not In ('BOOKFEES','HOSTELFEES','BUSFEES','INDIVIDUAL') And Feestype Not In('Hostel Fees','Book Fees','Bus Fees'))"
        End If

        ' Amount is the line's full charge: opening balance + carried + amount - discount +
        ' penalty, with nulls as 0. For example, 500 + 0 + 2000 - 200 + 50 = 2350. Only lines with
        ' a nonzero Balance are listed, in ID order.
        Feesdetails = General_Class.Get_Datatable("Select ID,(Select Name From Master_Classfees Where ID=s.Classfees ) as Classfees,Classfees as ClassfeesID,Description ,IsNull(Openingbalance,0)+IsNull(Carriedby,0)+IsNull(Amount,0)-IsNull(Discount,0)+ISNULL(Penaltyamount,0 ) as Amount,IsNull(Paid,0) as Paid,Balance from Master_Studentclassfees s Where Student='" & stuid & "' and Balance<>0 " & sqlstring & "  order by id")


        For I As Integer = 0 To Feesdetails.Rows.Count - 1
            PGrid.Rows.Add()
            PGrid.Rows(I).Cells("Particular").Value = Feesdetails.Rows(I).Item("Classfees")
            ' This Tag holds the class fee ID, which SaveHeader stores as Classfees. The row Tag
            ' set below holds the student fee line ID, stored as Studentfees.
            PGrid.Rows(I).Cells("Particular").Tag = Feesdetails.Rows(I).Item("ClassfeesID")
            PGrid.Rows(I).Cells("Description").Value = Feesdetails.Rows(I).Item("Description")
            PGrid.Rows(I).Cells("Amount").Value = Feesdetails.Rows(I).Item("Amount")
            PGrid.Rows(I).Cells("Paid").Value = Feesdetails.Rows(I).Item("Paid")
            PGrid.Rows(I).Cells("Balance").Value = Feesdetails.Rows(I).Item("Balance")
            ' Currentbalance starts equal to Balance, and Receipt starts at 0. RowSummations then
            ' keeps Currentbalance = Balance - Receipt.
            PGrid.Rows(I).Cells("Currentbalance").Value = Feesdetails.Rows(I).Item("Balance")
            PGrid.Rows(I).Cells("Receipt").Value = 0
            PGrid.Rows(I).Tag = Feesdetails.Rows(I).Item("ID")
            PGrid.Focus()
            If ChkSelectVisible = True Then
                PGrid.Columns(Chkselect.Name).Visible = True
            End If
            If ChkReceiptVisible = False Then
                PGrid.Columns(Receipt.Name).Visible = False
            End If
            ' The current cell moves to row 0's Receipt, or to its select column when Receipt is
            ' hidden. This runs inside the loop, so only when at least one row exists.
            If Receipt.Visible = True Then
                PGrid.CurrentCell = PGrid.Rows(0).Cells("Receipt")
            ElseIf Chkselect.Visible = True Then
                PGrid.CurrentCell = PGrid.Rows(0).Cells(Chkselect.Name)
            End If
        Next
        ' With no fee lines the grid stays empty, and Summations shows zero totals.
        SET_StudentDetails(stuid)
        Summations()
    End Sub

    Public Sub SET_StudentDetails(ByVal stuid As Integer)
        Dim dt As DataTable
        ' The columns are read by position: 0 to 7 are Father to AdmissionNo, 8 and 10 are the
        ' class and section IDs, and 9 and 11 their names. Style 103 gives dd/mm/yyyy dates.
        dt = General_Class.Get_Datatable("Select Father,Mother,IsNull(Convert(nVarchar(20),DOB,103),'') as DOB,Phone,Convert(nVarchar(20),AdmissionDate,103) as AdmissionDate,RollNo,Name,AdmissionNo,Class,IsNull((Select Name From Master_Class Where ID=s.Class),'') as Name,Section,IsNull((Select Name From Master_Section Where ID=s.Section),'') as Name From Master_Student s Where ID='" & stuid & "' ")
        ' The ID filter matches at most one student. When none is found, the fields keep their
        ' earlier values.
        For I As Integer = 0 To dt.Rows.Count - 1
            Fathertxt.Text = dt.Rows(I).Item(0).ToString()
            Mothertxt.Text = dt.Rows(I).Item(1).ToString()
            DOBtxt.Text = dt.Rows(I).Item(2)
            Phonetxt.Text = dt.Rows(I).Item(3).ToString()
            AdmissionDatetxt.Text = dt.Rows(I).Item(4).ToString()
            RollNOtxt.Text = dt.Rows(I).Item(5)
            Nametxt.Text = dt.Rows(I).Item(6)
            Admissiontxt.Text = dt.Rows(I).Item(7)
            Classtxt.Tag = dt.Rows(I).Item(8)
            Classtxt.Text = dt.Rows(I).Item(9)
            SectionTXT.Tag = dt.Rows(I).Item(10)
            SectionTXT.Text = dt.Rows(I).Item(11)
        Next


    End Sub

    Private Sub PGrid_KeyDown(sender As Object, e As KeyEventArgs) Handles PGrid.KeyDown
        Dim Col, RI As Integer
        ' Any exception, such as there being no current row in an empty grid, ends the handler
        ' without a change.
        Try

            ' Every key first moves the current cell to the current row's Receipt column, or to
            ' the select column when Receipt is hidden. Space can then toggle only when Receipt is
            ' hidden.
            If Receipt.Visible = True Then
                PGrid.CurrentCell = PGrid.CurrentRow.Cells("Receipt")
            Else
                PGrid.CurrentCell = PGrid.CurrentRow.Cells(Chkselect.Name)
            End If
            Col = PGrid.CurrentCell.ColumnIndex
            RI = PGrid.CurrentCell.RowIndex


            If PGrid.Columns(PGrid.CurrentCell.ColumnIndex).Name = Chkselect.Name Then
                If e.KeyCode = Keys.Space Then
                    ' Space toggles the row. A checked row is cleared and its Receipt set to 0. An
                    ' unchecked row is checked and receives its whole Balance: a balance of 1500
                    ' gives a receipt of 1500 and, after RowSummations, a Currentbalance of 0.
                    If PGrid.Rows(RI).Cells(Chkselect.Name).Value = CheckState.Checked Then
                        PGrid.Rows(RI).Cells(Col).Value = 0
                        PGrid.Rows(RI).Cells("Receipt").Value = 0
                        PGrid.Rows(RI).Cells(Chkselect.Name).Value = CheckState.Unchecked
                    Else
                        PGrid.Rows(RI).Cells(Col).Value = CInt(1)
                        PGrid.Rows(RI).Cells("Receipt").Value = Val(PGrid.Rows(RI).Cells("Balance").Value)
                        PGrid.Rows(RI).Cells(Chkselect.Name).Value = CheckState.Checked
                    End If
                    RowSummations(PGrid.CurrentCell.RowIndex)
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub PGrid_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles PGrid.CellEndEdit
        Dim st As Integer
        Try
            If PGrid.Columns(e.ColumnIndex).Name = Chkselect.Name Then
                ' Abs lets -1 count as checked, like 1. The cell is then set to exactly 1 or 0,
                ' and Receipt to the full Balance or 0 to match.
                st = CInt(Math.Abs(Val(PGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)))
                If st = 1 Then
                    PGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = 1
                    PGrid.Rows(e.RowIndex).Cells("Receipt").Value = Val(PGrid.Rows(e.RowIndex).Cells("Balance").Value)
                Else
                    PGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = 0
                    PGrid.Rows(e.RowIndex).Cells("Receipt").Value = 0
                End If
            End If
        Catch ex As Exception

        End Try
        ' RowSummations runs after an edit in any column, including when the block above failed.
        RowSummations(e.RowIndex)
    End Sub
    Sub RowSummations(Byval I As Integer)
        Try
            ' Only a receipt above the balance is reset, and it goes to 0 rather than being
            ' capped. A balance of 800 with a receipt of 1000 ends as receipt 0 and Currentbalance
            ' 800.
            If Val(PGrid.Rows(I).Cells("Balance").Value) - Val(PGrid.Rows(I).Cells("Receipt").Value) < 0 Then
                PGrid.Rows(I).Cells("Receipt").Value = 0
            End If
            PGrid.Rows(I).Cells("Currentbalance").Value = Val(PGrid.Rows(I).Cells("Balance").Value) - Val(PGrid.Rows(I).Cells("Receipt").Value)
        Catch ex As Exception
        End Try
        ' Every row change refreshes the form totals.
        Summations()
    End Sub

    Public Sub Summations()
        Dim Tamount As Decimal = 0
        Dim TCbal As Decimal = 0
        Dim TOpbal As Decimal = 0

        Dim I As Integer
        For I = 0 To PGrid.Rows.Count - 1
            ' LAmount is the total received now, LOpeningbalance the balances before this receipt,
            ' and LTotalBalance what remains after it.
            Tamount = Tamount + Val(PGrid.Rows(I).Cells("Receipt").Value)
            TCbal = TCbal + Val(PGrid.Rows(I).Cells("Currentbalance").Value) 'Balance - tot receipt...for updation
            TOpbal = TOpbal + Val(PGrid.Rows(I).Cells("Balance").Value) 'Balance in grid(actual balance)
        Next
        LOpeningbalance.Text = TOpbal
        LTotalBalance.Text = TCbal
        LAmount.Text = Tamount
        ' The tender is the sum of the six payment values read through Val.
        LTender.Text = Val(CashReceipt) + Val(Credit) + Val(Card) + Val(Voucher) + Val(Cheque) + Val(UPI)  ' Tender ammount by cash or other payment....for show
        ' The refund is the absolute difference. Tender 2000 against an amount of 1750 shows 250,
        ' and tender 1500 against 1750 also shows 250.
        LRefund.Text = Math.Abs(Val(LTender.Text) - Val(LAmount.Text))

    End Sub

    ''' <summary>
    ''' When PStr is "PRINT" the receipt is printed after saving; BTNSave_Clicked passes "". Nothing
    ''' is saved when the receipt total or the tender is 0, or when LabelControl3 reads "BALANCE".
    ''' </summary>
    Private Sub BTNSave_Click(sender As Object, e As EventArgs, Optional PStr As String = "")
        If Val(LAmount.Text) = 0 Then
            Exit Sub
        End If
        LStatus.Text = ""
        If Val(LTender.Text) = 0 Then
            LStatus.Text = "PLEASE TENDER AMOUNT..."
            Exit Sub
        End If

        If LabelControl3.Text = "BALANCE" Then
            Exit Sub
        End If
        Dim Bankname As String

        Bankname = "NULL"
        If Val(Bank) <> 0 Then
            Bankname = Bank
        End If

        Dim chequedate1 As String
        chequedate1 = "NULL"
        If ChequeDate <> "" And ChequeDate <> "NULL" Then
            chequedate1 = "'" & ChequeDate & "'"
        End If
        Dim vFinalShort As Boolean = False
        Dim Vdate As String = Format(DateValue, "yyyy-MM-dd")
        Dim timestr As String = Format(Now, "hh:mm tt")
        ' Printing, the SMS and the form reset each sit in their own Try. A failure in one does
        ' not stop the next steps or the OK result.
        If SaveHeader() = True Then
            PGrid.Focus()
            If PStr = "PRINT" Then
                Try
                    General_Class.Set_PrintInfo(TSType.Text, TVNo.Text, False)
                Catch ex As Exception

                End Try


            End If
            Try
                ' Action, set by SaveHeader to "insert" or "update", is passed to Send_sms.
                General_Class.Send_sms(TSType.Text, Action, TVNo.Text)
            Catch ex As Exception

            End Try

            Try
                BTNNew_Click(sender, e)
                Clear()
            Catch ex As Exception

            End Try

            ' DialogResult OK closes the form when it was shown as a dialog.
            Me.DialogResult = Windows.Forms.DialogResult.OK

        End If
    End Sub

    ''' <summary>
    ''' Returns the commit's result when the header, every nonzero body line and CMD_UPDATE succeed.
    ''' Otherwise it rolls back, reports the failure and returns False.
    ''' </summary>
    Public Function SaveHeader() As Boolean
        If Validation() = False Then
            Return False
        End If

        If Mode = "NEW" Then
            ' A new receipt whose TVNo has an empty Tag gets its number from InvoiceID, which is
            ' given the date as dd/MM/yy.
            If TVNo.Tag = "" Then
                TVNo.Text = General_Class.InvoiceID("FEESRECEIPT", "FEESRECEIPT_HEADER", "", "", 0, Format(DateValue, "dd/MM/yy"))
            End If
        End If
        Dim Retstr As Boolean
        Dim Bankname As String
        Dim chequedate1 As String
        Bankname = "NULL"
        If Val(Bank) <> 0 Then
            ' BankAccount goes into the SQL unquoted, either as a number or as the literal NULL.
            Bankname = Val(Bank)
        End If
        chequedate1 = "NULL"
        If ChequeDate <> "" And ChequeDate <> "NULL" Then
            ' The cheque date is quoted, with any quote doubled, or written as SQL NULL when it is
            ' absent.
            chequedate1 = "'" & Replace(ChequeDate, "'", "''") & "'"
        End If

        Dim Vdate As String = Format(DateValue, "yyyy-MM-dd")
        Dim timestr As String = Format(Now, "hh:mm tt")
        Dim mstr As String = ""
        Dim vno As String = Replace(TVNo.Text, "'", "''")
        ' The Type column takes the uppercased root of the account held in LMode.Tag. It is read
        ' before the transaction opens.
        mstr = General_Class.SingleString("SELECT root FROM MASTER_ACCOUNT WHERE ID='" & LMode.Tag & "'").ToUpper
        ' Every write from here runs in one transaction, and each failure path calls
        ' EndTransaction(False) before returning.
        General_Class.BeginTransaction()
        ' Whether the VNo already exists decides between insert and update, so saving the same
        ' number again updates that receipt.
        If General_Class.SingleInteger("Select Count(*) From Feesreceipt_Header Where VNo='" & vno & "'", False) = 0 Then
            Retstr = General_Class.Cmd_Execute("INSERT INTO Feesreceipt_Header(" & _
                                  "VNo , " & _
                                  "Date , " & _
                                  "Time , " & _
                                  "Student , " & _
                                  "Amount , " & _
                                  "Payerdetails,Username,Type,Mode,BankAccount,ChequeNo,ChequeDate,Cheque,UPI,UPIService,CardType,Card,Credit,CashAccount,CashReceipt,Voucher,CashRefund) " & _
                                  "Values(" & _
                                  "'" & vno & "'," & _
                                  "'" & Format(DateValue, "yyyy-MM-dd") & "'," & _
                                  "'" & Format(Now, "hh:mm tt") & "'," & _
                                  "'" & Val(Nametxt.Tag) & "'," & _
                                  "'" & Val(LAmount.Text) & "'," & _
                                  "''," & _
                                  "'" & CType(MAINFORM.Username, DevExpress.XtraBars.BarItem).Tag & "'," & _
                                  "'" & Replace(mstr, "'", "''") & "'," & _
                                  "'" & Replace(Term, "'", "''") & "'," & _
                                   Bankname & ",'" & Replace(ChequeNo, "'", "''") & "'," & chequedate1 & ",'" & Val(Cheque) & "','" & Val(UPI) & "','" & Replace(UPIService, "'", "''") & "','" & Replace(CardTYpe, "'", "''") & "','" & Replace(Card, "'", "''") & "','" & Replace(Credit, "'", "''") & "','" & Replace(Cash, "'", "''") & "','" & Replace(CashReceipt, "'", "''") & "','" & Replace(Voucher, "'", "''") & "','" & Val(LRefund.Text) & "')")
            If Retstr = False Then
                General_Class.EndTransaction(False)
                MsgBox(TVNo.Text & " storing failed, please check the error")
                Return False
            End If
            Action = "insert"
        Else
            Retstr = General_Class.Cmd_Execute("UPDATE Feesreceipt_Header SET " & _
                                        "Date='" & Format(DateValue, "yyyy-MM-dd") & "'," & _
                                        "Time='" & Format(Now, "hh:mm tt") & "'," & _
                                        "Student='" & Val(Nametxt.Tag) & "'," & _
                                        "Amount='" & Val(LAmount.Text) & "'," & _
                                        "BankAccount=" & Bankname & "," & _
                                        "ChequeNo='" & Replace(ChequeNo, "'", "''") & "'," & _
                                        "ChequeDate=" & chequedate1 & "," & _
                                        "Cheque='" & Replace(Cheque, "'", "''") & "'," & _
                                        "UPI='" & Replace(UPI, "'", "''") & "'," & _
                                        "UPIService='" & Replace(UPIService, "'", "''") & "'," & _
                                        "CardType='" & Replace(CardTYpe, "'", "''") & "'," & _
                                        "Card='" & Replace(Card, "'", "''") & "'," & _
                                        "Credit='" & Replace(Credit, "'", "''") & "'," & _
                                        "CashAccount='" & Replace(Cash, "'", "''") & "'," & _
                                        "CashReceipt='" & Replace(CashReceipt, "'", "''") & "'," & _
                                        "Voucher='" & Replace(Voucher, "'", "''") & "'," & _
                                        "Cashrefund='" & Val(LRefund.Text) & "'," & _
                                        "Payerdetails=''" & "," & _
                                        "Username='" & Val(CType(MAINFORM.Username, DevExpress.XtraBars.BarItem).Tag) & "'," & _
                                        "Type='" & Replace(mstr, "'", "''") & "'," & _
                                        "Mode='" & Replace(Term, "'", "''") & "' Where VNo='" & vno & "'")
            ' On update, the body lines are deleted and then reinserted from the grid below, so
            ' the stored lines match the grid.
            If Retstr = True Then
                General_Class.Cmd_Execute("delete from Feesreceipt_body where vno='" & vno & "'")
            End If
            Action = "update"
        End If
        If Retstr = True Then

            Dim str As String
            For I As Integer = 0 To PGrid.RowCount - 1
                ' Lines with no receipt amount get no body row.
                If Val(PGrid.Rows(I).Cells("Receipt").Value) = 0 Then Continue For
                str = ""
                ' Each body row records the header's VNo, date and student, the fee line ID from
                ' the row Tag, and the class fee ID from the Particular Tag. RefVNo is written as
                ' str, which is set to an empty string just above.
                Retstr = General_Class.Cmd_Execute("INSERT INTO Feesreceipt_Body ( " & _
                                       "VNo , " & _
                                       "Date , " & _
                                       "Studentfees , " & _
                                       "Amount ,  " & _
                                       "Time , " & _
                                       "Username , " & _
                                       "Type,Student,Classfees,RefVNo )" & _
                                       "VALUES('" & vno & "','" & Format(DateValue, "yyyy-MM-dd") & "'," & _
                                       "'" & Val(PGrid.Rows(I).Tag) & "'," & _
                                       "'" & Val(PGrid.Rows(I).Cells("Receipt").Value) & "'," & _
                                       "'" & Format(Now, "hh:mm tt") & "'," & _
                                       "" & Val(CType(MAINFORM.Username, DevExpress.XtraBars.BarItem).Tag) & ",''," & _
                                       "'" & Val(Nametxt.Tag) & "','" & PGrid.Rows(I).Cells("Particular").Tag & "','" & str & "' )")
                If Retstr = False Then
                    General_Class.EndTransaction(False)
                    MsgBox(TVNo.Text & " failed, please check the error")
                    LStatus.Text = "Please Check Line No " & I + 1
                    Return False
                End If
            Next
            If Retstr = True Then
                ' CMD_UPDATE runs for this student inside the same transaction, before the commit.
                General_Class.CMD_UPDATE(" And Student=" & Val(Nametxt.Tag))
                ' The function returns the result of committing the transaction.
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

End Class
