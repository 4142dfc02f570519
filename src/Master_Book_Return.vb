''' <summary>
''' "Books Return": the books issued and not yet returned, of every student or of the one chosen
''' with Student; ticking books and pressing Return sets their Lib_BookIssue.Returnedon to the
''' return date.
''' </summary>
Public Class Master_Book_Return
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GV As New DataGridView
    Friend WithEvents BTNSTUDENT As New Button
    Friend WithEvents BTNALL As New Button
    Friend WithEvents TReturnDate As New DateTimePicker
    Friend WithEvents BTNRETURN As New Button
    Public StudentID As Integer = 0
    Private Bar As New FlowLayoutPanel

    Public Sub New()
        GV.Dock = DockStyle.Fill
        GV.AllowUserToAddRows = False
        GV.RowHeadersVisible = False
        TReturnDate.Format = DateTimePickerFormat.Custom
        TReturnDate.CustomFormat = "dd/MM/yyyy"
        TReturnDate.Width = 110
        TReturnDate.Value = Today
        BTNSTUDENT.Text = "&Student"
        BTNALL.Text = "&All"
        BTNRETURN.Text = "&Return"
        Bar.Dock = DockStyle.Top
        Bar.Height = 34
        Bar.Controls.AddRange(New Control() {BTNSTUDENT, BTNALL, New Label With {.Text = "Return Date", .AutoSize = True}, TReturnDate, BTNRETURN})
        Controls.AddRange(New Control() {GV, Bar})
        ClientSize = New Size(760, 460)
    End Sub

    Private Sub Master_Book_Return_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadBooks()
    End Sub

    Public Sub LoadBooks()
        ' Only lines with no Returnedon are listed, ordered by student name, issue date and Id. A
        ' null Qty shows as 1, and Due is the line's Returndate.
        Dim DT As DataTable = Param_Datatable("Select I.Id As ID,I.Date,I.VNo,S.AdmissionNo As AdmNo,S.Name As Student,B.Name As Book,IsNull(I.Qty,1) As Qty,I.Returndate As Due" &
                                              " From Lib_BookIssue I Left Join Master_Student S On S.ID=I.Student Left Join Master_Book B On B.ID=I.BookName" &
                                              " Where I.Returnedon Is Null And (@p0=0 Or I.Student=@p0) Order By S.Name,I.Date,I.Id", StudentID)
        ' A Boolean column is inserted at position 0 and every row is set to False, so the tick
        ' box is the first grid column and each row starts unticked.
        DT.Columns.Add("Returned", GetType(Boolean)).SetOrdinal(0)
        For Each R As DataRow In DT.Rows
            R("Returned") = False
        Next
        GV.DataSource = DT
        For Each C As DataGridViewColumn In GV.Columns
            ' Every column but Returned is read-only, so the tick is the only edit the user can
            ' make.
            C.ReadOnly = C.Name <> "Returned"
        Next
        If GV.Columns.Contains("ID") Then GV.Columns("ID").Visible = False
    End Sub

    Private Sub BTNSTUDENT_Click(sender As Object, e As EventArgs) Handles BTNSTUDENT.Click
        Using FRM As New FRMSEARCHDIALOG
            FRM.Tag = "All Fees Student"
            FRM.Text = "Student"
            If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The search dialog hands back the student's ID in SEARCHTXT.Tag and the name in
                ' its Text; the name goes into the window title.
                StudentID = Val(FRM.SEARCHTXT.Tag)
                Text = "Books Return - " & FRM.SEARCHTXT.Text
                LoadBooks()
            End If
        End Using
    End Sub

    Private Sub BTNALL_Click(sender As Object, e As EventArgs) Handles BTNALL.Click
        StudentID = 0
        LoadBooks()
    End Sub

    Private Sub BTNRETURN_Click(sender As Object, e As EventArgs) Handles BTNRETURN.Click
        ' EndEdit commits a tick still being edited in the current cell, so the loop below sees
        ' it.
        GV.EndEdit()
        Dim Ticked As New List(Of DataGridViewRow)
        For Each R As DataGridViewRow In GV.Rows
            ' Rows whose tick is empty, null or False are passed over.
            If R.Cells("Returned").Value Is Nothing OrElse IsDBNull(R.Cells("Returned").Value) OrElse Not CBool(R.Cells("Returned").Value) Then Continue For
            ' Any ticked book issued after the return date stops the whole action before anything
            ' is written; for example, a book issued 12/05 with a return date of 10/05 shows the
            ' message and no row is updated.
            If Not IsDBNull(R.Cells("Date").Value) AndAlso CDate(R.Cells("Date").Value).Date > TReturnDate.Value.Date Then
                MsgBox(R.Cells("Book").Value & " was issued on " & Format(R.Cells("Date").Value, "dd/MM/yyyy") & ", the return date cannot be before it", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            Ticked.Add(R)
        Next
        If Ticked.Count = 0 Then
            MsgBox("Tick the books returned", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim Count As Integer = 0
        For Each R As DataGridViewRow In Ticked
            ' The Returnedon Is Null condition leaves a line returned since the list loaded
            ' untouched. Count adds only updates that Param_Execute reports as True, so the
            ' message can show fewer than were ticked.
            If Param_Execute("Update Lib_BookIssue Set Returnedon=@p0 Where Id=@p1 And Returnedon Is Null", TReturnDate.Value.Date, CInt(R.Cells("ID").Value)) Then Count += 1
        Next
        MsgBox(Count & " Book(s) Returned", MsgBoxStyle.Information)
        LoadBooks()
    End Sub
End Class
