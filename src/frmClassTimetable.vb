''' <summary>
''' Builds a class timetable editor for the class chosen through a search dialog, whose ID is kept
''' in LClass.Tag. ShowData fills DGV with one header row plus eight period rows per section, where
''' each day column holds the subject taken from TimeTable_ClassPeriod. It fills SDGV with each
''' section's subjects and their teachers from TimeTable_Classstaff. Clicking a teacher cell in SDGV
''' assigns that subject's teacher. Editing a DGV cell places a subject in a period, using the old
''' value captured in CellBeginEdit to reject teacher clashes and recount period totals in both
''' grids.
''' </summary>
Public Class frmClassTimetable
    ''' <summary>
    ''' IDs of the TimeTable_Classstaff rows that already have a teacher, one per assigned subject
    ''' row in SDGV; ShowData compares its count to the number of subject rows to decide whether DGV
    ''' may be edited.
    ''' </summary>
    Dim Teach_Al As New ArrayList
    ''' <summary>
    ''' Maps the text key class &amp; section &amp; teacher (as Val results joined as strings) to
    ''' the SDGV row index, so period counts can be updated in place after DGV edits.
    ''' </summary>
    Dim Staff_All As New SortedList
#Region "Form Loading "
    ''' <summary>
    ''' Set in DGV_CellBeginEdit and read in DGV_CellEndEdit: the subject ID, teacher ID and subject
    ''' text the cell held before editing.
    ''' </summary>
    Dim OidV As Integer = 0
    Dim O_Tid As Integer = 0
    Dim O_Subj As String = ""
    Private Sub frmClassTimetable_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DGV.GridColor = Color.Green
        DGV.DefaultCellStyle.ForeColor = Color.Black
        DGV.RowTemplate.Height = 15
        SDGV.GridColor = Color.Brown
        SDGV.DefaultCellStyle.ForeColor = Color.Black
        SDGV.RowTemplate.Height = 20
        ShowData()
    End Sub
