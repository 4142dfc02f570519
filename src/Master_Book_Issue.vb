''' <summary>
''' "Books Issue": the issue slips (one row a slip number) of a period; New opens an empty
''' frmBookIssue, Edit (or a double click) opens the chosen slip, Print prints it.
''' </summary>
Public Class Master_Book_Issue
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GV As New DataGridView
    Friend WithEvents TFrom As New DateTimePicker
    Friend WithEvents TTo As New DateTimePicker
    Friend WithEvents BTNNEW As New Button
    Friend WithEvents BTNEDIT As New Button
    Friend WithEvents BTNPRINT As New Button
    Private Bar As New FlowLayoutPanel

    Public Sub New()
        GV.Dock = DockStyle.Fill
        GV.ReadOnly = True
        GV.AllowUserToAddRows = False
        ' Full-row, single selection makes the current cell's row the one slip that Edit and Print
        ' act on.
        GV.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        GV.MultiSelect = False
        GV.RowHeadersVisible = False
        For Each P As DateTimePicker In {TFrom, TTo}
            P.Format = DateTimePickerFormat.Custom
            P.CustomFormat = "dd/MM/yyyy"
            P.Width = 110
        Next
        ' The list opens on the last month up to today; for example, on 15/03 it covers 15/02 to
        ' 15/03.
        TFrom.Value = Today.AddMonths(-1)
        TTo.Value = Today
        BTNNEW.Text = "&New"
        BTNEDIT.Text = "&Edit"
        BTNPRINT.Text = "&Print"
        Bar.Dock = DockStyle.Top
        Bar.Height = 34
        Bar.Controls.AddRange(New Control() {New Label With {.Text = "From", .AutoSize = True}, TFrom, New Label With {.Text = "To", .AutoSize = True}, TTo, BTNNEW, BTNEDIT, BTNPRINT})
        Controls.AddRange(New Control() {GV, Bar})
        ClientSize = New Size(760, 460)
    End Sub

    Private Sub Master_Book_Issue_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadSlips()
    End Sub

    Private Sub Period_Changed(sender As Object, e As EventArgs) Handles TFrom.ValueChanged, TTo.ValueChanged
        ' Setting TFrom and TTo in the constructor raises ValueChanged before the form has a
        ' handle. This check skips those calls, so the first query runs from Load.
        If IsHandleCreated Then LoadSlips()
    End Sub

    Public Sub LoadSlips()
        ' Rows are grouped by VNo, one per slip. Books sums Qty, with a null Qty counting as 1,
        ' and NotReturned sums only lines with no Returnedon. Min picks the slip's first Id, date,
        ' student and return date. The upper bound is the day after TTo, compared with a strict <,
        ' so times anywhere on TTo's day are included; for example, TTo 10/05 gives I.Date < 11/05
        ' 00:00.
        GV.DataSource = Param_Datatable("Select Min(I.Id) As ID,I.VNo,Min(I.Date) As Date,Min(S.Name) As Student,Min(S.AdmissionNo) As AdmNo,Sum(IsNull(I.Qty,1)) As Books," &
                                        "Sum(Case When I.Returnedon Is Null Then IsNull(I.Qty,1) Else 0 End) As NotReturned,Min(I.Returndate) As Returndate" &
                                        " From Lib_BookIssue I Left Join Master_Student S On S.ID=I.Student" &
                                        " Where I.Date>=@p0 And I.Date<@p1 Group By I.VNo Order By Min(I.Date),Min(I.Id)", TFrom.Value.Date, TTo.Value.Date.AddDays(1))
        ' ID stays in the grid but hidden, because Edit reads it from the current row.
        If GV.Columns.Contains("ID") Then GV.Columns("ID").Visible = False
    End Sub

    Private Sub BTNNEW_Click(sender As Object, e As EventArgs) Handles BTNNEW.Click
        Using FRM As New frmBookIssue
            FRM.ShowDialog()
        End Using
        ' The list is reloaded whatever the dialog's result, so a slip saved there appears.
        LoadSlips()
    End Sub

    Private Sub BTNEDIT_Click(sender As Object, e As EventArgs) Handles BTNEDIT.Click, GV.CellDoubleClick
        If GV.CurrentCell Is Nothing Then Exit Sub
        ' ID is the slip's smallest line Id, from Min(I.Id) in LoadSlips. That line's VNo, date,
        ' student and return date seed the dialog.
        Dim ID As Integer = Val(GV.Rows(GV.CurrentCell.RowIndex).Cells("ID").Value)
        Dim DT As DataTable = Param_Datatable("Select VNo,Date,Student,Returndate From Lib_BookIssue Where Id=@p0", ID)
        ' If that line no longer exists since the list was loaded, nothing opens.
        If DT.Rows.Count = 0 Then Exit Sub
        Using FRM As New frmBookIssue
            ' ID (the slip's first line) opens the slip I_VNo for editing; its lines keep their own Ids.
            FRM.ID = ID
            FRM.I_VNo = DT.Rows(0)("VNo").ToString
            FRM.LVNo.Text = FRM.I_VNo
            ' Null fields are skipped, leaving the dialog's own values for them.
            If Not IsDBNull(DT.Rows(0)("Date")) Then FRM.SetDate(FRM.LDate, DT.Rows(0)("Date"))
            If Not IsDBNull(DT.Rows(0)("Returndate")) Then FRM.SetDate(FRM.ReturnDate, DT.Rows(0)("Returndate"))
            If Not IsDBNull(DT.Rows(0)("Student")) Then FRM.SetStudent(DT.Rows(0)("Student"))
            FRM.ShowDialog()
        End Using
        LoadSlips()
    End Sub

    Private Sub BTNPRINT_Click(sender As Object, e As EventArgs) Handles BTNPRINT.Click
        If GV.CurrentCell Is Nothing Then Exit Sub
        ' The slip is printed by its VNo, read from the current row, under the BOOKISSUE key.
        General_Class.Set_PrintInfo("BOOKISSUE", GV.Rows(GV.CurrentCell.RowIndex).Cells("VNo").Value.ToString, False)
    End Sub
End Class
