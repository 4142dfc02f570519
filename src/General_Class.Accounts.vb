''' <summary>
''' Helpers of the account and store forms (frmMasteraccount, Account_OpeningBalance, Master_Generalaccounts,
''' Daily_Generate, frmTaxReport, Master_StoreBill), with the grid and dialog layouts other forms share too.
''' Accounts entries and opening balances are rows of Accounts_Entry; the ledger the reports read is the view
''' S_B_AccountLedger over them and the fees receipts.
''' </summary>
Partial Module General_Class

    ''' <summary>Adds a row to a form layout: a caption in the first column, the controls in the next ones.</summary>
    Friend Sub AddFieldRow(grid As TableLayoutPanel, caption As String, ParamArray items() As Control)
        Dim row As Integer = grid.RowCount
        grid.RowCount += 1
        grid.RowStyles.Add(New RowStyle(SizeType.AutoSize))
        grid.Controls.Add(New Label With {.Text = caption, .AutoSize = True, .Anchor = AnchorStyles.Left}, 0, row)
        For i As Integer = 0 To items.Length - 1
            items(i).Anchor = AnchorStyles.Left Or AnchorStyles.Right
            grid.Controls.Add(items(i), i + 1, row)
        Next
    End Sub

    ''' <summary>A new form layout with a caption column and Columns columns of controls.</summary>
    Friend Function NewFieldGrid(Columns As Integer) As TableLayoutPanel
        Dim grid As New TableLayoutPanel With {.Dock = DockStyle.Top, .AutoSize = True, .ColumnCount = Columns + 1, .Padding = New Padding(6)}
        grid.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 110))
        For i As Integer = 1 To Columns
            grid.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100 / Columns))
        Next
        Return grid
    End Function

    ''' <summary>A read-only grid filling the form, one row selected at a time.</summary>
    Friend Function NewListGrid() As DataGridView
        Return New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False, .RowHeadersVisible = False,
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
    End Function

    ''' <summary>Makes f a fixed dialog of the given client size, centred on its owner, out of the taskbar, with accept
    ''' (or Nothing) as its Enter button and cancel as its Esc button, which closes it with Cancel.</summary>
    Friend Sub SetDialogStyle(f As Form, title As String, size As Size, accept As Button, cancel As Button)
        cancel.DialogResult = DialogResult.Cancel
        f.AcceptButton = accept
        f.CancelButton = cancel
        f.Text = title
        f.ClientSize = size
        f.FormBorderStyle = FormBorderStyle.FixedDialog
        f.StartPosition = FormStartPosition.CenterParent
        f.MinimizeBox = False
        f.MaximizeBox = False
        f.ShowInTaskbar = False
    End Sub

    ''' <summary>Fills a ComboBox with the ID/Name rows of sql (values as @p0, @p1, ...); nothing picked.</summary>
    Friend Sub FillAccountCombo(box As ComboBox, sql As String, ParamArray values() As Object)
        box.DropDownStyle = ComboBoxStyle.DropDownList
        box.DataSource = Nothing
        box.DisplayMember = "Name"
        box.ValueMember = "ID"
        box.DataSource = Param_Datatable(sql, values)
        box.SelectedIndex = -1
    End Sub

    ''' <summary>The picked ID of a ComboBox filled by FillAccountCombo, 0 when none.</summary>
    Friend Function PickedID(box As ComboBox) As Integer
        If box.SelectedIndex < 0 OrElse box.SelectedValue Is Nothing OrElse IsDBNull(box.SelectedValue) Then Return 0
        Return CInt(Val(Convert.ToString(box.SelectedValue)))
    End Function

    ''' <summary>The next voucher number "Prefix-n" of a table whose VNo run Prefix-1, Prefix-2, ...</summary>
    Friend Function NextVoucherNo(TableName As String, Prefix As String) As String
        Dim last As Long = 0
        For Each row As DataRow In Param_Datatable("Select VNo From " & TableName & " Where VNo Like @p0", Prefix & "-%").Rows
            last = Math.Max(last, CLng(Val(Convert.ToString(row(0)).Substring(Prefix.Length + 1))))
        Next
        Return Prefix & "-" & (last + 1)
    End Function

    ''' <summary>The company's financial year (Master_Company Startdate/Enddate); Nothing where a date is not set.</summary>
    Friend Function FinancialYearDates() As Date?()
        Dim result(1) As Date?
        Dim dt As DataTable = Get_Datatable("Select Startdate,Enddate From Master_Company Where ID=1")
        If dt.Rows.Count > 0 Then
            If Not IsDBNull(dt.Rows(0)(0)) Then result(0) = CDate(dt.Rows(0)(0)).Date
            If Not IsDBNull(dt.Rows(0)(1)) Then result(1) = CDate(dt.Rows(0)(1)).Date
        End If
        Return result
    End Function

    ''' <summary>The date opening balances are kept on: the day before the financial year starts (1 April when not set).</summary>
    Friend Function OpeningBalanceDate() As Date
        Dim start As Date? = FinancialYearDates()(0)
        If start Is Nothing Then start = New Date(If(Now.Month >= 4, Now.Year, Now.Year - 1), 4, 1)
        Return start.Value.AddDays(-1)
    End Function

    ''' <summary>SingleDecimal with values passed as @p0, @p1, ...: the first column of the first row, 0 when none.</summary>
    Friend Function ParamDecimal(sql As String, ParamArray values() As Object) As Decimal
        Dim dt As DataTable = Param_Datatable(sql, values)
        If dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0)(0)) Then Return 0
        Return CDec(Val(Convert.ToString(dt.Rows(0)(0))))
    End Function

    ''' <summary>The logged-in user's ID (MAINFORM.Username.Tag).</summary>
    Friend Function LoggedUserID() As Integer
        Return CInt(Val(Convert.ToString(MAINFORM.Username.Tag)))
    End Function

End Module
