''' <summary>
''' "Master_Book": the book list (search by name, barcode or author); New and Edit open the book
''' dialog frm_Product_info, Delete removes a book that is not out on loan.
''' </summary>
Public Class Master_Products
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents TSearch As New TextBox
    Friend WithEvents GV As New DataGridView
    Friend WithEvents BTNNEW As New Button
    Friend WithEvents BTNEDIT As New Button
    Friend WithEvents BTNDELETE As New Button
    Private Bar As New FlowLayoutPanel

    Public Sub New()
        TSearch.Dock = DockStyle.Top
        GV.Dock = DockStyle.Fill
        GV.ReadOnly = True
        GV.AllowUserToAddRows = False
        GV.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        GV.MultiSelect = False
        GV.RowHeadersVisible = False
        BTNNEW.Text = "&New"
        BTNEDIT.Text = "&Edit"
        BTNDELETE.Text = "&Delete"
        Bar.Dock = DockStyle.Bottom
        Bar.Height = 34
        Bar.Controls.AddRange(New Control() {BTNNEW, BTNEDIT, BTNDELETE})
        ' GV is first in the collection, so it docks last and fills the space left by the search
        ' box on top and the bar below.
        Controls.AddRange(New Control() {GV, TSearch, Bar})
        ClientSize = New Size(760, 460)
    End Sub

    Private Sub Master_Products_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadBooks()
    End Sub

    Public Sub LoadBooks()
        ' The search text is wrapped in % and matched against name, barcode and author, so an
        ' empty box lists every book. Group shows the Parent value as stored.
        GV.DataSource = Param_Datatable("Select B.ID,B.Name,B.Barcode,B.Authorname As Author,B.PublisherName As Publisher,L.Name As Location,B.Stock,B.Parent As [Group]" &
                                        " From Master_Book B Left Join Master_Location L On L.ID=B.Location" &
                                        " Where B.Name Like @p0 Or B.Barcode Like @p0 Or B.Authorname Like @p0 Order By B.Name", "%" & TSearch.Text & "%")
        ' ID is hidden but kept, because CurrentID reads it from the current row.
        If GV.Columns.Contains("ID") Then GV.Columns("ID").Visible = False
    End Sub

    Private Function CurrentID() As Integer
        ' 0 stands for no current row, and Edit and Delete then do nothing; New itself passes 0 to
        ' open an empty book.
        If GV.CurrentCell Is Nothing Then Return 0
        Return Val(GV.Rows(GV.CurrentCell.RowIndex).Cells("ID").Value)
    End Function

    Private Sub TSearch_TextChanged(sender As Object, e As EventArgs) Handles TSearch.TextChanged
        ' Every keystroke runs the query again.
        LoadBooks()
    End Sub

    Private Sub BTNNEW_Click(sender As Object, e As EventArgs) Handles BTNNEW.Click
        OpenBook(0)
    End Sub

    Private Sub BTNEDIT_Click(sender As Object, e As EventArgs) Handles BTNEDIT.Click, GV.CellDoubleClick
        If CurrentID() <> 0 Then OpenBook(CurrentID())
    End Sub

    Private Sub OpenBook(ID As Integer)
        Using FRM As New frm_Product_info
            ' The dialog gets the book's ID through IDTxt; New passes 0 here.
            FRM.IDTxt.Text = ID
            FRM.ShowDialog()
        End Using
        ' The list is reloaded after the dialog closes, whatever happened in it.
        LoadBooks()
    End Sub

    Private Sub BTNDELETE_Click(sender As Object, e As EventArgs) Handles BTNDELETE.Click
        Dim ID As Integer = CurrentID()
        If ID = 0 Then Exit Sub
        ' Name is read before the delete, so the messages can still show it.
        Dim Name As String = GV.Rows(GV.CurrentCell.RowIndex).Cells("Name").Value.ToString
        ' A book with any issued line that has no Returnedon cannot be deleted.
        If SingleInteger("Select Count(*) From Lib_BookIssue Where BookName=" & ID & " And Returnedon Is Null", False) > 0 Then
            MsgBox(Name & " is issued and not returned, Could Not Deleted!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If MsgBox(Name & " Can I Delete IT?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        ' The "Deleted!" message appears only when Param_Execute returns True; the list is
        ' reloaded either way.
        If Param_Execute("Delete From Master_Book Where ID=@p0", ID) Then MsgBox(Name & " Deleted!")
        LoadBooks()
    End Sub
End Class
