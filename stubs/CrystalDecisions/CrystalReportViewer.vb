' Stand-in for the Crystal Reports WinForms viewer (CrystalDecisions.Windows.Forms), a renderer that can't be had here.
' It renders no .rpt layout: it shows the report's title (its class name) and every table of the report's data
' that holds rows, each in a read-only grid on its own tab.
Imports System.Data
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly _title As New Label()
        Private ReadOnly _tabs As New TabControl()
        Private _reportSource As Object

        Public Sub New()
            _title.Dock = DockStyle.Top
            _title.Height = 28
            _title.TextAlign = ContentAlignment.MiddleLeft
            _title.Font = New Font(Font.FontFamily, 11.0F, FontStyle.Bold)
            _tabs.Dock = DockStyle.Fill
            Controls.Add(_tabs)
            Controls.Add(_title)
        End Sub

        ''' <summary>The report to show (a ReportDocument); setting it shows its data at once.</summary>
        Public Property ReportSource As Object
            Get
                Return _reportSource
            End Get
            Set(value As Object)
                _reportSource = value
                ShowReport()
            End Set
        End Property

        Public Property DisplayGroupTree As Boolean = True
        Public Property ActiveViewIndex As Integer = -1
        Public Property SelectionFormula As String = ""
        Public Property ViewTimeSelectionFormula As String = ""

        ''' <summary>The zoom level last asked for (1 page width, 2 whole page, otherwise a percentage).</summary>
        Public ReadOnly Property ZoomLevel As Integer
            Get
                Return _zoom
            End Get
        End Property
        Private _zoom As Integer = 100

        Public Sub Zoom(zoomLevel As Integer)
            _zoom = zoomLevel
        End Sub

        Private Sub ShowReport()
            For Each page As TabPage In _tabs.TabPages
                For Each c As Control In page.Controls
                    c.Dispose()
                Next
            Next
            _tabs.TabPages.Clear()
            _title.Text = ""
            If _reportSource Is Nothing Then Return

            _title.Text = _reportSource.GetType().Name
            Dim report = TryCast(_reportSource, ReportDocument)
            If report Is Nothing Then Return
            For Each table In report.DataTables
                If table.Rows.Count = 0 Then Continue For
                Dim grid As New DataGridView() With {
                    .Dock = DockStyle.Fill,
                    .ReadOnly = True,
                    .AllowUserToAddRows = False,
                    .AllowUserToDeleteRows = False,
                    .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells,
                    .DataSource = table}
                ' Picture columns hold raw bytes that need not be a readable image: show such cells empty.
                AddHandler grid.DataError, Sub(s, e) e.ThrowException = False
                Dim page As New TabPage(table.TableName & " (" & table.Rows.Count & ")")
                page.Controls.Add(grid)
                _tabs.TabPages.Add(page)
            Next
            If _tabs.TabPages.Count = 0 Then _title.Text &= " - no records"
        End Sub
    End Class

End Namespace
