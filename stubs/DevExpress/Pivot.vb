' Stand-in for DevExpress.XtraPivotGrid (PivotGridControl, PivotGridField) and DevExpress.XtraPrinting
' (PrintingSystem, PrintableComponentLink.ShowPreview, page header/footer), written from the calls in src/:
' the pivot grid is a read-only DataGridView showing its DataSource; the preview is a window of A4 page images
' with the header, the grid's rows as a table and the footer (drawn without a printer, which Mono's dialog needs).
Imports System.Collections.Specialized
Imports System.Drawing.Printing
Imports DevExpress.Utils

Namespace DevExpress.XtraPivotGrid
    Public Enum PivotArea : RowArea : ColumnArea : FilterArea : DataArea : End Enum

    Public Class PivotGridField
        Inherits DxComponent
        Public Property FieldName As String
        Public Property Area As PivotArea
        Public Property AreaIndex As Integer
        Public Property Width As Integer
        Public ReadOnly Property CellFormat As New FormatInfo
        Public ReadOnly Property TotalCellFormat As New FormatInfo
        Public ReadOnly Property TotalValueFormat As New FormatInfo
        Public ReadOnly Property GrandTotalCellFormat As New FormatInfo
        Public ReadOnly Property ValueFormat As New FormatInfo
    End Class

    Public Class PivotGridControl
        Inherits DataGridView
        Public Sub New()
            [ReadOnly] = True : AllowUserToAddRows = False : AllowUserToDeleteRows = False
        End Sub
        Public ReadOnly Property Fields As New DxList(Of PivotGridField)
        ''' <summary>
        ''' Each field only gives its Width to the column with the same FieldName that the
        ''' DataSource produced. Area, AreaIndex and all the FormatInfo settings are never read. The
        ''' rows therefore appear flat with the grid's own formatting, not aggregated into row,
        ''' column and data areas as DevExpress's pivot grid does.
        ''' </summary>
        Protected Overrides Sub OnDataBindingComplete(e As DataGridViewBindingCompleteEventArgs)
            MyBase.OnDataBindingComplete(e)
            For Each f In Fields
                If f.FieldName IsNot Nothing AndAlso Columns.Contains(f.FieldName) AndAlso f.Width > 0 Then Columns(f.FieldName).Width = f.Width
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraPrinting
    Public Enum BrickAlignment : None : Near : End Enum

    Public Class PageArea
        Public ReadOnly Property Content As New StringCollection
        Public Property Font As Font
        Public Property LineAlignment As BrickAlignment
    End Class

    Public Class PageHeaderFooter
        Public ReadOnly Property Header As New PageArea
        Public ReadOnly Property Footer As New PageArea
    End Class

    Public Class PrintingSystem : Inherits DxComponent : End Class

    Public Class PrintableComponentLink
        Inherits DxComponent
        Private row As Integer
        Public Sub New(system As PrintingSystem)
            PrintingSystem = system
        End Sub
        Public ReadOnly Property PrintingSystem As PrintingSystem
        Public Property Component As IComponent
        Public Property PaperKind As PaperKind
        Public Property Landscape As Boolean
        Public ReadOnly Property PageHeaderFooter As Object = New PageHeaderFooter

        ''' <summary>Opens a preview window of the component on A4 pages (a grid prints as a table of its rows,
        ''' with the header and footer texts; "[Page #]" and "[Pages #]" become page numbers). The pages are drawn
        ''' to bitmaps, so no printer is needed.</summary>
        Public Sub ShowPreview()
            ' PaperKind is ignored in this stub. Every page is A4 (8.27 by 11.69 inches at 100
            ' pixels per inch), with the sides swapped for Landscape, whereas DevExpress lays the
            ' pages out on the chosen paper.
            Dim size = If(Landscape, New Size(1169, 827), New Size(827, 1169))
            Dim pages As New List(Of Bitmap), total = 0
            For pass = 1 To 2
                row = 0
                Dim more = True, n = 0
                While more AndAlso n < 500
                    n += 1
                    Dim bmp As New Bitmap(size.Width, size.Height)
                    Using g = Graphics.FromImage(bmp)
                        g.Clear(Color.White)
                        more = DrawPage(g, New Rectangle(50, 50, size.Width - 100, size.Height - 100), n, total)
                    End Using
                    If pass = 2 Then pages.Add(bmp) Else bmp.Dispose()
                End While
                total = n
            Next
            Using f As New Form With {.Text = "Preview", .Width = size.Width + 60, .Height = 800, .StartPosition = FormStartPosition.CenterScreen}
                Dim flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .BackColor = Color.Gray}
                For Each p In pages
                    flow.Controls.Add(New PictureBox With {.Image = p, .Size = p.Size, .Margin = New Padding(10)})
                Next
                f.Controls.Add(flow)
                f.ShowDialog()
            End Using
            For Each p In pages
                p.Dispose()
            Next
        End Sub

        Private Function DrawArea(g As Graphics, area As PageArea, r As Rectangle, y As Integer, page As Integer, total As Integer) As Integer
            Dim font = If(area.Font, SystemFonts.DefaultFont)
            Dim h = 0
            For i = 0 To Math.Min(area.Content.Count, 3) - 1
                Dim text = area.Content(i).Replace("[Page # of Pages #]", "Page " & page & " of " & total).Replace("[Page #]", CStr(page)).Replace("[Pages #]", CStr(total))
                Dim cell As New RectangleF(r.Left + i * r.Width \ 3, y, r.Width \ 3, r.Height)
                Using f As New StringFormat With {.Alignment = CType(i, StringAlignment)}
                    g.DrawString(text, font, Brushes.Black, cell, f)
                End Using
                h = Math.Max(h, CInt(g.MeasureString(text, font, r.Width \ 3).Height))
            Next
            Return y + h + 6
        End Function

        Private Function DrawPage(g As Graphics, r As Rectangle, page As Integer, total As Integer) As Boolean
            Dim hf = DirectCast(PageHeaderFooter, PageHeaderFooter)
            Dim y = DrawArea(g, hf.Header, r, r.Top, page, total)
            Dim bottom = r.Bottom - 30
            DrawArea(g, hf.Footer, r, bottom + 6, page, total)
            ' A component that is not a grid prints as one snapshot of the control on the first
            ' page, clipped to the page and never continued. The real link instead exports the
            ' component's printable content across as many pages as it needs.
            Dim grid = TryCast(Component, DataGridView)
            If grid Is Nothing Then
                Dim c = TryCast(Component, Control)
                If c IsNot Nothing AndAlso c.Width > 0 AndAlso c.Height > 0 Then
                    Using bmp As New Bitmap(c.Width, c.Height)
                        c.DrawToBitmap(bmp, New Rectangle(Point.Empty, bmp.Size))
                        g.DrawImage(bmp, r.Left, y)
                    End Using
                End If
                Return False
            End If
            Dim cols = grid.Columns.Cast(Of DataGridViewColumn)().Where(Function(col) col.Visible).OrderBy(Function(col) col.DisplayIndex).ToList()
            If cols.Count = 0 Then Return False
            Dim w = r.Width / cols.Count, font = grid.Font, lh = CInt(font.GetHeight(g)) + 4
            Using bold As New Font(font, FontStyle.Bold)
                For i = 0 To cols.Count - 1
                    g.DrawString(cols(i).HeaderText, bold, Brushes.Black, New RectangleF(CSng(r.Left + i * w), y, CSng(w), lh))
                Next
            End Using
            y += lh
            g.DrawLine(Pens.Black, r.Left, y, r.Right, y)
            While row < grid.Rows.Count AndAlso y + lh <= bottom
                If Not grid.Rows(row).IsNewRow Then
                    For i = 0 To cols.Count - 1
                        g.DrawString(Convert.ToString(grid.Rows(row).Cells(cols(i).Index).FormattedValue), font, Brushes.Black, New RectangleF(CSng(r.Left + i * w), y, CSng(w), lh))
                    Next
                    y += lh
                End If
                row += 1
            End While
            Return row < grid.Rows.Count
        End Function
    End Class
End Namespace
