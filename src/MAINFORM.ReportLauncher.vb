' Opens report windows from the main ribbon. A single click handler serves every report button. It
' hides the main panel and either brings forward an open document whose caption matches the
' button's caption or creates a new MASTER_REPORT2. LoadReport copies the clicked item's
' identifying properties onto that form and its Reportbutton, then shows it as an MDI child.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System
Imports DevExpress.XtraPrinting
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports VelroVex.MAIN_PROCESS
Imports DevExpress.XtraExport
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region " Special Functions of MainFrom "

    Private Sub Report_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles SI_SALES_ANALISIS.ItemClick, SI_CREDIT_SALES.ItemClick, SI_PRODUCT_SALES.ItemClick, SI_VEHICLE_LEDGER.ItemClick, SI_SALES_BILL_DETAILED.ItemClick, SI_SALES_BILL_SUMMARY.ItemClick, PI_PURCHASE_BILL_SUMMARY.ItemClick, PI_PURCHASE_BILL_DETAILED.ItemClick, PI_PRODUCT_PURCHASE.ItemClick, AC_TRIAL_BALANCE.ItemClick, AC_PROFIT_LOSS.ItemClick, AC_BALANCE_SHEET.ItemClick, AC_USER_DAY_BOOK.ItemClick, AC_ENTRY_SUMMARY.ItemClick, AC_CASH_BOOK.ItemClick, AC_ENTRY_DETAILED.ItemClick, AC_GROUP_LEDGER.ItemClick, AC_DEBITSUMMARY.ItemClick, AC_CREDITSUMMARY.ItemClick, C.ItemClick, AC_ACCOUNTLEDGER.ItemClick, AC_BANK_BOOK.ItemClick, AC_DAY_BOOK.ItemClick, ST_STUDENT_PERSONAL.ItemClick, AC_CONSOLIDATE_DAY_REPORT.ItemClick, LI_BOOKS_RETURN_INFO.ItemClick, FE_FEESRECEIPT_SUMMARY.ItemClick, FE_FEESRECEIPT_DETAILED.ItemClick, LI_BOOKS_STATISTICS.ItemClick, FE_FEES_CUM_BALANCE.ItemClick, FE_FEESRECEIPT_DAYSUMMARY.ItemClick, LI_BOOKS_ISSUE_INFO.ItemClick, LI_BOOKS_LOCATION_WISE.ItemClick, LI_BOOKS_DETAILS.ItemClick, LI_NOT_RETURN_BOOKS.ItemClick
        MainPanel.Visible = False : RibbonMinMize() : ReportQueries()
        Dim SaveCaption As String = e.Item.Caption, SaveName As String = e.Item.Name
        Dim bFound As Integer = 0

        ' Matching is by caption only, so two buttons with the same caption share one window. The
        ' loop does not stop at a match, so with several matches the last one ends up selected.
        For i As Integer = 0 To DocumentManager1.View.Documents.Count - 1
            If DocumentManager1.View.Documents(i).Caption = SaveCaption Then
                DocumentManager1.View.Documents(i).Form.Select() : bFound = 1
            End If
        Next
        ' In this single-line If, both calls after Then run only when no match was found. For
        ' example, the first click on a report opens it and a second click just reselects it.
        If bFound = 0 Then RibbonMinMize() : LoadReport(e.Item, SaveCaption, SaveName)
    End Sub

    'Report Button Clicked

    Sub LoadReport(ByVal ObjFrom As Object, ByVal StrCaption As String, ByVal StrName As String)
        Dim OBJMASTER_REPORT2 As New MASTER_REPORT2
        OBJMASTER_REPORT2.Tag = StrName
        ' ObjFrom is typed Object, so these member reads are late-bound and fail at run time if
        ' the passed object lacks them.
        OBJMASTER_REPORT2.Reportbutton.Tag = ObjFrom.Tag
        OBJMASTER_REPORT2.Reportbutton.AccessibleName = ObjFrom.AccessibleName
        OBJMASTER_REPORT2.Reportbutton.Caption = ObjFrom.Caption
        OBJMASTER_REPORT2.Reportbutton.AccessibleDescription = ObjFrom.AccessibleDescription
        OBJMASTER_REPORT2.Reportbutton.Description = ObjFrom.Description
        OBJMASTER_REPORT2.Reportbutton.Name = ObjFrom.Name
        ' This text becomes the document caption that later clicks compare against.
        OBJMASTER_REPORT2.Text = StrCaption
        OBJMASTER_REPORT2.MdiParent = Me
        OBJMASTER_REPORT2.Show()
    End Sub

#End Region



End Class
