Partial Public Class frm_receipt
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The Tag holds the selected student's ID. Validation, Load, Delete and the tender dialog read
    ''' it with Val, so an empty or 0 Tag means no student.
    ''' </summary>
    Public WithEvents Nametxt As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Each row is one fee item. The row Tag holds the MASTER_STUDENTCLASSFEES ID and the
    ''' Particular cell's Tag holds the class-fee ID. Amount, Paid, Balance and Receipt hold the
    ''' figures for that item.
    ''' </summary>
    Public WithEvents PGrid As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' The text is the receipt voucher number. The Tag is set only when the user types a number in
    ''' TVNo_Click, and Clear empties it.
    ''' </summary>
    Public WithEvents TVNo As DevExpress.XtraEditors.LabelControl
    Public WithEvents TSType As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The text shows the payment mode or account name, and the Tag holds the account ID that
    ''' CASHINHAND looks up.
    ''' </summary>
    Private WithEvents LMode As DevExpress.XtraEditors.LabelControl
    Private WithEvents Phonetxt As DevExpress.XtraEditors.LabelControl
    Private WithEvents Classtxt As DevExpress.XtraEditors.LabelControl
    Private WithEvents Admissiontxt As DevExpress.XtraEditors.LabelControl
    Private WithEvents LLastamount As DevExpress.XtraEditors.LabelControl
    Private WithEvents LAmount As DevExpress.XtraEditors.LabelControl
    Public WithEvents TDate As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Builds the next reference number for one student fee entry. It is that fee's configured
    ''' prefix, a hyphen, and one more than the largest number already stored after that prefix in
    ''' FEESRECEIPT_BODY.RefVNo. For prefix P with P-7 and P-12 stored, the result is P-13. Any
    ''' exception, such as a suffix that will not convert to BIGINT, returns an empty string.
    ''' </summary>
    Public Function LoadReceive_VNo(sf As Integer) As String
        Try
            ' Finds the settings row whose Feestype and FeesName, joined with no separator, equal
            ' the student fee's Feestype and FeesTerm joined the same way.
            Dim SPrefix = General_Class.SingleString("Select Prefix  from generalfees_settings where Feestype+ FeesName=(SELECT Feestype+FeesTerm  FROM MASTER_STUDENTCLASSFEES WHERE ID='" & sf & "')")
            ' Quotes in the prefix are doubled for the SQL literals. The prefix is stripped before
            ' the BIGINT conversion, so numbers compare numerically and P-10 ranks above P-9.
            Dim MaxID = General_Class.SingleInteger("SELECT MAX(CONVERT(BIGINT,(REPLACE(RefVNo,'" & Replace(SPrefix, "'", "''") & "-','')))) FROM FEESRECEIPT_BODY WHERE RefVNo LIKE '" & Replace(SPrefix, "'", "''") & "-%' ", False) + 1
            Return SPrefix & "-" & MaxID
        Catch ex As Exception
            Return ""
        End Try
    End Function
    Private Sub TDate_Click(sender As Object, e As System.EventArgs) Handles TDate.Click
        ' When the DATEFIXED option is 1, the receipt date cannot be changed.
        If MainForm.GENERAL_OPTIONS_1("DATEFIXED") = 1 Then Exit Sub
        Dim fc As New DATESEARCH
        ' Any exception while preloading the calendar is swallowed, so the dialog still opens.
        Try
            fc.MCalender.SetDate(DateValue)
        Catch ex As Exception

        End Try
        If fc.ShowDialog = Windows.Forms.DialogResult.OK Then
            TDate.Text = Format(fc.MCalender.SelectionStart.Date, "dddd dd,MMMM,yyyy")
            DateValue = fc.MCalender.SelectionStart.Date
            ' A new receipt's number is drawn from the date, so it is regenerated here. In EDIT
            ' mode the saved number is kept.
            If Mode <> "EDIT" Then TVNo.Text = General_Class.InvoiceID("FEESRECEIPT", "FEESRECEIPT_HEADER", "", "", 0, Format(DateValue, "dd/MM/yy"))
        End If
    End Sub
    ''' <summary>
    ''' Resets the tender split and the labels, draws a new voucher number for DateValue, hides
    ''' Delete and sets NEW mode. It ends with CASHINHAND so the default payment account is filled
    ''' in.
    ''' </summary>
    Public Sub Clear()
        Card = 0
        CardTYpe = ""
        Voucher = 0
        Credit = 0
        CashReceipt = 0
        UPI = 0
        UPIService = ""
        TVNo.Tag = ""
        Cheque = 0
        ' The text NULL marks "no cheque date". The tender dialog checks for it before calling
        ' CDate.
        ChequeDate = "NULL"
        ChequeNo = ""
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
        LOpeningbalance.Text = "0.00"
        LAmount.Text = "0.00"
        LOpeningbalance.Text = "0.00"
        LTotalBalance.Text = "0.00"
        TVNo.Text = General_Class.InvoiceID("FEESRECEIPT", "FEESRECEIPT_HEADER", "", "", 0, Format(DateValue, "dd/MM/yy"))
        BTNDELETE.Visible = False
        Mode = "NEW"
        ' This text is replaced straight away by CASHINHAND.
        LMode.Text = "CASH"
        CASHINHAND()
    End Sub
    ''' <summary>
    ''' Takes the account with ACCOUNTTYPE 1 that is not a group as the payment account, and puts
    ''' its ID in LMode.Tag and its name in the text. The label turns OrangeRed whenever that name
    ''' is anything other than exactly CASH IN HAND.
    ''' </summary>
    Public Sub CASHINHAND()
        LMode.Tag = SingleInteger("SELECT ID  FROM MASTER_ACCOUNT WHERE ACCOUNTTYPE=1 AND ISGROUP=0 ", False)
        LMode.Text = SingleString("SELECT Name  FROM MASTER_ACCOUNT WHERE ID='" & Val(LMode.Tag) & "'")
        LMode.Name = "0"
        If LMode.Text = "CASH IN HAND" Then LMode.ForeColor = Color.Black Else LMode.ForeColor = Color.OrangeRed
    End Sub
    ''' <summary>
    ''' New and Refresh share this handler. It resets the form, runs ModeDetails, sets the selection
    ''' and receipt columns from the two flags, and puts the cursor on the first row.
    ''' </summary>
    Private Sub BTNNew_Click(sender As Object, e As EventArgs) Handles BTNNew.Click, BTN_Refresh.Click
        Clear()
        ModeDetails()
        ' With an empty grid, Rows(0) throws, and the catch leaves the current cell unchanged.
        Try
            If ChkSelectVisible = True Then PGrid.Columns(Chkselect.Name).Visible = True
            If ChkReceiptVisible = False Then PGrid.Columns(Receipt.Name).Visible = False
            If Receipt.Visible = True Then
                PGrid.CurrentCell = PGrid.Rows(0).Cells("Receipt")
            ElseIf Chkselect.Visible = True Then
                PGrid.CurrentCell = PGrid.Rows(0).Cells(Chkselect.Name)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Order matters here. Template and the reset run first. Then a nonzero Id loads that saved
    ''' receipt; otherwise a student already in Nametxt.Tag gets their fee assignments loaded.
    ''' </summary>
    Private Sub frmCASHRECEIPT_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Template()
        BTNNew_Click(sender, e)
        If Id <> 0 Then
            Get_Info(Id)
        ElseIf Val(Nametxt.Tag) <> 0 Then
            Studentfeesassign(Nametxt.Tag)
        End If
        PGrid.Focus()
    End Sub
    Private Sub frmCASHRECEIPT_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        PGrid.Focus()
        Try
            ' Sends an Enter keypress to the focused grid as the form first appears. A SendKeys
            ' failure is ignored.
            SendKeys.Send("{Enter}")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Requires a student, and a nonzero Particular Tag on every row. The message gives the
    ''' zero-based row index, so a failure on the first row reports row 0.
    ''' </summary>
    Public Function Validation() As Boolean
        If Val(Nametxt.Tag) = 0 Then
            LStatus.Text = "Required Student..."
            Return False
        End If
        For i As Integer = 0 To PGrid.Rows.Count - 1
            If Val(PGrid.Rows(i).Cells("Particular").Tag) = 0 Then
                LStatus.Text = "Required Fees Particular..,Rows No:" & i
                Return False
            End If
        Next
        Return True
    End Function
    Private Sub BTNSearch_Click(sender As System.Object, e As System.EventArgs) Handles BTNSearch.Click
        ' When the INDIVIDUAL_FEES_VOUCHER option is 1, saved receipts cannot be opened from here.
        If Val(MainForm.GENERAL_OPTIONS_1("INDIVIDUAL_FEES_VOUCHER")) = 1 Then Exit Sub
        If PGrid.Rows.Count <> 0 Then
            LStatus.Text = "Please Clear/Save Data...,"
            Exit Sub
        End If
        Dim FS As New SEARCHDIALOG
        FS.Tag = "RECEIPT"
        ' The search is limited to receipts dated DateValue and entered by the logged-in user.
        FS.AccessibleDescription = " And Date='" & Format(DateValue, "yyyy-MM-dd") & "' And Username='" & MainForm.Username.Tag & "'"
        If FS.ShowDialog = Windows.Forms.DialogResult.OK Then
            Get_Info(FS.SEARCHTXT.Text)
        End If
    End Sub
    ''' <summary>
    ''' Loads a saved receipt by header ID. The first joined row sets EDIT mode, the student,
    ''' number, date, net amount and tender split, and every row fills one grid row. Paid and
    ''' Balance are shown as they stood before this receipt. With Paid 1500, Balance 500 and a
    ''' receipt of 1000, the row shows Paid 500, Balance 1500 and Receipt 1000.
    ''' </summary>
    Sub Get_Info(ByVal ID As String)
        Dim Dt As New DataTable
        Dt = General_Class.Get_Datatable("Select FH.VNo,FH.Date,FH.Student,FH.Amount as Netamount,IsNull(Fh.Mode,'') as Mode,IsNull(Fh.Contra,0) as Contra,Chequedate,IsNull(Fh.ChequeNo,'') as ChequeNo,IsNull(Fh.Cheque,0) as Cheque,IsNull(Fh.UPI,0) as UPI,IsNull(Fh.UPIService,'') as UPIService,IsNull(Fh.CardType,'') as CardType,IsNull(Fh.Card,0) as Card,IsNull(Fh.CashAccount,0) as CashAccount,IsNull(Fh.CashReceipt,0) as CashReceipt,IsNull(Fh.CashRefund,0) as CashRefund,IsNull(Fh.Voucher,0) as Voucher,FB.Studentfees,FB.Amount,FB.Classfees from Feesreceipt_Body FB Left Join Feesreceipt_Header FH On FB.VNo=FH.VNo Where FH.ID='" & Replace(ID, "'", "''") & "'")
        For I As Integer = 0 To Dt.Rows.Count - 1
            Dim SFABalance, SFAPaid, SFAAmount As Decimal
            Dim Particulars, Description As String
            Dim Student As Integer
            PGrid.Rows.Add()
            If I = 0 Then
                Mode = "EDIT"
                Student = Dt.Rows(I)("Student")
                SET_StudentDetails(Student)
                Nametxt.Tag = Student
                TVNo.Text = Dt.Rows(I)("VNo")
                PGrid.Columns(Chkselect.Name).Visible = False
                PGrid.Columns(Receipt.Name).Visible = True
                Try
                    If Receipt.Visible = True Then
                        PGrid.CurrentCell = PGrid.Rows(0).Cells("Receipt")
                    ElseIf Chkselect.Visible = True Then
                        PGrid.CurrentCell = PGrid.Rows(0).Cells(Chkselect.Name)
                    End If
                Catch ex As Exception

                End Try
                TDate.Text = Format(Dt.Rows(I)("Date"), "dddd dd,MMMM,yyyy")
                DateValue = Dt.Rows(I)("Date")
                LAmount.Text = Dt.Rows(0)("Netamount")
                ' A failed conversion stops filling the remaining tender fields, but the rows
                ' still load.
                Try
                    UPI = Val(Dt.Rows(I)("UPI"))
                    CashReceipt = Val(Dt.Rows(I)("CashReceipt"))
                    Cheque = Val(Dt.Rows(I)("Cheque"))
                    Card = Val(Dt.Rows(I)("Card"))
                    Voucher = Val(Dt.Rows(I)("Voucher"))
                    ' A NULL cheque date leaves ChequeDate unchanged, which is normally the NULL
                    ' marker set by Clear.
                    If IsDBNull(Dt.Rows(I)("ChequeDate")) = False Then ChequeDate = Format(Dt.Rows(I)("ChequeDate"), "yyyy-MM-dd")
                    ChequeNo = Dt.Rows(I)("ChequeNo")
                    CardTYpe = Dt.Rows(I)("CardTYpe")
                    UPIService = Dt.Rows(I)("UPIService")
                    Term = Dt.Rows(I)("Mode")
                    LMode.Text = Term
                    LRefund.Text = Dt.Rows(I)("CashRefund")
                Catch ex As Exception

                End Try
                BTNDELETE.Visible = True
            End If
            ' Each row makes separate lookups for the fee name and for the student fee's
            ' description, paid, balance and amount. Val turns a missing value into 0.
            Particulars = General_Class.SingleString("Select Name From Master_Classfees Where ID='" & Dt.Rows(I)("Classfees") & "'")
            Description = General_Class.SingleString("Select Description From Master_StudentClassfees Where ID='" & Dt.Rows(I)("Studentfees") & "'")
            SFAPaid = CDec(Val(General_Class.SingleString("Select Paid From Master_StudentClassfees Where ID='" & Dt.Rows(I)("Studentfees") & "'")))
            SFABalance = CDec(Val(General_Class.SingleString("Select Balance From Master_StudentClassfees Where ID='" & Dt.Rows(I)("Studentfees") & "'")))
            SFAAmount = CDec(Val(General_Class.SingleString("Select Amount From Master_StudentClassfees Where ID='" & Dt.Rows(I)("Studentfees") & "'")))
            PGrid.Rows(I).Tag = Dt.Rows(I)("Studentfees")
            PGrid.Rows(I).Cells("Particular").Value = Particulars
            PGrid.Rows(I).Cells("Particular").Tag = Dt.Rows(I)("Classfees")
            PGrid.Rows(I).Cells("Description").Value = Description
            PGrid.Rows(I).Cells("Amount").Value = SFAAmount
            PGrid.Rows(I).Cells("Paid").Value = SFAPaid - Val(Dt.Rows(I)("Amount"))
            PGrid.Rows(I).Cells("Balance").Value = SFABalance + Val(Dt.Rows(I)("Amount"))
            PGrid.Rows(I).Cells("Receipt").Value = Dt.Rows(I)("Amount")
            Try

            Catch ex As Exception
            End Try
            PGrid.Focus()
            RowSummations(I)
        Next
    End Sub


    ''' <summary>
    ''' Runs only after the entered password matches an ADMIN user and the deletion is confirmed.
    ''' Body rows are deleted before the header; then CMD_UPDATE is called with this student's
    ''' filter, the form resets, and the dialog result becomes Abort.
    ''' </summary>
    Private Sub BTNDELETE_Click(sender As Object, e As EventArgs) Handles BTNDELETE.Click
        Using FPWD As New PASSWORDFORM
            If FPWD.ShowDialog = Windows.Forms.DialogResult.OK Then
                If 0 <> General_Class.SingleInteger("select Count(*) from Master_User Where UserType ='ADMIN' And Password='" & Replace(FPWD.TextBox1.Text, "'", "''") & "'", False) Then
                    If MsgBox("Confirm To Delete?", vbYesNo) = MsgBoxResult.Yes Then
                        General_Class.Cmd_Execute("Delete from Feesreceipt_Body where VNo='" & Replace(TVNo.Text, "'", "''") & "'")
                        General_Class.Cmd_Execute("Delete from Feesreceipt_Header where VNo='" & Replace(TVNo.Text, "'", "''") & "'")
                        General_Class.CMD_UPDATE(" And Student=" & Val(Nametxt.Tag))
                        Clear()
                        Me.DialogResult = System.Windows.Forms.DialogResult.Abort
                    End If
                Else
                    MsgBox("Wrong Password!")
                End If
            End If
        End Using
    End Sub

    Private Sub BTNPrint_Click(sender As Object, e As EventArgs) Handles BTNPrint.Click
        ' Printing goes through the save routine with the PRINT argument.
        BTNSave_Click(sender, e, "PRINT")
    End Sub

    ''' <summary>
    ''' Hands the current tender split, the student and the net amount to frmTENDER, with Stopload
    ''' true while its fields are filled. On OK the split is read back and Summations runs. On
    ''' cancel nothing changes.
    ''' </summary>
    Private Sub BTN_Tender_F9_Click(sender As Object, e As EventArgs) Handles BTN_Tender_F9.Click, LTender.Click
        Dim FR As New frmTENDER
        FR.Stopload = True
        FR.Bank = Bank
        FR.Term = Term
        FR.BankName = BankName
        FR.Type = "Sales"
        FR.CardType = CardTYpe
        FR.UPIService = UPIService
        FR.TUPI.Text = UPI
        FR.TChequeno.Text = ChequeNo
        If ChequeDate <> "NULL" Then FR.TChequedate.EditValue = CDate(ChequeDate)
        FR.TCash.Text = CashReceipt
        FR.Account = Val(Nametxt.Tag)
        FR.TCard.Text = Card
        FR.TCheque.Text = Cheque
        FR.TVoucher.Text = Voucher
        FR.Titletxt.Text = Val(LAmount.Text)
        FR.Stopload = False
        If FR.ShowDialog = Windows.Forms.DialogResult.OK Then
            BankName = FR.TBankName.Text
            Bank = Val(FR.TBankName.Tag)
            Term = FR.TMode.Text
            LMode.Text = Term
            BankName = FR.BankName
            CardTYpe = FR.TCardType.Text
            UPIService = FR.TUPIService.Text
            UPI = Val(FR.TUPI.Text)
            ChequeNo = FR.TChequeno.Text
            ' A cleared cheque date in the dialog leaves the previous ChequeDate in place.
            If FR.TChequedate.EditValue IsNot Nothing Then ChequeDate = Format(FR.TChequedate.EditValue, "yyyy-MM-dd")
            CashReceipt = Val(FR.TCash.Text)
            Card = Val(FR.TCard.Text)
            Cheque = Val(FR.TCheque.Text)
            Voucher = Val(FR.TVoucher.Text)
            Summations()
        End If
        FR.Dispose()
    End Sub

    ''' <summary>
    ''' Lets the user pick a receipt of the current date and user, then passes its ID to
    ''' Set_PrintInfo with the form's type label. Any exception is swallowed.
    ''' </summary>
    Private Sub BTNReprint_Click(sender As Object, e As EventArgs) Handles BTNReprint.Click
        Try
            Using FS As New SEARCHDIALOG
                FS.Tag = "RECEIPT"
                FS.AccessibleDescription = " And Date='" & Format(DateValue, "yyyy-MM-dd") & "' And Username='" & MainForm.Username.Tag & "'"
                If FS.ShowDialog = Windows.Forms.DialogResult.OK Then
                    General_Class.Set_PrintInfo(TSType.Text, FS.SEARCHTXT.Text, False)
                End If
            End Using
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PGrid_MouseClick(sender As Object, e As MouseEventArgs) Handles PGrid.MouseClick
        Try
            If PGrid.Columns(PGrid.CurrentCell.ColumnIndex).Name = Chkselect.Name Then
                ' A click in the selection column sends a Right arrow, moving the cursor to the
                ' next cell.
                SendKeys.Send("{RIGHT}")
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TVNo_Click(sender As Object, e As System.EventArgs) Handles TVNo.Click
        ' Only a new receipt can take a typed number, and only one not already in
        ' Feesreceipt_Header. An empty entry, which InputBox also returns on cancel, keeps the
        ' generated number.
        If Mode = "NEW" Then
            Dim VNO As String = InputBox("Enter VNo?", "VNo", TVNo.Text)
            If VNO <> "" AndAlso General_Class.SingleInteger("Select Count(*) from Feesreceipt_Header where vno='" & Replace(VNO, "'", "''") & "'", False) = 0 Then
                TVNo.Text = VNO
                TVNo.Tag = VNO
            End If
        End If
    End Sub
End Class
