Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraLayout
''' <summary>
''' Lists the fee receipts that the logged-in user entered on one selected date, and keeps a running
''' total of their amounts. From the list you can open the receipt editor to create or edit a
''' receipt, or print one. The load step reads an option flag, sets the date label to today and
''' fills the grid. LDate.Tag holds the selected date in yyyy-MM-dd form, and the grid query, the
''' new-receipt path and the date picker all share it. The edit path and the admin-password search
''' both go through LoadPurchase, and the grid refreshes after each editor dialog closes with a
''' relevant result.
''' </summary>
Public Class Main_Feesreceipt
    Inherits DevExpress.XtraEditors.XtraForm

    Public Salestype_Tag As Integer = 0
    Public Salestype_Text As String = ""
    ''' <summary>
    ''' Set from the general options at load; a value of 1 makes the student search use the "All
    ''' Fees Student" list, and any other value uses "Fees Student".
    ''' </summary>
    Dim SHOW_ALL_STUDENT_FEESRECEIPT As Integer = 0

    Private Sub PanelControl17_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub BTNNEw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Newreturn.Click


    End Sub

    Private Sub Main_Feesreceipt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Ctrl+N runs the same path as the New Receipt button.
        If My.Computer.Keyboard.CtrlKeyDown Then
            If e.KeyCode = Keys.N Then
                BTNNewReceipt_Click(sender, e)

            End If
        End If

    End Sub

    Private Sub Master_Order_Jwellary_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Val turns a missing or non-numeric option into 0, so the default is the "Fees Student"
        ' list.
        SHOW_ALL_STUDENT_FEESRECEIPT = Val(MAINFORM.GENERAL_OPTIONS_1.Item("SHOW_ALL_STUDENT_FEESRECEIPT"))

        ' Text holds the display form (dd-MM-yyyy), while Tag holds the yyyy-MM-dd form that the
        ' SQL filter and the receipt editor use.
        LDate.Text = Format(Today.Date, "dd-MM-yyyy")
        LDate.Tag = Format(Today.Date, "yyyy-MM-dd")

        LoadData()

    End Sub

    Public Sub LoadData()


        Try

            Dim Dt As New DataTable
            ' Correlated subqueries resolve the student name, admission number, class and section
            ' through Master_Student, and count the body lines that share the voucher number. Rows
            ' are filtered by the current user's numeric tag and the selected date, newest voucher
            ' first.
            Dt = General_Class.Get_Datatable("Select ID,VNo,(Select Name from Master_Student where ID=H.Student) as Student,(Select Admissionno from Master_Student where ID=H.Student) as Admno,(Select Name from Master_Class Where ID=(Select Class from Master_Student where ID=H.Student)) as Class,(Select Name from Master_Section Where ID=(Select Section from Master_Student where ID=H.Student)) as Section,Mode,(Select Count(*) from Feesreceipt_Body Where vno=h.vno) as No,Amount from Feesreceipt_header H  where Username='" & Val(DirectCast(MAINFORM.Username, DevExpress.XtraBars.BarItem).Tag) & "' and date='" & LDate.Tag & "' Order By VNo  Desc ")
            GV.Rows.Clear()
            ' i tracks the index of the row just added; it stays equal to J because each record
            ' adds exactly one row.
            Dim i As Integer = 0

            LAmount.Text = 0


            For J As Integer = 0 To Dt.Rows.Count - 1

                GV.Rows.Add()
                ' The row Tag keeps the header ID so the Edit click can reopen this receipt.
                GV.Rows(i).Tag = Val(Dt.Rows(J).Item("ID"))
                GV.Rows(i).Cells(VNo.Name).Value = Dt.Rows(J).Item("VNo")

                GV.Rows(i).Cells(Student.Name).Value = Dt.Rows(J).Item("Student")
                GV.Rows(i).Cells(Admno.Name).Value = Dt.Rows(J).Item("admno")

                GV.Rows(i).Cells(ClassV.Name).Value = Dt.Rows(J).Item("Class")
                GV.Rows(i).Cells(SectionV.Name).Value = Dt.Rows(J).Item("Section")

                GV.Rows(i).Cells(No.Name).Value = Val(Dt.Rows(J).Item("no"))
                GV.Rows(i).Cells(Amount.Name).Value = Val(Dt.Rows(J).Item("Amount"))
                GV.Rows(i).Cells(Mode.Name).Value = Dt.Rows(J).Item("Mode")

                GV.Rows(i).Cells(PrintButton.Name).Value = "PRINT"
                GV.Rows(i).Cells(Editbutton.Name).Value = "EDIT"

                GV.Rows(i).Cells(Editbutton.Name).Style.ForeColor = Color.White
                GV.Rows(i).Cells(Editbutton.Name).Style.BackColor = Color.Green
                GV.Rows(i).Cells(Editbutton.Name).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                ' Running total: amounts of 500 then 250 leave the label showing 750.
                LAmount.Text = Val(LAmount.Text) + Val(GV.Rows(i).Cells(Amount.Name).Value)

                i = i + 1
            Next


        Catch ex As Exception


        End Try

    End Sub

    ''' <summary>
    ''' Opens the receipt editor for an existing ID with the fees-receipt type text and tag, and
    ''' reloads the grid only when the editor returns OK.
    ''' </summary>
    Public Sub LoadPurchase(ByVal ID As Integer)

        Dim FRM As New frm_receipt
        FRM.Id = Val(ID)
        FRM.TSType.Text = "Feesreceipt_1"
        FRM.TSType.Tag = 10

        If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
            LoadData()

        End If

    End Sub

    Private Sub PGrid_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GV.CellClick

        ' Header cells report an index of -1, so those clicks are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

        If GV.Columns(e.ColumnIndex).Name = Editbutton.Name Then

            Try
                LoadPurchase(Val(GV.Rows(e.RowIndex).Tag))

            Catch ex As Exception

            End Try

        End If

        If GV.Columns(e.ColumnIndex).Name = PrintButton.Name Then
            ' Printing goes by voucher number, not by the row's ID tag.
            General_Class.Set_PrintInfo("Feesreceipt_1", GV.Rows(e.RowIndex).Cells(VNo.Name).Value, False)
        End If

    End Sub

    Private Sub LDate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LDate.Click

        Try

            Dim MCForm As New DATESEARCH

            Dim ob = sender.Tag
            ' The calendar opens on the currently selected date.
            MCForm.MCalender.SetDate(ob)
            If MCForm.ShowDialog = Windows.Forms.DialogResult.OK Then

                ' Tag and Text are updated together so the query filter and the displayed date
                ' stay in step.
                sender.Tag = Format(MCForm.MCalender.SelectionStart.Date, "yyyy-MM-dd")
                sender.Text = Format(MCForm.MCalender.SelectionStart.Date, "dd-MM-yyyy")
                sender.AccessibleName = Format(MCForm.MCalender.SelectionStart.Date, "yy/MMM")
                sender.AccessibleDescription = Format(Today.Date, "yyyy-MM-dd hh:mm ttt")

                LoadData()
            End If

        Catch ex As Exception

        End Try


    End Sub

    Private Sub BTNNewReceipt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNNewReceipt.Click

        ' If the search dialog throws, the catch swallows it and the editor still opens with an
        ' empty name and ID 0; a cancelled search exits before the editor.
        Dim ID As String = 0
        Dim Name As String = ""

        Try
            Using FRM As New FRMSEARCHDIALOG

                If SHOW_ALL_STUDENT_FEESRECEIPT = 1 Then
                    FRM.Table_Name = "All Fees Student"
                    FRM.Tag = "All Fees Student"
                Else
                    FRM.Table_Name = "Fees Student"
                    FRM.Tag = "Fees Student"
                End If

                If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Name = FRM.SEARCHTXT.Text
                    ID = FRM.SEARCHTXT.Tag
                Else
                    Exit Sub
                End If
            End Using
        Catch ex As Exception
        End Try

        Dim FRM1 As New frm_receipt
        ' The editor gets a long display date plus the yyyy-MM-dd value in DateValue.
        FRM1.TDate.Text = Format(CDate(Me.LDate.Tag), "dddd dd,MMMM,yyyy")
        FRM1.DateValue = Me.LDate.Tag
        FRM1.Nametxt.Text = Name
        FRM1.Nametxt.Tag = ID
        FRM1.TSType.Text = "Feesreceipt_1"
        FRM1.TSType.Tag = 10


        ' The list reloads on either OK or Abort; any other result leaves it as it is.
        Dim Resutlt As System.Windows.Forms.DialogResult = FRM1.ShowDialog
        If Resutlt = Windows.Forms.DialogResult.OK Then
            Me.LoadData()
        ElseIf Resutlt = Windows.Forms.DialogResult.Abort Then
            Me.LoadData()

        End If

    End Sub

    Private Sub LabelControl2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSearch.Click

        Dim PASSOWRD_FORM As New PASSWORDFORM

        If PASSOWRD_FORM.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' Both sides are lowercased, so the comparison ignores case; one matching ADMIN row is
            ' enough, and rows with a null password are skipped.
            Dim EnteredPassword As String = PASSOWRD_FORM.TextBox1.Text.ToLower
            Dim PasswordMatched As Boolean = False
            Dim AdminUsers As DataTable = General_Class.Get_Datatable("Select Password  from Master_User Where UserType ='ADMIN'")
            If AdminUsers IsNot Nothing Then
                For Each AdminRow As DataRow In AdminUsers.Rows
                    If Not IsDBNull(AdminRow.Item("Password")) AndAlso AdminRow.Item("Password").ToString.ToLower = EnteredPassword Then
                        PasswordMatched = True
                        Exit For
                    End If
                Next
            End If
            If PasswordMatched Then

                Using FRM As New FRMSEARCHDIALOG

                    ' In this search mode, the selected entry's Tag is passed as the receipt ID to
                    ' LoadPurchase.
                    FRM.Tag = "INVOICE_PURCHASE"

                    If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
                        LoadPurchase(Val(FRM.SEARCHTXT.Tag))
                    End If
                End Using


            End If

        End If

    End Sub

    Private Sub BTNEstimate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNRefresh.Click

        ' Refresh reruns the load step, so it rereads the option, resets the date to today and
        ' reloads the grid.
        Master_Order_Jwellary_Load(Nothing, Nothing)

    End Sub


End Class
