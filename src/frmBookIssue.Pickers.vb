Partial Class frmBookIssue

    ''' <summary>Shows a date on a date label: Text dd/MM/yyyy, Tag yyyy-MM-dd (what the save writes).</summary>
    Public Sub SetDate(Box As Control, Day As Date)
        Box.Text = Format(Day, "dd/MM/yyyy")
        Box.Tag = Format(Day, "yyyy-MM-dd")
    End Sub

    ''' <summary>Shows the chosen student (Master_Student.ID) with address and phone, and the books the student has out.</summary>
    Public Sub SetStudent(StudentID As Integer)
        Dim DT As DataTable = General_Class.Param_Datatable("Select Name,AdmissionNo,Presentaddress,Phone From Master_Student Where ID=@p0", StudentID)
        If DT.Rows.Count = 0 Then Exit Sub
        LAccount.Tag = StudentID
        LAccount.Text = DT.Rows(0)("Name").ToString & " (" & DT.Rows(0)("AdmissionNo").ToString & ")"
        LAddress.Text = DT.Rows(0)("Presentaddress").ToString
        LPhone.Text = DT.Rows(0)("Phone").ToString
        LoadPaid()
    End Sub

    Private Sub frmBookIssue_Dates(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A new slip starts today, with the books due back in a week.
        If Convert.ToString(LDate.Tag) = "" Then SetDate(LDate, Today)
        If Convert.ToString(ReturnDate.Tag) = "" Then SetDate(ReturnDate, CDate(LDate.Tag).AddDays(7))
        If Val(LAccount.Tag) = 0 Then LAccount.Text = "(choose)" : LAddress.Text = "" : LPhone.Text = ""
    End Sub

    Private Sub DGV_Changed(sender As Object, e As EventArgs) Handles DGV.CellValueChanged, DGV.RowsRemoved
        ' Books added or removed change the slip's total as an edited quantity does.
        Summary()
    End Sub

    Private Sub LAccount_Click(sender As Object, e As EventArgs) Handles LAccount.Click
        Using FRM As New FRMSEARCHDIALOG
            FRM.Tag = "Fees Student"
            FRM.Text = "Student"
            If FRM.ShowDialog = Windows.Forms.DialogResult.OK AndAlso Val(FRM.SEARCHTXT.Tag) <> 0 Then
                SetStudent(Val(FRM.SEARCHTXT.Tag))
            End If
        End Using
    End Sub

    Private Sub Dates_Click(sender As Object, e As EventArgs) Handles LDate.Click, ReturnDate.Click
        Dim Box As Control = CType(sender, Control)
        Using FRM As New frmDate
            If Convert.ToString(Box.Tag) <> "" Then FRM.MCalender.SetDate(CDate(Box.Tag))
            If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then SetDate(Box, FRM.MCalender.SelectionStart)
        End Using
    End Sub
End Class
