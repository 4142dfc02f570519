''' <summary>
''' "Graphics_Print": the graphic layout of a voucher kind (FEESRECEIPT, BOOKISSUE) in
''' Voucher_Layout: title, header and footer lines, font and size, which Set_PrintInfo draws with.
''' </summary>
Public Class GUI_Voucher
    Inherits VoucherLayoutForm

    Friend WithEvents TFontname As New ComboBox
    Friend WithEvents TFontsize As New NumericUpDown

    Public Sub New()
        TFontname.DropDownStyle = ComboBoxStyle.DropDown
        ' Lists the installed font families, and the DropDown style also lets the user type a font
        ' name that is not in the list.
        For Each F As FontFamily In FontFamily.Families
            TFontname.Items.Add(F.Name)
        Next
        ' The 6 to 36 range is the same one ShowLayout clamps a stored size into, so a size
        ' outside it can still be loaded.
        TFontsize.DecimalPlaces = 1
        TFontsize.Minimum = 6
        TFontsize.Maximum = 36
        AddField("Font", TFontname)
        AddField("Font Size", TFontsize)
    End Sub

    Protected Overrides Sub ShowLayout(R As DataRow)
        TFontname.Text = R("Fontname").ToString
        ' Val gives 0 for a blank or non-numeric size, which the clamp turns into 6; a stored size
        ' of 48 shows as 36 and 10.5 stays 10.5.
        TFontsize.Value = Math.Min(36, Math.Max(6, Val(R("Fontsize").ToString)))
    End Sub

    Protected Overrides Function SaveLayout(VType As String) As Boolean
        ' A blank font name is saved as Arial, the same default VoucherDocument falls back to; the
        ' returned success value decides the message BTNSave_Click shows.
        Return Param_Execute("Update Voucher_Layout Set Fontname=@p0,Fontsize=@p1 Where Vouchertype=@p2", If(TFontname.Text.Trim = "", "Arial", TFontname.Text.Trim), TFontsize.Value, VType)
    End Function
End Class

