''' <summary>
''' Lets a user mark one day's attendance for every student of a chosen section in the current
''' financial year, then store it. Choosing a section (button or F5) or a date fills PGRID through
''' Get_Voucherinfo, which loads any record already stored for DateValue, or status 0 and a blank
''' narration when none exists. Space, double-click and Select All change Status between 1 and 0,
''' and Summations recounts the labels after each change. Saving inserts or updates one record per
''' student, can send an SMS for each absent student, and then clears the grid. DateValue is shared
''' by loading and saving, so it must hold the intended day before either runs.
''' </summary>
Public Class frmstuAttendance
    ''' <summary>
    ''' F5 anywhere on the form opens the section search, the same as the button.
    ''' </summary>
    Private Sub frmOpeningreceipt_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F5 Then
            BTNSearch_Click(Nothing, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Holds the day in yyyy-MM-dd form for every query; it is set to today on load and replaced
    ''' when a date is picked.
    ''' </summary>
    Dim DateValue As String = ""
    Private Sub TDate_Click(sender As Object, e As EventArgs) Handles TDate.Click
        Dim DateReconcil As New DATESEARCH
        If DateReconcil.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' TDate shows a long readable form of the day, while DateValue keeps the sortable form
            ' used in SQL.
            TDate.Text = Format(DateReconcil.MCalender.SelectionStart.Date, "dddd dd,MMMM,yyyy")
            DateValue = Format(DateReconcil.MCalender.SelectionStart.Date, "yyyy-MM-dd")
            Try
                ' Reloads the current section for the new day; any exception is swallowed, so the
                ' date still changes even if the reload fails.
                Get_Voucherinfo(LSection.Tag)
            Catch ex As Exception

            End Try
        End If
    End Sub
    
    ''' <summary>
    ''' Each subquery falls back to 0 or '' when the student has no record for DateValue, so an
    ''' attendance ID of 0 marks a row that saving must insert. The student ID goes in the
    ''' AdmissionNo cell's Tag and the attendance ID in the row Tag, and BTNSave_Click reads both
    ''' back.
    ''' </summary>
    Public Sub Get_Voucherinfo(ByVal SectionID As String)
        Dim dt As New DataTable
            PGRID.Rows.Clear()
        Dim X As Integer = 0


        PGRID.Rows.Clear()

        dt = General_Class.Get_Datatable("select isNull((Select Id From Studentattendance_Body where ms.ID=Student And DATE='" & DateValue & "'),0) as ID,IsNull((Select Status From Studentattendance_Body where ms.ID=Student And Date='" & DateValue & "'),0) as Status,ID as Student,RollNo,AdmissionNo,Name,Father,isNull((Select narrations From Studentattendance_Body where ms.ID=Student And DATE='" & DateValue & "'),'') as Narrations from master_student ms where Section='" & SectionID & "' and currentacyear='" & MAINFORM.FinancialYear & "' Order By Name")
        For i As Integer = 0 To dt.Rows.Count - 1
            PGRID.Rows.Add()
            PGRID.Rows(i).Cells("Status").Value = Val(dt.Rows(i).Item("Status"))
            PGRID.Rows(i).Cells("SName").Value = dt.Rows(i).Item("Name")
            PGRID.Rows(i).Cells("RollNo").Value = dt.Rows(i).Item("RollNo")
            PGRID.Rows(i).Cells("AdmissionNo").Value = dt.Rows(i).Item("AdmissionNo")
            PGRID.Rows(i).Cells("Narrations").Value = dt.Rows(i).Item("Narrations")
            PGRID.Rows(i).Cells("Fathername").Value = dt.Rows(i).Item("Father")
            PGRID.Rows(i).Cells("AdmissionNo").Tag = Val(dt.Rows(i).Item("Student"))
            PGRID.Rows(i).Tag = Val(dt.Rows(i).Item("ID"))
            PGRID.Focus()
            ' Runs on every pass but always targets the first row's Status cell, and only when at
            ' least one student was returned.
            PGRID.CurrentCell = PGRID.Rows(0).Cells("Status")
        Next
        ' A read-only, tinted row follows the students; every loop over the grid stops at RowCount
        ' - 2 to leave it out.
        PGRID.Rows.Add()
        PGRID.Rows(dt.Rows.Count).ReadOnly = True
        PGRID.Rows(dt.Rows.Count).DefaultCellStyle.BackColor = Color.AntiqueWhite
        Summations()

    End Sub
    ''' <summary>
    ''' Rows with Status 1 count as present and all others as absent; for example, statuses 1, 0, 1
    ''' give 2 present, 1 absent and 3 in total. On an emptied grid the loop never runs and all
    ''' three labels show 0.
    ''' </summary>
    Sub Summations()
        Dim Presents As Decimal = 0, Absents As Decimal = 0, TotalStudents As Decimal = 0
        For i As Integer = 0 To PGRID.Rows.Count - 2
            If Val(PGRID.Rows(i).Cells("Status").Value) = 1 Then
                Presents = Presents + 1
            Else
                Absents = Absents + 1
            End If
            TotalStudents = TotalStudents + 1
        Next
        LPresents.Text = Presents
        LAbsents.Text = Absents
        LTotal.Text = TotalStudents
    End Sub
    Private Sub BTNSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSave.Click
        Dim SaveSucessfully As Boolean = False
        Dim BodyRowID As Integer
        For BodyRowID = 0 To PGRID.RowCount - 2
            With PGRID.Rows(BodyRowID)
                ' The ID is queried again rather than taken from the loaded Tag, so a record
                ' stored after loading is updated, not added twice; a result of 0 leads to an
                ' insert.
                .Tag = General_Class.SingleInteger("Select Id from Studentattendance_Body Where Student='" & Val(PGRID.Rows(BodyRowID).Cells("AdmissionNo").Tag) & "' And Date='" & DateValue & "'", False)
                If Val(PGRID.Rows(BodyRowID).Tag) = 0 Then
                    ' Single quotes in the narration are doubled so they stay inside the SQL
                    ' string literal.
                    SaveSucessfully = General_Class.Cmd_Execute("INSERT INTO Studentattendance_Body ( Student,Status,Date,Narrations)VALUES('" & Val(PGRID.Rows(BodyRowID).Cells("AdmissionNo").Tag) & "','" & Val(PGRID.Rows(BodyRowID).Cells("Status").Value) & "','" & DateValue & "','" & Convert.ToString(PGRID.Rows(BodyRowID).Cells("Narrations").Value).Replace("'", "''") & "')")
                Else
                    SaveSucessfully = General_Class.Cmd_Execute("UPDATE Studentattendance_Body SET NaRRATIONS='" & Convert.ToString(PGRID.Rows(BodyRowID).Cells("Narrations").Value).Replace("'", "''") & "' ,Student='" & PGRID.Rows(BodyRowID).Cells("AdmissionNo").Tag & "' , Status='" & Val(PGRID.Rows(BodyRowID).Cells("Status").Value) & "',Date='" & DateValue & "' Where ID='" & Val(PGRID.Rows(BodyRowID).Tag) & "'")
                End If
            End With
            
            ' The first failing row stops the save and reports its 1-based number; rows before it
            ' stay stored, and no SMS is sent.
            If Not (SaveSucessfully) Then
                MsgBox("Invalid Rows(" & BodyRowID + 1 & ") Date")
                Exit Sub
            End If
        Next
        ' This flag reflects only the last row saved; with no student rows the loop never runs, so
        ' the flag stays False and nothing is reported.
        If SaveSucessfully Then
            If MsgBox("Confirm to send sms?", vbYesNo) = MsgBoxResult.Yes Then

                For i As Integer = 0 To PGRID.RowCount - 2
                    If Val(PGRID.Rows(i).Cells("Status").Value) = 0 Then
                        With PGRID.Rows(i)
                            ' The ID is re-read so that a row inserted just now passes its new
                            ' attendance ID to Send_sms.
                            .Tag = General_Class.SingleInteger("Select Id from Studentattendance_Body Where Student='" & Val(PGRID.Rows(i).Cells("AdmissionNo").Tag) & "' And Date='" & DateValue & "'", False)
                        End With
                        General_Class.Send_sms("ATTENDANCE", "INSERT", PGRID.Rows(i).Tag)
                    End If
                Next
            End If
            ' Clearing removes every row, including the trailing one, so a section must be chosen
            ' again before more entry.
            PGRID.Rows.Clear()
            Summations()
            MsgBox("Stored Successfully")
        End If


    End Sub

    Private Sub PGRID_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PGRID.CellEndEdit
        Summations()
    End Sub

    Private Sub PGRID_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PGRID.KeyDown
        If e.KeyCode = Keys.F5 Then
            BTNSearch_Click(Nothing, Nothing)
        End If
        ' Space changes Status between 1 and 0; the Try absorbs errors such as having no current
        ' row, and the counts are refreshed either way.
        If e.KeyCode = Keys.Space Then
            Try
                If Val(PGRID.CurrentRow.Cells("Status").Value) = 1 Then
                    PGRID.CurrentRow.Cells("Status").Value = 0
                Else
                    PGRID.CurrentRow.Cells("Status").Value = 1
                End If
            Catch ex As Exception

            End Try
            Summations()
        End If
    End Sub

    Private Sub frmAttendance_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TDate.Text = Format(Now, "dddd dd,MMMM,yyyy")
        DateValue = Format(Now, "yyyy-MM-dd")

    End Sub

    Private Sub frmOpeningreceipt_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        PGRID.Focus()
    End Sub

    Private Sub BTNSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNSearch.Click
        Using SECT As New frmSEARCH
            ' On OK, the section's ID is stored in LSection.Tag, which the date picker later uses
            ' to reload the same section.
            SECT.Query = "SELECT ID,Name as Section,Tutorname,RoomNo,RoomName  FROM [Master_Section] Where Name Like '#values#%' Order By ID"
            If SECT.ShowDialog = Windows.Forms.DialogResult.OK Then
                Me.LSection.Tag = Val(SECT.LName.Tag)
                Me.LSection.Text = SECT.LName.Text
                Get_Voucherinfo(Val(SECT.LName.Tag))
                Summations()
            Else
                Exit Sub
            End If
        End Using

    End Sub

    ''' <summary>
    ''' Double-click applies the same change as Space.
    ''' </summary>
    Private Sub PGRID_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PGRID.CellDoubleClick
        Try
            If Val(PGRID.CurrentRow.Cells("Status").Value) = 1 Then
                PGRID.CurrentRow.Cells("Status").Value = 0
            Else
                PGRID.CurrentRow.Cells("Status").Value = 1
            End If
            Summations()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Marks every student present while leaving the trailing row untouched.
    ''' </summary>
    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        For i As Integer = 0 To PGRID.RowCount - 2
            PGRID.Rows(i).Cells("Status").Value = 1
        Next
        Summations()
    End Sub
End Class
