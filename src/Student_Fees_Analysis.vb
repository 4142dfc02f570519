' Fills the student fee analysis table into a pivot grid when the form opens, and the refresh
' button reruns that same load. The preview button wraps the pivot grid in a printable A4 link,
' sets a header with the company name, address, city and report name, adds a page-number footer,
' sets landscape and opens a print preview.
Imports DevExpress.XtraPrinting
Public Class Student_Fees_Analysis

    Dim ConFormat As String = ""

    Private Sub frmStockAnalysis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection has to be assigned before the Fill below, because Fill queries through
        ' the adapter's connection.
        Student_Fee_AnalysisTableAdapter.Connection = General_Class.SETConOpen()

        Me.Student_Fee_AnalysisTableAdapter.Fill(Me.Student_Fees_DataSet.Student_Fee_Analysis)
    End Sub

    Private Sub BTNPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNPreview.Click
        Print_Setup()
    End Sub

    Sub Print_Setup()
        Dim TextHead1 As String = String.Empty
        Dim TextFoot2 As String = String.Empty
        ' The bracketed tokens are filled in by the printing system with the current page number
        ' and the total page count.
        Dim TextFoot3 As String = "[Page # of Pages #]"

        'Printing Setup for the Grid
        Dim link As New PrintableComponentLink(New PrintingSystem())
        link.PaperKind = System.Drawing.Printing.PaperKind.A4
        link.Component = PivotGridControl1

        Dim customPageSize As New SizeF(827, 1100)

        'Page Header
        With CType(link.PageHeaderFooter, PageHeaderFooter)
            .Header.Content.Clear()
            ' The three strings fill the left, centre and right header sections, so only the
            ' centre carries text.
            .Header.Content.AddRange({TextHead1, MAINFORM.CompanyName.Caption.ToUpper & vbCrLf & vbCrLf & MAINFORM.Address & vbCrLf & vbCrLf & MAINFORM.City & vbCrLf & vbCrLf & Reportname.Text, TextFoot2})
            .Header.Font = Reportname.Appearance.Font
            'Page Footer

            .Footer.Content.AddRange({TextHead1, TextFoot3, TextFoot2})
            .Footer.LineAlignment = BrickAlignment.Near
        End With

        Try
            ' The description is assigned just before it is tested, so the check always passes and
            ' the preview is always landscape.
            PivotGridControl1.AccessibleDescription = "Landscape"
            If PivotGridControl1.AccessibleDescription = "Landscape" Then
                link.Landscape = True
            Else : link.Landscape = False
            End If
        Catch ex As Exception
        End Try


        link.ShowPreview()

    End Sub

    Private Sub BTNRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNRefresh.Click

        ' Refresh reuses the load handler, so each click reassigns the connection and refills the
        ' table from the database.
        Call frmStockAnalysis_Load(sender, e)

    End Sub

    Private Sub PivotGridControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PivotGridControl1.Click

    End Sub
End Class
