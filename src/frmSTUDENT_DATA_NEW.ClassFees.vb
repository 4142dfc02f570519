' Shows one student's fee rows in a grid and keeps them in step with Master_StudentClassfees:
' LOADClassfees fills the grid, CellEndEdit saves edits, the delete button removes a record and
' the menu item copies a class fee to the student. The student ID is read from LID.Text, and each
' grid row's Tag holds its record ID. The Discount, Openingbalance and Balance cells also keep
' their loaded values in their Tags. LOADClassfees must therefore run before any edit, because the
' balance recomputation depends on those Tags.
Imports System.Data.SqlClient
Imports DevExpress.Spreadsheet
Partial Public Class frmSTUDENT_DATA_NEW
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Clears the grid and refills it for the student in LID.Text. IsNull turns missing numbers
    ''' into 0, and dates come back as text in style 103 (dd/mm/yyyy). Any error is shown in a
    ''' message box and can leave the grid only partly filled.
    ''' </summary>
    Public Sub LOADClassfees()
        DGV.Rows.Clear()
        Dim dt As New DataTable
        Try
            dt = Get_Datatable("SELECT ID,(Select Name from Master_Classfees where MS.Classfees=ID ) as Classfees,convert(Nvarchar(20),Startdate,103) as StartDate,convert(Nvarchar(20),LastDate,103) as LastDate,[Description],isnull(Amount,0) as Amount,IsNull(Discount,0) as Discount,isNull(ReasonofDiscount,0) as ReasonofDiscount,IsNull(Penaltyamount,0) as Penaltyamount,IsNull(Paid,0) as Paid,iSnULL(oPENINGBALANCE,0) AS OPENINGBALANCE,Balance  FROM Master_StudentClassfees MS WHERE Student='" & Replace(LID.Text, "'", "''") & "' ")
            For I = 0 To dt.Rows.Count - 1
                DGV.Rows.Add()
                ' The update in CellEndEdit and the delete both find their record through this ID.
                DGV.Rows(I).Tag = dt.Rows(I)("ID")
                DGV.Rows(I).Cells("Classfees").Value = dt.Rows(I)("Classfees")
                DGV.Rows(I).Cells("Startdate").Value = dt.Rows(I)("Startdate")
                DGV.Rows(I).Cells("LastDate").Value = dt.Rows(I)("LastDate")
                DGV.Rows(I).Cells("Description").Value = dt.Rows(I)("Description")
                Try
                    ' A failure here is swallowed and leaves the Amount cell empty.
                    DGV.Rows(I).Cells("Amount").Value = Val(dt.Rows(I)("Amount"))
                Catch ex As Exception
                End Try
                DGV.Rows(I).Cells("Discount").Value = Val(dt.Rows(I)("Discount"))
                ' Keeps the loaded discount as the baseline for the balance formula in
                ' CellEndEdit.
                DGV.Rows(I).Cells("Discount").Tag = Val(dt.Rows(I)("Discount"))

                DGV.Rows(I).Cells("ReasonofDiscount").Value = dt.Rows(I)("ReasonofDiscount")
                DGV.Rows(I).Cells("Penaltyamount").Value = Val(dt.Rows(I)("Penaltyamount"))
                DGV.Rows(I).Cells("Paid").Value = Val(dt.Rows(I)("Paid"))
                DGV.Rows(I).Cells(Openingbalance.Name).Value = Val(dt.Rows(I)("Openingbalance"))
                ' Keeps the loaded opening balance as the baseline for the balance formula.
                DGV.Rows(I).Cells(Openingbalance.Name).Tag = Val(dt.Rows(I)("Openingbalance"))
                DGV.Rows(I).Cells("Balance").Value = Val(dt.Rows(I)("Balance"))
                DGV.Rows(I).Cells("Balance").Tag = Val(dt.Rows(I)("Balance"))
            Next
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub DGV_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellEndEdit
        ' Only edits to these three columns recompute the balance and are written back. Edits to
        ' other columns are not saved.
        If DGV.Columns(e.ColumnIndex).Name = Discount.Name Or DGV.Columns(e.ColumnIndex).Name = Openingbalance.Name Or DGV.Columns(e.ColumnIndex).Name = ReasonofDiscount.Name Then
            Dim I As Integer = e.RowIndex
            ' A gold header marks a row edited since the last load.
            DGV.CurrentRow.HeaderCell.Style.BackColor = Color.Gold
            ' Balance is the loaded balance plus the change in OpeningBalance minus the change in
            ' Discount since load, e.g. 600 + (250 - 200) - (150 - 100) = 600. The Tags are not
            ' reset here, so each edit is measured against the loaded values.
            DGV.CurrentRow.Cells("Balance").Value = Val(DGV.CurrentRow.Cells("Balance").Tag) + (Val(DGV.CurrentRow.Cells("OpeningBalance").Value) - Val(DGV.CurrentRow.Cells("OpeningBalance").Tag)) - (Val(DGV.CurrentRow.Cells("Discount").Value) - Val(DGV.CurrentRow.Cells("Discount").Tag))
            ' Writes the three edited values back by the record ID in the row Tag. Val turns
            ' non-numeric text into 0.
            Cmd_Execute("Update Master_StudentClassfees Set Discount='" & Val(DGV.Rows(I).Cells("Discount").Value) & "',OpeningBalance='" & Val(DGV.Rows(I).Cells("OpeningBalance").Value) & "',ReasonofDiscount='" & Replace(Convert.ToString(DGV.Rows(I).Cells("ReasonofDiscount").Value), "'", "''") & "' Where ID='" & Val(DGV.Rows(I).Tag) & "'")
            ' Passes CMD_UPDATE a filter clause restricted to this student.
            CMD_UPDATE(" and Student=" & Val(LID.Text))
        End If
    End Sub

    Private Sub BTNDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNDelete.Click
        Try
            ' With no current row this throws, and the empty Catch hides the error.
            Dim I As Integer = DGV.CurrentRow.Index
            If MsgBox("Confirm to delete it..?", MsgBoxStyle.YesNo) = vbYes Then Cmd_Execute("Delete from  Master_StudentClassfees  Where ID='" & Val(DGV.Rows(I).Tag) & "'")
            ' The grid reloads even when the user answers No, which also resets the baseline Tags.
            LOADClassfees()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub AddIndividualFeesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddIndividualFeesToolStripMenuItem.Click
        Try
            Dim FRM As New frmSEARCH
            ' Offers only the four listed fee types, limited to the student's own class.
            FRM.Query = "Select ID,Name from Master_Classfees  where Feestype in ('Extracurricular Fees','INDIVIDUAL','Uniform Fees','Book Fees') and class=(select class from master_student where id='" & Replace(LID.Text, "'", "''") & "')"
            If FRM.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Copies the chosen master fee row into the student's fees, adding the student ID
                ' and MAINFORM.FinancialYear as the academic year. The follow-up update and reload
                ' run only when Cmd_Execute returns True.
                If Cmd_Execute("INSERT INTO MASTER_STUDENTCLASSFEES(Student,Class ,Classfees,GroupName ,Startdate ,LastDate ,Description ,AcademicYear,Feestype,FeesTerm,Amount )SELECT '" & Val(LID.Text) & "' as Student,Class ,ID as Classfees,GroupName ,Startdate ,LastDate ,Description ,'" & Replace(Convert.ToString(MAINFORM.FinancialYear), "'", "''") & "' as AcademicYear,Feestype,FeesTerm,Amount  FROM MASTER_CLASSFEES WHERE ID=" & Val(FRM.QuotaID)) Then
                    CMD_CLASSFEES_UPDATE(" and Student=" & Val(LID.Text))
                    LOADClassfees()
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub
End Class
