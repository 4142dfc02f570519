''' <summary>
''' Daily statement: for the picked day, the receipts (credits) and payments (debits) of each account other
''' than cash and bank in S_B_AccountLedger (fees receipts and accounts entries), with the cash and bank
''' balance brought forward before the day and carried after it.
''' </summary>
Public Class Daily_Generate
    Inherits Form

    Friend TDate As New DateTimePicker With {.Format = DateTimePickerFormat.Custom, .CustomFormat = "dd/MM/yyyy"}
    Friend WithEvents BTNGenerate As New Button With {.Text = "Generate"}
    Friend LOpening As New Label With {.AutoSize = True}
    Friend LClosing As New Label With {.AutoSize = True}
    Friend Grid As DataGridView = NewListGrid()

    Public Sub New()
        Dim fields As TableLayoutPanel = NewFieldGrid(2)
        AddFieldRow(fields, "Date", TDate, BTNGenerate)
        AddFieldRow(fields, "Opening cash/bank", LOpening)
        AddFieldRow(fields, "Closing cash/bank", LClosing)
        Controls.Add(Grid)
        Controls.Add(fields)
        ClientSize = New Size(620, 460)
    End Sub

    Private Sub Daily_Generate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BTNGenerate_Click(sender, e)
    End Sub

    Private Sub BTNGenerate_Click(sender As Object, e As EventArgs) Handles BTNGenerate.Click
        Dim day As Date = TDate.Value.Date
        Dim dt As DataTable = Param_Datatable("Select A.Name As Account,Sum(IsNull(L.Credit,0)) As Receipt,Sum(IsNull(L.Debit,0)) As Payment" &
            " From S_B_AccountLedger L Inner Join Master_Account A On A.ID=L.AccountID" &
            " Where L.Date>=@p0 And L.Date<@p1 And L.Type<>'OPENING' And A.Accounttype Not In (1,5) Group By A.Name Order By A.Name", day, day.AddDays(1))
        Dim receipts As Decimal = 0, payments As Decimal = 0
        For Each row As DataRow In dt.Rows
            receipts += CDec(row("Receipt"))
            payments += CDec(row("Payment"))
        Next
        dt.Rows.Add("TOTAL", receipts, payments)
        Grid.DataSource = dt
        Dim cash As String = "Select Sum(IsNull(L.Debit,0)-IsNull(L.Credit,0)) From S_B_AccountLedger L Inner Join Master_Account A On A.ID=L.AccountID Where L.Date<@p0 And A.Accounttype In (1,5)"
        LOpening.Text = Format(ParamDecimal(cash, day), "0.00")
        LClosing.Text = Format(ParamDecimal(cash, day.AddDays(1)), "0.00")
    End Sub

End Class
