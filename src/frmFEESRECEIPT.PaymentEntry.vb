' Loads a student's unpaid fee rows into PGrid and shows the balance or refund for the cash
' entered in TCashreceipt. It also lets the user cycle the payment account with F2 and save with
' End or Home. Template must run before Studentfeesassign, because it sets the ChkSelectVisible
' and ChkReceiptVisible flags that the loading loop reads. ModeDetails fills ModeList, which the
' F2 handler steps through by index.
Imports System.Math

Partial Public Class frmFEESRECEIPT
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents LLastamount As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label57 As DevExpress.XtraEditors.LabelControl
    Private WithEvents LRefund As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label21 As DevExpress.XtraEditors.LabelControl
    Private WithEvents LOpeningbalance As DevExpress.XtraEditors.LabelControl
    Private WithEvents LAccount As DevExpress.XtraEditors.LabelControl
    Public WithEvents Nametxt As DevExpress.XtraEditors.LabelControl
    Private WithEvents BTNPrint As DevExpress.XtraEditors.LabelControl
    Public WithEvents BTNReprint As DevExpress.XtraEditors.LabelControl

    Private Sub TCashreceipt_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TCashreceipt.GotFocus
        TCashreceipt.BackColor = Color.Orange
    End Sub
    ''' <summary>
    ''' Saving is allowed only when LBalance reads 0. That happens when the cash covers the amount
    ''' exactly and also when it overpays, because an overpayment goes to LRefund instead. End
    ''' passes "PRINT" and Home passes an empty string.
    ''' </summary>
    Private Sub TCashreceipt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TCashreceipt.KeyDown
        If e.KeyCode = Keys.End Then
            If Val(LBalance.Text) = 0 Then BTNSave_Click(sender, e, "PRINT")
        ElseIf e.KeyCode = Keys.Home Then
            If Val(LBalance.Text) = 0 Then BTNSave_Click(sender, e, "")
        End If
    End Sub

    Private Sub TCashreceipt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TCashreceipt.Leave
        TCashreceipt.BackColor = Color.White
    End Sub

    Private Sub TCashreceipt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TCashreceipt.TextChanged
        ' Val turns non-numeric text into 0, so a blank box leaves the whole amount as balance.
        ' For example, amount 1500 and cash 2000 give -500, so balance is 0 and refund is 500.
        Dim Data As Decimal = Val(LAmount.Text) - Val(TCashreceipt.Text)
        ' Both labels are reset first so that at most one of them holds a nonzero value.
        LBalance.Text = 0
        LRefund.Text = 0
        If Data >= 0 Then
            LBalance.Text = Data
        Else
            LRefund.Text = Abs(Data)
        End If
    End Sub
    Private Sub frmFEESRECEIPT_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub
    Private Sub frmCASHRECEIPT_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F9 Then
            BTNStudent_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then
            BTNAdmissionNO_Click(sender, e)
        End If
        If e.KeyCode = Keys.End Then
            TCashreceipt.Focus()
        End If
        If e.KeyCode = Keys.Return Then
            PGrid.Focus()
        End If
        If e.KeyCode = Keys.F2 Then
            Try
                ' LMode.Name is used as a counter for the current position in ModeList. With 3
                ' accounts, the index goes 0, 1, 2, then 3 wraps back to 0.
                LMode.Name = Val(LMode.Name) + 1
                If ModeList.Count <= Val(LMode.Name) Then LMode.Name = 0
                ' If ModeList is empty, Item(0) throws and the empty Catch leaves the mode text
                ' unchanged.
                LMode.Tag = ModeList.Item(CInt(Val(LMode.Name)))

                LMode.Text = General_Class.SingleString("Select Name from Master_Account Where ID='" & Replace(CStr(LMode.Tag), "'", "''") & "'")
                ' Only the "CASH IN HAND" account is shown in black; every other account is
                ' orange-red.
                If LMode.Text = "CASH IN HAND" Then LMode.ForeColor = Color.Black Else LMode.ForeColor = Color.OrangeRed
            Catch ex As Exception

            End Try

        End If
        If e.KeyCode = Keys.F3 Then
            CASHINHAND()
        End If
    End Sub
    Public Sub ModeDetails()
        Dim dtmode As New DataTable
        ModeList.Clear()
        ' Takes non-group accounts of type 1 or 5. An ADMIN user sees all of them; other users see
        ' only accounts whose Username matches their numeric tag. Ordering by ID fixes the F2
        ' cycle order.
        dtmode = General_Class.Get_Datatable(" SELECT ID FROM MASTER_ACCOUNT WHERE ACCOUNTTYPE IN (1,5) AND ('ADMIN'='" & Replace(MAINFORM.Usertype.Caption, "'", "''") & "' OR Username='" & Val(MAINFORM.Username.Tag) & "') AND ISGROUP=0 Order By ID")
        For i As Integer = 0 To dtmode.Rows.Count - 1
            ModeList.Add(dtmode.Rows(i).Item(0))
        Next
    End Sub
    Public Sub Template()
        MAINFORM.SERIALNO_RECEIPT_BILL = Abs(Val(MAINFORM.GENERAL_OPTIONS_1("SERIALNO_RECEIPT_BILL")))
        ' Every column is hidden first, so a column shows only if a GridAdjustment row for
        ' FEESRECEIPT names it with visibility true.
        For C As Integer = 0 To PGrid.ColumnCount - 1
            PGrid.Columns(C).Visible = False
        Next
        Dim Ddata As New DataTable
        Ddata = General_Class.Get_Datatable("Select Field,Width,ISNull(Visiblity,'True') As Visiblity,LabelName,Display_At,IsNull(REadonlyfield,0) as Readonlyfield From GridAdjustment Where GridName='FEESRECEIPT' Order By Display_At")
        For i As Integer = 0 To Ddata.Rows.Count - 1
            ' The Try covers one layout row at a time, so an unknown field name skips just that
            ' row.
            Try
                PGrid.Columns.Item(Ddata.Rows(i).Item(0)).Width = Val(Ddata.Rows(i).Item(1))
                ' A null visibility defaults to 'True' in the query. For ReadOnly, Val of 0 means
                ' editable.
                PGrid.Columns.Item(Ddata.Rows(i).Item(0)).Visible = Ddata.Rows(i).Item(2)
                PGrid.Columns.Item(Ddata.Rows(i).Item(0)).HeaderText = Ddata.Rows(i).Item(3)
                PGrid.Columns.Item(Ddata.Rows(i).Item(0)).DisplayIndex = Val(Ddata.Rows(i).Item(4))
                PGrid.Columns.Item(Ddata.Rows(i).Item(0)).ReadOnly = Val(Ddata.Rows(i).Item(5))
                PGrid.Columns.Item(Ddata.Rows(i).Item(0)).SortMode = DataGridViewColumnSortMode.NotSortable
            Catch ex As Exception

            End Try
        Next
        ' Caches the post-layout visibility of the two columns so that Studentfeesassign can
        ' restore them.
        If Chkselect.Visible Then
            ChkSelectVisible = True
        Else
            ChkSelectVisible = False
        End If
        If Receipt.Visible Then
            ChkReceiptVisible = True
        Else
            ChkReceiptVisible = False
        End If
    End Sub
    Public Sub Studentfeesassign(ByVal stuid As Integer)
        Dim Server As String
        Dim Dt As New DataTable
        PGrid.Rows.Clear()
        Dim Groupname As String = MAINFORM.Usertype.Caption
        ' Groups other than the four named ones get a single space, which adds no filter.
        Server = " "
        If Groupname.ToLower = "hostel" Then
            Server = " And (Groupname='HOSTELFEES' or Groupname='INDIVIDUAL' or Feestype='Hostel Fees') "

        ElseIf Groupname.ToLower = "bookfees" Then
            Server = " And (Groupname='BOOKFEES' or Groupname='SAMACHEERBOOK' or Feestype='Book Fees') "

        ElseIf Groupname.ToLower = "bus" Then
            Server = " And (Groupname='BUSFEES' or  Feestype='Bus Fees')"

        ElseIf Groupname.ToLower = "school" Then
            Server = " And (Groupname Not In ('BOOKFEES','HOSTELFEES','BUSFEES','INDIVIDUAL') And Feestype Not In('Hostel Fees','Book Fees','Bus Fees'))"
        End If

        'classfees
        Dt = General_Class.Get_Datatable("Select ID,(Select Name From Master_Classfees Where ID=s.Classfees ) as Classfees,Classfees as ClassfeesID,Description ,IsNull(Openingbalance,0)+IsNull(Carriedby,0)+IsNull(Amount,0)-IsNull(Discount,0)+ISNULL(Penaltyamount,0 ) as Amount,IsNull(Paid,0) as Paid,Balance from Master_Studentclassfees s Where Student='" & stuid & "' and Balance<>0 " & Server & "  order by id")
        ' Each row's Amount is opening balance + carried + amount − discount + penalty; for
        ' example, 0 + 200 + 1000 − 100 + 50 = 1150. Only rows with a nonzero Balance are
        ' returned.
        For i As Integer = 0 To Dt.Rows.Count - 1
            PGrid.Rows.Add()
            PGrid.Rows(i).Cells("Particular").Value = Dt.Rows(i).Item("Classfees")
            PGrid.Rows(i).Cells("Particular").Tag = Dt.Rows(i).Item("ClassfeesID")
            PGrid.Rows(i).Cells("Description").Value = Dt.Rows(i).Item("Description")
            PGrid.Rows(i).Cells("Amount").Value = Dt.Rows(i).Item("Amount")
            PGrid.Rows(i).Cells("Paid").Value = Dt.Rows(i).Item("Paid")
            PGrid.Rows(i).Cells("Balance").Value = Dt.Rows(i).Item("Balance")
            ' Currentbalance starts equal to Balance and Receipt starts at 0.
            PGrid.Rows(i).Cells("Currentbalance").Value = Dt.Rows(i).Item("Balance")
            PGrid.Rows(i).Cells("Receipt").Value = 0
            ' The row Tag keeps the Master_Studentclassfees ID, and the Particular cell Tag keeps
            ' the class fees ID.
            PGrid.Rows(i).Tag = Dt.Rows(i).Item("ID")
            PGrid.Focus()
            If ChkSelectVisible Then
                PGrid.Columns.Item(Chkselect.Name).Visible = True
            End If
            If Not ChkReceiptVisible Then
                PGrid.Columns.Item(Receipt.Name).Visible = False
            End If
            ' The current cell goes to row 0's Receipt column when that column is visible,
            ' otherwise to the Chkselect column. This is repeated on every pass of the loop.
            If Receipt.Visible Then
                PGrid.CurrentCell = PGrid.Rows(0).Cells("Receipt")
            ElseIf Chkselect.Visible Then
                PGrid.CurrentCell = PGrid.Rows(0).Cells(Chkselect.Name)
            End If

        Next
        ' Runs after the grid is filled, even when the student has no unpaid rows.
        SET_StudentDetails(stuid)

        Summations()
    End Sub

End Class
