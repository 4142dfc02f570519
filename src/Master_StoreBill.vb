''' <summary>
''' A sales (Kind "SALES", VNo SI-n) or purchase (Kind "PURCHASE", VNo PI-n) bill of the store's items
''' (Master_Book): Sales_Header / Purchase_Header (Date, Account, Mode CASH or CREDIT, Taxable, TaxAmount,
''' Amount) and Sales_Body / Purchase_Body (Product, UnitQty, FreeProductQty, Rate, Amount = Qty x Rate,
''' Tax %, TaxAmount). Saving moves the items' Stock (a sale takes out Qty + Free, a purchase brings them in)
''' and keeps Master_Book.Sales / Purchase equal to the bodies' Qty + Free, as frm_Product_info's "Repair"
''' counts them. A bill that would take an item's stock below zero is refused. Typing a VNo and Enter opens it.
''' </summary>
Public Class Master_StoreBill
    Inherits Form

    ''' <summary>
    ''' Kind decides the bill tables, the VNo prefix, the rate column read on item choice, the party
    ''' list and whether stock goes up or down. Only "PURCHASE" gives purchase behaviour; any other
    ''' value acts as a sale. Set it before the form loads, because Load builds the party list from
    ''' it.
    ''' </summary>
    Public Kind As String = "SALES"

    ''' <summary>
    ''' The typed text is only used for lookup on Enter. TVNo.Tag holds the VNo of the bill actually
    ''' loaded. Save, Delete and StockChanges go by the Tag, so an edited text box alone never
    ''' retargets a save.
    ''' </summary>
    Friend WithEvents TVNo As New TextBox
    Friend TDate As New DateTimePicker With {.Format = DateTimePickerFormat.Custom, .CustomFormat = "dd/MM/yyyy"}
    Friend TMode As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}
    Friend TParty As New ComboBox
    ''' <summary>
    ''' The Amount and TaxAmount cells are written by Totals, and Save stores those computed values.
    ''' </summary>
    Friend WithEvents Grid As New DataGridView With {.Dock = DockStyle.Fill, .RowHeadersVisible = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
    Friend Product As New DataGridViewComboBoxColumn With {.Name = "Product", .HeaderText = "Item", .FillWeight = 250}
    ''' <summary>
    ''' Item name to Master_Book ID, ignoring case, filled on Load. If two items share a name, the
    ''' ID read last wins.
    ''' </summary>
    Private ReadOnly Books As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>
    ''' Re-entry guard for Totals. Totals writes the Amount and TaxAmount cells, which raises
    ''' CellValueChanged and would call Totals again without end.
    ''' </summary>
    Private Busy As Boolean = False
    Friend LTaxable As New Label With {.AutoSize = True}
    Friend LTax As New Label With {.AutoSize = True}
    Friend LTotal As New Label With {.AutoSize = True}
    Friend WithEvents BTNNew As New Button With {.Text = "New"}
    Friend WithEvents BTNSave As New Button With {.Text = "Save"}
    Friend WithEvents BTNDelete As New Button With {.Text = "Delete"}

    Public Sub New()
        Dim fields As TableLayoutPanel = NewFieldGrid(2)
        TMode.Items.AddRange(New Object() {"CASH", "CREDIT"})
        AddFieldRow(fields, "Bill No", TVNo, TDate)
        AddFieldRow(fields, "Party", TParty, TMode)
        Dim totals As TableLayoutPanel = NewFieldGrid(3)
        totals.Dock = DockStyle.Bottom
        AddFieldRow(totals, "Taxable / Tax", LTaxable, LTax, LTotal)
        AddFieldRow(totals, "", BTNNew, BTNSave, BTNDelete)
        Grid.Columns.Add(Product)
        ' The Tax column is named "Tax" but headed "Tax %". The code looks cells up by name, so
        ' the header can change freely.
        For Each c As String In {"Qty", "Free", "Rate", "Tax", "Amount", "TaxAmount"}
            Grid.Columns.Add(c, If(c = "Tax", "Tax %", c))
        Next
        Grid.Columns("Amount").ReadOnly = True
        Grid.Columns("TaxAmount").ReadOnly = True
        ' The filling grid is added before the panels docked around it. Docking lays out
        ' later-added controls first, so the grid gets the space left over.
        Controls.Add(Grid)
        Controls.Add(fields)
        Controls.Add(totals)
        ClientSize = New Size(760, 480)
    End Sub

    ''' <summary>"Sales" or "Purchase": the prefix of the bill tables and the Master_Book column of the Kind.</summary>
    Private Function Store() As String
        ' Any Kind other than "PURCHASE" gives "Sales".
        Return If(Kind = "PURCHASE", "Purchase", "Sales")
    End Function

    Private Sub Master_StoreBill_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each name goes both into Books and into the Product drop-down, so any item the grid
        ' offers can be turned into an ID.
        For Each book As DataRow In Get_Datatable("Select ID,Name From Master_Book Order By Name").Rows
            Books(Convert.ToString(book("Name"))) = CInt(book("ID"))
            Product.Items.Add(Convert.ToString(book("Name")))
        Next
        ' Purchases and sales offer different account sets, chosen by Accounttype.
        If Kind = "PURCHASE" Then
            FillAccountCombo(TParty, "Select ID,Name From Master_Account Where IsGroup=0 And Accounttype=4 Order By Name")
        Else
            FillAccountCombo(TParty, "Select ID,Name From Master_Account Where IsGroup=0 And Accounttype Not In (1,5) Order By Name")
        End If
        ' Starts on an empty new bill: no Tag, no party, mode CASH.
        BTNNew_Click(sender, e)
    End Sub

    Private Sub BTNNew_Click(sender As Object, e As EventArgs) Handles BTNNew.Click
        TVNo.Text = ""
        ' An empty Tag makes the next Save insert a fresh bill instead of updating one.
        TVNo.Tag = ""
        TParty.SelectedIndex = -1
        ' Index 0 is "CASH".
        TMode.SelectedIndex = 0
        Grid.Rows.Clear()
        ' Called directly so the labels reset to 0.00 even if clearing raised no row event.
        Totals()
    End Sub

    Private Sub Grid_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles Grid.CellEndEdit
        Dim row As DataGridViewRow = Grid.Rows(e.RowIndex)
        If Grid.Columns(e.ColumnIndex).Name = "Product" AndAlso row.Cells("Product").Value IsNot Nothing Then
            ' A purchase line takes the item's Cost and a sale line its MRP. This runs only after
            ' the Product cell is edited, so Rate can still be overwritten afterwards.
            row.Cells("Rate").Value = ParamDecimal("Select " & If(Kind = "PURCHASE", "Cost", "MRP") & " From Master_Book Where ID=@p0", ProductID(row))
            ' A quantity already typed is kept; only an empty one becomes 1.
            If row.Cells("Qty").Value Is Nothing Then row.Cells("Qty").Value = 1
        End If
    End Sub

    ''' <summary>
    ''' Any cell change or row added or removed recomputes every line and the totals.
    ''' </summary>
    Private Sub Grid_Changed(sender As Object, e As EventArgs) Handles Grid.CellValueChanged, Grid.RowsAdded, Grid.RowsRemoved
        Totals()
    End Sub

    ''' <summary>The Master_Book ID of a line's item.</summary>
    Private Function ProductID(row As DataGridViewRow) As Integer
        Dim name As String = Convert.ToString(row.Cells("Product").Value)
        ' An empty or unknown name gives 0, which Save refuses with "Select the item".
        Return If(Books.ContainsKey(name), Books(name), 0)
    End Function

    ''' <summary>Works out each line's Amount and TaxAmount and the bill's totals.</summary>
    Private Sub Totals()
        ' Row events can fire while the constructor is still adding columns. Until TaxAmount, the
        ' last column, exists, the cell lookups below could fail.
        If Busy OrElse Not Grid.Columns.Contains("TaxAmount") Then Exit Sub
        Busy = True
        Try
            Dim taxable As Decimal = 0, tax As Decimal = 0
            For Each row As DataGridViewRow In Grid.Rows
                If row.IsNewRow Then Continue For
                ' Val reads the leading number, and a blank gives 0. Example: Qty 3 x Rate 12.5 =
                ' 37.50, and Tax 5 gives 1.875, which Math.Round takes to the even digit, 1.88.
                ' Total 39.38.
                Dim amount As Decimal = Math.Round(CDec(Val(Convert.ToString(row.Cells("Qty").Value)) * Val(Convert.ToString(row.Cells("Rate").Value))), 2)
                Dim lineTax As Decimal = Math.Round(amount * CDec(Val(Convert.ToString(row.Cells("Tax").Value))) / 100, 2)
                row.Cells("Amount").Value = amount
                row.Cells("TaxAmount").Value = lineTax
                taxable += amount
                tax += lineTax
            Next
            ' Save parses these label texts back with CDec, so the header stores exactly these
            ' rounded figures.
            LTaxable.Text = Format(taxable, "0.00")
            LTax.Text = Format(tax, "0.00")
            LTotal.Text = Format(taxable + tax, "0.00")
        Finally
            Busy = False
        End Try
    End Sub

    Private Sub TVNo_KeyDown(sender As Object, e As KeyEventArgs) Handles TVNo.KeyDown
        If e.KeyCode <> Keys.Enter OrElse TVNo.Text.Trim() = "" Then Exit Sub
        ' Only the current Kind's header table is searched, so a sales number typed on a purchase
        ' form is "not found".
        Dim head As DataTable = Param_Datatable("Select VNo,Date,Account,Mode From " & Store() & "_Header Where VNo=@p0", TVNo.Text.Trim())
        If head.Rows.Count = 0 Then MsgBox(TVNo.Text & " not found") : Exit Sub
        TVNo.Text = Convert.ToString(head.Rows(0)("VNo"))
        ' Setting the Tag marks the bill as loaded, so Save updates it and StockChanges undoes its
        ' saved lines.
        TVNo.Tag = TVNo.Text
        TDate.Value = CDate(head.Rows(0)("Date"))
        TMode.Text = Convert.ToString(head.Rows(0)("Mode"))
        TParty.SelectedIndex = -1
        ' A bill stored without an account leaves no party selected.
        If Not IsDBNull(head.Rows(0)("Account")) Then TParty.SelectedValue = head.Rows(0)("Account")
        Grid.Rows.Clear()
        ' The item name comes from a subquery, and lines come back in body ID order, the order
        ' they were inserted. Amount and TaxAmount are not read, because Totals recomputes them.
        For Each line As DataRow In Param_Datatable("Select (Select Name From Master_Book Where ID=B.Product),UnitQty,FreeProductQty,Rate,Tax From " & Store() & "_Body B Where VNo=@p0 Order By ID", TVNo.Tag).Rows
            ' Values go in column order: Product, Qty, Free, Rate, Tax.
            Grid.Rows.Add(Convert.ToString(line(0)), CDec(line("UnitQty")), CDec(line("FreeProductQty")), CDec(line("Rate")), CDec(line("Tax")))
        Next
        Totals()
    End Sub

    ''' <summary>Stock change per item of replacing the saved lines of the bill (VNo in TVNo.Tag) with NewLines.</summary>
    Private Function StockChanges(NewLines As List(Of DataGridViewRow)) As Dictionary(Of Integer, Decimal)
        Dim change As New Dictionary(Of Integer, Decimal)
        ' A purchase adds stock (+1) and a sale removes it (-1).
        Dim sign As Decimal = If(Kind = "PURCHASE", 1D, -1D)
        ' First the bill's saved lines are undone; missing quantities count as 0.
        For Each line As DataRow In Param_Datatable("Select Product,IsNull(UnitQty,0)+IsNull(FreeProductQty,0) From " & Store() & "_Body Where VNo=@p0", Convert.ToString(TVNo.Tag)).Rows
            Dim id As Integer = CInt(line(0))
            ' Example for a sale: a saved line of item 7 with Qty 2 and Free 1 gives change(7) = 0
            ' - (-1 x 3) = +3.
            change(id) = If(change.ContainsKey(id), change(id), 0D) - sign * CDec(line(1))
        Next
        For Each row As DataGridViewRow In NewLines
            Dim id As Integer = ProductID(row)
            ' Free units move stock just like sold or bought ones.
            Dim qty As Decimal = CDec(Val(Convert.ToString(row.Cells("Qty").Value)) + Val(Convert.ToString(row.Cells("Free").Value)))
            ' Continuing the example, a new line of item 7 with Qty 5 adds -5, so change(7) = -2
            ' and stock falls by 2 more than before. Lines of the same item add up.
            change(id) = If(change.ContainsKey(id), change(id), 0D) + sign * qty
        Next
        Return change
    End Function

    ''' <summary>Applies the stock changes (refusing any that would leave an item below zero) and recounts Sales / Purchase.</summary>
    Private Function MoveStock(change As Dictionary(Of Integer, Decimal), Apply As Boolean) As Boolean
        ' The same change is passed twice: first with Apply False, which only checks, then with
        ' True, which writes. Save and Delete call it only after their own writes.
        For Each item As KeyValuePair(Of Integer, Decimal) In change
            Dim book As DataTable = Param_Datatable("Select Name,Stock From Master_Book Where ID=@p0", item.Key)
            ' An ID with no Master_Book row is skipped in both passes.
            If book.Rows.Count = 0 Then Continue For
            Dim stock As Decimal = CDec(Val(Convert.ToString(book.Rows(0)("Stock"))))
            If Not Apply Then
                ' Example: stock 1 with change -2 gives -1, so the bill is refused and the message
                ' shows the current stock, 1.
                If stock + item.Value < 0 Then MsgBox("Not enough stock of " & Convert.ToString(book.Rows(0)("Name")) & " (" & stock & ")") : Return False
                Continue For
            End If
            ' Stock is read again in the applying pass, so the new value builds on the current
            ' figure.
            Param_Execute("Update Master_Book Set Stock=@p0 Where ID=@p1", CStr(stock + item.Value), item.Key)
            ' Sales or Purchase is recounted from every body row of the item, not adjusted. It
            ' must therefore run after the bill's body rows are rewritten or deleted.
            Param_Execute("Update Master_Book Set " & Store() & "=(Select IsNull(Sum(UnitQty),0)+IsNull(Sum(FreeProductQty),0) From " & Store() & "_Body Where Product=@p0) Where ID=@p0", item.Key)
        Next
        Return True
    End Function

    Private Sub BTNSave_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        ' Commits the cell being typed, so Totals and the checks below see its value.
        Grid.EndEdit()
        Totals()
        Dim lines As New List(Of DataGridViewRow)
        For Each row As DataGridViewRow In Grid.Rows
            ' Lines without an item are skipped silently instead of being rejected.
            If row.IsNewRow OrElse Convert.ToString(row.Cells("Product").Value) = "" Then Continue For
            If ProductID(row) = 0 Then MsgBox("Select the item of line " & (row.Index + 1)) : Exit Sub
            ' Qty must be above zero; Free may be empty.
            If Val(Convert.ToString(row.Cells("Qty").Value)) <= 0 Then MsgBox("Enter the quantity of line " & (row.Index + 1)) : Exit Sub
            lines.Add(row)
        Next
        If lines.Count = 0 Then MsgBox("Enter the items") : Exit Sub
        Dim party As Integer = PickedID(TParty)
        ' A credit bill needs a party; a cash bill may have none.
        If TMode.Text = "CREDIT" AndAlso party = 0 Then MsgBox("Select the party of a credit bill") : Exit Sub
        Dim change As Dictionary(Of Integer, Decimal) = StockChanges(lines)
        ' The stock check comes before any write, so a refused bill leaves the database unchanged.
        If Not MoveStock(change, False) Then Exit Sub

        Dim vno As String = Convert.ToString(TVNo.Tag)
        Dim ok As Boolean
        ' Without a party, Account is stored as DBNull, not 0.
        Dim account As Object = If(party = 0, CObj(DBNull.Value), party)
        If vno = "" Then
            vno = NextVoucherNo(Store() & "_Header", If(Kind = "PURCHASE", "PI", "SI"))
            ok = Param_Execute("Insert Into " & Store() & "_Header (VNo,Date,Account,Mode,Taxable,TaxAmount,Amount,Username) Values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7)",
                               vno, TDate.Value.Date, account, TMode.Text, CDec(LTaxable.Text), CDec(LTax.Text), CDec(LTotal.Text), LoggedUserID())
        Else
            ' AndAlso deletes the old lines only if the header update succeeded; the new lines are
            ' inserted below.
            ok = Param_Execute("Update " & Store() & "_Header Set Date=@p1,Account=@p2,Mode=@p3,Taxable=@p4,TaxAmount=@p5,Amount=@p6,Username=@p7 Where VNo=@p0",
                               vno, TDate.Value.Date, account, TMode.Text, CDec(LTaxable.Text), CDec(LTax.Text), CDec(LTotal.Text), LoggedUserID()) AndAlso
                 Param_Execute("Delete From " & Store() & "_Body Where VNo=@p0", vno)
        End If
        ' On failure no lines are inserted and stock is left alone.
        If Not ok Then MsgBox(vno & " storing failed, please check the error") : Exit Sub
        For Each row As DataGridViewRow In lines
            ' Amount and TaxAmount come from the cells Totals filled; the other values are parsed
            ' again with Val.
            Param_Execute("Insert Into " & Store() & "_Body (VNo,Product,UnitQty,FreeProductQty,Rate,Amount,Tax,TaxAmount) Values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7)",
                          vno, ProductID(row), CDec(Val(Convert.ToString(row.Cells("Qty").Value))), CDec(Val(Convert.ToString(row.Cells("Free").Value))),
                          CDec(Val(Convert.ToString(row.Cells("Rate").Value))), CDec(row.Cells("Amount").Value), CDec(Val(Convert.ToString(row.Cells("Tax").Value))), CDec(row.Cells("TaxAmount").Value))
        Next
        ' Applied after the new lines exist, so the Sales or Purchase recount in MoveStock counts
        ' them.
        MoveStock(change, True)
        BTNNew_Click(sender, e)
    End Sub

    Private Sub BTNDelete_Click(sender As Object, e As EventArgs) Handles BTNDelete.Click
        Dim vno As String = Convert.ToString(TVNo.Tag)
        If vno = "" Then Exit Sub
        ' An empty new-lines list leaves only the undo of the saved lines. For example, a sale of
        ' 3 returns +3, and a purchase of 3 takes out 3.
        Dim change As Dictionary(Of Integer, Decimal) = StockChanges(New List(Of DataGridViewRow))
        ' Checked before asking. A purchase whose stock has since been sold can't be deleted,
        ' since that would leave the item below zero.
        If Not MoveStock(change, False) Then Exit Sub
        If MsgBox("Delete " & vno & "?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        ' Body rows are deleted before the header, and both before the stock moves, so the recount
        ' in MoveStock no longer finds this bill's lines.
        Param_Execute("Delete From " & Store() & "_Body Where VNo=@p0", vno)
        Param_Execute("Delete From " & Store() & "_Header Where VNo=@p0", vno)
        MoveStock(change, True)
        BTNNew_Click(sender, e)
    End Sub

End Class
