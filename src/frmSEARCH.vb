''' <summary>
''' The shared look-up dialog. The caller sets Query, a SELECT whose first column is the ID and
''' second the text, with #values# where the typed text goes ("... Where Name Like
''' '#values#%'"). Typing runs the query again; Enter, a double click or OK picks the row and
''' returns OK with QuotaID/LName.Tag = the ID and Quota = the text. LName.Text is the text too,
''' or the Name column when AccessibleName is "Student". A query without #values# is read once
''' and filtered on its second column.
''' </summary>
Public Class frmSEARCH
    Inherits Form

    Public Query As String = ""
    Public Quota As String = ""
    Public QuotaID As String = ""

    Friend WithEvents SEARCHTXT As New TextBox
    Friend WithEvents DGV As DataGridView = NewListGrid()
    Friend LName As New Label
    Friend WithEvents BTNOk As New Button
    Friend WithEvents BTNCancel As New Button
    Private AllRows As DataTable
    Private Picking As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim bottom As New Panel With {.Dock = DockStyle.Bottom, .Height = 34}
        SEARCHTXT.Dock = DockStyle.Top
        SEARCHTXT.Font = New Font("Tahoma", 11.25!)
        DGV.BackgroundColor = Color.White
        LName.Dock = DockStyle.Fill
        LName.TextAlign = ContentAlignment.MiddleLeft
        LName.Text = ""
        BTNOk.Text = "OK"
        BTNOk.Dock = DockStyle.Right
        BTNCancel.Text = "Cancel"
        BTNCancel.Dock = DockStyle.Right
        BTNCancel.DialogResult = DialogResult.Cancel
        bottom.Controls.Add(LName)
        bottom.Controls.Add(BTNOk)
        bottom.Controls.Add(BTNCancel)
        Controls.Add(DGV)
        Controls.Add(SEARCHTXT)
        Controls.Add(bottom)
        AcceptButton = BTNOk
        CancelButton = BTNCancel
        Text = "Search"
        ClientSize = New Size(560, 380)
        StartPosition = FormStartPosition.CenterParent
        MinimizeBox = False
        MaximizeBox = False
        ShowInTaskbar = False
    End Sub

    Private Sub frmSEARCH_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Picking = False
        LoadRows(SEARCHTXT.Text)
        SEARCHTXT.Select()
    End Sub

    ''' <summary>The rows for the typed text.</summary>
    Protected Overridable Function GetRows(Typed As String) As DataTable
        If Query.Contains("#values#") Then Return Get_Datatable(Query.Replace("#values#", Typed.Replace("'", "''")))
        If AllRows Is Nothing Then AllRows = Get_Datatable(Query)
        If Typed = "" OrElse AllRows.Columns.Count = 0 Then Return AllRows
        Dim col As String = AllRows.Columns(Math.Min(1, AllRows.Columns.Count - 1)).ColumnName.Replace("]", "\]")
        Dim pattern As String = Typed.Replace("'", "''").Replace("[", "[[]").Replace("*", "[*]").Replace("%", "[%]")
        Dim view As New DataView(AllRows)
        view.RowFilter = "Convert([" & col & "], 'System.String') Like '" & pattern & "*'"
        Return view.ToTable()
    End Function

    Protected Sub LoadRows(Typed As String)
        Dim dt As DataTable = GetRows(Typed)
        DGV.DataSource = dt
        If DGV.Columns.Count > 1 Then DGV.Columns(0).Visible = False
        If DGV.Rows.Count > 0 Then DGV.CurrentCell = DGV.Rows(0).Cells(DGV.Columns.Count - 1)
    End Sub

    Private Sub SEARCHTXT_TextChanged(sender As Object, e As EventArgs) Handles SEARCHTXT.TextChanged
        If Not Picking Then LoadRows(SEARCHTXT.Text)
    End Sub

    Private Sub SEARCHTXT_KeyDown(sender As Object, e As KeyEventArgs) Handles SEARCHTXT.KeyDown
        If DGV.Rows.Count = 0 OrElse (e.KeyCode <> Keys.Down AndAlso e.KeyCode <> Keys.Up) Then Exit Sub
        Dim i As Integer = If(DGV.CurrentRow Is Nothing, 0, DGV.CurrentRow.Index) + If(e.KeyCode = Keys.Down, 1, -1)
        i = Math.Max(0, Math.Min(DGV.Rows.Count - 1, i))
        DGV.CurrentCell = DGV.Rows(i).Cells(DGV.Columns.Count - 1)
        e.Handled = True
    End Sub

    Private Sub DGV_KeyDown(sender As Object, e As KeyEventArgs) Handles DGV.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Pick()
        End If
    End Sub

    Private Sub DGV_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellDoubleClick
        If e.RowIndex >= 0 Then Pick()
    End Sub

    Private Sub BTNOk_Click(sender As Object, e As EventArgs) Handles BTNOk.Click
        Pick()
    End Sub

    ''' <summary>May OK be given with typed text that matches no row (ID 0)?</summary>
    Protected Overridable Function FreeText() As Boolean
        Return False
    End Function

    ''' <summary>Called after a pick, before the dialog closes.</summary>
    Protected Overridable Sub Picked()
    End Sub

    Private Sub Pick()
        Picking = True
        Dim row As DataRowView = Nothing
        If DGV.CurrentRow IsNot Nothing Then row = TryCast(DGV.CurrentRow.DataBoundItem, DataRowView)
        If row IsNot Nothing Then
            Dim cols As Integer = row.Row.Table.Columns.Count
            QuotaID = Convert.ToString(row(0))
            Quota = Convert.ToString(row(Math.Min(1, cols - 1)))
            LName.Text = Quota
            If AccessibleName = "Student" AndAlso row.Row.Table.Columns.Contains("Name") Then LName.Text = Convert.ToString(row("Name"))
        ElseIf FreeText() AndAlso SEARCHTXT.Text.Trim <> "" Then
            QuotaID = "0"
            Quota = SEARCHTXT.Text.Trim
            LName.Text = Quota
        Else
            Picking = False
            Exit Sub
        End If
        LName.Tag = QuotaID
        Picked()
        DialogResult = DialogResult.OK
    End Sub

End Class
