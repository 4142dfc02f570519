''' <summary>
''' Maintains the fee heads of the fee type chosen in feestype, which are stored in
''' Generalfees_Settings, and carries renames and date changes into Master_Classfees and
''' Master_StudentClassfees. feestype_SelectedIndexChanged rebuilds the grid, putting each settings
''' ID in its row's Tag and the raw dates in the Tag of the date cells. DGV_CellClick picks rename,
''' delete, start date or end date by the clicked column's name and reads those Tags. The add,
''' rename and delete actions all reload the grid afterwards. All SQL is built by concatenation,
''' with text values passed through SqlText, and the load handler sets the fix-year box that decides
''' how renames are written.
''' </summary>
Public Class frmFeessettings
  
    ''' <summary>
    ''' Releases the label's mouse capture and hands the form a non-client button-down message with
    ''' the caption hit code, so a left-button drag on the label moves the window the way dragging
    ''' its title bar would.
    ''' </summary>
    Private Sub TITLELabel_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            TITLELabel.Capture = False
            Dim m As System.Windows.Forms.Message = System.Windows.Forms.Message.Create(Handle, WM_LBLKeyDown, New System.IntPtr(HTCaption), System.IntPtr.Zero)
            Me.DefWndProc(m)
        End If
    End Sub
    ''' <summary>
    ''' Windows message number for a non-client left-button press (WM_NCLBUTTONDOWN).
    ''' </summary>
    Public Const WM_LBLKeyDown As Integer = &HA1
    ''' <summary>
    ''' Hit-test code meaning the press landed on the caption (HTCAPTION).
    ''' </summary>
    Public Const HTCaption As Integer = &H2
    ''' <summary>
    ''' Enter in the fees box behaves like Tab and moves focus to the next control.
    ''' </summary>
    Private Sub TextBox1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles fees.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub
    ''' <summary>
    ''' sender is an Object, so BACKCOLOR is resolved late at run time. The box is tinted while it
    ''' has focus and set back to white when focus leaves.
    ''' </summary>
    Private Sub TextBox1_Enter(sender As Object, e As System.EventArgs) Handles fees.Enter
        sender.BACKCOLOR = Color.Bisque
    End Sub
    Private Sub TextBox1_Leave(sender As Object, e As System.EventArgs) Handles fees.Leave
        sender.BACKCOLOR = Color.White
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a '...' SQL literal, e.g. O'Neil
    ''' becomes O''Neil. Nothing becomes an empty string.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    Private Sub BTNOk_Click(sender As System.Object, e As System.EventArgs) Handles BTNOk.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub BTNCancel_Click(sender As System.Object, e As System.EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' The outer Try swallows every error. This includes header clicks, where RowIndex is -1 and
    ''' reading Rows(-1) throws.
    ''' </summary>
    Private Sub DGV_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellClick
        Try
            If Me.DGV.Columns(e.ColumnIndex).Name = Edit.Name Then
                Dim F, ID As String
                Dim FEESNAME As String = Me.DGV.Rows(e.RowIndex).Cells(Particular.Name).Value

                ' The row Tag holds the Generalfees_Settings ID stored by the reload. Val turns it
                ' into a number, which is stored here as a string.
                ID = Val(Me.DGV.Rows(e.RowIndex).Tag)
ReEdit:
                ' InputBox returns an empty string on Cancel, which ends the edit; a name made only
                ' of spaces makes the prompt repeat.
                F = InputBox("Enter Fees", "Fees", FEESNAME)

                If F = "" Then Exit Sub
                If F.Replace(" ", "") = "" Then GoTo ReEdit

                Dim GroupName, Description, FeesTerm As String
                ' SET clause for Master_Classfees. Name becomes the class name from Master_Class,
                ' a space and the new fee name, while Description and FeesTerm become the new
                ' name. For class "X" and fee "Term 1", Name is "X Term 1".
                GroupName = " Name=(Select name from Master_Class Where ID=Master_Classfees.Class)+' " & SqlText(F) & "',Description='" & SqlText(F) & "' ,FeesTerm='" & SqlText(F) & "'   "

                Description = " Description='" & SqlText(F) & "' ,FeesTerm='" & SqlText(F) & "' "

                ' With the fix-year box checked, a space and the row's year column are added after
                ' the name. For example, "Term 1" becomes "Term 1 " plus Financialyear in
                ' Master_Classfees and "Term 1 " plus AcademicYear in the student Description.
                ' FeesTerm stays the bare name.
                If Chk_Fixyear.CheckState = CheckState.Checked = True Then

                    GroupName = " Name=(Select name from Master_Class Where ID=Master_Classfees.Class)+' " & SqlText(F) & " '+Financialyear,Description='" & SqlText(F) & " '+Financialyear ,FeesTerm='" & SqlText(F) & "'   "
                    Description = " Description='" & SqlText(F) & " '+AcademicYear ,FeesTerm='" & SqlText(F) & "' "
                End If

                ' The settings row is renamed by ID. The other two tables match on the old name
                ' FEESNAME, so it must not be overwritten before these updates. Unlike the date
                ' updates below, these two updates are not limited to the current financial year.
                General_Class.Cmd_Execute("Update Generalfees_Settings Set FeesName='" & SqlText(F) & "' Where ID='" & ID & "'")
                General_Class.Cmd_Execute("Update Master_Classfees Set " & GroupName & "   WHERE Feestype='" & SqlText(feestype.Text) & "' And Feesterm='" & SqlText(FEESNAME) & "'")
                General_Class.Cmd_Execute("Update Master_StudentClassfees Set " & Description & "     WHERE Feestype='" & SqlText(feestype.Text) & "' And Feesterm='" & SqlText(FEESNAME) & "'")

                Call feestype_SelectedIndexChanged(sender, e)

            End If

            ' Deletion goes ahead only when all three counts are zero. Each DELETE runs only if
            ' the one before it returned True, and the settings row is removed last.
            If Me.DGV.Columns(e.ColumnIndex).Name = Delete.Name Then
                Dim ID, VALUE As String
                ID = Val(Me.DGV.Rows(e.RowIndex).Tag)
                VALUE = Me.DGV.Rows(e.RowIndex).Cells(Particular.Name).Value

                If General_Class.SingleInteger("SELECT COUNT(*) FROM FEESRECEIPT_BODY WHERE CLASSFEES=(SELECT ID FROM MASTER_CLASSFEES WHERE FEESTERM='" & SqlText(VALUE) & "')", False) = 0 And _
                    General_Class.SingleInteger("SELECT COUNT(*) FROM MASTER_CLASSFEES WHERE FEESTERM='" & SqlText(VALUE) & "'", False) = 0 And _
                    General_Class.SingleInteger("SELECT COUNT(*) FROM MASTER_STUDENTCLASSFEES WHERE FEESTERM='" & SqlText(VALUE) & "'", False) = 0 Then

                    If General_Class.Cmd_Execute("DELETE FROM Master_StudentClassfees WHERE CLASSFEES=(SELECT ID FROM MASTER_CLASSFEES WHERE FEESTERM='" & SqlText(VALUE) & "')") Then

                        If General_Class.Cmd_Execute("DELETE FROM Master_Classfees WHERE NAME='" & SqlText(VALUE) & "'") Then
                            General_Class.Cmd_Execute("Delete From Generalfees_Settings Where ID='" & ID & "'")
                        End If
                    End If
                Else
                    ' When any count is non-zero the grid is left as it is and not reloaded.
                    MsgBox("CANT DELETE ALREADY,USED IN FEESRECEIPT/FEES STRUCTURE/STUDENT FEES")
                    Exit Sub
                End If

                Call feestype_SelectedIndexChanged(sender, e)
            End If

            ' The calendar opens on the stored start date from the cell Tag. If that Tag holds no
            ' usable date, the error is ignored and the calendar keeps its default.
            If Me.DGV.Columns(e.ColumnIndex).Name = fstartdate.Name Then
                Dim f As New frmDate
                Dim ID As String
                ID = Val(Me.DGV.Rows(e.RowIndex).Tag)

                Try : f.MCalender.SelectionStart = Me.DGV.Rows(e.RowIndex).Cells(fstartdate.Name).Tag : Catch ex As Exception : End Try
                Dim feesterm As String = Me.DGV.Rows(e.RowIndex).Cells(Particular.Name).Value

                If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' The grid shows dd/MM/yyyy, while the database is given yyyy-MM-dd.
                    Try : Me.DGV.Rows(e.RowIndex).Cells(fstartdate.Name).Tag = f.MCalender.SelectionStart : Me.DGV.Rows(e.RowIndex).Cells(fstartdate.Name).Value = Format(f.MCalender.SelectionStart, "dd/MM/yyyy") : Catch ex As Exception : End Try
                    General_Class.Cmd_Execute("Update Generalfees_Settings Set Startdate='" & Format(f.MCalender.SelectionStart, "yyyy-MM-dd") & "' Where ID='" & ID & "'")
                    ' The class and student fee updates touch only rows of MAINFORM.FinancialYear,
                    ' matched on Financialyear in one table and Academicyear in the other.
                    General_Class.Cmd_Execute("Update Master_Classfees Set Startdate='" & Format(f.MCalender.SelectionStart, "yyyy-MM-dd") & "'   WHERE Feestype='" & SqlText(feestype.Text) & "' And Feesterm='" & SqlText(feesterm) & "' and FinancialYear='" & MAINFORM.FinancialYear & "'")
                    General_Class.Cmd_Execute("Update Master_StudentClassfees Set Startdate='" & Format(f.MCalender.SelectionStart, "yyyy-MM-dd") & "'     WHERE Feestype='" & SqlText(feestype.Text) & "' And Feesterm='" & SqlText(feesterm) & "' and Academicyear='" & MAINFORM.FinancialYear & "'")
                End If
            End If

            ' Same flow as the start date. The end date goes to Enddate in the settings table and
            ' to Lastdate in the other two tables.
            If Me.DGV.Columns(e.ColumnIndex).Name = ttodate.Name Then
                Dim f As New frmDate
                Dim ID As String
                ID = Val(Me.DGV.Rows(e.RowIndex).Tag)

                Dim feesterm As String = Me.DGV.Rows(e.RowIndex).Cells(Particular.Name).Value
                Try : f.MCalender.SelectionStart = Me.DGV.Rows(e.RowIndex).Cells(ttodate.Name).Tag : Catch ex As Exception : End Try

                If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Try : Me.DGV.Rows(e.RowIndex).Cells(ttodate.Name).Tag = f.MCalender.SelectionStart : Me.DGV.Rows(e.RowIndex).Cells(ttodate.Name).Value = Format(f.MCalender.SelectionStart, "dd/MM/yyyy") : Catch ex As Exception : End Try
                    General_Class.Cmd_Execute("Update Generalfees_Settings Set Enddate='" & Format(f.MCalender.SelectionStart, "yyyy-MM-dd") & "' Where ID='" & ID & "'")
                    General_Class.Cmd_Execute("Update Master_Classfees Set Lastdate='" & Format(f.MCalender.SelectionStart, "yyyy-MM-dd") & "'   WHERE Feestype='" & SqlText(feestype.Text) & "' And Feesterm='" & SqlText(feesterm) & "' and FinancialYear='" & MAINFORM.FinancialYear & "'")
                    General_Class.Cmd_Execute("Update Master_StudentClassfees Set Lastdate='" & Format(f.MCalender.SelectionStart, "yyyy-MM-dd") & "'     WHERE Feestype='" & SqlText(feestype.Text) & "' And Feesterm='" & SqlText(feesterm) & "' and Academicyear='" & MAINFORM.FinancialYear & "'")
                End If
            End If


        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Also the reload routine called after every edit. Clearing the grid first means grid row i
    ''' lines up with data row i.
    ''' </summary>
    Private Sub feestype_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles feestype.SelectedIndexChanged

        Try
            Me.DGV.Rows.Clear() : fees.Text = ""
            Dim dt As New DataTable
            dt = General_Class.Get_Datatable("Select ID,Feesname, SNo,IsNull(FeesCategory,'') as FeesCategory,Startdate,Enddate  from Generalfees_Settings Where Feestype='" & SqlText(feestype.Text) & "' ")

            For i As Integer = 0 To dt.Rows.Count - 1
                Me.DGV.Rows.Add()
                ' IsNull turns a missing category into an empty string, so only GOVERNMENTFEES
                ' rows are brown and every other row is green.
                If dt.Rows(i)("FeesCategory") = "GOVERNMENTFEES" Then
                    Me.DGV.Rows(i).DefaultCellStyle.BackColor = Color.Brown : Me.DGV.Rows(i).DefaultCellStyle.ForeColor = Color.White
                Else
                    Me.DGV.Rows(i).DefaultCellStyle.BackColor = Color.Green : Me.DGV.Rows(i).DefaultCellStyle.ForeColor = Color.White
                End If
                Me.DGV.Rows(i).Tag = Val(dt.Rows(i)("ID")) : Me.DGV.Rows(i).Cells(SNo.Name).Value = Val(dt.Rows(i)("SNo"))
                Me.DGV.Rows(i).Cells(Particular.Name).Value = dt.Rows(i)("Feesname")
                Me.DGV.Rows(i).Cells(Edit.Name).Value = "Edit" : Me.DGV.Rows(i).Cells(Delete.Name).Value = "Del"
                ' Own Try so a row whose dates fail to load or format still shows its name and
                ' buttons, and the loop goes on to the next row.
                Try
                    Me.DGV.Rows(i).Cells(fstartdate.Name).Tag = dt.Rows(i)("Startdate") : Me.DGV.Rows(i).Cells(ttodate.Name).Tag = dt.Rows(i)("Enddate")
                    Me.DGV.Rows(i).Cells(fstartdate.Name).Value = Format(dt.Rows(i)("Startdate"), "dd/MM/yyyy") : Me.DGV.Rows(i).Cells(ttodate.Name).Value = Format(dt.Rows(i)("Enddate"), "dd/MM/yyyy")
                Catch ex As Exception
                End Try

            Next
        Catch ex As Exception

        End Try

    End Sub

    Private Sub BTN_addFees_Click(sender As System.Object, e As System.EventArgs) Handles BTN_addFees.Click

        ' A fee type must be chosen and the name must contain more than spaces. The Count check
        ' then stops a second head with the same name under the same type.
        If feestype.Text <> "" And fees.Text.Replace(" ", "") <> "" Then
            If General_Class.SingleInteger("Select Count(*) from Generalfees_Settings Where Feestype='" & SqlText(feestype.Text) & "' and Feesname='" & SqlText(fees.Text) & "'", False) = 0 Then
                ' The new serial number is one above the highest for the type; for example, a
                ' highest SNo of 4 gives 5.
                Dim SNO As Integer = General_Class.SingleInteger("Select Max(SNo) from Generalfees_Settings Where Feestype='" & SqlText(feestype.Text) & "'", False) + 1
                Dim categ As String = ""
                ' Checked means government fees; otherwise the head is private study fees.
                Dim euery As Boolean : If FeesCategory.Checked Then categ = "GOVERNMENTFEES" Else categ = "PRIVATESTUDYFEES"

                euery = General_Class.Cmd_Execute("Insert Into Generalfees_Settings(Feestype,Feesname,SNo,Startdate,EndDate,FeesCategory)Values('" & SqlText(feestype.Text) & "','" & SqlText(fees.Text) & "','" & SNO & "','" & Format(FDate.Value, "yyyy-MM-dd") & "','" & Format(TDate.Value, "yyyy-MM-dd") & "','" & categ & "')")

                ' For INDIVIDUAL, once the settings insert succeeds, a matching Master_Classfees
                ' row is also created with amount 0 and today's date as both start and last date.
                ' CMD_CLASSFEES_INSERT is then called with 0.
                If feestype.Text = "INDIVIDUAL" And euery = True Then
                    Call General_Class.Cmd_Execute("INSERT INTO MASTER_CLASSFEES (Name,Groupname ,Description ,Startdate ,LastDate ,Amount ,Financialyear ,Feestype ,Feesterm,FeesCategory )Values('" & SqlText(fees.Text) & "','INDIVIDUAL' ,'" & SqlText(fees.Text) & "' ,'" & Format(Now.Date, "yyyy-MM-dd") & "' ,'" & Format(Now.Date, "yyyy-MM-dd") & "' ,0 ,'" & MAINFORM.FinancialYear & "' ,'INDIVIDUAL','" & SqlText(fees.Text) & "','PRIVATESTUDYFEES' )")
                    Call General_Class.CMD_CLASSFEES_INSERT(0)
                End If

                Call feestype_SelectedIndexChanged(sender, e)

            End If
        End If
    End Sub

    ''' <summary>
    ''' An option value of 1 pre-checks the fix-year box, which makes renames add the year. Any
    ''' error reading the option is ignored and the box stays as designed.
    ''' </summary>
    Private Sub frmFeessettings_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            If Val(MAINFORM.GENERAL_OPTIONS_1("SET_FINANCIAL_YEAR_IN_FEES")) = 1 Then : Chk_Fixyear.CheckState = CheckState.Checked : End If
        Catch ex As Exception

        End Try

    End Sub


End Class
