''' <summary>
''' Tax report: the sales and purchase bills (Sales_Header / Purchase_Header) of a period with their taxable
''' value, tax and total; the tax collected on sales, paid on purchases and the difference payable.
''' </summary>
Public Class frmTaxReport
    Inherits Form

    Friend TFromdate As New DateTimePicker With {.Format = DateTimePickerFormat.Custom, .CustomFormat = "dd/MM/yyyy"}
    Friend TTodate As New DateTimePicker With {.Format = DateTimePickerFormat.Custom, .CustomFormat = "dd/MM/yyyy"}
    Friend WithEvents BTNGenerate As New Button With {.Text = "Generate"}
    Friend LSalesTax As New Label With {.AutoSize = True}
    Friend LPurchaseTax As New Label With {.AutoSize = True}
    Friend LNetTax As New Label With {.AutoSize = True}
    Friend Grid As DataGridView = NewListGrid()

    Public Sub New()
        Dim fields As TableLayoutPanel = NewFieldGrid(3)
        AddFieldRow(fields, "Period", TFromdate, TTodate, BTNGenerate)
        AddFieldRow(fields, "Tax on sales", LSalesTax)
        AddFieldRow(fields, "Tax on purchases", LPurchaseTax)
        AddFieldRow(fields, "Tax payable", LNetTax)
        Controls.Add(Grid)
        Controls.Add(fields)
        ClientSize = New Size(700, 460)
        ' The period starts on the first day of the current month. TTodate keeps the picker's own
        ' default value.
        TFromdate.Value = New Date(Now.Year, Now.Month, 1)
    End Sub

    Private Sub BTNGenerate_Click(sender As Object, e As EventArgs) Handles BTNGenerate.Click
        ' {0} takes "Sales" or "Purchase" to name the header table. A missing taxable value, tax
        ' or amount reads as 0, so the tax sums below do not meet DBNull.
        Dim bills As String = " H.Date,H.VNo,A.Name As Party,IsNull(H.Taxable,0) As Taxable,IsNull(H.TaxAmount,0) As Tax,IsNull(H.Amount,0) As Amount From {0}_Header H" &
            " Left Join Master_Account A On A.ID=H.Account Where H.Date>=@p0 And H.Date<@p1"
        ' The end date is moved one day on and compared with "<", so bills at any time on the last
        ' day are counted. For 1 to 31 March the filter becomes Date >= 1 March And Date < 1
        ' April. "Bill Desc" lists SALES before PURCHASE on the same date.
        Dim dt As DataTable = Param_Datatable("Select 'SALES' As Bill," & String.Format(bills, "Sales") & " Union All Select 'PURCHASE'," & String.Format(bills, "Purchase") &
            " Order By Date,Bill Desc,VNo", TFromdate.Value.Date, TTodate.Value.Date.AddDays(1))
        Dim sales As Decimal = 0, purchase As Decimal = 0
        For Each row As DataRow In dt.Rows
            ' Each row adds its Tax to the side its Bill column names. A row that is not SALES
            ' counts as purchase.
            If Convert.ToString(row("Bill")) = "SALES" Then sales += CDec(row("Tax")) Else purchase += CDec(row("Tax"))
        Next
        Grid.DataSource = dt
        LSalesTax.Text = Format(sales, "0.00")
        LPurchaseTax.Text = Format(purchase, "0.00")
        ' Tax payable is sales tax minus purchase tax. For example, 1800.00 collected and 1200.00
        ' paid shows 600.00. A negative figure means more tax was paid than collected.
        LNetTax.Text = Format(sales - purchase, "0.00")
    End Sub

End Class
