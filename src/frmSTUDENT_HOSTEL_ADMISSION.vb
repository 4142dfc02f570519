''' <summary>
''' Hostel Students: the students with Hostel ticked, their room (Master_Hostelroom) and join
''' date. Admit asks for a student, a room and the join date; Relieve takes the chosen student
''' out of the hostel. A room holds at most its MaxPersons (0 = no limit). New Room and Edit Room
''' (a room picked as Admit picks it) ask the room's Name (required), Max Persons, Assets and Room Size.
''' </summary>
Public Class frmSTUDENT_HOSTEL_ADMISSION
    Inherits Form

    Friend WithEvents BTNNew As New Button With {.Text = "Admit", .Dock = DockStyle.Left}
    Friend WithEvents BTNRelieve As New Button With {.Text = "Relieve", .Dock = DockStyle.Left}
    Friend WithEvents BTNNewRoom As New Button With {.Text = "New Room", .Dock = DockStyle.Left}
    Friend WithEvents BTNEditRoom As New Button With {.Text = "Edit Room", .Dock = DockStyle.Left}
    Friend WithEvents DGV As DataGridView = NewListGrid()

    Public Sub New()
        Dim top As New Panel With {.Dock = DockStyle.Top, .Height = 30}
        ' Docked controls are laid out from the last in the collection to the first, so adding
        ' Admit last puts it at the far left and the row reads Admit, Relieve, New Room, Edit
        ' Room.
        top.Controls.AddRange({BTNEditRoom, BTNNewRoom, BTNRelieve, BTNNew})
        DGV.BackgroundColor = Color.Cornsilk
        Controls.Add(DGV)
        ' The panel is added after the grid so it docks first, and the grid is laid out in the
        ' space left below it.
        Controls.Add(top)
        ClientSize = New Size(800, 420)
        Text = "Hostel Students"
    End Sub

    Private Sub frmSTUDENT_HOSTEL_ADMISSION_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadData()
    End Sub

    Public Sub LoadData()
        ' Left joins keep hostel students that have no class, section or room, with blanks in
        ' those columns. Style 103 prints the join date as dd/mm/yyyy, and a NULL Hostel counts as
        ' not in the hostel.
        DGV.DataSource = Get_Datatable("Select S.ID,S.AdmissionNo,S.Name,C.Name as Class,SE.Name as Section,H.Name as Room,Convert(NVarchar(20),S.HostelJoinDate,103) as [Join Date]" &
            " From Master_Student S Left Join Master_Class C On C.ID=S.Class Left Join Master_Section SE On SE.ID=S.Section Left Join Master_Hostelroom H On H.ID=S.HostelRoomNo" &
            " Where IsNull(S.Hostel,0)<>0 Order By H.Name,S.Name")
        ' The ID column stays in the data, hidden, because Relieve reads it from the current row.
        If DGV.Columns.Contains("ID") Then DGV.Columns("ID").Visible = False
    End Sub

    Private Sub BTNNew_Click(sender As Object, e As EventArgs) Handles BTNNew.Click
        Dim admission As String = Studentsearch(False, "Hostel Student")
        If admission = "" Then Exit Sub
        ' The Hostel flag comes back with NULL read as 0, so the check below treats a flag that
        ' was never set as not admitted.
        Dim student As DataRow = Param_Datatable("Select ID,IsNull(Hostel,0) as Hostel From Master_Student Where AdmissionNo=@p0", admission).Rows(0)
        If Val(student("Hostel")) <> 0 Then MsgBox("Already in Hostel") : Exit Sub
        Dim room As Integer
        Using frm As New frmSEARCH
            frm.Query = "SELECT ID,Name,MaxPersons,Assert,RoomSize  FROM [Master_Hostelroom]  Where Name Like '#values#%'  Order By Name"
            If frm.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            ' Val turns an empty or non-numeric pick into 0, and the next line rejects 0.
            room = CInt(Val(frm.QuotaID))
        End Using
        If room = 0 Then MsgBox(" Required Hostel Room") : Exit Sub
        Dim places As Integer = SingleInteger("Select IsNull(MaxPersons,0) From Master_Hostelroom Where ID=" & room)
        ' A capacity of 0 or NULL skips the check. With MaxPersons 3, a room that already holds 3
        ' students counts 3 >= 3 and is refused, while 2 occupants let the admission through. The
        ' count uses the same Hostel rule as the list.
        If places > 0 AndAlso SingleInteger("Select Count(*) From Master_Student Where IsNull(Hostel,0)<>0 And HostelRoomNo=" & room) >= places Then MsgBox("Room Full") : Exit Sub
        Dim joined As Date
        Using frm As New frmDatesearch
            If frm.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            ' .Date drops the time of day, so only the calendar day is stored.
            joined = frm.MCalender.Value.Date
        End Using
        Param_Execute("Update Master_Student Set Hostel=1,HostelRoomNo=@p0,HostelJoinDate=@p1 Where ID=@p2", room, joined, CInt(student("ID")))
        LoadData()
    End Sub

    Private Sub BTNRelieve_Click(sender As Object, e As EventArgs) Handles BTNRelieve.Click
        If DGV.CurrentRow Is Nothing Then Exit Sub
        If MsgBox("Confirm to Relieve " & Convert.ToString(DGV.CurrentRow.Cells("Name").Value) & " from the Hostel?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        ' Clearing the room and join date along with the flag takes the student off the list and
        ' frees the place that is counted when the next student is admitted to that room.
        Param_Execute("Update Master_Student Set Hostel=0,HostelRoomNo=Null,HostelJoinDate=Null Where ID=@p0", CInt(DGV.CurrentRow.Cells("ID").Value))
        LoadData()
    End Sub

    Private Sub BTNRoom_Click(sender As Object, e As EventArgs) Handles BTNNewRoom.Click, BTNEditRoom.Click
        Const RoomSql As String = "Select ID,Name,MaxPersons,Assert,RoomSize From Master_Hostelroom Where ID=@p0"
        ' A new row made from the room table's columns has DBNull in every field. New Room
        ' therefore starts with empty prompts, and its null ID later selects the insert. The ID 0
        ' query only supplies the columns.
        Dim room As DataRow = Param_Datatable(RoomSql, 0).NewRow()
        If sender Is BTNEditRoom Then
            Using frm As New frmSEARCH
                frm.Query = "SELECT ID,Name,MaxPersons,Assert,RoomSize  FROM [Master_Hostelroom]  Where Name Like '#values#%'  Order By Name"
                If frm.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
                room = Param_Datatable(RoomSql, CInt(Val(frm.QuotaID))).Rows(0)
            End Using
        End If
        ' Convert.ToString turns DBNull into an empty string for the default. A blank or cancelled
        ' name ends without saving.
        Dim roomName As String = InputBox("Room Name", "Hostel Room", Convert.ToString(room("Name"))).Trim
        If roomName = "" Then Exit Sub
        ' Val keeps the leading number, so "4 beds" gives 4, and text with no number gives 0,
        ' which means no limit.
        Dim places As Integer = CInt(Val(InputBox("Max Persons (0 = no limit)", "Hostel Room", Convert.ToString(room("MaxPersons")))))
        Dim assets As String = InputBox("Assets", "Hostel Room", Convert.ToString(room("Assert")))
        Dim roomSize As String = InputBox("Room Size", "Hostel Room", Convert.ToString(room("RoomSize")))
        ' A null ID means the row was never loaded from the table, so this is a new room. An
        ' edited room keeps its ID and is updated.
        If IsDBNull(room("ID")) Then
            Param_Execute("Insert Into Master_Hostelroom(Name,MaxPersons,Assert,RoomSize) Values(@p0,@p1,@p2,@p3)", roomName, places, assets, roomSize)
        Else
            Param_Execute("Update Master_Hostelroom Set Name=@p0,MaxPersons=@p1,Assert=@p2,RoomSize=@p3 Where ID=@p4", roomName, places, assets, roomSize, room("ID"))
        End If
        LoadData()
    End Sub
End Class