#End Region
#Region "GridValuePopulate"
    ''' <summary>
    ''' Rebuilds both grids from the database; DGV is left read-only unless every subject row in
    ''' SDGV has a teacher.
    ''' </summary>
    Sub ShowData()
        Dim Dt As New DataTable
        Teach_Al.Clear()
        SDGV.Rows.Clear()
        DGV.Rows.Clear()
        Staff_All.Clear()
        ' With no class selected, Val of the tag is 0, so both grids stay empty after the clears
        ' above.
        If Val(LClass.Tag) = 0 Then Exit Sub
        Dim X As Integer
        Try
            ' Column 0 is the section name, column 1 the class and column 2 the section ID, as
            ' used by the indexing below.
            Dt = Get_Datatable("select Name,Class,ID as Section from master_Section where class=" & Val(LClass.Tag) & " Order By Dbo.Removechar(Name)")
            X = 0
            ' X tracks the next free DGV row. With two sections the layout is a header at row 0,
            ' periods at rows 1 to 8, the next header at row 9 and periods at rows 10 to 17.
            For I = 0 To Dt.Rows.Count - 1
                DGV.Rows.Add()
                DGV.Rows(X).Cells(Period.Name).Value = Dt.Rows(I)(0)
                DGV.Rows(X).DefaultCellStyle.BackColor = Color.Green
                DGV.Rows(X).ReadOnly = True
                DGV.Rows(X).DefaultCellStyle.ForeColor = Color.White
                X += 1
                For K = 0 To 7
                    DGV.Rows.Add()
                    DGV.Rows(X).Cells(Period.Name).Value = K + 1
                    DGV.Rows(X).Cells(DClass.Name).Value = Dt.Rows(I)(1)
                    DGV.Rows(X).Cells(DSection.Name).Value = Dt.Rows(I)(2)
                    Dim TID, [SUB] As String
                    ' Columns from index 3 onward are treated as day columns, and each column's
                    ' Name is used as the StudyDay value in the query.
                    For J = 3 To DGV.Columns.Count - 1
                        TID = SingleInteger("Select ID  from  TimeTable_ClassPeriod Where Class='" & Val(DGV.Rows(X).Cells(DClass.Name).Value) & "' And Section='" & Val(DGV.Rows(X).Cells(DSection.Name).Value) & "' And Period='" & Val(K + 1) & "' And StudyDay='" & DGV.Columns(J).Name & "'", False)
                        ' TID is the period record's ID (0 when none exists). It is kept in the
                        ' cell Tag, and the subject's group name is shown as the cell text.
                        [SUB] = SingleString("Select (Select Groupname from GroupTable Where  M.Subject=ID) from  TimeTable_ClassPeriod M Where ID='" & TID & "' ")
                        DGV.Rows(X).Cells(J).Tag = TID
                        DGV.Rows(X).Cells(J).Value = [SUB]
                    Next

                    X += 1
                Next
            Next
        Catch ex As Exception
            ' Any failure locks DGV and skips the staff grid entirely.
            Me.DGV.ReadOnly = True
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Try
            Dim Dt1 As New DataTable
            Dt1 = Get_Datatable("Select ID,GroupName from Grouptable where type='Subject' Order By ID")
            Dim IY = 0
            ' Each section gets a brown read-only header row carrying its name, followed by one
            ' row per subject from Grouptable.
            For I = 0 To Dt.Rows.Count - 1
                SDGV.Rows.Add()
                SDGV.Rows(IY).Cells(Subject.Name).Value = Dt.Rows(I)(0)
                SDGV.Rows(IY).DefaultCellStyle.BackColor = Color.Brown
                SDGV.Rows(IY).ReadOnly = True
                SDGV.Rows(IY).DefaultCellStyle.ForeColor = Color.White
                IY += 1
                For J = 0 To Dt1.Rows.Count - 1
                    SDGV.Rows.Add()
                    SDGV.Rows(IY).Cells(Subject.Name).Tag = Dt1.Rows(J)(0)
                    SDGV.Rows(IY).Cells(Subject.Name).Value = Dt1.Rows(J)(1)
                    SDGV.Rows(IY).Cells(SClass.Name).Value = Dt.Rows(I)(1)
                    SDGV.Rows(IY).Cells(SSection.Name).Value = Dt.Rows(I)(2)
                    ' The row Tag holds the TimeTable_Classstaff ID for this class, section and
                    ' subject, or 0 when no teacher record exists; the click handler relies on it
                    ' to choose between update and insert.
                    SDGV.Rows(IY).Tag = SingleInteger("Select ID from TimeTable_Classstaff Where Class='" & Val(SDGV.Rows(IY).Cells(SClass.Name).Value) & "' And Section='" & Val(SDGV.Rows(IY).Cells(SSection.Name).Value) & "' And Subject='" & Val(SDGV.Rows(IY).Cells(Subject.Name).Tag) & "' ", False)
                    SDGV.Rows(IY).Cells(Teacher.Name).Tag = SingleInteger("Select Teacher from TimeTable_Classstaff where id='" & Val(SDGV.Rows(IY).Tag) & "'", False)
                    SDGV.Rows(IY).Cells(Teacher.Name).Value = SingleString("Select Name from Master_Account  where id='" & Val(SDGV.Rows(IY).Cells(Teacher.Name).Tag) & "'")
                    ' Counts every period record in this class and section that names the teacher,
                    ' across all subjects.
                    SDGV.Rows(IY).Cells(Periods.Name).Value = SingleInteger("Select Count(*)  from  TimeTable_ClassPeriod Where Class='" & Val(SDGV.Rows(IY).Cells(SClass.Name).Value) & "' And Section='" & Val(SDGV.Rows(IY).Cells(SSection.Name).Value) & "' And Teacher='" & Val(SDGV.Rows(IY).Cells(Teacher.Name).Tag) & "'", False)
                    Try
                        ' SortedList.Add throws on a duplicate key; the error is swallowed, so the
                        ' first row for a given key wins.
                        Staff_All.Add(Val(SDGV.Rows(IY).Cells(SClass.Name).Value) & Val(SDGV.Rows(IY).Cells(SSection.Name).Value) & Val(SDGV.Rows(IY).Cells(Teacher.Name).Tag), IY)
                    Catch ex As Exception
                    End Try
                    If Val(SDGV.Rows(IY).Tag) <> 0 Then Teach_Al.Add(Val(SDGV.Rows(IY).Tag))
                    IY += 1
                Next
            Next
            ' Subject rows are all rows minus one header per section. For example, 2 sections and
            ' 5 subjects give 12 rows; 12 - 2 = 10, so all 10 must have a Classstaff ID.
            If Teach_Al.Count = SDGV.Rows.Count - Dt.Rows.Count Then
                Me.DGV.ReadOnly = False
                LStatus.Text = "Teacher Assignment completed Successfully"
            Else
                LStatus.Text = "Teacher Assignment Incompleted"
                Me.DGV.ReadOnly = True
            End If
        Catch ex As Exception

        End Try

    End Sub
