Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars
Imports System.Windows.Forms
Imports DevExpress.UserSkins
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Drawing.Bitmap

Imports MySql.Data.MySqlClient
Imports DevExpress.XtraBars.Docking2010.Views
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient


Partial Public Class MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub Application_Click(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles SI_SALES_INVOICE.ItemClick, Menu_SMS_Settings.ItemClick, AC_STAFF.ItemClick, AC_SUPPLIER.ItemClick, AC_GENERALACCOUNT.ItemClick, ST_STUDENT_MASTER.ItemClick, SI_PUMB_CLOSING.ItemClick, AC_ACCOUNTSENTRY.ItemClick, BK_BACKUP.ItemClick, PI_PURCHASEINVOICE.ItemClick, ST_STUDENT_DATA.ItemClick, ST_STUDENT_ANALYSIS.ItemClick, ST_ADMISSION_LEDGER.ItemClick, ST_STUDENT_ENQUIRY.ItemClick, ST_STUDENT_LEDGER.ItemClick, Menu_Logout.ItemClick, Menu_Usersettings.ItemClick, Menu_Settings.ItemClick, Menu_GeneralOption.ItemClick, Menu_Graphics_Print.ItemClick, Menu_Company.ItemClick, Menu_Text_Print.ItemClick, Menu_Voucher_Settings.ItemClick, Menu_Users.ItemClick, Menu_NewCompany.ItemClick, AC_OPENING_BALANCE.ItemClick, SI_Tax_Report.ItemClick, ST_STUDENT_NEWADMISSION.ItemClick, SC_CLASS.ItemClick, SC_FEES_SETTINGS.ItemClick, SC_TRANSFER_CERTIFICATE.ItemClick, SC_BONAFIDE_CERTIFICATE.ItemClick, SC_CONDUCT_CERTIFICATE.ItemClick, SC_ATTENDANCE_CERTIFICATE.ItemClick, SC_ATHELETIC_CERTIFICATE.ItemClick, FE_FEES_RECEIPT.ItemClick, FE_FEES_CONFIRMATION.ItemClick, FE_OPENING_RECEIPT.ItemClick, ST_BUS_STUDENTS.ItemClick, ST_HOSTLE_ADMISSION.ItemClick, FE_FEES_COLLECTION.ItemClick, FE_FEES_BALANCE.ItemClick, SC_PREPARE_TIME_TABLE.ItemClick, SC_CLASS_TABLE.ItemClick, SC_STAFF_TABLE.ItemClick, ST_STUDENT_ATTENDANCE.ItemClick, LI_MASTER_BOOK.ItemClick, LI_BOOKISSUE.ItemClick, AC_USER_STATEMENT.ItemClick, AC_DAILY_STATEMENT.ItemClick, LI_BOOKRETURN.ItemClick, FE_STUDENT_FEES_ANALYSIS.ItemClick
        ' The page area is hidden before anything opens, so every item shows its page, dialog or
        ' logout result in place of it.
        MainPanel.Visible = False
        RibbonMinMize()
        Dim check As Integer
        Dim I As Integer
        ' The caption is the only key used here: it is matched against open documents and then
        ' picks the ElseIf branch. Each child form gets it as its Text so a later click can find
        ' that page again. If two items had the same caption, the first matching branch would
        ' always win.
        Dim CAPTION As String = e.Item.Caption
        ' Logout runs only when no page is open. LOGOUTDETAILS, HideRights and AUTOBACK are then
        ' called in that order; otherwise the user is asked to close the pages first.
        If CAPTION = Menu_Logout.Caption Then
            If (DocumentManager1.View.Documents.Count = 0) Then
                RibbonMinMize()
                LOGOUTDETAILS()
                HideRights()
                AUTOBACK()
            Else
                MsgBox("Please Close all pages!")

            End If

        End If
        ' check stays 0 unless an open document already carries this caption.
        check = 0
        ' The scan compares each document's caption with the clicked caption. For example,
        ' clicking the fees receipt item a second time finds the Main_Feesreceipt page opened by
        ' the first click and selects it instead of creating a second copy. The loop does not stop
        ' at the first hit, so with several matches the last one ends up selected.
        For I = 0 To DocumentManager1.View.Documents.Count - 1
            If (DocumentManager1.View.Documents(I).Caption = CAPTION) Then
                DocumentManager1.View.Documents(I).Form.Select()
                check = 1
            End If
        Next
        ' New pages are only built when the scan found none, which keeps each caption to one open
        ' page.
        If check = 0 Then
            If (CAPTION = ST_STUDENT_MASTER.Caption) Then
                ' Each page branch follows one pattern: a new form, Text set to the caption,
                ' MdiParent set to this form, then Show. As an MDI child the form becomes a
                ' document of DocumentManager1, which is the collection the scan above searches.
                Dim A As New frmSTUDENT_MASTER_new
                A.Text = CAPTION
                A.MdiParent = Me
                A.Show()
            ElseIf (CAPTION = ST_STUDENT_ENQUIRY.Caption) Then
                Dim B As New frmSTUDENT_ENQUIRY_ADMISSION
                B.Text = CAPTION
                B.MdiParent = Me
                B.Show()

            ElseIf (CAPTION = ST_STUDENT_NEWADMISSION.Caption) Then
                Dim C As New frmSTUDENT_NEW_ADMISSION
                C.Text = CAPTION
                C.MdiParent = Me
                C.Show()

            ElseIf (CAPTION = ST_BUS_STUDENTS.Caption) Then
                Dim CS As New frmSTUDENT_BUS_ADMISSION
                CS.Text = CAPTION
                CS.MdiParent = Me
                CS.Show()
            ElseIf (CAPTION = ST_HOSTLE_ADMISSION.Caption) Then
                Dim CSA As New frmSTUDENT_HOSTEL_ADMISSION
                CSA.Text = CAPTION
                CSA.MdiParent = Me
                CSA.Show()
            ElseIf (CAPTION = SC_CLASS.Caption) Then
                Dim CSAf As frmclass = New frmclass
                CSAf.Text = CAPTION
                CSAf.MdiParent = Me
                CSAf.Show()
            ElseIf (CAPTION = SC_FEES_SETTINGS.Caption) Then
                Dim CSAm As New frmSTUDENT_FEES_SETTINGS
                CSAm.Text = CAPTION
                CSAm.MdiParent = Me
                CSAm.Show()
            ElseIf (CAPTION = FE_STUDENT_FEES_ANALYSIS.Caption) Then
                Dim CSAM1 As New Student_Fees_Analysis
                CSAM1.Text = CAPTION
                CSAM1.MdiParent = Me
                CSAM1.Show()
            ElseIf (CAPTION = SC_PREPARE_TIME_TABLE.Caption) Then
                Dim CSAM2 As New frmMaster_Timetable
                CSAM2.Text = CAPTION
                CSAM2.MdiParent = Me
                CSAM2.Show()
            ElseIf (CAPTION = SC_CLASS_TABLE.Caption) Then
                ' One CrystalReport form serves several menu entries. Lreport receives the
                ' caption, so the form learns which entry opened it; how it uses that value lies
                ' in that form.
                Dim CSAM5 As New CrystalReport
                CSAM5.Text = CAPTION
                CSAM5.Lreport = CAPTION
                CSAM5.MdiParent = Me
                CSAM5.Show()
            ElseIf (CAPTION = SC_STAFF_TABLE.Caption) Then
                Dim CSAM6 As New CrystalReport
                CSAM6.Text = CAPTION
                CSAM6.Lreport = CAPTION
                CSAM6.MdiParent = Me
                CSAM6.Show()
            ElseIf (CAPTION = FE_FEES_RECEIPT.Caption) Then
                Dim CSAM3 As New Main_Feesreceipt
                CSAM3.Text = CAPTION
                CSAM3.MdiParent = Me
                CSAM3.Show()
            ElseIf (CAPTION = FE_OPENING_RECEIPT.Caption) Then
                Dim CSAM7 As New frmOpeningreceipt
                CSAM7.Text = CAPTION
                CSAM7.MdiParent = Me
                CSAM7.Show()
            ElseIf (CAPTION = FE_FEES_CONFIRMATION.Caption) Then
                Dim CSAM4 As New frmFeeupdate
                CSAM4.Text = CAPTION
                CSAM4.MdiParent = Me
                CSAM4.Show()
            ElseIf (CAPTION = FE_FEES_BALANCE.Caption) Then
                Dim CSAM5 As New frmfeesbalancereport
                CSAM5.Text = CAPTION
                CSAM5.MdiParent = Me
                CSAM5.Show()
            ElseIf (CAPTION = FE_FEES_COLLECTION.Caption) Then
                Dim CSAM6 As New frmfeescollection
                CSAM6.Text = CAPTION
                CSAM6.MdiParent = Me
                CSAM6.Show()
            ElseIf (CAPTION = ST_STUDENT_DATA.Caption) Then
                Dim CSAM7 As New CrystalReport
                CSAM7.Text = CAPTION
                CSAM7.Lreport = CAPTION
                CSAM7.MdiParent = Me
                CSAM7.Show()
            ElseIf (CAPTION = ST_STUDENT_LEDGER.Caption) Then
                Dim CSAM81 As New CrystalReport
                CSAM81.Text = CAPTION
                CSAM81.Lreport = CAPTION
                CSAM81.MdiParent = Me
                CSAM81.Show()
            ElseIf (CAPTION = ST_ADMISSION_LEDGER.Caption) Then
                Dim CSAM91 As New CrystalReport
                CSAM91.Text = CAPTION
                CSAM91.Lreport = CAPTION
                CSAM91.MdiParent = Me
                CSAM91.Show()
            ElseIf (CAPTION = ST_STUDENT_ANALYSIS.Caption) Then
                Dim CSWE As New frmStudentform
                CSWE.Text = CAPTION
                CSWE.MdiParent = Me
                CSWE.Show()
            ElseIf (CAPTION = SC_TRANSFER_CERTIFICATE.Caption) Then
                Dim CSAM41 As New frmTC
                CSAM41.Text = CAPTION
                CSAM41.MdiParent = Me
                CSAM41.Show()
            ElseIf (CAPTION = SC_BONAFIDE_CERTIFICATE.Caption) Then
                Dim CSAM51 As New CrystalReport
                CSAM51.Text = CAPTION
                CSAM51.Lreport = CAPTION
                CSAM51.MdiParent = Me
                CSAM51.Show()
            ElseIf (CAPTION = SC_CONDUCT_CERTIFICATE.Caption) Then
                Dim CSAM61 As New CrystalReport
                CSAM61.Text = CAPTION
                CSAM61.Lreport = CAPTION
                CSAM61.MdiParent = Me
                CSAM61.Show()
            ElseIf (CAPTION = SC_ATTENDANCE_CERTIFICATE.Caption) Then
                Dim CSAM71 As New CrystalReport
                CSAM71.Text = CAPTION
                CSAM71.Lreport = CAPTION
                CSAM71.MdiParent = Me
                CSAM71.Show()
            ElseIf (CAPTION = SC_ATHELETIC_CERTIFICATE.Caption) Then
                Dim CSAM81 As New CrystalReport
                CSAM81.Text = CAPTION
                CSAM81.Lreport = CAPTION
                CSAM81.MdiParent = Me
                CSAM81.Show()
            ElseIf (CAPTION = ST_STUDENT_ATTENDANCE.Caption) Then
                Dim CSAM As New frmstuAttendance
                CSAM.Text = CAPTION
                CSAM.MdiParent = Me
                CSAM.Show()
            ElseIf (CAPTION = AC_STAFF.Caption) Then
                ' The same frmMastercustomer form serves both staff and suppliers. Here it gets
                ' Accounttype 3 and Root "STAFF"; the supplier branch uses 4 and "SUNDRY
                ' CREDITORS". The heading and new-account button are relabelled to match.
                Dim CSAM As New frmMastercustomer
                CSAM.Text = CAPTION
                CSAM.Accounttype = 3
                CSAM.Root = "STAFF"
                CSAM.MPName.Text = "STAFF"
                CSAM.BTN_Newaccount.Text = "New Staff"
                CSAM.MdiParent = Me
                CSAM.Show()


            ElseIf (CAPTION = AC_SUPPLIER.Caption) Then
                Dim CSAM34 As New frmMastercustomer
                CSAM34.Text = CAPTION
                CSAM34.Accounttype = 4
                CSAM34.Root = "SUNDRY CREDITORS"
                CSAM34.MPName.Text = "SUPPLIER"
                CSAM34.BTN_Newaccount.Text = "New Supplier"
                CSAM34.MdiParent = Me
                CSAM34.Show()
            ElseIf (CAPTION = AC_OPENING_BALANCE.Caption) Then
                Dim CSAM2 As New Account_OpeningBalance
                CSAM2.Text = CAPTION
                CSAM2.MdiParent = Me
                CSAM2.Show()
            ElseIf (CAPTION = AC_ACCOUNTSENTRY.Caption) Then
                Dim CSAM12 As New Master_Generalaccounts
                CSAM12.Text = CAPTION
                CSAM12.TopLevel = False
                CSAM12.MdiParent = Me
                CSAM12.Show()

            ElseIf (CAPTION = AC_USER_STATEMENT.Caption) Then
                Dim CSAM1 As New CrystalReport
                CSAM1.Text = CAPTION
                CSAM1.Lreport = CAPTION
                CSAM1.MdiParent = Me
                CSAM1.Show()
            ElseIf (CAPTION = AC_DAILY_STATEMENT.Caption) Then
                Dim CSA As New Daily_Generate
                CSA.Text = CAPTION
                CSA.MdiParent = Me
                CSA.Show()
            ElseIf (CAPTION = SI_Tax_Report.Caption) Then
                Dim CSAM123 As New frmTaxReport
                CSAM123.Text = CAPTION
                CSAM123.TopLevel = False
                CSAM123.MdiParent = Me
                CSAM123.Show()
            ElseIf (CAPTION = PI_PURCHASEINVOICE.Caption) Then
                ' Purchase and sales pages are opened through PurchaseGroup and SalesGroup rather
                ' than directly. The caption is passed on, so whether the scan above finds these
                ' pages again depends on those helpers giving them this caption.
                PurchaseGroup("PURCHASE", 201, "", "", CAPTION)

            ElseIf (CAPTION = SI_SALES_INVOICE.Caption) Then
                SalesGroup("SALES", 101, "", "", CAPTION)

            ElseIf (CAPTION = AC_GENERALACCOUNT.Caption) Then
                Dim CSAM12 As New frmMasteraccount
                CSAM12.Text = CAPTION
                CSAM12.MdiParent = Me
                CSAM12.Show()

            ElseIf (CAPTION = LI_MASTER_BOOK.Caption) Then
                Dim CSAM1 As New Master_Products
                CSAM1.Text = CAPTION
                CSAM1.MdiParent = Me
                CSAM1.Show()
            ElseIf (CAPTION = LI_BOOKISSUE.Caption) Then
                Dim CISSUE As New Master_Book_Issue
                CISSUE.Text = CAPTION
                CISSUE.MdiParent = Me
                CISSUE.Show()
            ElseIf (CAPTION = LI_BOOKRETURN.Caption) Then
                Dim CRETURN As New Master_Book_Return
                CRETURN.Text = CAPTION
                CRETURN.MdiParent = Me
                CRETURN.Show()

            ElseIf (CAPTION = Menu_Graphics_Print.Caption) Then
                ' GUI_Voucher and CUI_Voucher are used without New, so these are Visual Basic
                ' default form instances. Every click reuses the same instance, and a new one is
                ' created only after the old one has been disposed.
                GUI_Voucher.Text = CAPTION
                GUI_Voucher.MdiParent = Me
                GUI_Voucher.Show()
            ElseIf (CAPTION = Menu_Text_Print.Caption) Then
                CUI_Voucher.Text = CAPTION
                CUI_Voucher.MdiParent = Me
                CUI_Voucher.Show()
            ElseIf (CAPTION = Menu_Users.Caption) Then
                ' This branch and those below it to Menu_Usersettings open modal dialogs with
                ' ShowDialog and no MdiParent. They are never documents, so the scan never finds
                ' them, and they block the main form until they close.
                Dim CASER As New frmUsers
                CASER.Text = CAPTION
                CASER.ShowDialog()
            ElseIf (CAPTION = Menu_Company.Caption) Then
                Dim CSETTINGS As New frmCOMPANY
                ' One frmCOMPANY form serves both company items; only its button text, "SAVE
                ' COMPANY" or "NEW COMPANY", and its caption differ.
                CSETTINGS.BTN_COMPANY.Text = "SAVE COMPANY"
                CSETTINGS.Text = CAPTION
                CSETTINGS.ShowDialog()

            ElseIf (CAPTION = Menu_NewCompany.Caption) Then
                Dim CET As New frmCOMPANY
                CET.BTN_COMPANY.Text = "NEW COMPANY"
                CET.Text = CAPTION
                CET.ShowDialog()
            ElseIf (CAPTION = Menu_GeneralOption.Caption) Then
                Dim CSETTINGS As New GENERALOPTION
                CSETTINGS.Text = CAPTION
                CSETTINGS.ShowDialog()
            ElseIf (CAPTION = Menu_Voucher_Settings.Caption) Then
                Dim CVOUCHER As New frmVoucher_Settings
                CVOUCHER.Text = CAPTION
                CVOUCHER.ShowDialog()
            ElseIf (CAPTION = Menu_SMS_Settings.Caption) Then
                Dim CSMS As New frmSMSSETTINGS
                CSMS.Text = CAPTION
                CSMS.ShowDialog()
            ElseIf (CAPTION = Menu_Usersettings.Caption) Then
                Dim CSETTINGS As New USERRIGHTS
                CSETTINGS.ShowDialog()

            ElseIf (CAPTION = Menu_Users.Caption) Then
                Using frm As New PASSWORDFORM
                    If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        If General_Class.SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & frm.TextBox1.Text.Replace("'", "''") & "'", False) <> 0 Then
                            Dim CSAxz As New Master_Users
                            CSAxz.Text = CAPTION
                            CSAxz.ShowDialog()
                        End If
                    End If
                End Using
            ElseIf (CAPTION = AC_ACCOUNTSENTRY.Caption) Then
                Dim CASREN As New MASTER_Accountentry
                Dim ENTRY_NO As String
                ENTRY_NO = 406
                CASREN.BTN_Type.Text = "CASHRECEIPT"
                CASREN.Text = CAPTION
                CASREN.TSType.Tag = 21
                CASREN.TSType.Text = "ACCOUNTSENTRY"
                CASREN.BTN_Type.Tag = CASREN.TSType.Tag
                CASREN.TAccount.AccessibleName = "27,1,5,22,23,24"
                CASREN.AccessibleName = "ACCOUNTSENTRY"
                CASREN.Tag = C_NO
                CashList.Add(CASREN)
                C_NO = C_NO + 1
                CASREN.TopLevel = False
                CASREN.MdiParent = Me
                CASREN.Show()
            ElseIf (CAPTION = BK_BACKUP.Caption) Then
                ' The backup dialog is filled from the SERVERNAME and Databasename status
                ' captions. Those fields and FILELOCATION2 are then locked, so the user cannot
                ' change the server or database here.
                Dim CBACKUP As New BACKUP_DB
                Try
                    CBACKUP.SERVER_NAME.Text = SERVERNAME.Caption
                    CBACKUP.ProcessMode = "Save"
                    CBACKUP.Text = "BACKUP"
                    CBACKUP.COMPANY_NAME.Text = Databasename.Caption
                    CBACKUP.COMPANY_NAME.Enabled = False
                    CBACKUP.SERVER_NAME.Enabled = False
                    CBACKUP.FILELOCATION2.Enabled = False
                    If CBACKUP.ShowDialog() = Windows.Forms.DialogResult.OK Then

                    End If
                Finally
                    ' The Finally block disposes the dialog even when a property set above throws
                    ' or the user cancels.
                    If Not CBACKUP Is Nothing Then CBACKUP.Dispose()
                End Try
            End If
        End If
    End Sub
End Class
