' Handles keyboard shortcuts on the receipt form, loads the list of accounts the F2 key cycles
' through, and lays out the receipt grid from saved settings. The KeyDown handler sends keys to
' the save, print and tender routines, moves focus to the grid, or steps the payment mode. F2
' cycling reads ModeList, which ModeDetails fills, so ModeDetails has to run before F2 has
' anything to pick. Template hides every grid column, then shows and formats only the ones listed
' in GridAdjustment.
Imports System.Windows.Forms

Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Frames

Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Partial Public Class frm_receipt
    Inherits DevExpress.XtraEditors.XtraForm

    WithEvents AdmissionDatetxt As DevExpress.XtraEditors.LabelControl
    WithEvents Label23 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label24 As DevExpress.XtraEditors.LabelControl
    WithEvents RollNOtxt As DevExpress.XtraEditors.LabelControl
    WithEvents Label46 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label32 As DevExpress.XtraEditors.LabelControl
    WithEvents BTNNetcharges As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label47 As DevExpress.XtraEditors.LabelControl
    WithEvents Label48 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label49 As DevExpress.XtraEditors.LabelControl
    WithEvents Label81 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label45 As DevExpress.XtraEditors.LabelControl
    WithEvents Label57 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    WithEvents Label3 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label11 As DevExpress.XtraEditors.LabelControl
    WithEvents LLastInvoice As DevExpress.XtraEditors.LabelControl
    WithEvents LLastBill As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label52 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label10 As DevExpress.XtraEditors.LabelControl
    WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    WithEvents LTender As DevExpress.XtraEditors.LabelControl
    WithEvents BTN_Tender_F9 As DevExpress.XtraEditors.LabelControl
    WithEvents LRefund As DevExpress.XtraEditors.LabelControl
    WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    WithEvents LTotalBalance As DevExpress.XtraEditors.LabelControl
    WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl

    Private Sub LLastamount_Click(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Each key test is a separate If. End or Ctrl+P saves in "PRINT" mode, and Home or Ctrl+S
    ''' saves with an empty mode string.
    ''' </summary>
    Private Sub frmCASHRECEIPT_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If (e.KeyCode = Keys.End) Or (My.Computer.Keyboard.CtrlKeyDown And e.KeyCode = Keys.P) Then
            BTNSave_Click(sender, e, "PRINT")
        End If
        If (e.KeyCode = Keys.Home) Or (My.Computer.Keyboard.CtrlKeyDown And e.KeyCode = Keys.S) Then
            BTNSave_Click(sender, e, "")
        End If
        If (e.KeyCode = Keys.F9) Then
            BTN_Tender_F9_Click(sender, e)
        End If
        If (e.KeyCode = Keys.Enter) Then
            PGrid.Focus()
        End If
        If (e.KeyCode = Keys.F2) Then
            Try

                ' LMode.Name holds the current ModeList index as text. For example, with 3 modes,
                ' "2" becomes 3, 3 <= 3 wraps it to 0, and the first entry is chosen. An empty
                ' Name gives Val 0, so the first press selects index 1.
                LMode.Name = Val(LMode.Name) + 1
                If ModeList.Count <= Val(LMode.Name) Then
                    LMode.Name = 0
                End If
                ' Tag keeps the account ID and Text shows that account's name. If ModeList is
                ' empty, Item(0) throws, the Catch takes it, and only Name has been reset to 0.
                LMode.Tag = ModeList.Item(Val(LMode.Name))
                LMode.Text = SingleString("Select Name from Master_Account Where ID='" & LMode.Tag & "'")
                ' Accounts other than the cash account are shown in orange-red so they stand out.
                If LMode.Text = "CASH IN HAND" Then
                    LMode.ForeColor = Color.Black
                Else
                    LMode.ForeColor = Color.OrangeRed
                End If
            Catch ex As Exception

            End Try
        End If

        If (e.KeyCode = Keys.F3) Then
            CASHINHAND()
        End If
    End Sub
    ''' <summary>
    ''' Clearing first means repeated calls replace the list instead of adding to it. Admin users
    ''' get every non-group account of type 1 or 5, and other users get only those whose Username
    ''' matches their numeric tag. Ordering by ID fixes the order F2 cycles in.
    ''' </summary>
    Sub ModeDetails()
        Dim Dt_Mode As New DataTable
        ModeList.Clear()
        Dt_Mode = Get_Datatable(" SELECT ID FROM MASTER_ACCOUNT WHERE ACCOUNTTYPE IN (1,5) AND ('ADMIN'='" & MAINFORM.Usertype.Caption & "' OR Username='" & Val(MAINFORM.Username.Tag) & "') AND ISGROUP=0 Order By ID")
        For Roweffect As Integer = 0 To Dt_Mode.Rows.Count - 1
            ModeList.Add(Dt_Mode.Rows(Roweffect).Item(0))
        Next
    End Sub
    Sub Template()
        ' Math.Abs over Val turns a negative setting positive and a non-numeric one into 0.
        MAINFORM.SERIALNO_RECEIPT_BILL = Math.Abs(Val(MAINFORM.GENERAL_OPTIONS_1.Item("SERIALNO_RECEIPT_BILL")))

        ' Hiding every column first leaves any column with no GridAdjustment row hidden.
        For Roweffect As Integer = 0 To PGrid.ColumnCount - 1
            PGrid.Columns(Roweffect).Visible = False
        Next
        Dim DT As New DataTable
        ' Rows with no value default to visible and not read-only. Sorting by Display_At applies
        ' DisplayIndex values in ascending order.
        DT = Get_Datatable("Select Field,Width,ISNull(Visiblity,'True') As Visiblity,LabelName,Display_At,IsNull(REadonlyfield,0) as Readonlyfield From GridAdjustment Where GridName='FEESRECEIPT' Order By Display_At")
        For Roweffect As Integer = 0 To DT.Rows.Count - 1
            ' The Try around each row means a row naming a column the grid lacks is skipped, and
            ' the remaining rows still apply.
            Try
                PGrid.Columns.Item(DT.Rows(Roweffect).Item(0)).Width = Val(DT.Rows(Roweffect).Item(1))
                PGrid.Columns.Item(DT.Rows(Roweffect).Item(0)).Visible = DT.Rows(Roweffect).Item(2)
                PGrid.Columns.Item(DT.Rows(Roweffect).Item(0)).HeaderText = DT.Rows(Roweffect).Item(3)
                PGrid.Columns.Item(DT.Rows(Roweffect).Item(0)).DisplayIndex = Val(DT.Rows(Roweffect).Item(4))
                PGrid.Columns.Item(DT.Rows(Roweffect).Item(0)).ReadOnly = Val(DT.Rows(Roweffect).Item(5))
                PGrid.Columns.Item(DT.Rows(Roweffect).Item(0)).SortMode = DataGridViewColumnSortMode.NotSortable
            Catch ex As Exception

            End Try
        Next
        ' Records the visibility of Chkselect and Receipt in flags as they stand at the time this
        ' runs.
        If Chkselect.Visible = True Then
            ChkSelectVisible = True
        Else
            ChkSelectVisible = False
        End If
        If Receipt.Visible = True Then
            ChkReceiptVisible = True
        Else
            ChkReceiptVisible = False
        End If

    End Sub
End Class