#End Region
#Region "StaffAssignment"
    Private Sub SDGV_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles SDGV.CellMouseClick
        Try
            ' Header rows have no Subject tag, so Val gives 0 and only subject rows of the Teacher
            ' column open the staff search.
            If SDGV.Columns(e.ColumnIndex).Name = Teacher.Name AndAlso Val(SDGV.Rows(e.RowIndex).Cells(Subject.Name).Tag) <> 0 Then
                Dim F As New SEARCHDIALOG
                F.Tag = "STAFF"
                If F.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' A nonzero row Tag means a Classstaff record exists and is updated; otherwise
                    ' a new one is inserted.
                    Dim Did As Integer = Val(SDGV.Rows(e.RowIndex).Tag)
                    Dim X As Boolean = False
                    If Did <> 0 Then '--Update
                        X = Cmd_Execute("Update TimeTable_Classstaff Set Class='" & Val(SDGV.Rows(e.RowIndex).Cells(SClass.Name).Value) & "' , Section='" & Val(SDGV.Rows(e.RowIndex).Cells(SSection.Name).Value) _
                                        & "' , Subject='" & SDGV.Rows(e.RowIndex).Cells(Subject.Name).Tag & "' , Teacher='" & Val(F.SEARCHTXT.Tag) & "' Where ID='" & Did & "'")
                    Else '---Insert
                        X = Cmd_Execute("Insert Into TimeTable_Classstaff(Class,Section,Subject,Teacher)Values('" & Val(SDGV.Rows(e.RowIndex).Cells(SClass.Name).Value) _
                                        & "' , '" & Val(SDGV.Rows(e.RowIndex).Cells(SSection.Name).Value) & "' , '" & SDGV.Rows(e.RowIndex).Cells(Subject.Name).Tag & "' , '" & Val(F.SEARCHTXT.Tag) & "')")
                    End If
                    If X Then
                        ' Existing period records for this subject in the class and section also
                        ' take the new teacher, so the timetable stays consistent with the
                        ' assignment.
                        Cmd_Execute("Update TimeTable_ClassPeriod Set Teacher='" & Val(F.SEARCHTXT.Tag) & "' Where Class='" & Val(SDGV.Rows(e.RowIndex).Cells(SClass.Name).Value) & "' And Section='" & Val(SDGV.Rows(e.RowIndex).Cells(SSection.Name).Value) & "' And Subject='" & Val(SDGV.Rows(e.RowIndex).Cells(Subject.Name).Tag) & "'")
                        SDGV.Rows(e.RowIndex).Cells(Teacher.Name).Value = F.SEARCHTXT.Text
                        SDGV.Rows(e.RowIndex).Cells(Teacher.Name).Tag = F.SEARCHTXT.Tag
                        ' The ID is read back so a freshly inserted record is stored in the row
                        ' Tag, and the next click takes the update path. Teach_Al and LStatus are
                        ' not changed here and reflect the assignment only after ShowData runs
                        ' again.
                        SDGV.Rows(e.RowIndex).Tag = SingleInteger("Select ID from TimeTable_Classstaff Where Class='" & Val(SDGV.Rows(e.RowIndex).Cells(SClass.Name).Value) & "' And Section='" & Val(SDGV.Rows(e.RowIndex).Cells(SSection.Name).Value) & "' And Subject='" & SDGV.Rows(e.RowIndex).Cells(Subject.Name).Tag & "' And Teacher='" & Val(F.SEARCHTXT.Tag) & "'", False)
                    Else
                        MsgBox("Teacher Assignment Failed")
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region
#Region "Refresh"

    Private Sub BTN_Refresh_Click(sender As Object, e As EventArgs) Handles BTN_Refresh.Click
        ' Reapplies the grid styling and reloads both grids for the current class.
        frmClassTimetable_Load(sender, e)
    End Sub
