''' <summary>
''' "Voucher Settings": for each voucher kind, whether Set_PrintInfo prints the graphic layout
''' (GUI_Voucher) or the text layout (CUI_Voucher), on which of the five printers (status bar
''' "Printers") and how many copies.
''' </summary>
Public Class frmVoucher_Settings
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents TType As New ComboBox
    Friend WithEvents TPrintmode As New ComboBox
    Friend WithEvents TPrinter As New ComboBox
    Friend WithEvents TCopies As New NumericUpDown
    Friend WithEvents BTNSave As New Button
    Friend WithEvents BTNCancel As New Button

    Public Sub New()
        Dim Table As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2}
        Table.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 90))
        Table.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        ' With DropDownList only listed items can be chosen, so each combo's Text is one of its
        ' items once an item is selected.
        For Each C As ComboBox In {TType, TPrintmode, TPrinter}
            C.DropDownStyle = ComboBoxStyle.DropDownList
        Next
        ' Index 0 is GRAPHICS and index 1 is TEXT. TType_SelectedIndexChanged sets the mode by
        ' these indexes.
        TPrintmode.Items.AddRange({"GRAPHICS", "TEXT"})
        ' Copies run from 1 to 9. TType_SelectedIndexChanged clamps stored values into this range,
        ' since NumericUpDown throws on a Value outside Minimum..Maximum.
        TCopies.Minimum = 1
        TCopies.Maximum = 9
        ' The rows are label/control pairs. The loop adds the label, then the control, so the
        ' two-column table places each pair on one row.
        Dim Fields As Object(,) = {{"Voucher", TType}, {"Print Mode", TPrintmode}, {"Printer", TPrinter}, {"Copies", TCopies}}
        For i As Integer = 0 To Fields.GetUpperBound(0)
            Table.Controls.Add(New Label With {.Text = Fields(i, 0), .AutoSize = True, .Anchor = AnchorStyles.Left})
            CType(Fields(i, 1), Control).Dock = DockStyle.Fill
            Table.Controls.Add(CType(Fields(i, 1), Control))
        Next
        BTNSave.Text = "&Save"
        BTNCancel.Text = "&Cancel"
        ' Cancel closes the dialog without saving. As CancelButton it also answers Esc.
        BTNCancel.DialogResult = DialogResult.Cancel
        Dim Buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 34}
        Buttons.Controls.AddRange(New Control() {BTNSave, BTNCancel})
        Controls.AddRange(New Control() {Table, Buttons})
        CancelButton = BTNCancel
        ClientSize = New Size(380, 170)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        MaximizeBox = False
        MinimizeBox = False
    End Sub

    Private Sub frmVoucher_Settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Names As String() = {My.Settings.PRINTER1, My.Settings.PRINTER2, My.Settings.PRINTER3, My.Settings.PRINTER4, My.Settings.PRINTER5}
        For i As Integer = 0 To 4
            ' Item i stands for printer number i + 1, which Save stores as SelectedIndex + 1. A
            ' printer setting that has a name adds it, giving "Printer 2 - name".
            TPrinter.Items.Add("Printer " & (i + 1) & If(Names(i) <> "", " - " & Names(i), ""))
        Next
        ' These two kinds come first whatever the table holds. The kinds from Voucher_Layout
        ' follow in ID order, with repeats skipped.
        For Each T As String In {"FEESRECEIPT", "BOOKISSUE"}
            TType.Items.Add(T)
        Next
        For Each R As DataRow In Get_Datatable("Select Vouchertype From Voucher_Layout Order By ID").Rows
            If Not TType.Items.Contains(R(0).ToString) Then TType.Items.Add(R(0).ToString)
        Next
        ' Selecting the first kind raises SelectedIndexChanged, which fills the other three fields
        ' from its layout row.
        TType.SelectedIndex = 0
    End Sub

    Private Sub TType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TType.SelectedIndexChanged
        Dim R As DataRow = VoucherLayoutForm.LayoutRow(TType.Text)
        TPrintmode.SelectedIndex = If(R("Printmode").ToString.ToUpper = "TEXT", 1, 0)
        ' A stored printer number 1..5 maps to index 0..4, and other values are clamped. A value
        ' of 0 or text gives index 0, and 7 gives index 4.
        TPrinter.SelectedIndex = Math.Min(4, Math.Max(0, Val(R("Printer").ToString) - 1))
        ' Copies are clamped the same way: 0 or text becomes 1, and 12 becomes 9.
        TCopies.Value = Math.Min(9, Math.Max(1, Val(R("Copies").ToString)))
    End Sub

    Private Sub BTNSave_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        ' Only an existing Voucher_Layout row of the chosen kind is updated. On success,
        ' DialogResult OK closes the dialog.
        If Param_Execute("Update Voucher_Layout Set Printmode=@p0,Printer=@p1,Copies=@p2 Where Vouchertype=@p3", TPrintmode.Text, TPrinter.SelectedIndex + 1, CInt(TCopies.Value), TType.Text) Then
            DialogResult = DialogResult.OK
        Else
            MsgBox("Could Not Saved!", MsgBoxStyle.Exclamation)
        End If
    End Sub
End Class
