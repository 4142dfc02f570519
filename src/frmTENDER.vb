''' <summary>
''' Tender of a receipt: how the amount in Titletxt is paid, split over cash (TCash), card
''' (TCard, TCardType), UPI (TUPI, TUPIService), cheque (TCheque, TChequeno, TChequedate) and
''' voucher (TVoucher), with the bank account in TBankName (Text = name, Tag = Master_Account ID;
''' F5 or a double click picks it). OK returns the values; TMode gets the mode when left empty.
''' </summary>
Public Class frmTENDER
    Inherits Form

    ''' <summary>
    ''' When True, Totals returns at once and the tendered and balance label is left as it is.
    ''' </summary>
    Public Stopload As Boolean = False
    ''' <summary>
    ''' Holds the Master_Account ID of the bank, and 0 means none. Load shows it only when it is
    ''' nonzero. After OK it is re-read from TBankName.Tag, so it comes back as 0 if no bank was
    ''' picked.
    ''' </summary>
    Public Bank As Integer = 0
    Public Term As String = ""
    Public BankName As String = ""
    Public Type As String = ""
    Public CardType As String = ""
    Public UPIService As String = ""
    Public Account As Double = 0

    Friend Titletxt As New Label
    Friend LTotal As New Label
    Friend WithEvents TCash As New TextBox
    Friend WithEvents TCard As New TextBox
    Friend TCardType As New ComboBox
    Friend WithEvents TUPI As New TextBox
    Friend TUPIService As New ComboBox
    Friend WithEvents TCheque As New TextBox
    Friend TChequeno As New TextBox
    Friend TChequedate As New DevExpress.XtraEditors.DateEdit
    Friend WithEvents TVoucher As New TextBox
    Friend WithEvents TBankName As New TextBox
    Friend TMode As New ComboBox
    Friend WithEvents BTNOk As New Button
    Friend WithEvents BTNCancel As New Button

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim grid As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 3, .Padding = New Padding(6)}
        grid.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 90))
        grid.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50))
        grid.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50))
        Titletxt.Font = New Font("Tahoma", 14.25!, FontStyle.Bold)
        Titletxt.AutoSize = True
        LTotal.AutoSize = True
        TCardType.Items.AddRange(New Object() {"VISA", "MASTER", "RUPAY", "AMEX"})
        TUPIService.Items.AddRange(New Object() {"GPAY", "PHONEPE", "PAYTM", "BHIM"})
        TMode.Items.AddRange(New Object() {"CASH", "CARD", "UPI", "CHEQUE", "VOUCHER", "MULTIPLE"})
        TBankName.ReadOnly = True
        AddRow(grid, "Amount", Titletxt, LTotal)
        AddRow(grid, "Cash", TCash, Nothing)
        AddRow(grid, "Card", TCard, TCardType)
        AddRow(grid, "UPI", TUPI, TUPIService)
        AddRow(grid, "Cheque", TCheque, TChequeno)
        AddRow(grid, "Cheque Date", TChequedate, Nothing)
        AddRow(grid, "Voucher", TVoucher, Nothing)
        AddRow(grid, "Bank (F5)", TBankName, Nothing)
        AddRow(grid, "Mode", TMode, Nothing)
        BTNOk.Text = "OK"
        BTNCancel.Text = "Cancel"
        AddRow(grid, "", BTNOk, BTNCancel)
        Controls.Add(grid)
        SetDialogStyle(Me, "Tender", New Size(460, 330), BTNOk, BTNCancel)
    End Sub

    ''' <summary>
    ''' Each call adds one row under the previous ones, with the caption in column 0, first in
    ''' column 1 and an optional second control in column 2. The order of the calls sets the order
    ''' of the rows on screen.
    ''' </summary>
    Private Shared Sub AddRow(grid As TableLayoutPanel, caption As String, first As Control, second As Control)
        Dim row As Integer = grid.RowCount
        grid.RowCount += 1
        grid.Controls.Add(New Label With {.Text = caption, .AutoSize = True, .Anchor = AnchorStyles.Left}, 0, row)
        first.Anchor = AnchorStyles.Left Or AnchorStyles.Right
        grid.Controls.Add(first, 1, row)
        If second IsNot Nothing Then
            second.Anchor = AnchorStyles.Left Or AnchorStyles.Right
            grid.Controls.Add(second, 2, row)
        End If
    End Sub

    ''' <summary>
    ''' Copies the public fields into the controls, so the caller must set them before ShowDialog.
    ''' </summary>
    Private Sub frmTENDER_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Bank <> 0 Then
            TBankName.Tag = Bank
            TBankName.Text = BankName
        End If
        TMode.Text = Term
        TCardType.Text = CardType
        TUPIService.Text = UPIService
        Totals()
    End Sub

    ''' <summary>
    ''' Val reads only leading digits, so a blank or non-numeric box counts as 0.
    ''' </summary>
    Private Function Tendered() As Decimal
        Return CDec(Val(TCash.Text) + Val(TCard.Text) + Val(TUPI.Text) + Val(TCheque.Text) + Val(TVoucher.Text))
    End Function

    ''' <summary>
    ''' With an amount of 500, cash of 300 and card of 250, the label reads "Tendered 550.00
    ''' Balance 50.00". A negative balance means part of the amount is still unpaid.
    ''' </summary>
    Private Sub Totals() Handles TCash.TextChanged, TCard.TextChanged, TUPI.TextChanged, TCheque.TextChanged, TVoucher.TextChanged
        If Stopload Then Exit Sub
        LTotal.Text = "Tendered " & Format(Tendered(), "0.00") & "  Balance " & Format(Tendered() - CDec(Val(Titletxt.Text)), "0.00")
    End Sub

    Private Sub TBankName_KeyDown(sender As Object, e As KeyEventArgs) Handles TBankName.KeyDown
        If e.KeyCode = Keys.F5 Then PickBank()
    End Sub

    Private Sub TBankName_DoubleClick(sender As Object, e As EventArgs) Handles TBankName.DoubleClick
        PickBank()
    End Sub

    ''' <summary>
    ''' Lists only non-group accounts of Accounttype 5, sorted by name. Cancel keeps the bank
    ''' already chosen.
    ''' </summary>
    Private Sub PickBank()
        Using frm As New frmSEARCH
            frm.Query = "Select ID,Name From Master_Account Where Accounttype=5 And IsNull(IsGroup,0)=0 And Name Like '#values#%' Order By Name"
            If frm.ShowDialog() = DialogResult.OK Then
                TBankName.Text = frm.Quota
                TBankName.Tag = frm.QuotaID
            End If
        End Using
    End Sub

    Private Sub BTNOk_Click(sender As Object, e As EventArgs) Handles BTNOk.Click
        ' A mode typed by the user is kept. Otherwise one nonzero amount gives its own mode, none
        ' gives CASH, and more than one gives MULTIPLE, so cash 200 with UPI 300 gives MULTIPLE.
        If TMode.Text.Trim = "" Then
            Dim names() As String = {"CASH", "CARD", "UPI", "CHEQUE", "VOUCHER"}
            Dim boxes() As TextBox = {TCash, TCard, TUPI, TCheque, TVoucher}
            Dim modes As New List(Of String)
            For i As Integer = 0 To boxes.Length - 1
                If Val(boxes(i).Text) <> 0 Then modes.Add(names(i))
            Next
            TMode.Text = If(modes.Count = 1, modes(0), If(modes.Count = 0, "CASH", "MULTIPLE"))
        End If
        Term = TMode.Text
        BankName = TBankName.Text
        ' An empty Tag converts to an empty string, which Val turns into 0.
        Bank = CInt(Val(Convert.ToString(TBankName.Tag)))
        CardType = TCardType.Text
        UPIService = TUPIService.Text
        DialogResult = DialogResult.OK
    End Sub

End Class
