''' <summary>
''' Fee Collection: the fees receipts (Feesreceipt_Body) collected from one date to another, totalled by date,
''' by user or by fee head (fee type and term), with the number of receipts and a total row at the end.
''' </summary>
Public Class frmfeescollection
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents DTFrom As New DateTimePicker
    Friend WithEvents DTTo As New DateTimePicker
    Friend WithEvents CMBGroup As New ComboBox
    Friend WithEvents BTNShow As New Button
    Friend WithEvents DGV As New DataGridView
    Friend LTotal As New Label

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim top As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 36, .Padding = New Padding(4)}
        For Each d As DateTimePicker In {DTFrom, DTTo}
            d.Format = DateTimePickerFormat.Custom
            d.CustomFormat = "dd/MM/yyyy"
            d.Width = 110
        Next
        CMBGroup.DropDownStyle = ComboBoxStyle.DropDownList
        CMBGroup.Items.AddRange(New Object() {"Date", "User", "Fee Head"})
        CMBGroup.SelectedIndex = 0
        BTNShow.Text = "Show"
        BTNShow.AutoSize = True
        LTotal.AutoSize = True
        LTotal.Font = New Font(Font, FontStyle.Bold)
        LTotal.Margin = New Padding(12, 8, 3, 3)
        top.Controls.AddRange(New Control() {Caption("From"), DTFrom, Caption("To"), DTTo, Caption("By"), CMBGroup, BTNShow, LTotal})
        DGV.Dock = DockStyle.Fill
        DGV.ReadOnly = True
        DGV.AllowUserToAddRows = False
        DGV.AllowUserToDeleteRows = False
        DGV.RowHeadersVisible = False
        DGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Controls.Add(DGV)
        Controls.Add(top)
        Text = "Fee Collection"
        ClientSize = New Size(760, 460)
    End Sub

    Private Shared Function Caption(text As String) As Label
        Return New Label With {.Text = text, .AutoSize = True, .Margin = New Padding(3, 8, 3, 3)}
    End Function

    Private Sub frmfeescollection_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DTFrom.Value = Today
        DTTo.Value = Today
        ShowCollection()
    End Sub

    Private Sub BTNShow_Click(sender As Object, e As EventArgs) Handles BTNShow.Click, CMBGroup.SelectionChangeCommitted
        ShowCollection()
    End Sub

    ''' <summary>Fills the grid with the period's collection, grouped as CMBGroup says, and a total row.</summary>
    Public Sub ShowCollection()
        ' Each choice supplies the select list plus the matching GROUP BY and ORDER BY. Anything
        ' other than User or Fee Head groups by date, formatted dd/mm/yyyy by style 103.
        Dim head As String, group As String
        Select Case CMBGroup.Text
            Case "User"
                head = "IsNull(U.UserName,'') As [User]"
                group = "U.UserName"
            Case "Fee Head"
                head = "IsNull(C.Feestype,'') As [Fee Type],IsNull(C.FeesTerm,'') As [Fee Head]"
                group = "C.Feestype,C.FeesTerm"
            Case Else
                head = "Convert(nvarchar(10),B.Date,103) As [Date]"
                group = "B.Date"
        End Select
        ' The upper bound is the day after DTTo with a strict less-than, so the whole To day
        ' counts. For 01/05 to 03/05 the filter is Date>=01/05 and Date<04/05.
        Dim dt As DataTable = General_Class.Param_Datatable(
            "Select " & head & ",Count(Distinct B.VNo) As Receipts,Sum(B.Amount) As Amount From Feesreceipt_Body B" &
            " Left Join Master_User U On U.ID=B.Username Left Join Master_Classfees C On C.ID=B.Classfees" &
            " Where B.Date>=@p0 And B.Date<@p1 Group By " & group & " Order By " & group,
            DTFrom.Value.Date, DTTo.Value.Date.AddDays(1))
        If dt.Columns.Count > 0 Then
            Dim total As Decimal = 0
            For Each r As DataRow In dt.Rows
                total += CDec(Val(r("Amount")))
            Next
            Dim last As DataRow = dt.NewRow()
            last(0) = "Total"
            ' The receipt count is queried again because one receipt can fall in several fee-head
            ' groups, so adding up the Receipts column could count it more than once.
            last("Receipts") = General_Class.Param_Datatable("Select Count(Distinct VNo) From Feesreceipt_Body Where Date>=@p0 And Date<@p1", DTFrom.Value.Date, DTTo.Value.Date.AddDays(1)).Rows(0)(0)
            last("Amount") = total
            dt.Rows.Add(last)
            LTotal.Text = "Total: " & Format(total, "0.00")
        End If
        DGV.DataSource = dt
    End Sub
End Class
