Imports DevExpress.XtraBars

Public Class frmOpeningreceipt

    ''' <summary>
    ''' Pressing F5 anywhere on the form opens the student search. Datainfo then reloads the grid
    ''' for the student picked there.
    ''' </summary>
    Private Sub frmOpeningreceipt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F5 Then Datainfo()
    End Sub
    ''' <summary>
    ''' Builds one grid row per fee line of the student, restricted by the logged-in user type. Each
    ''' row is filled with any opening-receipt values already saved under the student's voucher.
    ''' After the fee rows it appends a read-only trailing row, shows the student details, runs the
    ''' carry logic and refreshes the totals.
    ''' </summary>
    Sub Studentfeesassign(ByVal stuid As Integer)
        Dim swhere As String
        Dim Dt As New DataTable
        PGRID.Rows.Clear()
        Dim VoucherNo As String = ""
        Dim UserTypeName As String = MAINFORM.Usertype.Caption
        swhere = " "

        ' The user type caption chooses which fee groups the grid shows. Any other caption leaves
        ' swhere as a single space, so every fee group of the student is loaded.
        If UserTypeName.ToLower = "hostel" Then
            swhere = " And (Groupname='HOSTELFEES' or Groupname='INDIVIDUAL') "
        ElseIf UserTypeName.ToLower = "bus" Then
            swhere = " And Groupname='BUSFEES'"
        ElseIf UserTypeName.ToLower = "bus" Then
            swhere = " And Groupname='BUSFEES'"
        ElseIf UserTypeName.ToLower = "school" Then
            swhere = " And Groupname Not In ('HOSTELFEES','BUSFEES','INDIVIDUAL')"
        End If
        ' A student keeps the voucher number already stored against them. Otherwise the next
        ' number is taken from the highest numeric suffix among OR- vouchers, so OR-41 as the
        ' highest gives OR-42.
        VoucherNo = SingleString("Select VNo From Openingreceipt_Body Where Student='" & stuid & "'")
        If VoucherNo = "" Then VoucherNo = "OR-" & SingleInteger("select Max(Convert(BigInt,Replace(VNO,'OR-',''))) from openingreceipt_Body Where VNo Like 'OR-%'", False) + 1
        ' Amount is the net due: Amount minus Discount plus Penaltyamount, with nulls read as 0.
        ' For example, 5000 - 500 + 100 = 4600.
        Dt = Get_Datatable("Select ID,(Select Name From Master_Classfees Where ID=s.Classfees ) as Classfees,Classfees as ClassfeesID,Description ,Amount-IsNull(Discount,0)+ISNULL(Penaltyamount,0 ) as Amount,IsNull(Paid,0) as Paid,Balance from Master_Studentclassfees s Where Student='" & stuid & "' " & swhere & "  order by id")

        For i As Integer = 0 To Dt.Rows.Count - 1
            PGRID.Rows.Add()
            PGRID.Rows(i).Cells("VNo").Value = VoucherNo
            ' The VNo cell Tag holds the ID of the saved Openingreceipt_Body row for this fee
            ' line. BTNSave_Click treats 0 as not yet saved and inserts, and any other value as an
            ' update or delete target.
            PGRID.Rows(i).Cells("VNo").Tag = SingleInteger("Select ID From Openingreceipt_Body Where Student='" & stuid & "' And Studentfees='" & Dt.Rows(i)("ID") & "' And VNo='" & VoucherNo & "'", False)
            PGRID.Rows(i).Cells("Particular").Value = Dt.Rows(i)("Description")
            ' The Particular Tag keeps the class fee ID, which is written to the Classfees column
            ' when the row is inserted.
            PGRID.Rows(i).Cells("Particular").Tag = Dt.Rows(i)("ClassfeesID")
            PGRID.Rows(i).Cells("Amount").Value = Dt.Rows(i)("Amount")
            ' An unsaved fee line returns an empty table, so Rows(0) throws. The empty Catch
            ' leaves the date blank for such rows.
            Try
                PGRID.Rows(i).Cells("VDate").Value = Format(Get_Datatable("Select Date From Openingreceipt_Body  Where Student='" & stuid & "' And Studentfees='" & Dt.Rows(i)("ID") & "' And VNo='" & VoucherNo & "'").Rows(0)(0), "dd/MM/yyyy")
            Catch ex As Exception

            End Try
            PGRID.Rows(i).Cells("Receipt").Value = SingleDecimal("Select Amount From Openingreceipt_Body  Where Student='" & stuid & "' And Studentfees='" & Dt.Rows(i)("ID") & "' And VNo='" & VoucherNo & "'")
            PGRID.Rows(i).Cells("Carriedby").Value = SingleDecimal("Select Carriedby From Openingreceipt_Body  Where Student='" & stuid & "' And Studentfees='" & Dt.Rows(i)("ID") & "' And VNo='" & VoucherNo & "'")
            PGRID.Rows(i).Cells("Carriedto").Value = SingleDecimal("Select Carriedto From Openingreceipt_Body  Where Student='" & stuid & "' And Studentfees='" & Dt.Rows(i)("ID") & "' And VNo='" & VoucherNo & "'")
            ' Balance = Amount - Receipt + Carriedto + Carriedby. For example, 4600 - 3000 + 0 + 0
            ' = 1600. The same formula is repeated in CellEndEdit and Loadcarried.
            PGRID.Rows(i).Cells("Balance").Value = Val(PGRID.Rows(i).Cells("Amount").Value) - Val(PGRID.Rows(i).Cells("Receipt").Value) + Val(PGRID.Rows(i).Cells("Carriedto").Value) + Val(PGRID.Rows(i).Cells("Carriedby").Value)
            PGRID.Rows(i).Cells("Remarks").Value = SingleString("Select Remarks From Openingreceipt_Body  Where Student='" & stuid & "' And Studentfees='" & Dt.Rows(i)("ID") & "' And VNo='" & VoucherNo & "'")
            ' The row Tag is the Master_Studentclassfees ID, saved as Studentfees and used to find
            ' the stored row again.
            PGRID.Rows(i).Tag = Dt.Rows(i)("ID")
            PGRID.Focus()
            PGRID.CurrentCell = PGRID.Rows(0).Cells("VDate")
        Next
        ' Loops elsewhere stop at Count - 2 so they skip this trailing row. However, Loadcarried
        ' writes the next row's Carriedby into it when the last fee row carries an amount forward.
        PGRID.Rows.Add()
        PGRID.Rows(Dt.Rows.Count).ReadOnly = True
        PGRID.Rows(Dt.Rows.Count).DefaultCellStyle.BackColor = Color.AntiqueWhite
        SET_StudentDetails(stuid)
        ' An empty column name is passed here. In the non-hostel branch only the current row is
        ' checked and rebalanced.
        Loadcarried("")
        Summations()
    End Sub
    ''' <summary>
    ''' Reads the student record by column position. Both lookup columns are aliased Name, so index
    ''' 9 is the class name and index 11 the section name. Each call appends roll number and name to
    ''' BTNStudent.Text, after the text Datainfo set.
    ''' </summary>
    Sub SET_StudentDetails(ByVal stuid As Integer)
        Dim Dt As DataTable
        Dt = Get_Datatable("Select Father,Mother,IsNull(Convert(nVarchar(20),DOB,103),'') as DOB,Phone,Convert(nVarchar(20),AdmissionDate,103) as AdmissionDate,RollNo,Name,AdmissionNo,Class,(Select Name From Master_Class Where ID=s.Class) as Name,Section,(Select Name From Master_Section Where ID=s.Section) as Name From Master_Student s Where ID='" & stuid & "' ")
        For i As Integer = 0 To Dt.Rows.Count - 1
            LDetails.Text = "Father :" & Dt.Rows(i)(0)
            LDetails.Text += "Name :" & Dt.Rows(i)(6)
            LDetails.Text += "Mother :" & Dt.Rows(i)(1)
            LDetails.Text += "     DOB :" & Dt.Rows(i)(2)
            LDetails.Text += "Phone :" & Dt.Rows(i)(3)
            LDetails.Text += "AdmissionDate :" & Dt.Rows(i)(4)
            LDetails.Text += "RollNO :" & Dt.Rows(i)(5)
            LDetails.Text += "Admission :" & Dt.Rows(i)(7)
            LDetails.Text += "Class :" & Dt.Rows(i)(9)
            LDetails.Text += "Section :" & Dt.Rows(i)(11)
            BTNStudent.Text += "-" & Dt.Rows(i)(5) & "-" & Dt.Rows(i)(6)
        Next
    End Sub
    ''' <summary>
    ''' LReceipt and LBalance sum every row, including the trailing one. LIn adds the net amount of
    ''' each fee row that has a receipt or a carry. LOut adds that row's receipt plus its balance,
    ''' with negative balances counted as 0. For example, amount 4600, receipt 3000 and balance 1600
    ''' give LIn 4600 and LOut 4600.
    ''' </summary>
    Sub Summations()
        Dim accrued As Decimal
        Dim Recive As Decimal
        Dim netbalance As Decimal
        Dim Carry As Decimal
        For i As Integer = 0 To PGRID.Rows.Count - 1
            Recive += Val(PGRID.Rows(i).Cells("Receipt").Value)
            netbalance += Val(PGRID.Rows(i).Cells("Balance").Value)
        Next
        LReceipt.Text = Recive
        LBalance.Text = netbalance
        Carry = 0
        For i As Integer = 0 To PGRID.Rows.Count - 2
            If (Val(PGRID.Rows(i).Cells("Receipt").Value) <> 0 Or Val(PGRID.Rows(i).Cells("Carriedto").Value) <> 0 Or Val(PGRID.Rows(i).Cells("Carriedby").Value) <> 0) Then
                accrued += Val(PGRID.Rows(i).Cells("Amount").Value)
                Dim Balance As New Decimal
                Balance = Val(PGRID.Rows(i).Cells("Balance").Value)
                If Balance < 0 Then Balance = 0
                Carry += Val(PGRID.Rows(i).Cells("Receipt").Value) + Balance
            End If
        Next
        LIn.Text = accrued
        LOut.Text = Carry
    End Sub
    Sub Datainfo()
        Dim Where As String = ""
        Try
            ' When the Stop_TC_Show option is 1 or -1, students in the class named TC are excluded
            ' from the search. If reading the option fails, the Catch leaves no extra filter.
            Dim val1 As Integer = Val(MAINFORM.GENERAL_OPTIONS_1("Stop_TC_Show"))
            If Math.Abs(val1) = 1 Then
                Dim ID As Integer = SingleInteger("select ID from Master_Class Where Upper(Name)='TC'", False)
                Where = " And Class<>'" & ID & "'"
            End If
        Catch ex As Exception

        End Try

        Try
            Using fnddata As New frmSEARCH
                ' The same #values# token appears in the roll number, admission number and name
                ' patterns, and the result is capped at 50 students.
                fnddata.Query = "SELECT Top(50) ID,AdmissionNo as AdmNo,Name,RollNo,Gender,(Select Name from Master_Section Where S.Section=ID) as Class FROM MASTER_STUDENT s  Where (RollNo Like '#values#%' or AdmissionNo Like '#values#%' or Name Like '#values#%') " & Where & " Order By AdmissionNo,RollNo"
                fnddata.AccessibleName = "Student"
                If fnddata.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    ' The picked student's name and ID come from the search form's LName label.
                    ' The ID in the Tag drives the grid load and every later save.
                    BTNStudent.Text = fnddata.LName.Text
                    BTNStudent.Tag = fnddata.LName.Tag
                    Call Studentfeesassign(Val(BTNStudent.Tag))
                End If
            End Using
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BTNStudent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNStudent.Click
        Datainfo()
    End Sub

    ''' <summary>
    ''' Saving runs in stages. It requires a dated row, drops undated rows, checks dates on rows
    ''' with money, deletes saved rows whose amounts are now all zero, then inserts or updates the
    ''' rest. It finishes with a CMD_UPDATE call restricted to this student.
    ''' </summary>
    Private Sub BTNSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSave.Click
        Dim Boolupdation As Boolean = False
        Dim Type As String = MAINFORM.Usertype.Caption
        Dim Rowindex As Integer = 0
        Dim RowsBlank As Integer = 0