''' <summary>
''' The layout forms' common part: the voucher kind, its title, header and footer lines (one a
''' line), kept in the kind's Voucher_Layout row (made when missing); Save writes them.
''' </summary>
Public MustInherit Class VoucherLayoutForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents TType As New ComboBox
    Friend WithEvents TTitle As New TextBox
    Friend WithEvents THeader As New TextBox
    Friend WithEvents TFooter As New TextBox
    Friend WithEvents BTNSave As New Button
    Friend WithEvents BTNClose As New Button
    ''' <summary>
    ''' Holds caption and control pairs; the base constructor adds its four fields first, so the
    ''' fields a derived form adds in its own constructor appear below Footer.
    ''' </summary>
    Private Table As New TableLayoutPanel

    Public Sub New()
        Table.Dock = DockStyle.Fill
        Table.ColumnCount = 2
        Table.AutoScroll = True
        Table.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 110))
        Table.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        TType.DropDownStyle = ComboBoxStyle.DropDownList
        ' Header and footer take several lines, and each text line becomes one printed line.
        For Each T As TextBox In {THeader, TFooter}
            T.Multiline = True
            T.Height = 60
            T.ScrollBars = ScrollBars.Vertical
        Next
        BTNSave.Text = "&Save"
        BTNClose.Text = "&Close"
        Controls.Add(Table)
        AddField("Voucher", TType)
        AddField("Title", TTitle)
        AddField("Header", THeader)
        AddField("Footer", TFooter)
        Dim Buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 34}
        Buttons.Controls.AddRange(New Control() {BTNSave, BTNClose})
        Controls.Add(Buttons)
        ClientSize = New Size(460, 340)
    End Sub

    ''' <summary>
    ''' With two columns and no fixed row count the table fills row by row, so each call adds one
    ''' row (caption left, control right) in call order.
    ''' </summary>
    Protected Sub AddField(Caption As String, Box As Control)
        Box.Dock = DockStyle.Fill
        Table.Controls.Add(New Label With {.Text = Caption, .AutoSize = True, .Anchor = AnchorStyles.Left})
        Table.Controls.Add(Box)
    End Sub

    Protected MustOverride Sub ShowLayout(R As DataRow)
    Protected MustOverride Function SaveLayout(VType As String) As Boolean

    Private Sub VoucherLayoutForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TType.Items.Clear()
        ' The two built-in kinds are always offered first, then any other kind found in
        ' Voucher_Layout, each listed once.
        For Each T As String In {"FEESRECEIPT", "BOOKISSUE"}
            TType.Items.Add(T)
        Next
        For Each R As DataRow In Get_Datatable("Select Vouchertype From Voucher_Layout Order By ID").Rows
            If Not TType.Items.Contains(R(0).ToString) Then TType.Items.Add(R(0).ToString)
        Next
        ' Picking the first item raises SelectedIndexChanged, which loads the FEESRECEIPT layout
        ' and inserts its row if it is missing, so just opening the form can add a row.
        TType.SelectedIndex = 0
    End Sub

    Private Sub TType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TType.SelectedIndexChanged
        Dim R As DataRow = LayoutRow(TType.Text)
        TTitle.Text = R("Title").ToString
        ' The stored text may use LF or CRLF breaks; removing CR and then turning LF into CRLF
        ' gives the TextBox its line breaks, e.g. "A" CRLF "B" becomes "A" LF "B" and then "A"
        ' CRLF "B" again.
        THeader.Text = R("Header").ToString.Replace(vbCr, "").Replace(vbLf, vbCrLf)
        TFooter.Text = R("Footer").ToString.Replace(vbCr, "").Replace(vbLf, vbCrLf)
        ' Runs after the common fields so the derived form reads its own columns from the same
        ' row.
        ShowLayout(R)
    End Sub

    ''' <summary>The Voucher_Layout row of a kind, made with the defaults when there is none.</summary>
    Public Shared Function LayoutRow(VType As String) As DataRow
        Dim DT As DataTable = Param_Datatable("Select * From Voucher_Layout Where Vouchertype=@p0", VType)
        If DT.Rows.Count = 0 Then
            ' The default row: GRAPHICS mode, printer 1, one copy, the kind itself as title, empty
            ' header and footer, Arial 10 and a text width of 40; it is read back so the caller
            ' gets the stored row.
            Param_Execute("Insert Into Voucher_Layout(Vouchertype,Printmode,Printer,Copies,Title,Header,Footer,Fontname,Fontsize,Textwidth) Values(@p0,'GRAPHICS',1,1,@p0,'','','Arial',10,40)", VType)
            DT = Param_Datatable("Select * From Voucher_Layout Where Vouchertype=@p0", VType)
        End If
        Return DT.Rows(0)
    End Function

    Private Sub BTNSave_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        ' TType is a DropDownList, so its Text is empty only when no kind is picked.
        If TType.Text = "" Then Exit Sub
        ' Makes sure the kind's row exists, so the Update below has a row to change.
        LayoutRow(TType.Text)
        ' Trim also drops leading and trailing blank lines; AndAlso runs SaveLayout only after the
        ' common update succeeds, and a failure in either shows the failure message without
        ' undoing the common update.
        If Param_Execute("Update Voucher_Layout Set Title=@p0,Header=@p1,Footer=@p2 Where Vouchertype=@p3", TTitle.Text.Trim, THeader.Text.Trim, TFooter.Text.Trim, TType.Text) AndAlso SaveLayout(TType.Text) Then
            MsgBox("Saved", MsgBoxStyle.Information)
        Else
            MsgBox("Could Not Saved!", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub BTNClose_Click(sender As Object, e As EventArgs) Handles BTNClose.Click
        Close()
    End Sub
End Class
