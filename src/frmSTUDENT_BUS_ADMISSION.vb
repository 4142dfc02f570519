''' <summary>
''' Bus Students: the Master_BusStudent register (ID No, student, route, join and closed dates).
''' New asks for a student and adds it through frmAdd_Bus_Student; Open (or a double click) edits
''' the row there, and ticking "Close this Bus student" closes it with the closed date.
''' </summary>
Public Class frmSTUDENT_BUS_ADMISSION
    Inherits Form

    Friend WithEvents BTNNew As New Button With {.Text = "New", .Dock = DockStyle.Left}
    Friend WithEvents BTNEdit As New Button With {.Text = "Open", .Dock = DockStyle.Left}
    Friend WithEvents DGV As DataGridView = NewListGrid()

    Public Sub New()
        Dim top As New Panel With {.Dock = DockStyle.Top, .Height = 30}
        ' The buttons dock left in reverse of this order, so New shows leftmost with Open to its
        ' right.
        top.Controls.AddRange({BTNEdit, BTNNew})
        DGV.BackgroundColor = Color.Cornsilk
        Controls.Add(DGV)
        Controls.Add(top)
        ClientSize = New Size(800, 420)
        Text = "Bus Students"
    End Sub

    Private Sub frmSTUDENT_BUS_ADMISSION_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadData()
    End Sub

    Public Sub LoadData()
        ' Style 103 turns the dates into dd/mm/yyyy text. The left joins keep bus rows whose
        ' student or route row is gone, and those rows show blank names.
        DGV.DataSource = Get_Datatable("Select M.ID,M.IDNo as [ID No],S.AdmissionNo,S.Name,R.Name as Route,Convert(NVarchar(20),M.Startdate,103) as [Join Date]," &
            "Convert(NVarchar(20),M.Enddate,103) as [Closed Date],M.Remarks From Master_BusStudent M Left Join Master_Student S On S.ID=M.Student" &
            " Left Join Master_BusRoute R On R.ID=M.BusRoute Order By M.IDNo")
        ' The hidden ID column is what Open and a double click read to pick the row.
        If DGV.Columns.Contains("ID") Then DGV.Columns("ID").Visible = False
    End Sub

    ''' <summary>Shows frmAdd_Bus_Student for row ID (0 = a new row for Student) and writes Master_BusStudent on OK.</summary>
    Public Sub EditBusStudent(ID As Integer, Optional Student As Integer = 0)
        Using frm As New frmAdd_Bus_Student
            If ID <> 0 Then
                frm.LID.Tag = ID
            Else
                ' The next ID No is one past the highest: 57 gives 58, and an empty table gives 1.
                frm.LID.Text = SingleInteger("Select IsNull(Max(IDNo),0)+1 From Master_BusStudent")
                frm.Lname.Tag = Student
                frm.Lname.Text = SingleString("Select AdmissionNo+'-'+Name From Master_Student Where ID=" & Student)
            End If
            ' Cancel leaves before LoadData, so nothing is written and the grid is not reloaded.
            If frm.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            ' Ticked: closed on the date shown; not ticked: a closed row stays closed.
            Dim closed As Object = If(frm.btnclose.Checked, CObj(CDate(frm.enddate.EditValue).Date), Nothing)
            ' For an edit, the stored Enddate is read and written back as it is, so an open row
            ' also stays open.
            If closed Is Nothing AndAlso ID <> 0 Then closed = Param_Datatable("Select Enddate From Master_BusStudent Where ID=@p0", ID).Rows(0)(0)
            ' The array order is the parameter order: @p0 IDNo through @p5 Remarks, with the row
            ' ID last as @p6 for the Update's Where.
            Dim values() As Object = {CInt(Val(frm.LID.Text)), CInt(Val(Convert.ToString(frm.Lname.Tag))), CInt(Val(frm.Tbusroute.EditValue)), CDate(frm.Startdate.EditValue).Date, closed, frm.tRemarks.Text, ID}
            If ID = 0 Then
                Param_Execute("Insert Into Master_BusStudent(IDNo,Student,BusRoute,Startdate,Enddate,Remarks) Values (@p0,@p1,@p2,@p3,@p4,@p5)", values)
            Else
                Param_Execute("Update Master_BusStudent Set IDNo=@p0,Student=@p1,BusRoute=@p2,Startdate=@p3,Enddate=@p4,Remarks=@p5 Where ID=@p6", values)
            End If
        End Using
        LoadData()
    End Sub

    Private Sub BTNNew_Click(sender As Object, e As EventArgs) Handles BTNNew.Click
        Dim admission As String = Studentsearch(False, "Bus Student")
        ' An empty string means the search ended without a choice.
        If admission = "" Then Exit Sub
        Dim student As Integer = CInt(Param_Datatable("Select ID From Master_Student Where AdmissionNo=@p0", admission).Rows(0)(0))
        ' Only a row without an end date blocks a new admission, so a student whose earlier bus
        ' rows are all closed can be added again.
        If SingleInteger("Select Count(*) From Master_BusStudent Where Enddate Is Null And Student=" & student) <> 0 Then
            MsgBox("Already a Bus Student")
            Exit Sub
        End If
        EditBusStudent(0, student)
    End Sub

    Private Sub BTNEdit_Click(sender As Object, e As EventArgs) Handles BTNEdit.Click
        If DGV.CurrentRow IsNot Nothing Then EditBusStudent(CInt(DGV.CurrentRow.Cells("ID").Value))
    End Sub

    Private Sub DGV_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellDoubleClick
        ' Row index -1 is the header row, so double clicks there are ignored.
        If e.RowIndex >= 0 Then EditBusStudent(CInt(DGV.Rows(e.RowIndex).Cells("ID").Value))
    End Sub
End Class
