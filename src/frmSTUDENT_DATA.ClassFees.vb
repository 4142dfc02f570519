' Loads one student's class-fee records from Master_StudentClassfees into the DGV grid, selected
' by the student ID in LID. It also saves discount edits back to the database one row at a time.
' LOADClassfees must run first, because DGV_CellEndEdit relies on the record ID it stores in each
' row's Tag.
Partial Public Class frmSTUDENT_DATA
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub LOADClassfees()
        DGV.Rows.Clear()
        Dim DT As New DataTable
        Try
            ' Amount shown is opening balance plus amount, with nulls as 0; e.g. 500 and 1500 show
            ' 2000. Style 103 formats dates as dd/mm/yyyy.
            DT = General_Class.Get_Datatable("SELECT ID,(Select Name from Master_Classfees where MS.Classfees=ID ) as Classfees,convert(Nvarchar(20),Startdate,103) as StartDate,convert(Nvarchar(20),LastDate,103) as LastDate,[Description],ISNULL(OPENINGBALANCE,0)+isnull(Amount,0) as Amount,IsNull(Discount,0) as Discount,isNull(ReasonofDiscount,0) as ReasonofDiscount,IsNull(Penaltyamount,0) as Penaltyamount,IsNull(Paid,0) as Paid,IsNull(Balance,0) as Balance  FROM Master_StudentClassfees MS WHERE Student='" & LID.Text.Replace("'", "''") & "' ")
            For I = 0 To DT.Rows.Count - 1
                DGV.Rows.Add()
                ' The update in DGV_CellEndEdit uses this ID to find the record.
                DGV.Rows.Item(I).Tag = DT.Rows(I)("ID")
                DGV.Rows.Item(I).Cells("Classfees").Value = DT.Rows(I)("Classfees")
                DGV.Rows.Item(I).Cells("Startdate").Value = DT.Rows(I)("Startdate")
                DGV.Rows.Item(I).Cells("LastDate").Value = DT.Rows(I)("LastDate")
                DGV.Rows.Item(I).Cells("Description").Value = DT.Rows(I)("Description")
                Try
                    DGV.Rows.Item(I).Cells("Amount").Value = Val(DT.Rows(I)("Amount"))
                Catch ex As Exception
                End Try
                DGV.Rows.Item(I).Cells("Discount").Value = Val(DT.Rows(I)("Discount"))
                ' The Tags keep the loaded Discount and Balance values next to the editable cell
                ' values.
                DGV.Rows.Item(I).Cells("Discount").Tag = Val(DT.Rows(I)("Discount"))
                DGV.Rows.Item(I).Cells("ReasonofDiscount").Value = DT.Rows(I)("ReasonofDiscount")
                DGV.Rows.Item(I).Cells("Penaltyamount").Value = Val(DT.Rows(I)("Penaltyamount"))
                DGV.Rows.Item(I).Cells("Paid").Value = Val(DT.Rows(I)("Paid"))
                DGV.Rows.Item(I).Cells("Balance").Value = Val(DT.Rows(I)("Balance"))
                DGV.Rows.Item(I).Cells("Balance").Tag = Val(DT.Rows(I)("Balance"))
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub DGV_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellEndEdit
        ' Only Discount or ReasonofDiscount edits are saved, and both values are written together.
        If DGV.Columns(e.ColumnIndex).Name = Discount.Name Or DGV.Columns(e.ColumnIndex).Name = ReasonofDiscount.Name Then
            Dim rid As Integer = e.RowIndex
            ' Val takes the leading number of the discount text, or 0 if there is none.
            General_Class.Cmd_Execute("Update Master_StudentClassfees Set Discount='" & Val(DGV.Rows(rid).Cells("Discount").Value) & "',ReasonofDiscount='" & Convert.ToString(DGV.Rows(rid).Cells("ReasonofDiscount").Value).Replace("'", "''") & "' Where ID='" & Val(DGV.Rows(rid).Tag) & "'")
        End If
    End Sub
End Class
