''' <summary>
''' Edits a school timetable for one chosen class. DGV lays out each section's eight periods against
''' study-day columns. SDGV lists, per section, each subject with its assigned teacher and period
''' count. Picking a class through LClass stores its ID in LClass.Tag and calls ShowData, which
''' rebuilds both grids from TimeTable_ClassPeriod and TimeTable_Classstaff. Clicking a teacher cell
''' in SDGV saves the subject-teacher pairing and moves that subject's booked periods to the
''' teacher. Editing a DGV cell depends on CellBeginEdit first saving the old subject and teacher in
''' form fields, which CellEndEdit uses to reject a clash or to save the cell and recount both
''' teachers' periods through the Staff_All row lookup.
''' </summary>
Public Class frmMaster_Timetable
    ''' <summary>
    ''' Collects the nonzero TimeTable_Classstaff IDs of the SDGV subject rows while ShowData runs.
    ''' </summary>
    Dim Teach_Al As New ArrayList
    ''' <summary>
    ''' Maps class ID, section ID and teacher ID joined as text to that teacher's row index in SDGV;
    ''' for example, class 5, section 12 and teacher 40 give the key "51240". This lets period
    ''' counts change without a rebuild, and only ShowData fills it.
    ''' </summary>
    Dim Staff_All As New SortedList
    ''' <summary>
    ''' Subject ID of the edited cell as it was when editing began; DGV_CellEndEdit declares a local
    ''' of the same name for the new subject, so it reads this one through Me.
    ''' </summary>
    Dim OidV As Integer = 0
    ''' <summary>
    ''' Teacher of the old subject in the edited cell's class and section, kept so that teacher's
    ''' period count can be redone after the edit.
    ''' </summary>
    Dim O_Tid As Integer = 0
    ''' <summary>
    ''' Cell text before editing, written back when a clash rejects the new subject.
    ''' </summary>
    Dim O_Subj As String = ""
    ''' <summary>
    ''' Styles both grids and then loads them; the refresh button reruns this whole handler.
    ''' </summary>
    Private Sub frmClassTimetable_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DGV.GridColor = Color.Green
        DGV.DefaultCellStyle.ForeColor = Color.Black
        DGV.RowTemplate.Height = 15
        SDGV.GridColor = Color.Brown
        SDGV.DefaultCellStyle.ForeColor = Color.Black
        SDGV.RowTemplate.Height = 20
        Call ShowData()
    End Sub
    ''' <summary>
    ''' Clears both grids and both lookups and rebuilds them for the class in LClass.Tag; with no
    ''' class chosen (tag value 0) the grids stay empty.
    ''' </summary>
    Public Sub ShowData()
        Dim DT As New DataTable
        Teach_Al.Clear()
        SDGV.Rows.Clear()
        DGV.Rows.Clear()
        Staff_All.Clear()
        If Val(LClass.Tag) = 0 Then Exit Sub
        Try
            ' Sections are sorted by their names passed through the database function
            ' Dbo.Removechar; the loops below read column 1 as the class and column 2 as the
            ' section ID by position.
            DT = Get_Datatable("select Name,Class,ID as Section from master_Section where class=" & Val(LClass.Tag) & " Order By Dbo.Removechar(Name)")
            ' k follows the row just added, which matches the grid's row index only because the
            ' grid was emptied above.
            Dim k As Integer = 0
            For i = 0 To DT.Rows.Count - 1
                DGV.Rows.Add()
                DGV.Rows(k).Cells(Period.Name).Value = DT.Rows(i).Item(0)
                DGV.Rows(k).DefaultCellStyle.BackColor = Color.Green
                ' Each section opens with a read-only green header row holding only its name in
                ' the Period column, so no edit can start on it.
                DGV.Rows(k).ReadOnly = True
                DGV.Rows(k).DefaultCellStyle.ForeColor = Color.White
                k = k + 1
                ' Eight period rows, numbered 1 to 8, follow each header, and each carries the
                ' class and section IDs that the edit handlers read.
                For j = 0 To 7
                    Dim T As String
                    DGV.Rows.Add()
                    DGV.Rows(k).Cells(Period.Name).Value = j + 1
                    DGV.Rows(k).Cells(DClass.Name).Value = DT.Rows(i).Item(1)
                    DGV.Rows(k).Cells(DSection.Name).Value = DT.Rows(i).Item(2)
                    ' Columns from index 3 onward are days: each column's Name is used as the
                    ' StudyDay value, the cell Tag gets the TimeTable_ClassPeriod ID and the Value
                    ' gets the subject's group name.
                    For c As Integer = 3 To DGV.Columns.Count - 1
                        Dim ID As String = SingleInteger("Select ID  from  TimeTable_ClassPeriod Where Class='" & Val(DGV.Rows(k).Cells(DClass.Name).Value) & "' And Section='" & Val(DGV.Rows(k).Cells(DSection.Name).Value) & "' And Period='" & Val(j + 1) & "' And StudyDay='" & DGV.Columns(c).Name & "'", False)
                        T = SingleString("Select (Select Groupname from GroupTable Where  M.Subject=ID) from  TimeTable_ClassPeriod M Where ID='" & ID & "' ")
                        DGV.Rows(k).Cells(c).Tag = ID
                        DGV.Rows(k).Cells(c).Value = T
                    Next
                    k = k + 1
                Next
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Leaving here keeps the subject grid from being built after a failed timetable load.
            Exit Sub
        End Try
        Try
            Dim DT1 As New DataTable
            DT1 = Get_Datatable("Select ID,GroupName from Grouptable where type='Subject' Order By ID")
            Dim k As Integer = 0
            ' The subject grid reuses the section table DT so its sections match DGV; each section
            ' gets a brown header row and then one row per subject in Grouptable, ordered by ID.
            For i = 0 To DT.Rows.Count - 1
                SDGV.Rows.Add()
                SDGV.Rows(k).Cells(Subject.Name).Value = DT.Rows(i).Item(0)
                SDGV.Rows(k).DefaultCellStyle.BackColor = Color.Brown
                SDGV.Rows(k).ReadOnly = True
                SDGV.Rows(k).DefaultCellStyle.ForeColor = Color.White
                k = k + 1
                For j = 0 To DT1.Rows.Count - 1
                    SDGV.Rows.Add()
                    SDGV.Rows(k).Cells(Subject.Name).Tag = DT1.Rows(j).Item(0)
                    SDGV.Rows(k).Cells(Subject.Name).Value = DT1.Rows(j).Item(1)
                    SDGV.Rows(k).Cells(SClass.Name).Value = DT.Rows(i).Item(1)
                    SDGV.Rows(k).Cells(SSection.Name).Value = DT.Rows(i).Item(2)
                    ' The row Tag holds the TimeTable_Classstaff ID for this class, section and
                    ' subject, and the teacher's ID and name below are read through it.
                    SDGV.Rows(k).Tag = SingleInteger("Select ID from TimeTable_Classstaff Where Class='" & Val(SDGV.Rows(k).Cells(SClass.Name).Value) & "' And Section='" & Val(SDGV.Rows(k).Cells(SSection.Name).Value) & "' And Subject='" & Val(SDGV.Rows(k).Cells(Subject.Name).Tag) & "' ", False)
                    SDGV.Rows(k).Cells(Teacher.Name).Tag = SingleInteger("Select Teacher from TimeTable_Classstaff where id='" & Val(SDGV.Rows(k).Tag) & "'", False)
                    SDGV.Rows(k).Cells(Teacher.Name).Value = SingleString("Select Name from Master_Account  where id='" & Val(SDGV.Rows(k).Cells(Teacher.Name).Tag) & "'")
                    ' Periods counts every period row in this class and section booked to the
                    ' teacher, whatever its subject.
                    SDGV.Rows(k).Cells(Periods.Name).Value = SingleInteger("Select Count(*)  from  TimeTable_ClassPeriod Where Class='" & Val(SDGV.Rows(k).Cells(SClass.Name).Value) & "' And Section='" & Val(SDGV.Rows(k).Cells(SSection.Name).Value) & "' And Teacher='" & Val(SDGV.Rows(k).Cells(Teacher.Name).Tag) & "'", False)
                    Try
                        ' Adding a key that is already present throws and is caught, so the first
                        ' row reached for a class, section and teacher keeps the entry.
                        Staff_All.Add(Val(SDGV.Rows(k).Cells(SClass.Name).Value) & Val(SDGV.Rows(k).Cells(SSection.Name).Value) & Val(SDGV.Rows(k).Cells(Teacher.Name).Tag), k)
                    Catch ex As Exception
                    End Try
                    If Val(SDGV.Rows(k).Tag) <> 0 Then Teach_Al.Add(Val(SDGV.Rows(k).Tag))
                    k = k + 1
                Next
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Assigns a teacher to one subject in one section when its Teacher cell is clicked; header
    ''' rows carry no subject Tag and are ignored.
    ''' </summary>
    Private Sub SDGV_CellMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles SDGV.CellMouseClick
        Try
            If SDGV.Columns(e.ColumnIndex).Name = Teacher.Name AndAlso Val(SDGV.Rows(e.RowIndex).Cells(Subject.Name).Tag) <> 0 Then
                Dim SEARCH As New FRMSEARCHDIALOG
                SEARCH.Tag = "STAFF"
                If SEARCH.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim O_ID As Integer = Val(SDGV.Rows(e.RowIndex).Tag)
                    Dim Exe As Boolean = False
                    ' A row that already has a TimeTable_Classstaff ID is updated; otherwise a new
                    ' pairing is inserted.
                    If O_ID <> 0 Then
                        Exe = Cmd_Execute("Update TimeTable_Classstaff Set Class='" & Val(SDGV.Rows(e.RowIndex).Cells(SClass.Name).Value) & "' , Section='" & Val(SDGV.Rows(e.RowIndex).Cells(SSection.Name).Value) & "' , Subject='" & SDGV.Rows(e.RowIndex).Cells(Subject.Name).Tag & "' , Teacher='" & Val(SEARCH.SEARCHTXT.Tag) & "' Where ID='" & O_ID & "'")
                    Else
                        Exe = Cmd_Execute("Insert Into TimeTable_Classstaff(Class,Section,Subject,Teacher)Values('" & Val(SDGV.Rows(e.RowIndex).Cells(SClass.Name).Value) & "' , '" & Val(SDGV.Rows(e.RowIndex).Cells(SSection.Name).Value) & "' , '" & SDGV.Rows(e.RowIndex).Cells(Subject.Name).Tag & "' , '" & Val(SEARCH.SEARCHTXT.Tag) & "')")
                    End If
                    If Exe Then
                        ' Periods of this class, section and subject already in the timetable are
                        ' given to the chosen teacher, so later clash checks in DGV_CellEndEdit
                        ' see that teacher.
                        Cmd_Execute("Update TimeTable_ClassPeriod Set Teacher='" & Val(SEARCH.SEARCHTXT.Tag) & "' Where Class='" & Val(SDGV.Rows(e.RowIndex).Cells(SClass.Name).Value) & "' And Section='" & Val(SDGV.Rows(e.RowIndex).Cells(SSection.Name).Value) & "' And Subject='" & Val(SDGV.Rows(e.RowIndex).Cells(Subject.Name).Tag) & "'")
                        SDGV.Rows(e.RowIndex).Cells(Teacher.Name).Value = SEARCH.SEARCHTXT.Text
                        SDGV.Rows(e.RowIndex).Cells(Teacher.Name).Tag = SEARCH.SEARCHTXT.Tag
                        ' Reading the ID back after an insert means a later click on the same row
                        ' updates the record instead of inserting another.
                        SDGV.Rows(e.RowIndex).Tag = SingleInteger("Select ID from TimeTable_Classstaff Where Class='" & Val(SDGV.Rows(e.RowIndex).Cells(SClass.Name).Value) & "' And Section='" & Val(SDGV.Rows(e.RowIndex).Cells(SSection.Name).Value) & "' And Subject='" & SDGV.Rows(e.RowIndex).Cells(Subject.Name).Tag & "' And Teacher='" & Val(SEARCH.SEARCHTXT.Tag) & "'", False)
                    Else
                        MsgBox("Teacher Assignment Failed")
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Runs before DGV_CellEndEdit and saves the cell's old subject text, subject ID and teacher in
    ''' form fields for it.
    ''' </summary>
    Private Sub DGV_CellBeginEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DGV.CellBeginEdit
        Dim Index As Integer = DGV.CurrentRow.Index
        O_Subj = DGV.CurrentCell.Value
        ' The subject is found by a prefix match on its group name, with single quotes doubled
        ' inside the SQL literal.
        Me.OidV = SingleInteger("Select ID from Grouptable where type='Subject' And GroupName Like '" & Replace(DGV.CurrentCell.Value & "", "'", "''") & "%'", False)
        O_Tid = SingleInteger("Select Teacher from TimeTable_Classstaff where Subject= '" & OidV & "' And  Class='" & Val(DGV.Rows(Index).Cells(DClass.Name).Value) & "' And  Section='" & Val(DGV.Rows(Index).Cells(DSection.Name).Value) & "'", False)
    End Sub
    Private Sub DGV_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellEndEdit
        Try
            Dim Index As Integer = DGV.CurrentRow.Index
            Dim OidV As Integer = 0
            ' A blank cell leaves OidV at 0 and saves the period with no subject. Typed text need
            ' only start a subject name, and OSubj below supplies the full stored name that is
            ' written back into the cell.
            If Trim(DGV.CurrentCell.Value & "") <> "" Then OidV = SingleInteger("Select ID from Grouptable where type='Subject' And GroupName Like '" & Replace(DGV.CurrentCell.Value & "", "'", "''") & "%'", False)
            Dim OSubj As String = SingleString("Select GroupName from Grouptable where type='Subject' And ID='" & OidV & "'")
            Dim TID As Integer = SingleInteger("Select Teacher from TimeTable_Classstaff where Subject= '" & OidV & "' And  Class='" & Val(DGV.Rows(Index).Cells(DClass.Name).Value) & "' And  Section='" & Val(DGV.Rows(Index).Cells(DSection.Name).Value) & "'", False)
            Dim Day As String = DGV.Columns(e.ColumnIndex).Name
            ' The slot is the column Name as the day and the row's Period cell as the period
            ' number; a value of 0 skips all saving below.
            Dim Period As Integer = Val(DGV.Rows(Index).Cells(Me.Period.Name).Value)
            ' Counts bookings of the new teacher at this period and day in other sections only, so
            ' rewriting this cell cannot clash with itself. A cleared cell or a subject with no
            ' teacher gives TID 0, which clashes with nothing.
            Dim Section As Integer = SingleInteger("Select Count(*) from TimeTable_ClassPeriod where Period='" & Period & "' And Teacher= '" & TID & "' And StudyDay='" & Day & "' And Section<>'" & Val(DGV.Rows(Index).Cells(DSection.Name).Value) & "'", False)
            Dim Exe As Boolean = False

            If Period <> 0 Then
                ' A clash needs a real teacher: the cell goes back to O_Subj, and the message
                ' names the teacher and the other section holding that slot.
                If 0 <> Section AndAlso TID <> 0 Then
                    Dim SSection As String = SingleString("Select (Select Name from Master_Section Where ID=M.Section) from TimeTable_ClassPeriod M where Teacher= '" & TID & "'And Period='" & Period & "' And StudyDay='" & Day & "' And Section<>'" & Val(DGV.Rows(Index).Cells(DSection.Name).Value) & "' ")
                    Dim Teacher As String = SingleString("Select Name from Master_Account M where ID= '" & TID & "' ")
                    DGV.CurrentCell.Value = O_Subj
                    MsgBox(Teacher & " Assigned In " & SSection & " On " & Period & " Period Of " & Day)
                Else
                    Dim O_ID As Integer = 0
                    ' One TimeTable_ClassPeriod row per class, section, period and day is looked
                    ' up to choose between update and insert.
                    O_ID = SingleInteger("Select Id from TimeTable_ClassPeriod where  Class='" & Val(DGV.Rows(Index).Cells(DClass.Name).Value) & "' And  Section='" & Val(DGV.Rows(Index).Cells(DSection.Name).Value) & "' And  Period='" & Period & "' And StudyDay='" & Day & "'", False)

                    If O_ID <> 0 Then
                        Exe = Cmd_Execute("Update TimeTable_ClassPeriod Set Subject= '" & OidV & "' ,  Class='" & Val(DGV.Rows(Index).Cells(DClass.Name).Value) & "' ,  Section='" & Val(DGV.Rows(Index).Cells(DSection.Name).Value) & "' , Teacher= '" & TID & "' , Period='" & Period & "' , StudyDay='" & Day & "' Where ID='" & O_ID & "'")
                        O_ID = 1
                    Else
                        Exe = Cmd_Execute("Insert Into TimeTable_ClassPeriod(Subject,Class,Section,Teacher,Period,Studyday)Values( '" & OidV & "','" & Val(DGV.Rows(Index).Cells(DClass.Name).Value) & "','" & Val(DGV.Rows(Index).Cells(DSection.Name).Value) & "','" & TID & "','" & Period & "','" & Day & "')")
                    End If
                    If Exe Then
                        ' The new teacher's period count for this class and section is recounted
                        ' from the table and stored in TimeTable_ClassStaff.Periods.
                        Dim ID As Integer = SingleInteger("Select Count(*)  from  TimeTable_ClassPeriod Where Class='" & Val(DGV.Rows(Index).Cells(DClass.Name).Value) & "' And Section='" & Val(DGV.Rows(Index).Cells(DSection.Name).Value) & "' And Teacher='" & TID & "'", False)
                        Cmd_Execute("Update TimeTable_ClassStaff Set Periods=" & ID & " Where Class='" & Val(DGV.Rows(Index).Cells(DClass.Name).Value) & "' And Section='" & Val(DGV.Rows(Index).Cells(DSection.Name).Value) & "' And Teacher='" & TID & "'")
                        DGV.CurrentCell.Value = OSubj
                        DGV.CurrentCell.Tag = OidV
                        Try
                            ' Staff_All finds the teacher's SDGV row by the same joined key that
                            ' ShowData built; lookup errors are absorbed so the saved edit stands.
                            Dim Q As Integer = Staff_All(Val(DGV.Rows(Index).Cells(DClass.Name).Value) & Val(DGV.Rows(Index).Cells(DSection.Name).Value) & TID)
                            SDGV.Rows(Q).Cells(Periods.Name).Value = ID
                        Catch ex As Exception
                        End Try
                        Try
                            ' When the cell held a subject before, the old teacher from
                            ' CellBeginEdit has lost this slot, so that count is redone too; for
                            ' example, a teacher with 5 periods here drops to 4 after one slot
                            ' goes to another subject's teacher.
                            If Me.OidV <> 0 Then
                                Dim Q1 As Integer = SingleInteger("Select Count(*)  from  TimeTable_ClassPeriod Where Class='" & Val(DGV.Rows(Index).Cells(DClass.Name).Value) & "' And Section='" & Val(DGV.Rows(Index).Cells(DSection.Name).Value) & "' And Teacher='" & Me.O_Tid & "'", False)
                                Cmd_Execute("Update TimeTable_ClassStaff Set Periods=" & Q1 & " Where Class='" & Val(DGV.Rows(Index).Cells(DClass.Name).Value) & "' And Section='" & Val(DGV.Rows(Index).Cells(DSection.Name).Value) & "' And Teacher='" & Me.O_Tid & "'")
                                Dim Q As Integer = Staff_All(Val(DGV.Rows(Index).Cells(DClass.Name).Value) & Val(DGV.Rows(Index).Cells(DSection.Name).Value) & Me.O_Tid)
                                SDGV.Rows(Q).Cells(Periods.Name).Value = Q1
                            End If
                        Catch ex As Exception
                        End Try
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BTN_Refresh_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs) Handles BTN_Refresh.ItemClick
        ' Rerunning the Load handler reapplies the grid styles and rebuilds both grids for the
        ' current class.
        Call frmClassTimetable_Load(sender, e)
    End Sub

    Private Sub LClass_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs) Handles LClass.ItemClick
        ' The dialog gets a class query containing a #values# marker, and the Using block disposes
        ' of it once it closes.
        Using A As New frmSEARCH
            A.Query = "SELECT  ID,Name as Class,Remarks,ControllerName  FROM [Master_Class] Where Name Like '#values#%'  Order By ControllerName"
            If A.ShowDialog = Windows.Forms.DialogResult.OK Then
                LClass.Caption = A.LName.Text
                ' The chosen class's ID goes into LClass.Tag, which ShowData reads.
                LClass.Tag = A.LName.Tag
                ShowData()
            End If
        End Using
    End Sub
End Class