#End Region
#Region "TEACHER ASSIGNMENT"
    Private Sub DGV_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles DGV.CellBeginEdit
        Dim Oi As Integer = DGV.CurrentRow.Index
        O_Subj = DGV.CurrentCell.Value
        ' The stored text is matched as a prefix against subject names, with single quotes
        ' doubled. An empty cell usually yields 0, which later skips the old-teacher recount.
        OidV = SingleInteger("Select ID from Grouptable where type='Subject' And GroupName Like '" & Replace(DGV.CurrentCell.Value & "", "'", "''") & "%'", False)
        O_Tid = SingleInteger("Select Teacher from TimeTable_Classstaff where Subject= '" & OidV & "' And  Class='" & Val(DGV.Rows(Oi).Cells(DClass.Name).Value) & "' And  Section='" & Val(DGV.Rows(Oi).Cells(DSection.Name).Value) & "'", False)
    End Sub
    ''' <summary>
    ''' Saves the edited cell as a period record, unless the subject's teacher already teaches
    ''' another section in the same period and day.
    ''' </summary>
    Private Sub DGV_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellEndEdit
        Try
            Dim I As Integer = DGV.CurrentRow.Index
            Dim SID As Integer = 0
            ' An empty or whitespace cell leaves SID at 0, which clears the subject for that
            ' period; typed text picks the subject whose name begins with it.
            If Trim(DGV.CurrentCell.Value & "") <> "" Then SID = SingleInteger("Select ID from Grouptable where type='Subject' And GroupName Like '" & Replace(DGV.CurrentCell.Value & "", "'", "''") & "%'", False)
            ' The full subject name replaces the typed prefix in the cell after a successful save.
            Dim SSID As String = SingleString("Select GroupName from Grouptable where type='Subject' And ID='" & SID & "'")
            ' TID is the teacher assigned to the subject in this class and section, or 0 if none.
            Dim TID As Integer = SingleInteger("Select Teacher from TimeTable_Classstaff where Subject= '" & SID & "' And  Class='" & Val(DGV.Rows(I).Cells(DClass.Name).Value) & "' And  Section='" & Val(DGV.Rows(I).Cells(DSection.Name).Value) & "'", False)
            Dim CD As String = DGV.Columns(e.ColumnIndex).Name
            Dim Pd As Integer = Val(DGV.Rows(I).Cells(Period.Name).Value)
            ' Only other sections are counted, so re-editing a cell within the same section never
            ' reports a clash.
            Dim SinTID As Integer = SingleInteger("Select Count(*) from TimeTable_ClassPeriod where Period='" & Pd & "' And Teacher= '" & TID & "' And StudyDay='" & CD & "' And Section<>'" & Val(DGV.Rows(I).Cells(DSection.Name).Value) & "'", False)
            Dim Res As Boolean = False
            ' Rows whose Period cell does not evaluate to a number give Pd = 0 and are left
            ' unsaved.
            If Pd <> 0 Then
                If 0 <> SinTID AndAlso TID <> 0 Then
                    Dim SName As String = SingleString("Select (Select Name from Master_Section Where ID=M.Section) from TimeTable_ClassPeriod M where Teacher= '" & TID & "'And Period='" & Pd & "' And StudyDay='" & CD & "' ")
                    Dim TName As String = SingleString("Select Name from Master_Account M where ID= '" & TID & "' ")
                    ' On a clash the cell reverts to the text captured in CellBeginEdit, and the
                    ' message names the teacher and the conflicting section.
                    DGV.CurrentCell.Value = O_Subj
                    MsgBox(TName & " Assigned In " & SName & " On " & Pd & " Period Of " & CD)
                Else
                    Dim Did As Integer = 0
                    ' Looks up the existing record for this class, section, period and day to
                    ' choose between update and insert.
                    Did = SingleInteger("Select Id from TimeTable_ClassPeriod where  Class='" & Val(DGV.Rows(I).Cells(DClass.Name).Value) & "' And  Section='" & Val(DGV.Rows(I).Cells(DSection.Name).Value) & "' And  Period='" & Pd & "' And StudyDay='" & CD & "'", False)
                    If Did <> 0 Then '--Update
                        Res = Cmd_Execute("Update TimeTable_ClassPeriod Set Subject= '" & SID & "' ,  Class='" & Val(DGV.Rows(I).Cells(DClass.Name).Value) & "' ,  Section='" & Val(DGV.Rows(I).Cells(DSection.Name).Value) & "' , Teacher= '" & TID & "' , Period='" & Pd & "' , StudyDay='" & CD & "' Where ID='" & Did & "'")
                        Did = 1
                    Else '---Insert
                        Res = Cmd_Execute("Insert Into TimeTable_ClassPeriod(Subject,Class,Section,Teacher,Period,Studyday)Values( '" & SID & "','" & Val(DGV.Rows(I).Cells(DClass.Name).Value) & "','" & Val(DGV.Rows(I).Cells(DSection.Name).Value) & "','" & TID & "','" & Pd & "','" & CD & "')")
                    End If

                    If Res = True Then

                        ' Recounts the new teacher's periods in this class and section, then
                        ' writes the count to Classstaff.Periods and to that teacher's SDGV row.
                        Dim Myc As Integer = SingleInteger("Select Count(*)  from  TimeTable_ClassPeriod Where Class='" & Val(DGV.Rows(I).Cells(DClass.Name).Value) & "' And Section='" & Val(DGV.Rows(I).Cells(DSection.Name).Value) & "' And Teacher='" & TID & "'", False)
                        Cmd_Execute("Update TimeTable_ClassStaff Set Periods=" & Myc & " Where Class='" & Val(DGV.Rows(I).Cells(DClass.Name).Value) & "' And Section='" & Val(DGV.Rows(I).Cells(DSection.Name).Value) & "' And Teacher='" & TID & "'")
                        DGV.CurrentCell.Value = SSID
                        DGV.CurrentCell.Tag = SID
                        Try
                            ' A missing key throws and is ignored, leaving the staff grid
                            ' unchanged.
                            Dim J As Integer = Staff_All(Val(DGV.Rows(I).Cells(DClass.Name).Value) & Val(DGV.Rows(I).Cells(DSection.Name).Value) & TID)
                            SDGV.Rows(J).Cells(Periods.Name).Value = Myc
                        Catch ex As Exception
                        End Try
                        Try
                            ' When the cell previously held a subject, the old teacher is
                            ' recounted as well. For example, replacing teacher A's subject with
                            ' teacher B's lowers A from 5 to 4 periods and raises B by one.
                            If OidV <> 0 Then
                                Dim OC As Integer = SingleInteger("Select Count(*)  from  TimeTable_ClassPeriod Where Class='" & Val(DGV.Rows(I).Cells(DClass.Name).Value) & "' And Section='" & Val(DGV.Rows(I).Cells(DSection.Name).Value) & "' And Teacher='" & O_Tid & "'", False)
                                Cmd_Execute("Update TimeTable_ClassStaff Set Periods=" & OC & " Where Class='" & Val(DGV.Rows(I).Cells(DClass.Name).Value) & "' And Section='" & Val(DGV.Rows(I).Cells(DSection.Name).Value) & "' And Teacher='" & O_Tid & "'")
                                Dim J As Integer = Staff_All(Val(DGV.Rows(I).Cells(DClass.Name).Value) & Val(DGV.Rows(I).Cells(DSection.Name).Value) & O_Tid)
                                SDGV.Rows(J).Cells(Periods.Name).Value = OC
                            End If
                        Catch ex As Exception
                        End Try
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region
#Region "CLASS SEARCH"
    ''' <summary>
    ''' Both labels open the class search. The chosen class name and ID go to LClass, and the grids
    ''' are rebuilt for that class.
    ''' </summary>
    Private Sub LClass_Click(sender As Object, e As EventArgs) Handles LClass.Click, LLClass.Click
        Dim F As New frmSEARCH
        Using F
            F.Query = "SELECT  ID,Name as Class,Remarks,ControllerName  FROM [Master_Class] Where Name Like '#values#%'  Order By ControllerName"
            If F.ShowDialog = Windows.Forms.DialogResult.OK Then
                Me.LClass.Text = F.LName.Text
                Me.LClass.Tag = F.LName.Tag
                ShowData()
            End If
        End Using
    End Sub
    Private Sub LStatus_Click(sender As Object, e As EventArgs) Handles LStatus.Click

    End Sub
#End Region

End Class
