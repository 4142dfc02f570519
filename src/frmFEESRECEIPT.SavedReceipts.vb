Partial Public Class frmFEESRECEIPT
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Loads a saved receipt by its header ID. The join gives one row per fee line of that receipt,
    ''' and each of them adds one grid row. The first row also switches the form to EDIT and fills
    ''' the header fields. When the ID matches no header, the Where on FH leaves the table empty, so
    ''' nothing is added.
    ''' </summary>
    Public Sub Get_Info(ByVal ID As String)
        Dim DR As DataTable, Amt As Decimal, Balance As Decimal
        DR = New DataTable
        DR = Get_Datatable("Select FH.VNo,FH.Date,FH.Student,FH.Amount as Netamount,IsNull(Fh.Mode,'') as Mode,IsNull(Fh.Contra,0) as Contra,FH.Cashreceipt,FH.Cashrefund,FB.Studentfees,FB.Amount,FB.Classfees from Feesreceipt_Body FB Left Join Feesreceipt_Header FH On FB.VNo=FH.VNo Where FH.ID='" & ID & "'")
        Dim I As Integer = 0
        For I = 0 To DR.Rows.Count - 1
            PGrid.Rows.Add()
            ' All rows share one VNo, so header values such as the student, the date, the totals
            ' and the voucher number are read only once, from the first row.
            If I = 0 Then
                Mode = "EDIT"
                Dim RefID As Integer = DR.Rows(I)("Student")
                SET_StudentDetails(RefID)
                Nametxt.Tag = RefID
                TVNo.Text = DR.Rows(I)("VNo")
                ' While editing, the selection checkbox column is hidden and the Receipt column is
                ' shown, so the user changes amounts rather than picking fee rows.
                PGrid.Columns(Chkselect.Name).Visible = False
                PGrid.Columns(Receipt.Name).Visible = True
                ' Any failure while placing the current cell is swallowed, so a grid without those
                ' cells still loads.
                Try
                    If Receipt.Visible = True Then
                        PGrid.CurrentCell = PGrid.Rows(0).Cells("Receipt")
                    ElseIf Chkselect.Visible = True Then
                        PGrid.CurrentCell = PGrid.Rows(0).Cells(Chkselect.Name)
                    End If
                Catch ex As Exception
                End Try
                TDate.Text = Format(DR.Rows(I)("Date"), "dddd dd,MMMM,yyyy")
                DateValue = DR.Rows(I)("Date")
                LAmount.Text = DR.Rows(0)("Netamount")
                TCashreceipt.Text = DR.Rows(0)("Cashreceipt")
                BTNDELETE.Visible = True
            End If
            ' For each line, the fee head's name comes from Master_Classfees, and the description,
            ' paid, balance and amount come from the student's fee row in Master_StudentClassfees.
            ' Val turns a missing or empty result into 0.
            Dim Name As String = SingleString("Select Name From Master_Classfees Where ID='" & DR.Rows(I)("Classfees") & "'")
            Dim Description As String = SingleString("Select Description From Master_StudentClassfees Where ID='" & DR.Rows(I)("Studentfees") & "'")
            Dim Paid As Decimal = CDec(Val(SingleString("Select Paid From Master_StudentClassfees Where ID='" & DR.Rows(I)("Studentfees") & "'")))
            Balance = CDec(Val(SingleString("Select Balance From Master_StudentClassfees Where ID='" & DR.Rows(I)("Studentfees") & "'")))
            Amt = CDec(Val(SingleString("Select Amount From Master_StudentClassfees Where ID='" & DR.Rows(I)("Studentfees") & "'")))
            PGrid.Rows(I).Tag = DR.Rows(I)("Studentfees")
            PGrid.Rows(I).Cells("Particular").Value = Name
            PGrid.Rows(I).Cells("Particular").Tag = DR.Rows(I)("Classfees")
            PGrid.Rows(I).Cells("Description").Value = Description
            PGrid.Rows(I).Cells("Amount").Value = Amt
            ' Paid has this receipt's amount taken off and Balance has it added back, so the grid
            ' shows the figures without this receipt. For example, Paid 700, Balance 300 and a
            ' receipt of 200 show as Paid 500 and Balance 500.
            PGrid.Rows(I).Cells("Paid").Value = Paid - Val(DR.Rows(I)("Amount"))
            PGrid.Rows(I).Cells("Balance").Value = Balance + Val(DR.Rows(I)("Amount"))
            PGrid.Rows(I).Cells("Receipt").Value = DR.Rows(I)("Amount")
            Try
                ' The mode is read again for every line, but every line carries the same header
                ' Contra, so the result is the same each time. A lookup error is shown to the user
                ' and loading goes on.
                LMode.Tag = Val(DR.Rows(I)("Contra"))
                LMode.Text = SingleString("SELECT Name  FROM MASTER_ACCOUNT WHERE ID='" & Val(LMode.Tag) & "'")
                ' The position of the contra account ID in ModeList is kept in LMode.Name.
                LMode.Name = ModeList.IndexOf(Val(LMode.Tag))
                ' A CASH IN HAND mode is drawn black and any other account orange-red, so a
                ' non-cash receipt stands out.
                If LMode.Text = "CASH IN HAND" Then
                    LMode.ForeColor = Color.Black
                Else
                    LMode.ForeColor = Color.OrangeRed
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            PGrid.Focus()
            ' Row totals are recomputed as soon as each row has been filled, before the next line
            ' is read.
            RowSummations(I)
        Next I
    End Sub

    ''' <summary>
    ''' Deleting needs an ADMIN user's password. The count of matching Master_User rows is used as
    ''' the condition, so any non-zero count passes. Quotes in the typed password are doubled before
    ''' it goes into the query.
    ''' </summary>
    Private Sub BTNDELETE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNDELETE.Click
        Using Dlg As New PASSWORDFORM
            If Dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                If SingleInteger("select Count(*) from Master_User Where UserType ='ADMIN' And Password='" & Replace(Dlg.TextBox1.Text, "'", "''") & "'", False) Then
                    If MsgBox("Confirm To Delete?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        ' Body lines go first and then the header, both by the voucher number
                        ' shown. After that, General_Class.CMD_UPDATE gets a filter on this
                        ' student, and the form is cleared.
                        Cmd_Execute("Delete from Feesreceipt_Body where VNo='" & TVNo.Text & "'")
                        Cmd_Execute("Delete from Feesreceipt_Header where VNo='" & TVNo.Text & "'")
                        General_Class.CMD_UPDATE(" And Student=" & Val(Nametxt.Tag))
                        Clear()
                    End If
                Else
                    MsgBox("Wrong Password!")
                End If
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Searches students by roll number, admission number or name prefix. When the general option
    ''' Stop_TC_Show is 1 or -1, students in the class named TC are left out. Any error while
    ''' reading that option is ignored, which leaves the filter empty.
    ''' </summary>
    Private Sub BTNAdmissionNO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNAdmissionNO.Click
        Dim Option2 As String = ""
        Try
            Dim Type As Integer = Val(MAINFORM.GENERAL_OPTIONS_1("Stop_TC_Show"))
            If Math.Abs(Type) = 1 Then
                Dim TC As Integer = SingleInteger("select ID from Master_Class Where Upper(Name)='TC'", False) : Option2 = " And Class<>'" & TC & "'"
            End If
        Catch ex As Exception
        End Try
        Try
            Using Dlg As New frmSEARCH
                Dlg.Query = "SELECT Top(50) ID,AdmissionNo as AdmNo,Name,RollNo,Gender,(Select Name from Master_Section Where S.Section=ID) as Class FROM MASTER_STUDENT s  Where (RollNo Like '#values#%' or AdmissionNo Like '#values#%' or Name Like '#values#%') " & Option2 & " Order By AdmissionNo,RollNo"
                Dlg.AccessibleName = "Student"
                If Dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Nametxt.Text = Dlg.LName.Text : Nametxt.Tag = Dlg.LName.Tag
                    ' The chosen student's ID is kept in Nametxt.Tag, and that same ID is passed
                    ' on to Studentfeesassign.
                    Studentfeesassign(Val(Nametxt.Tag))
                End If
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Three dialogs run in a chain: the class, then a section of that class, then a student of
    ''' that class and section. Cancelling any step exits without going on, and errors are swallowed
    ''' silently.
    ''' </summary>
    Private Sub BTNStudent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNStudent.Click
        Try
            Dim Cname As String = 0, ClassID As String = "", Sname As String = "", SectionID As String
            Using Dlg As New frmSEARCH
                Dlg.Query = "SELECT top(20) ID,Name as Class,Remarks,ControllerName  FROM [Master_Class] Where Name Like '#values#%'  Order By ID"
                If Dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Cname = Dlg.LName.Text : ClassID = Dlg.LName.Tag : Classtxt.Text = Cname : Classtxt.Tag = ClassID
                Else : Exit Sub
                End If
            End Using
            Using Dlg As New frmSEARCH
                Dlg.Query = "SELECT top(20) ID,Name as Section,Tutorname,RoomNo,RoomName  FROM [Master_Section] Where Name Like '#values#%' and Class='" & ClassID & "' Order By ID"
                If Dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Sname = Dlg.LName.Text : SectionID = Dlg.LName.Tag : SectionTXT.Text = Sname : SectionTXT.Tag = SectionID
                Else : Exit Sub
                End If
            End Using
            Using Dlg As New frmSEARCH
                Dlg.Query = "SELECT Top(50) ID,AdmissionNo as AdmNo,Name,RollNo,Gender,(Select Name from Master_Section Where S.Section=ID) as Class FROM MASTER_STUDENT S Where (Name Like '#values#%' or RollNo Like '#values#%' or AdmissionNo Like '#values#%') and Class='" & ClassID & "' And Section='" & SectionID & "' Order By Name"

                Dlg.AccessibleName = "Student"
                If Dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Nametxt.Text = Dlg.LName.Text : Nametxt.Tag = Dlg.LName.Tag
                    Studentfeesassign(Val(Nametxt.Tag))
                End If
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Print takes the same save path as Save but passes "PRINT", where Save passes an empty
    ''' string.
    ''' </summary>
    Private Sub BTNPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNPrint.Click
        BTNSave_Click(sender, e, "PRINT")
    End Sub

    ''' <summary>
    ''' The reprint search is limited to receipts on the form's current date for the logged-in user.
    ''' The receipt number chosen is passed to Set_PrintInfo with False.
    ''' </summary>
    Private Sub BTNReprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNReprint.Click
        Try
            Using Obj As New SEARCHDIALOG
                Obj.Tag = "RECEIPT"
                Obj.AccessibleDescription = " And Date='" & Format(DateValue, "yyyy-MM-dd") & "' And Username='" & MAINFORM.Username.Tag & "'"
                If Obj.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Set_PrintInfo(TSType.Text, Obj.SEARCHTXT.Text, False)
                End If
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Saves the grid layout under FEESRECEIPT. A column with no GridAdjustment row is inserted
    ''' with its width, header, visibility and display index. An existing row gets only its width
    ''' updated. Done uses And rather than AndAlso, so every column is still written after a
    ''' failure, and the message reports success only if every command returned True.
    ''' </summary>
    Private Sub BTNSaveTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSaveTemplate.Click
        Dim Done As Boolean = True
        Dim GridID As String = "FEESRECEIPT"
        For I = 0 To PGrid.ColumnCount - 1
            If SingleInteger("Select Count(*) From GridAdjustment Where Field='" & PGrid.Columns(I).Name & "' And GridName='" & GridID & "'", False) = 0 Then
                Done = Cmd_Execute("Insert Into GridAdjustment(GridName,Field,Width,LabelName,Visiblity,Display_at)Values('" & GridID & "','" & PGrid.Columns(I).Name & "','" & PGrid.Columns(I).Width & "','" & (PGrid.Columns(I).HeaderText) & "','" & (PGrid.Columns(I).Visible) & "','" & (PGrid.Columns(I).DisplayIndex) & "')") And Done
            Else
                Done = Cmd_Execute("Update GridAdjustment Set Width='" & PGrid.Columns(I).Width & "' Where Field='" & PGrid.Columns(I).Name & "' And GridName='" & GridID & "'") And Done
            End If
        Next
        If Done = True Then
            MsgBox("Stored successfully")
        Else
            MsgBox("Stored failed")
        End If
    End Sub

    ''' <summary>
    ''' A click in the checkbox column sends a Right arrow key, which moves the current cell off
    ''' that column.
    ''' </summary>
    Private Sub PGrid_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PGrid.MouseClick
        Try
            If PGrid.Columns(PGrid.CurrentCell.ColumnIndex).Name = Chkselect.Name Then SendKeys.Send("{RIGHT}")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LLastamount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LLastamount.Click

    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click

    End Sub

End Class
