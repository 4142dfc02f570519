Imports System.Data.SqlClient
Imports System.Drawing.Printing

''' <summary>
''' The report window of the Report_ItemClick items. LoadReport copies the item into Reportbutton:
''' Tag = the SELECT (@FromDate, @ToDate, @ID), AccessibleName = the filter kind, AccessibleDescription =
''' the columns to total, Description = the period kind (see MAINFORM.ReportQueries). On Load it runs the
''' query for the default period; the user changes the dates or the filter and clicks Show.
''' </summary>
Public Class MASTER_REPORT2
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Only this item's properties are read, never shown on a bar. If it is left unset, its Tag is
    ''' empty, RunReport reports that there is no query, and the title stays "Report".
    ''' </summary>
    Public Reportbutton As New DevExpress.XtraBars.BarButtonItem
    ''' <summary>The filter's ID (@ID), 0 for all.</summary>
    Public FilterID As Integer = 0
    ''' <summary>The rows of the last run, without the totals row.</summary>
    Public ReportTable As New DataTable
    ''' <summary>The totals of the last run, by column name.</summary>
    Public Totals As New Dictionary(Of String, Decimal)(StringComparer.OrdinalIgnoreCase)

    Friend WithEvents PanelTop As New Panel
    Friend LFrom As New Label, LTo As New Label
    Friend WithEvents FromDate As New DateTimePicker
    Friend WithEvents ToDate As New DateTimePicker
    Friend WithEvents BTNFilter As New Button
    Friend WithEvents BTNAll As New Button
    Friend WithEvents BTNShow As New Button
    Friend WithEvents BTNPreview As New Button
    Friend WithEvents BTNPrint As New Button
    Friend WithEvents BTNClose As New Button
    Friend LStatus As New Label
    Friend WithEvents GV As New DataGridView
    Friend WithEvents PrintDoc As New PrintDocument
    ''' <summary>
    ''' Index of the next grid row to draw. Printing and PreviewPages both use it: BeginPrint and
    ''' PreviewPages reset it to 0, and DrawPage advances it so each page resumes where the last one
    ''' stopped. The title block is drawn only while it is 0.
    ''' </summary>
    Private PrintRow As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        PanelTop.Dock = DockStyle.Top
        PanelTop.Height = 40
        Dim x As Integer = 6
        For Each c As Control In New Control() {LFrom, FromDate, LTo, ToDate, BTNFilter, BTNAll, BTNShow, BTNPreview, BTNPrint, BTNClose}
            c.Location = New Point(x, 8)
            If TypeOf c Is Label Then
                c.AutoSize = True : c.Top = 12 : x += 40
            ElseIf TypeOf c Is DateTimePicker Then
                c.Width = 105 : x += 110
            Else
                c.Width = If(c Is BTNFilter, 180, 75) : c.Height = 25 : x += c.Width + 5
            End If
            PanelTop.Controls.Add(c)
        Next
        LFrom.Text = "From" : LTo.Text = "To"
        FromDate.Format = DateTimePickerFormat.Custom : FromDate.CustomFormat = "dd/MM/yyyy"
        ToDate.Format = DateTimePickerFormat.Custom : ToDate.CustomFormat = "dd/MM/yyyy"
        BTNFilter.Text = "All" : BTNAll.Text = "Clear" : BTNShow.Text = "&Show"
        BTNPreview.Text = "Pre&view" : BTNPrint.Text = "&Print" : BTNClose.Text = "Close"
        LStatus.Dock = DockStyle.Bottom
        LStatus.Height = 20
        GV.Dock = DockStyle.Fill
        GV.ReadOnly = True
        GV.AllowUserToAddRows = False
        GV.AllowUserToDeleteRows = False
        GV.RowHeadersVisible = False
        GV.BackgroundColor = Color.White
        GV.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        GV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
        Controls.Add(GV)
        Controls.Add(LStatus)
        Controls.Add(PanelTop)
        ClientSize = New Size(900, 520)
        Text = "Report"
    End Sub

    ''' <summary>
    ''' The Description, upper-cased. The code tests for PERIOD, DATE, ASON and NONE; any other
    ''' value hides both pickers and runs the query with the default year.
    ''' </summary>
    Private ReadOnly Property PeriodKind As String
        Get
            Return UCase(Convert.ToString(Reportbutton.Description))
        End Get
    End Property

    ''' <summary>
    ''' The AccessibleName, upper-cased. Empty hides the filter buttons. A kind that FilterQuery
    ''' does not list still shows the button, but clicking it does nothing.
    ''' </summary>
    Private ReadOnly Property FilterKind As String
        Get
            Return UCase(Convert.ToString(Reportbutton.AccessibleName))
        End Get
    End Property

    Private Sub MASTER_REPORT2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Convert.ToString(Reportbutton.Caption) <> "" Then Text = Reportbutton.Caption
        ' Default period: the company's financial year (1 April - 31 March when it has none), or today for a day or as-on report.
        Dim FStart As Date = New Date(If(Today.Month >= 4, Today.Year, Today.Year - 1), 4, 1), FEnd As Date = FStart.AddYears(1).AddDays(-1)
        ' The default year is replaced only when row 1 of Master_Company has both dates, and a
        ' failed query keeps the default. For example, on 15/02/2026 the default is 01/04/2025 to
        ' 31/03/2026.
        Try
            Dim Dt As DataTable = Get_Datatable("Select Startdate,Enddate From Master_Company Where ID=1")
            If Dt.Rows.Count > 0 AndAlso Not IsDBNull(Dt.Rows(0)(0)) AndAlso Not IsDBNull(Dt.Rows(0)(1)) Then FStart = CDate(Dt.Rows(0)(0)).Date : FEnd = CDate(Dt.Rows(0)(1)).Date
        Catch ex As Exception
        End Try
        ' For ASON the hidden From picker keeps the year start, so @FromDate is still sent as that
        ' date.
        FromDate.Value = If(PeriodKind = "DATE", Today, FStart)
        ToDate.Value = If(PeriodKind = "DATE" Or PeriodKind = "ASON", Today, FEnd)
        ' PERIOD shows both pickers, DATE shows only From (relabelled "Date"), ASON shows only To
        ' (relabelled "As on"), and NONE or any other kind shows neither.
        FromDate.Visible = (PeriodKind = "PERIOD" Or PeriodKind = "DATE") : LFrom.Visible = FromDate.Visible
        ToDate.Visible = (PeriodKind = "PERIOD" Or PeriodKind = "ASON") : LTo.Visible = ToDate.Visible
        If PeriodKind = "ASON" Then LTo.Text = "As on"
        If PeriodKind = "DATE" Then LFrom.Text = "Date"
        BTNFilter.Visible = FilterKind <> "" : BTNAll.Visible = BTNFilter.Visible
        ' For example, "student" becomes "Student: All".
        BTNFilter.Text = StrConv(FilterKind, VbStrConv.ProperCase) & ": All"
        RunReport()
    End Sub

    ''' <summary>Runs the report query for the period and filter and shows the rows with their totals.</summary>
    Public Sub RunReport()
        Dim Sql As String = Convert.ToString(Reportbutton.Tag)
        Dim FDate As Date = FromDate.Value.Date, TDate As Date = ToDate.Value.Date
        ' A DATE report covers one day, so the To picker is ignored.
        If PeriodKind = "DATE" Then TDate = FDate
        ' NONE ignores the pickers and spans a range wide enough to take in any dated row.
        If PeriodKind = "NONE" Then FDate = New Date(1900, 1, 1) : TDate = New Date(2999, 12, 31)
        ' Everything is reset before the query runs, so a missing query or a failure leaves an
        ' empty grid and no stale totals.
        ReportTable = New DataTable
        Totals.Clear()
        GV.Rows.Clear() : GV.Columns.Clear()
        If Sql = "" Then LStatus.Text = "No query for this report." : Exit Sub
        Try
            ' Connects with My.Settings.ConnectionString directly, not through M_Constr.
            Using Con As New SqlConnection(My.Settings.ConnectionString)
                Using Cmd As New SqlCommand(Sql, Con)
                    Cmd.CommandTimeout = 600
                    Cmd.Parameters.Add("@FromDate", SqlDbType.DateTime).Value = FDate
                    ' Moves the end to the last second of the day so that a <= comparison includes
                    ' rows timed during it. For example, 31/03/2026 becomes 31/03/2026 23:59:59.
                    Cmd.Parameters.Add("@ToDate", SqlDbType.DateTime).Value = TDate.AddDays(1).AddSeconds(-1)
                    ' Always sent, even when the query does not use it; 0 is the all value.
                    Cmd.Parameters.Add("@ID", SqlDbType.Int).Value = FilterID
                    Using Da As New SqlDataAdapter(Cmd)
                        Da.Fill(ReportTable)
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The error goes to the status bar and, together with the query text, to Error_Update;
            ' the grid stays empty.
            LStatus.Text = ex.Message
            Error_Update(ex.Message & " : " & Sql)
            Exit Sub
        End Try
        ' A comma list of column names. Spaces around each name are trimmed, and names the result
        ' does not contain get no total.
        For Each Col As String In Convert.ToString(Reportbutton.AccessibleDescription).Split(","c)
            If Col.Trim <> "" AndAlso ReportTable.Columns.Contains(Col.Trim) Then Totals(Col.Trim) = 0
        Next
        ' A column shows 2 decimals unless all its values are whole numbers of scale 0 (counts, copies).
        Dim Formats(ReportTable.Columns.Count - 1) As String
        ' The grid columns were cleared just before this, so each Add returns the column's
        ' ordinal; Formats and the cells below rely on that match.
        For Each Col As DataColumn In ReportTable.Columns
            Dim i As Integer = GV.Columns.Add(Col.ColumnName, Col.ColumnName)
            If IsNumber(Col.DataType) Then GV.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            If IsNumber(Col.DataType) Then
                Formats(i) = "0"
                For Each R As DataRow In ReportTable.Rows
                    ' Bits 16 to 23 of the fourth GetBits element hold the decimal's scale. For
                    ' example, 12.50D has scale 2, so the column gets "0.00", while 12D has scale
                    ' 0 and leaves "0". Any Double or Single value switches the column to two
                    ' decimals.
                    If Not IsDBNull(R(i)) AndAlso (TypeOf R(i) Is Double OrElse TypeOf R(i) Is Single OrElse (TypeOf R(i) Is Decimal AndAlso (Decimal.GetBits(CDec(R(i)))(3) >> 16 And &HFF) > 0)) Then Formats(i) = "0.00" : Exit For
                Next
            End If
        Next
        ' Each row becomes formatted text, while totals are summed from the raw values, so
        ' rounding in display never affects a total.
        For Each R As DataRow In ReportTable.Rows
            Dim Cells(ReportTable.Columns.Count - 1) As Object
            For c As Integer = 0 To Cells.Length - 1
                Cells(c) = CellText(R(c), Formats(c))
                If Totals.ContainsKey(ReportTable.Columns(c).ColumnName) AndAlso Not IsDBNull(R(c)) Then Totals(ReportTable.Columns(c).ColumnName) += CDec(R(c))
            Next
            GV.Rows.Add(Cells)
        Next
        ' The totals row is added only when at least one listed column exists. It is the grid's
        ' last row, which is how DrawPage finds it to print in bold.
        If Totals.Count > 0 AndAlso GV.Columns.Count > 0 Then
            Dim i As Integer = GV.Rows.Add()
            GV.Rows(i).Cells(0).Value = "TOTAL"
            For Each K As String In Totals.Keys
                Dim c As Integer = ReportTable.Columns(K).Ordinal
                GV.Rows(i).Cells(c).Value = CellText(Totals(K), Formats(c))
            Next
            GV.Rows(i).DefaultCellStyle.Font = New Font(GV.Font, FontStyle.Bold)
        End If
        ' For example, "25 row(s)  From 01/04/2025 To 31/03/2026". NONE adds no period text.
        LStatus.Text = ReportTable.Rows.Count & " row(s)  " & PeriodText()
    End Sub

    ''' <summary>
    ''' Only these six types count as numbers; other column types are right-aligned by nothing and
    ''' shown as plain text.
    ''' </summary>
    Private Shared Function IsNumber(T As Type) As Boolean
        Return T Is GetType(Decimal) OrElse T Is GetType(Double) OrElse T Is GetType(Single) OrElse T Is GetType(Integer) OrElse T Is GetType(Long) OrElse T Is GetType(Short)
    End Function

    Private Shared Function CellText(V As Object, NumberFormat As String) As String
        If V Is Nothing OrElse IsDBNull(V) Then Return ""
        ' A date with no time part shows as dd/MM/yyyy; otherwise a 12-hour time is added.
        If TypeOf V Is Date Then Return Format(CDate(V), If(CDate(V).TimeOfDay.Ticks = 0, "dd/MM/yyyy", "dd/MM/yyyy hh:mm tt"))
        ' A non-numeric column has no entry in Formats, and Nothing compares equal to "" in VB, so
        ' it falls through to plain text. "0" rounds to a whole number with no thousands
        ' separator.
        If NumberFormat <> "" AndAlso IsNumber(V.GetType) Then Return Format(V, NumberFormat)
        Return Convert.ToString(V)
    End Function

    Private Function PeriodText() As String
        Select Case PeriodKind
            Case "PERIOD" : Return "From " & Format(FromDate.Value, "dd/MM/yyyy") & " To " & Format(ToDate.Value, "dd/MM/yyyy")
            Case "DATE" : Return "Date " & Format(FromDate.Value, "dd/MM/yyyy")
            Case "ASON" : Return "As on " & Format(ToDate.Value, "dd/MM/yyyy")
        End Select
        Return ""
    End Function

    ''' <summary>The look-up the filter kind uses: ID first, then the text.</summary>
    Private Function FilterQuery() As String
        ' Each look-up returns at most 50 rows. The CASH, BANK and SUPPLIER cases differ only in
        ' the Accounttype they match, and all three exclude groups, whereas GROUP lists only
        ' groups.
        Select Case FilterKind
            Case "STUDENT" : Return "SELECT Top(50) ID,AdmissionNo as AdmNo,Name,RollNo,Gender,(Select Name from Master_Section Where S.Section=ID) as Class FROM MASTER_STUDENT S Where (RollNo Like '#values#%' or AdmissionNo Like '#values#%' or Name Like '#values#%') Order By AdmissionNo,RollNo"
            Case "SECTION" : Return "SELECT Top(50) ID,Name as Section FROM Master_Section Where Name Like '#values#%' Order By Name"
            Case "CLASS" : Return "SELECT Top(50) ID,Name as Class FROM Master_Class Where Name Like '#values#%' Order By Name"
            Case "USER" : Return "SELECT Top(50) ID,UserName,UserType FROM Master_User Where UserName Like '#values#%' Order By UserName"
            Case "ACCOUNT" : Return "SELECT Top(50) ID,Name,Parent as [Group] FROM Master_Account Where IsNull(IsGroup,0)=0 And Name Like '#values#%' Order By Name"
            Case "CASH" : Return "SELECT Top(50) ID,Name FROM Master_Account Where IsNull(IsGroup,0)=0 And Accounttype=1 And Name Like '#values#%' Order By Name"
            Case "BANK" : Return "SELECT Top(50) ID,Name FROM Master_Account Where IsNull(IsGroup,0)=0 And Accounttype=5 And Name Like '#values#%' Order By Name"
            Case "SUPPLIER" : Return "SELECT Top(50) ID,Name FROM Master_Account Where IsNull(IsGroup,0)=0 And Accounttype=4 And Name Like '#values#%' Order By Name"
            Case "GROUP" : Return "SELECT Top(50) ID,Name as [Group] FROM Master_Account Where IsGroup=1 And Name Like '#values#%' Order By Name"
            Case "BOOK" : Return "SELECT Top(50) ID,Name,Barcode FROM Master_Book Where (Name Like '#values#%' or Barcode Like '#values#%') Order By Name"
            Case "LOCATION" : Return "SELECT Top(50) ID,Name as Location FROM Master_Location Where Name Like '#values#%' Order By Name"
        End Select
        Return ""
    End Function

    Private Sub BTNFilter_Click(sender As Object, e As EventArgs) Handles BTNFilter.Click
        If FilterQuery() = "" Then Exit Sub
        Using Dlg As New frmSEARCH
            Dlg.Query = FilterQuery()
            If FilterKind = "STUDENT" Then Dlg.AccessibleName = "Student"
            ' Cancel leaves the current filter unchanged and does not rerun the report.
            If Dlg.ShowDialog = DialogResult.OK Then
                ' Val turns a non-numeric Tag into 0, which is the all value.
                FilterID = Val(Dlg.LName.Tag)
                BTNFilter.Text = StrConv(FilterKind, VbStrConv.ProperCase) & ": " & Dlg.LName.Text
                RunReport()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Returns to all rows and reruns the report straight away.
    ''' </summary>
    Private Sub BTNAll_Click(sender As Object, e As EventArgs) Handles BTNAll.Click
        FilterID = 0
        BTNFilter.Text = StrConv(FilterKind, VbStrConv.ProperCase) & ": All"
        RunReport()
    End Sub

    Private Sub BTNShow_Click(sender As Object, e As EventArgs) Handles BTNShow.Click
        RunReport()
    End Sub

    Private Sub BTNClose_Click(sender As Object, e As EventArgs) Handles BTNClose.Click
        Close()
    End Sub

#Region "Print"
    ''' <summary>
    ''' Any exception here or in the fallback preview is shown in a message box, not raised.
    ''' </summary>
    Private Sub BTNPreview_Click(sender As Object, e As EventArgs) Handles BTNPreview.Click
        Try
            If PrinterSettings.InstalledPrinters.Count > 0 Then
                Using Dlg As New PrintPreviewDialog
                    Dlg.Document = PrintDoc
                    JoinPreviewPrint(Dlg)
                    Dlg.Width = 900 : Dlg.Height = 650
                    Dlg.ShowDialog(Me)
                End Using
                ' Skips the bitmap fallback once the printer preview has closed.
                Exit Sub
            End If
            ' No printer (the preview dialog needs one): the same pages drawn on bitmaps.
            Using Dlg As New Form With {.Text = Text & " - Preview", .Width = 900, .Height = 650, .StartPosition = FormStartPosition.CenterParent}
                Dim Pages As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .BackColor = Color.Gray}
                ' The bitmaps are stacked top to bottom in a scrolling panel, one picture box per
                ' page.
                For Each Page As Bitmap In PreviewPages()
                    Pages.Controls.Add(New PictureBox With {.Image = Page, .SizeMode = PictureBoxSizeMode.AutoSize, .Margin = New Padding(10)})
                Next
                Dlg.Controls.Add(Pages)
                Dlg.ShowDialog(Me)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BTNPrint_Click(sender As Object, e As EventArgs) Handles BTNPrint.Click
        Try
            Using Dlg As New PrintDialog
                Dlg.Document = PrintDoc
                ' PrintNow runs only when the dialog is confirmed.
                If Dlg.ShowDialog(Me) = DialogResult.OK Then PrintNow(PrintDoc)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>The printed pages as A4 bitmaps (1/100 inch a pixel).</summary>
    Public Function PreviewPages() As List(Of Bitmap)
        Dim List As New List(Of Bitmap)
        ' A4 is 8.27 by 11.69 inches, so at 1/100 inch a pixel the page is 827 by 1169. With more
        ' than 7 columns it turns landscape, the same rule as PrintDoc_BeginPrint.
        Dim W As Integer = 827, H As Integer = 1169
        If GV.Columns.Count > 7 Then W = 1169 : H = 827
        ' Starting from row 0 makes the first bitmap carry the title block.
        PrintRow = 0
        Do
            Dim Page As New Bitmap(W, H)
            Dim More As Boolean
            Using G As Graphics = Graphics.FromImage(Page)
                G.Clear(Color.White)
                ' The margins are 50 pixels (half an inch) on each side. No page settings are
                ' passed, and DrawPage receives no document.
                Dim e As New PrintPageEventArgs(G, New Rectangle(50, 50, W - 100, H - 100), New Rectangle(0, 0, W, H), Nothing)
                DrawPage(e, Nothing)
                More = e.HasMorePages
            End Using
            List.Add(Page)
            ' Stops after 500 pages even if DrawPage still asks for more.
            If Not More OrElse List.Count >= 500 Then Exit Do
        Loop
        Return List
    End Function

    ''' <summary>
    ''' Runs at the start of each print job, so a second print starts again from row 0 and the title
    ''' block.
    ''' </summary>
    Private Sub PrintDoc_BeginPrint(sender As Object, e As PrintEventArgs) Handles PrintDoc.BeginPrint
        PrintRow = 0
        PrintDoc.DefaultPageSettings.Landscape = GV.Columns.Count > 7
        PrintDoc.DocumentName = Text
    End Sub

    Private Sub PrintDoc_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDoc.PrintPage
        DrawPage(e, PrintDoc)
    End Sub

    ''' <summary>Draws the school name, the report title and period, then the grid rows page by page.</summary>
    Private Sub DrawPage(e As PrintPageEventArgs, Doc As PrintDocument)
        Dim Area As RectangleF = PageArea(e, Doc)
        Dim y As Single = Area.Top
        Using TitleFont As New Font("Tahoma", 12, FontStyle.Bold), BodyFont As New Font("Tahoma", 8), HeadFont As New Font("Tahoma", 8, FontStyle.Bold)
            If PrintRow = 0 Then
                ' The company name is read from the database each time a first page is drawn.
                e.Graphics.DrawString(SingleString("Select Name From Master_Company Where ID=1"), TitleFont, Brushes.Black, Area.Left, y) : y += TitleFont.GetHeight(e.Graphics) + 2
                e.Graphics.DrawString(Text & "   " & PeriodText(), HeadFont, Brushes.Black, Area.Left, y) : y += HeadFont.GetHeight(e.Graphics) + 6
            End If
            ' Every column counts as at least 40 wide, and all widths are scaled to fill the area.
            ' For example, widths 100, 30 and 200 total 340; on a 727-wide area the scale is about
            ' 2.14, giving 214, 86 and 428.
            Dim TotalWidth As Integer = 0
            For Each Col As DataGridViewColumn In GV.Columns
                TotalWidth += Math.Max(Col.Width, 40)
            Next
            ' With no columns, only the title block is printed.
            If TotalWidth = 0 Then Exit Sub
            Dim Scale As Single = Area.Width / TotalWidth
            Dim LineH As Single = BodyFont.GetHeight(e.Graphics) + 4
            Dim x As Single = Area.Left
            ' The column headers are repeated at the top of every page.
            For Each Col As DataGridViewColumn In GV.Columns
                Dim Fmt As New StringFormat With {.Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap}
                If Col.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight Then Fmt.Alignment = StringAlignment.Far
                e.Graphics.DrawString(Col.HeaderText, HeadFont, Brushes.Black, New RectangleF(x, y, Math.Max(Col.Width, 40) * Scale - 2, LineH), Fmt)
                x += Math.Max(Col.Width, 40) * Scale
            Next
            y += LineH
            e.Graphics.DrawLine(Pens.Black, Area.Left, y, Area.Right, y)
            While PrintRow < GV.Rows.Count
                ' A row that would cross the bottom margin ends the page without advancing
                ' PrintRow, so it starts the next page.
                If y + LineH > Area.Bottom Then e.HasMorePages = True : Exit Sub
                x = Area.Left
                ' The last row is printed bold only when totals exist, because only then is it the
                ' totals row.
                Dim RowFont As Font = If(PrintRow = GV.Rows.Count - 1 AndAlso Totals.Count > 0, HeadFont, BodyFont)
                For Each Col As DataGridViewColumn In GV.Columns
                    Dim W As Single = Math.Max(Col.Width, 40) * Scale
                    Dim Fmt As New StringFormat With {.Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap}
                    If Col.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight Then Fmt.Alignment = StringAlignment.Far
                    ' Prints the grid's already formatted cell text, not the raw data values.
                    e.Graphics.DrawString(Convert.ToString(GV.Rows(PrintRow).Cells(Col.Index).Value), RowFont, Brushes.Black, New RectangleF(x, y, W - 2, LineH), Fmt)
                    x += W
                Next
                y += LineH
                PrintRow += 1
            End While
        End Using
        ' Reached only after every row has been drawn, which makes this the last page.
        e.HasMorePages = False
    End Sub
#End Region

End Class