#Region "LASTROWREMOVE"
        ' RowsBlank becomes 1 as soon as any fee row has a date. Without one the save stops before
        ' anything is removed from the grid.
        For Rowindex = 0 To PGRID.Rows.Count - 2
            If PGRID.Rows(Rowindex).Cells("Vdate").Value <> "" Then RowsBlank = 1
        Next


        If RowsBlank = 0 Then
            MsgBox("ATLEAST ONE ROW CAN FILL DATE , OTHERWISE NEVER SAVE")
            Exit Sub
        End If

        ' The For bound is fixed when the loop starts, so the inner check stops indexing past rows
        ' already removed. After RemoveAt the index steps back so the row that shifted up is
        ' checked too. Removal stops once a single fee row remains.
        For Rowindex = 0 To PGRID.Rows.Count - 2

            If (PGRID.Rows.Count - 2) <> 0 AndAlso Rowindex <= PGRID.Rows.Count - 2 Then
                If PGRID.Rows(Rowindex).Cells("Vdate").Value = "" Then PGRID.Rows.RemoveAt(Rowindex) : Rowindex = Rowindex - 1
            Else
                Exit For
            End If
        Next
#End Region
        For Rowindex = 0 To PGRID.Rows.Count - 2
            PGRID.Rows(Rowindex).ErrorText = ""
        Next
        ' Any row that still has a receipt or carry amount must be dated before anything is
        ' written.
        For Rowindex = 0 To PGRID.Rows.Count - 2
            If (Val(PGRID.Rows(Rowindex).Cells("Receipt").Value) <> 0 Or Val(PGRID.Rows(Rowindex).Cells("Carriedto").Value) <> 0 Or Val(PGRID.Rows(Rowindex).Cells("Carriedby").Value) <> 0) Then
                If PGRID.Rows(Rowindex).Cells("Vdate").Value = "" Then
                    PGRID.Rows(Rowindex).ErrorText = "Required Date.."
                    MsgBox(PGRID.Rows(Rowindex).ErrorText)
                    Exit Sub
                End If
            End If
        Next

        Dim lstr1 As String
        Try
            For Rowindex = 0 To PGRID.RowCount - 2
                ' A row with receipt, Carriedby and Carriedto all zero is not stored. If it was
                ' saved earlier, its record is deleted by the ID in the VNo Tag.
                If Val(PGRID.Rows(Rowindex).Cells("Receipt").Value) = 0 And Val(PGRID.Rows(Rowindex).Cells("Carriedby").Value) = 0 And Val(PGRID.Rows(Rowindex).Cells("Carriedto").Value) = 0 Then
                    If Val(PGRID.Rows(Rowindex).Cells("VNo").Tag) <> 0 Then Cmd_Execute("Delete from Openingreceipt_Body Where ID='" & Val(PGRID.Rows(Rowindex).Cells("VNo").Tag) & "'")
                    PGRID.Rows(Rowindex).ErrorText = ""
                Else

                    lstr1 = PGRID.Rows(Rowindex).Cells("VDate").Value
                    If lstr1 Is Nothing Then
                        PGRID.Rows(Rowindex).ErrorText = " Error In DateFormat ||"
                        Exit Sub
                    End If

                    ' The date must be dd/MM/yyyy with day 1-31, month 1-12, year 2010-2050 and a
                    ' day that exists in that month. For example, 31/04/2024 fails because April
                    ' has 30 days. A valid 15/08/2024 is stored in the Tag as 08/15/2024, the
                    ' order the SQL statements use.
                    Dim lstr11 As String() = lstr1.ToString().Split("/"c)
                    If lstr11.Length = 3 Then
                        If Val(lstr11(0)) >= 1 And Val(lstr11(0)) <= 31 And Val(lstr11(1)) >= 1 And Val(lstr11(1)) <= 12 And Val(lstr11(2)) >= 2010 And Val(lstr11(2)) <= 2050 Then
                            If (System.DateTime.DaysInMonth(lstr11(2), lstr11(1)) >= Val(lstr11(0))) Then

                            Else
                                PGRID.Rows(Rowindex).ErrorText = " Error In DateFormat ||"
                                Exit Sub
                            End If
                        Else
                            PGRID.Rows(Rowindex).ErrorText = " Error In DateFormat ||"
                            Exit Sub
                        End If
                        PGRID.Rows(Rowindex).Cells("VDate").Tag = lstr11(1) & "/" & lstr11(0) & "/" & lstr11(2)
                    Else
                        PGRID.Rows(Rowindex).ErrorText = " Error In DateFormat ||"
                        Exit Sub
                    End If
                    PGRID.Rows(Rowindex).ErrorText = ""
                End If
            Next
        Catch ex As Exception
            ' Any exception while checking dates, such as a non-numeric part reaching DaysInMonth,
            ' marks the row being checked and aborts the save.
            PGRID.Rows(Rowindex).ErrorText = " Error In DateFormat ||"
            Exit Sub
        End Try

        For Rowindex = 0 To PGRID.RowCount - 2
            If Val(PGRID.Rows(Rowindex).Cells("Receipt").Value) = 0 And Val(PGRID.Rows(Rowindex).Cells("Carriedby").Value) = 0 And Val(PGRID.Rows(Rowindex).Cells("Carriedto").Value) = 0 Then

            Else
                ' A zero Tag means a new row. After the insert, the new ID is read back into the
                ' Tag so a second save updates the row instead of inserting it again.
                If Val(PGRID.Rows(Rowindex).Cells("VNo").Tag) = 0 Then
                    PGRID.Rows(Rowindex).Cells("Remarks").Value = PGRID.Rows(Rowindex).Cells("Remarks").Value.ToString.Replace(",'", "")
                    ' Type is written blank, Time is the current clock in hh:mm tt, and Username
                    ' is the numeric Tag of the logged-in user on MAINFORM.
                    Boolupdation = Cmd_Execute("INSERT INTO Openingreceipt_Body ( VNo , Date , Studentfees , Amount ,  Time , Username , Type,Student,Classfees ,Remarks,Carriedto,Carriedby)" & _
                      "VALUES('" & PGRID.Rows(Rowindex).Cells("VNo").Value & "','" & Convert.ToString(PGRID.Rows(Rowindex).Cells("VDate").Tag).Replace("'", "''") & "','" & Val(PGRID.Rows(Rowindex).Tag) & "','" & Val(PGRID.Rows(Rowindex).Cells("Receipt").Value) & "','" & Format(Now, "hh:mm tt") & "'," & Val(MAINFORM.Username.Tag) & ",'','" & Val(BTNStudent.Tag) & "','" & PGRID.Rows(Rowindex).Cells("Particular").Tag & "','" & Convert.ToString(PGRID.Rows(Rowindex).Cells("Remarks").Value).Replace("'", "''") & "','" & Val(PGRID.Rows(Rowindex).Cells("Carriedto").Value) & "','" & Val(PGRID.Rows(Rowindex).Cells("Carriedby").Value) & "' )")
                    PGRID.Rows(Rowindex).Cells("VNo").Tag = SingleInteger("Select ID From Openingreceipt_Body Where Student='" & Val(BTNStudent.Tag) & "' And Studentfees='" & PGRID.Rows(Rowindex).Tag & "' And VNo='" & PGRID.Rows(Rowindex).Cells("VNo").Value & "'", False)
                Else

                    Boolupdation = Cmd_Execute("UPDATE Openingreceipt_Body SET Date='" & Convert.ToString(PGRID.Rows(Rowindex).Cells("VDate").Tag).Replace("'", "''") & "' , Amount='" & Val(PGRID.Rows(Rowindex).Cells("Receipt").Value) & "',Carriedto='" & Val(PGRID.Rows(Rowindex).Cells("Carriedto").Value) & "',Carriedby='" & Val(PGRID.Rows(Rowindex).Cells("Carriedby").Value) & "',Remarks='" & Convert.ToString(PGRID.Rows(Rowindex).Cells("Remarks").Value).Replace("'", "''") & "' Where ID='" & PGRID.Rows(Rowindex).Cells("VNo").Tag & "'")
                End If
                ' The first failed insert or update stops the loop and reports the row number
                ' counted from 1. Rows before it stay written.
                If Not Boolupdation Then MsgBox("Invalid Rows(" & Rowindex + 1 & ") Date") : Exit Sub
            End If
        Next
        General_Class.CMD_UPDATE(" And Student=" & Val(BTNStudent.Tag))
        MsgBox("Stored Successfully")
    End Sub

    Private Sub PGRID_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PGRID.KeyDown
        If e.KeyCode = Keys.F5 Then Datainfo()
    End Sub

    ''' <summary>
    ''' The balance is recomputed on the current row. Editing Receipt, Carriedto or Carriedby also
    ''' reruns the carry logic, and the totals are refreshed after every edit.
    ''' </summary>
    Private Sub PGRID_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PGRID.CellEndEdit
        Dim column As String = PGRID.Columns(e.ColumnIndex).Name.ToLower()
        Dim Rowindex As Integer = PGRID.CurrentRow.Index
        PGRID.Rows(Rowindex).Cells("Balance").Value = Val(PGRID.Rows(Rowindex).Cells("Amount").Value) - Val(PGRID.Rows(Rowindex).Cells("Receipt").Value) + Val(PGRID.Rows(Rowindex).Cells("Carriedto").Value) + Val(PGRID.Rows(Rowindex).Cells("Carriedby").Value)


        If column = "receipt" Or column = "carriedto" Or column = "carriedby" Then
            Loadcarried(column)
        End If
        Summations()
    End Sub

    Sub Loadcarried(ByVal Vari As String)
        ' The current row is read before the branch, so calling this with no current row throws
        ' even for hostel users.
        Dim crnt_Row As Integer = PGRID.CurrentRow.Index
        If MAINFORM.Usertype.Caption.ToLower = "hostel" Then
            For I As Integer = 0 To PGRID.Rows.Count - 2
                Try
                    If PGRID.Rows(I).Cells("vdate").Value <> "" Then
                        ' For hostel users any excess or shortfall on a dated row moves to the
                        ' next row. For example, amount 1000 and receipt 600 give Carriedto -400
                        ' and next Carriedby +400. This row's balance becomes 1000 - 600 - 400 =
                        ' 0, and the next row's balance rises by 400.
                        PGRID.Rows(I).Cells("Carriedto").Value = Val(PGRID.Rows(I).Cells("Receipt").Value) - Val(PGRID.Rows(I).Cells("Carriedby").Value) - Val(PGRID.Rows(I).Cells("Amount").Value)
                        ' On the last fee row, I + 1 is the read-only trailing row, so the carried
                        ' amount lands there.
                        PGRID.Rows(I + 1).Cells("Carriedby").Value = -1 * Val(PGRID.Rows(I).Cells("Carriedto").Value)

                    End If
                Catch ex As Exception

                End Try
                PGRID.Rows(I).Cells("Balance").Value = Val(PGRID.Rows(I).Cells("Amount").Value) - Val(PGRID.Rows(I).Cells("Receipt").Value) + Val(PGRID.Rows(I).Cells("Carriedto").Value) + Val(PGRID.Rows(I).Cells("Carriedby").Value)
                ' When the next row has no receipt and no date, the carry between the two rows is
                ' undone and both balances are recomputed. The Try guards the index past the
                ' trailing row. The walk stops at the first row where either receipt is zero and
                ' the balance is still non-zero.
                If Val(PGRID.Rows(I).Cells("Receipt").Value) = 0 Or Val(PGRID.Rows(I + 1).Cells("Receipt").Value) = 0 Then
                    Try
                        If Val(PGRID.Rows(I + 1).Cells("Receipt").Value) = 0 And PGRID.Rows(I + 1).Cells("VDate").Value = "" Then
                            PGRID.Rows(I + 1).Cells("Carriedby").Value = 0
                            PGRID.Rows(I).Cells("Carriedto").Value = 0
                            PGRID.Rows(I).Cells("Balance").Value = Val(PGRID.Rows(I).Cells("Amount").Value) - Val(PGRID.Rows(I).Cells("Receipt").Value) + Val(PGRID.Rows(I).Cells("Carriedto").Value) + Val(PGRID.Rows(I).Cells("Carriedby").Value)
                            PGRID.Rows(I + 1).Cells("Balance").Value = Val(PGRID.Rows(I + 1).Cells("Amount").Value) - Val(PGRID.Rows(I + 1).Cells("Receipt").Value) + Val(PGRID.Rows(I + 1).Cells("Carriedto").Value) + Val(PGRID.Rows(I + 1).Cells("Carriedby").Value)
                        End If
                    Catch ex As Exception

                    End Try
                    If Val(PGRID.Rows(I).Cells("Balance").Value) <> 0 Then
                        Exit For
                    End If
                End If
            Next
        Else
            ' Outside hostel, a receipt larger than amount plus carried values is reset to 0. For
            ' example, amount 1000 with receipt 1200 leaves receipt 0 and balance 1000.
            If Val(PGRID.Rows(crnt_Row).Cells("Receipt").Value) > Val(PGRID.Rows(crnt_Row).Cells("Amount").Value) + Val(PGRID.Rows(crnt_Row).Cells("Carriedto").Value) + Val(PGRID.Rows(crnt_Row).Cells("Carriedby").Value) Then
                PGRID.Rows(crnt_Row).Cells("Receipt").Value = 0
            End If
            PGRID.Rows(crnt_Row).Cells("Balance").Value = Val(PGRID.Rows(crnt_Row).Cells("Amount").Value) - Val(PGRID.Rows(crnt_Row).Cells("Receipt").Value) + Val(PGRID.Rows(crnt_Row).Cells("Carriedto").Value) + Val(PGRID.Rows(crnt_Row).Cells("Carriedby").Value)
        End If

    End Sub

    ''' <summary>
    ''' Focus goes to the grid when the form first appears, so F5 and editing work at once.
    ''' </summary>
    Private Sub frmOpeningreceipt_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        PGRID.Focus()
    End Sub
End Class
