Partial Class MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents PI_PURCHASE_BILL_SUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PI_PURCHASE_BILL_DETAILED As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PI_PURCHASEINVOICE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PI_PRODUCT_PURCHASE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ST_STUDENT_DATA As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ST_STUDENT_ANALYSIS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ST_ADMISSION_LEDGER As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_DAY_BOOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_CASH_BOOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_BANK_BOOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_ACCOUNTLEDGER As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_GROUP_LEDGER As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_ENTRY_SUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_ENTRY_DETAILED As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ST_STUDENT_ENQUIRY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ST_STUDENT_LEDGER As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_CREDITSUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_Closingbalance As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents C As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_DEBITSUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ST_STUDENT_PERSONAL As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Menu_Login As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Menu_Dashboard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Menu_Connection As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Menu_Logout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Menu_Usersettings As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Menu_Settings As DevExpress.XtraBars.BarSubItem
    Friend WithEvents Menu_GeneralOption As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Menu_Graphics_Print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Menu_Company As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Menu_SMS_Settings As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Menu_PrintSettings As DevExpress.XtraBars.BarSubItem
    Friend WithEvents Menu_Text_Print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Menu_Voucher_Settings As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Menu_Users As DevExpress.XtraBars.BarButtonItem
End Class
