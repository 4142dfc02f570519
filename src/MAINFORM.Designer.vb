Partial Class MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim galleryItemGroup1 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MAINFORM))
        Dim reduceOperation1 As DevExpress.XtraBars.Ribbon.ReduceOperation = New DevExpress.XtraBars.Ribbon.ReduceOperation()
        Dim spreadsheetCommandGalleryItem1 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim spreadsheetCommandGalleryItem13 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim spreadsheetCommandGalleryItem16 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim spreadsheetCommandGalleryItem14 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim spreadsheetCommandGalleryItem18 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim spreadsheetCommandGalleryItem20 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim spreadsheetCommandGalleryItem15 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim spreadsheetCommandGalleryItem19 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim spreadsheetCommandGalleryItem17 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim spreadsheetCommandGalleryItem12 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim spreadsheetCommandGalleryItem2 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Me.appMenu = New DevExpress.XtraBars.Ribbon.ApplicationMenu(Me.components)
        Me.Menu_Login = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Connection = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_NewCompany = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Settings = New DevExpress.XtraBars.BarSubItem()
        Me.Menu_GeneralOption = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Usersettings = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Users = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Company = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_SMS_Settings = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_PrintSettings = New DevExpress.XtraBars.BarSubItem()
        Me.Menu_Graphics_Print = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Text_Print = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Voucher_Settings = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Logout = New DevExpress.XtraBars.BarButtonItem()
        Me.ribbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.ribbonImageCollection = New DevExpress.Utils.ImageCollection(Me.components)
        Me.iExit = New DevExpress.XtraBars.BarButtonItem()
        Me.HP_HELP = New DevExpress.XtraBars.BarButtonItem()
        Me.HP_ABOUT = New DevExpress.XtraBars.BarButtonItem()
        Me.siStatus = New DevExpress.XtraBars.BarStaticItem()
        Me.siInfo = New DevExpress.XtraBars.BarStaticItem()
        Me.SK_SKINS = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_SALES_INVOICE = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_STAFF = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_SUPPLIER = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_GENERALACCOUNT = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_STUDENT_MASTER = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Dashboard = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_PUMB_CLOSING = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_ACCOUNTSENTRY = New DevExpress.XtraBars.BarButtonItem()
        Me.Punkdashboard = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_SALES_BILL_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.RPT_Purchase = New DevExpress.XtraBars.BarButtonItem()
        Me.RPT_Account = New DevExpress.XtraBars.BarButtonItem()
        Me.RPT_Product = New DevExpress.XtraBars.BarButtonItem()
        Me.BK_BACKUP = New DevExpress.XtraBars.BarButtonItem()
        Me.Dashboard = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_SALES_BILL_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarCompanyText = New DevExpress.XtraBars.BarStaticItem()
        Me.BarSoftware = New DevExpress.XtraBars.BarStaticItem()
        Me.SI_VEHICLE_LEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_PRODUCT_SALES = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_CREDIT_SALES = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_SALES_ANALISIS = New DevExpress.XtraBars.BarButtonItem()
        Me.PI_PURCHASE_BILL_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.PI_PURCHASE_BILL_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.PI_PURCHASEINVOICE = New DevExpress.XtraBars.BarButtonItem()
        Me.PI_PRODUCT_PURCHASE = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_STUDENT_DATA = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_STUDENT_ANALYSIS = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_ADMISSION_LEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_DAY_BOOK = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_CASH_BOOK = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_BANK_BOOK = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_ACCOUNTLEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_GROUP_LEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_ENTRY_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_ENTRY_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_STUDENT_ENQUIRY = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_STUDENT_LEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_CREDITSUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_Closingbalance = New DevExpress.XtraBars.BarButtonItem()
        Me.C = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_DEBITSUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_STUDENT_PERSONAL = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_TRIAL_BALANCE = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_PROFIT_LOSS = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_BALANCE_SHEET = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_OPENING_BALANCE = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_Tax_Report = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_STUDENT_NEWADMISSION = New DevExpress.XtraBars.BarButtonItem()
        Me.SC_SCHOOL = New DevExpress.XtraBars.BarButtonItem()
        Me.SC_CLASS = New DevExpress.XtraBars.BarButtonItem()
        Me.SC_FEES_SETTINGS = New DevExpress.XtraBars.BarButtonItem()
        Me.SC_TRANSFER_CERTIFICATE = New DevExpress.XtraBars.BarButtonItem()
        Me.SC_BONAFIDE_CERTIFICATE = New DevExpress.XtraBars.BarButtonItem()
        Me.SC_CONDUCT_CERTIFICATE = New DevExpress.XtraBars.BarButtonItem()
        Me.SC_ATTENDANCE_CERTIFICATE = New DevExpress.XtraBars.BarButtonItem()
        Me.SC_ATHELETIC_CERTIFICATE = New DevExpress.XtraBars.BarButtonItem()
        Me.SC_SMS_Function = New DevExpress.XtraBars.BarButtonItem()
        Me.FE_FEES_RECEIPT = New DevExpress.XtraBars.BarButtonItem()
        Me.FE_FEES_CONFIRMATION = New DevExpress.XtraBars.BarButtonItem()
        Me.FE_OPENING_RECEIPT = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_BUS_STUDENTS = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_HOSTLE_ADMISSION = New DevExpress.XtraBars.BarButtonItem()
        Me.FE_FEES_COLLECTION = New DevExpress.XtraBars.BarButtonItem()
        Me.FE_FEES_BALANCE = New DevExpress.XtraBars.BarButtonItem()
        Me.FE_FEESRECEIPT_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.FE_FEESRECEIPT_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.SC_STUDENT_PROMOTION = New DevExpress.XtraBars.BarButtonItem()
        Me.SC_UN_PROMOTED_STUDENT = New DevExpress.XtraBars.BarButtonItem()
        Me.SC_PREPARE_TIME_TABLE = New DevExpress.XtraBars.BarButtonItem()
        Me.SC_CLASS_TABLE = New DevExpress.XtraBars.BarButtonItem()
        Me.SC_STAFF_TABLE = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_STUDENT_ATTENDANCE = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_MONTHLY_CLASS_PRESENSE = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_ABSENT_STUDENT = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_STUDENT_ATTENDANCE_HISTORY = New DevExpress.XtraBars.BarButtonItem()
        Me.PL_STAFF_ATTENDANCE = New DevExpress.XtraBars.BarButtonItem()
        Me.PL_STAFF_PRESENSE = New DevExpress.XtraBars.BarButtonItem()
        Me.PL_ABSENT_STAFF = New DevExpress.XtraBars.BarButtonItem()
        Me.PL_MONTHLY_ATTENDANCE = New DevExpress.XtraBars.BarButtonItem()
        Me.PL_STAFF_INCREMENT = New DevExpress.XtraBars.BarButtonItem()
        Me.PL_MONTHLY_SALARY = New DevExpress.XtraBars.BarButtonItem()
        Me.PL_STAFF_LEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.PL_SALARY_ADVANCE = New DevExpress.XtraBars.BarButtonItem()
        Me.PL_SALARY_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_USER_DAY_BOOK = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_CONSOLIDATE_DAY_REPORT = New DevExpress.XtraBars.BarButtonItem()
        Me.LI_MASTER_BOOK = New DevExpress.XtraBars.BarButtonItem()
        Me.LI_BOOKS_DETAILS = New DevExpress.XtraBars.BarButtonItem()
        Me.LI_BOOKS_STATISTICS = New DevExpress.XtraBars.BarButtonItem()
        Me.LI_BOOKISSUE = New DevExpress.XtraBars.BarButtonItem()
        Me.LI_BOOKS_ISSUE_INFO = New DevExpress.XtraBars.BarButtonItem()
        Me.LI_BOOKS_RETURN_INFO = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_USER_STATEMENT = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_USER_INCOME_STATEMENT = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_DAILY_STATEMENT = New DevExpress.XtraBars.BarButtonItem()
        Me.FE_FEES_CUM_BALANCE = New DevExpress.XtraBars.BarButtonItem()
        Me.FE_FEESRECEIPT_DAYSUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.LI_BOOKRETURN = New DevExpress.XtraBars.BarButtonItem()
        Me.LI_BOOKS_LOCATION_WISE = New DevExpress.XtraBars.BarButtonItem()
        Me.LI_NOT_RETURN_BOOKS = New DevExpress.XtraBars.BarButtonItem()
        Me.ribbonImageCollectionLarge = New DevExpress.Utils.ImageCollection(Me.components)
        Me.RibbonMiniToolbar1 = New DevExpress.XtraBars.Ribbon.RibbonMiniToolbar(Me.components)
        Me.RBN_SCHOOL = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_SCHOOL = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_FEES = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_CERTIFICATES = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_SMS = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_PROMOTION = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_TIME_TABLE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_STUDENT = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_STUDENT = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_STUDENTINFO = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_ATTENDANCE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_ACCOUNT = New DevExpress.XtraSpreadsheet.UI.FileRibbonPage()
        Me.RPG_ACCOUNT = New DevExpress.XtraSpreadsheet.UI.CommonRibbonPageGroup()
        Me.RPG_ACCOUNTS_ENTRY = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_ACCOUNT_ENTRY_INFO = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_ACCOUNT_LEDGER = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_BOOKS = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_ACCOUNT_SUMMARY = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_FINAL_ACCOUNTS = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_STORE = New DevExpress.XtraSpreadsheet.UI.HomeRibbonPage()
        Me.RPG_SALES_INVOICE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_SALES_INFO = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_TAX_REPORT = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_FEES = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_FEES_RECEIPT = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_FEES_INFO = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_FEESRECEIPT_INFO = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_LIBRARY = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_BOOK = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_BOOKS_TRANSFER = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_EXAMS = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RBN_PAYROLL = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_STAFF_ATTENDANCE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_SALARY = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_BACKUP = New DevExpress.XtraSpreadsheet.UI.PageLayoutRibbonPage()
        Me.RPG_BACKUP = New DevExpress.XtraSpreadsheet.UI.ArrangeRibbonPageGroup()
        Me.RBN_SKIN = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_SKIINS = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_HELP = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_HELP = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemFontEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemFontEdit()
        Me.RepositoryItemSpreadsheetFontSizeEdit1 = New DevExpress.XtraSpreadsheet.Design.RepositoryItemSpreadsheetFontSizeEdit()
        Me.RepositoryItemPopupGalleryEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupGalleryEdit()
        Me.ribbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.Username = New DevExpress.XtraBars.BarStaticItem()
        Me.CompanyName = New DevExpress.XtraBars.BarStaticItem()
        Me.Usertype = New DevExpress.XtraBars.BarStaticItem()
        Me.SERVERNAME = New DevExpress.XtraBars.BarStaticItem()
        Me.Systemname = New DevExpress.XtraBars.BarStaticItem()
        Me.Databasename = New DevExpress.XtraBars.BarStaticItem()
        Me.BTNPrinters = New DevExpress.XtraBars.BarButtonItem()
        Me.navbarImageCollectionLarge = New DevExpress.Utils.ImageCollection(Me.components)
        Me.navbarImageCollection = New DevExpress.Utils.ImageCollection(Me.components)
        Me.SpreadsheetCommandBarSubItem39 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem()
        Me.SpreadsheetCommandBarSubItem40 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem()
        Me.CellsRibbonPageGroup2 = New DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.TablesRibbonPageGroup1 = New DevExpress.XtraSpreadsheet.UI.TablesRibbonPageGroup()
        Me.IllustrationsRibbonPageGroup1 = New DevExpress.XtraSpreadsheet.UI.IllustrationsRibbonPageGroup()
        Me.ChartsRibbonPageGroup1 = New DevExpress.XtraSpreadsheet.UI.ChartsRibbonPageGroup()
        Me.LinksRibbonPageGroup1 = New DevExpress.XtraSpreadsheet.UI.LinksRibbonPageGroup()
        Me.SymbolsRibbonPageGroup1 = New DevExpress.XtraSpreadsheet.UI.SymbolsRibbonPageGroup()
        Me.CellsRibbonPageGroup3 = New DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup()
        Me.CellsRibbonPageGroup4 = New DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup()
        Me.CellsRibbonPageGroup5 = New DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup()
        Me.CellsRibbonPageGroup6 = New DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup()
        Me.CellsRibbonPageGroup7 = New DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup()
        Me.CellsRibbonPageGroup8 = New DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.DocumentManager1 = New DevExpress.XtraBars.Docking2010.DocumentManager(Me.components)
        Me.TabbedView1 = New DevExpress.XtraBars.Docking2010.Views.Tabbed.TabbedView(Me.components)
        Me.MainPanel = New DevExpress.XtraEditors.PanelControl()
        Me.RBN_STUDENTS = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.FE_STUDENT_FEES_ANALYSIS = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.appMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribbonImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribbonImageCollectionLarge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemFontEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpreadsheetFontSizeEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupGalleryEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navbarImageCollectionLarge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navbarImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabbedView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'appMenu
        '
        Me.appMenu.ItemLinks.Add(Me.Menu_Login)
        Me.appMenu.ItemLinks.Add(Me.Menu_Connection)
        Me.appMenu.ItemLinks.Add(Me.Menu_NewCompany, True)
        Me.appMenu.ItemLinks.Add(Me.Menu_Settings)
        Me.appMenu.ItemLinks.Add(Me.Menu_Company)
        Me.appMenu.ItemLinks.Add(Me.Menu_SMS_Settings)
        Me.appMenu.ItemLinks.Add(Me.Menu_PrintSettings)
        Me.appMenu.ItemLinks.Add(Me.Menu_Logout)
        Me.appMenu.Name = "appMenu"
        Me.appMenu.Ribbon = Me.ribbonControl
        Me.appMenu.ShowRightPane = True
        '
        'Menu_Login
        '
        Me.Menu_Login.Caption = "Login"
        Me.Menu_Login.Id = 2
        Me.Menu_Login.ImageIndex = 2
        Me.Menu_Login.ImageUri.Uri = "EditDataSource"
        Me.Menu_Login.Name = "Menu_Login"
        '
        'Menu_Connection
        '
        Me.Menu_Connection.Caption = "Connection"
        Me.Menu_Connection.Id = 315
        Me.Menu_Connection.ImageUri.Uri = "Refresh"
        Me.Menu_Connection.Name = "Menu_Connection"
        '
        'Menu_NewCompany
        '
        Me.Menu_NewCompany.Caption = "New Company"
        Me.Menu_NewCompany.Id = 11
        Me.Menu_NewCompany.ImageUri.Uri = "Edit"
        Me.Menu_NewCompany.Name = "Menu_NewCompany"
        '
        'Menu_Settings
        '
        Me.Menu_Settings.Caption = "Settings"
        Me.Menu_Settings.Id = 1
        Me.Menu_Settings.ImageUri.Uri = "Customization"
        Me.Menu_Settings.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.Menu_GeneralOption), New DevExpress.XtraBars.LinkPersistInfo(Me.Menu_Usersettings), New DevExpress.XtraBars.LinkPersistInfo(Me.Menu_Users)})
        Me.Menu_Settings.Name = "Menu_Settings"
        '
        'Menu_GeneralOption
        '
        Me.Menu_GeneralOption.Caption = "General Option"
        Me.Menu_GeneralOption.Id = 1
        Me.Menu_GeneralOption.ImageUri.Uri = "SendBehindText"
        Me.Menu_GeneralOption.Name = "Menu_GeneralOption"
        '
        'Menu_Usersettings
        '
        Me.Menu_Usersettings.Caption = "User Settings"
        Me.Menu_Usersettings.Id = 2
        Me.Menu_Usersettings.ImageUri.Uri = "ListBullets"
        Me.Menu_Usersettings.Name = "Menu_Usersettings"
        '
        'Menu_Users
        '
        Me.Menu_Users.Caption = "Users"
        Me.Menu_Users.Id = 10
        Me.Menu_Users.ImageUri.Uri = "Pie"
        Me.Menu_Users.Name = "Menu_Users"
        '
        'Menu_Company
        '
        Me.Menu_Company.Caption = "Company"
        Me.Menu_Company.Id = 3
        Me.Menu_Company.ImageUri.Uri = "Zoom2"
        Me.Menu_Company.Name = "Menu_Company"
        '
        'Menu_SMS_Settings
        '
        Me.Menu_SMS_Settings.Caption = "SMS Settings"
        Me.Menu_SMS_Settings.Id = 4
        Me.Menu_SMS_Settings.ImageUri.Uri = "SendBackward"
        Me.Menu_SMS_Settings.Name = "Menu_SMS_Settings"
        '
        'Menu_PrintSettings
        '
        Me.Menu_PrintSettings.Caption = "Print Settings"
        Me.Menu_PrintSettings.Id = 7
        Me.Menu_PrintSettings.ImageUri.Uri = "PrintDialog"
        Me.Menu_PrintSettings.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.Menu_Graphics_Print), New DevExpress.XtraBars.LinkPersistInfo(Me.Menu_Text_Print), New DevExpress.XtraBars.LinkPersistInfo(Me.Menu_Voucher_Settings)})
        Me.Menu_PrintSettings.Name = "Menu_PrintSettings"
        '
        'Menu_Graphics_Print
        '
        Me.Menu_Graphics_Print.Caption = "Graphics_Print"
        Me.Menu_Graphics_Print.Id = 2
        Me.Menu_Graphics_Print.ImageUri.Uri = "Print"
        Me.Menu_Graphics_Print.Name = "Menu_Graphics_Print"
        '
        'Menu_Text_Print
        '
        Me.Menu_Text_Print.Caption = "Text_Print"
        Me.Menu_Text_Print.Id = 8
        Me.Menu_Text_Print.ImageUri.Uri = "New"
        Me.Menu_Text_Print.Name = "Menu_Text_Print"
        '
        'Menu_Voucher_Settings
        '
        Me.Menu_Voucher_Settings.Caption = "Voucher Settings"
        Me.Menu_Voucher_Settings.Id = 9
        Me.Menu_Voucher_Settings.ImageUri.Uri = "Paste"
        Me.Menu_Voucher_Settings.Name = "Menu_Voucher_Settings"
        '
        'Menu_Logout
        '
        Me.Menu_Logout.Caption = "Logout"
        Me.Menu_Logout.Id = 1
        Me.Menu_Logout.ImageUri.Uri = "DeleteDataSource"
        Me.Menu_Logout.Name = "Menu_Logout"
        '
        'ribbonControl
        '
        Me.ribbonControl.ApplicationButtonDropDownControl = Me.appMenu
        Me.ribbonControl.ApplicationButtonText = "TELVIRIX"
        Me.ribbonControl.ApplicationIcon = CType(resources.GetObject("ribbonControl.ApplicationIcon"), System.Drawing.Bitmap)
        Me.ribbonControl.ExpandCollapseItem.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.ribbonControl.ExpandCollapseItem.Id = 0
        Me.ribbonControl.Images = Me.ribbonImageCollection
        Me.ribbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribbonControl.ExpandCollapseItem, Me.iExit, Me.HP_HELP, Me.HP_ABOUT, Me.siStatus, Me.siInfo, Me.SK_SKINS, Me.BarButtonItem1, Me.SI_SALES_INVOICE, Me.AC_STAFF, Me.AC_SUPPLIER, Me.AC_GENERALACCOUNT, Me.ST_STUDENT_MASTER, Me.Menu_Login, Me.Menu_Dashboard, Me.Menu_Connection, Me.Menu_Logout, Me.SI_PUMB_CLOSING, Me.AC_ACCOUNTSENTRY, Me.Punkdashboard, Me.SI_SALES_BILL_SUMMARY, Me.RPT_Purchase, Me.RPT_Account, Me.RPT_Product, Me.BK_BACKUP, Me.Dashboard, Me.SI_SALES_BILL_DETAILED, Me.BarButtonItem8, Me.BarCompanyText, Me.BarSoftware, Me.SI_VEHICLE_LEDGER, Me.SI_PRODUCT_SALES, Me.SI_CREDIT_SALES, Me.BarButtonItem16, Me.SI_SALES_ANALISIS, Me.PI_PURCHASE_BILL_SUMMARY, Me.PI_PURCHASE_BILL_DETAILED, Me.PI_PURCHASEINVOICE, Me.PI_PRODUCT_PURCHASE, Me.ST_STUDENT_DATA, Me.ST_STUDENT_ANALYSIS, Me.ST_ADMISSION_LEDGER, Me.AC_DAY_BOOK, Me.AC_CASH_BOOK, Me.AC_BANK_BOOK, Me.AC_ACCOUNTLEDGER, Me.AC_GROUP_LEDGER, Me.AC_ENTRY_SUMMARY, Me.AC_ENTRY_DETAILED, Me.ST_STUDENT_ENQUIRY, Me.ST_STUDENT_LEDGER, Me.BarButtonItem31, Me.AC_CREDITSUMMARY, Me.AC_Closingbalance, Me.C, Me.AC_DEBITSUMMARY, Me.ST_STUDENT_PERSONAL, Me.Menu_Usersettings, Me.Menu_Settings, Me.Menu_GeneralOption, Me.Menu_Graphics_Print, Me.Menu_Company, Me.Menu_SMS_Settings, Me.Menu_PrintSettings, Me.Menu_Text_Print, Me.Menu_Voucher_Settings, Me.Menu_Users, Me.Menu_NewCompany, Me.AC_TRIAL_BALANCE, Me.AC_PROFIT_LOSS, Me.AC_BALANCE_SHEET, Me.AC_OPENING_BALANCE, Me.SI_Tax_Report, Me.ST_STUDENT_NEWADMISSION, Me.SC_SCHOOL, Me.SC_CLASS, Me.SC_FEES_SETTINGS, Me.SC_TRANSFER_CERTIFICATE, Me.SC_BONAFIDE_CERTIFICATE, Me.SC_CONDUCT_CERTIFICATE, Me.SC_ATTENDANCE_CERTIFICATE, Me.SC_ATHELETIC_CERTIFICATE, Me.SC_SMS_Function, Me.FE_FEES_RECEIPT, Me.FE_FEES_CONFIRMATION, Me.FE_OPENING_RECEIPT, Me.ST_BUS_STUDENTS, Me.ST_HOSTLE_ADMISSION, Me.FE_FEES_COLLECTION, Me.FE_FEES_BALANCE, Me.FE_FEESRECEIPT_SUMMARY, Me.FE_FEESRECEIPT_DETAILED, Me.SC_STUDENT_PROMOTION, Me.SC_UN_PROMOTED_STUDENT, Me.SC_PREPARE_TIME_TABLE, Me.SC_CLASS_TABLE, Me.SC_STAFF_TABLE, Me.ST_STUDENT_ATTENDANCE, Me.ST_MONTHLY_CLASS_PRESENSE, Me.ST_ABSENT_STUDENT, Me.ST_STUDENT_ATTENDANCE_HISTORY, Me.PL_STAFF_ATTENDANCE, Me.PL_STAFF_PRESENSE, Me.PL_ABSENT_STAFF, Me.PL_MONTHLY_ATTENDANCE, Me.PL_STAFF_INCREMENT, Me.PL_MONTHLY_SALARY, Me.PL_STAFF_LEDGER, Me.PL_SALARY_ADVANCE, Me.PL_SALARY_SUMMARY, Me.BarButtonItem11, Me.AC_USER_DAY_BOOK, Me.AC_CONSOLIDATE_DAY_REPORT, Me.LI_MASTER_BOOK, Me.LI_BOOKS_DETAILS, Me.LI_BOOKS_STATISTICS, Me.LI_BOOKISSUE, Me.LI_BOOKS_ISSUE_INFO, Me.LI_BOOKS_RETURN_INFO, Me.AC_USER_STATEMENT, Me.AC_USER_INCOME_STATEMENT, Me.BarButtonItem9, Me.AC_DAILY_STATEMENT, Me.FE_FEES_CUM_BALANCE, Me.FE_FEESRECEIPT_DAYSUMMARY, Me.LI_BOOKRETURN, Me.LI_BOOKS_LOCATION_WISE, Me.LI_NOT_RETURN_BOOKS, Me.FE_STUDENT_FEES_ANALYSIS})
        Me.ribbonControl.LargeImages = Me.ribbonImageCollectionLarge
        Me.ribbonControl.Location = New System.Drawing.Point(0, 0)
        Me.ribbonControl.MaxItemId = 81
        Me.ribbonControl.MiniToolbars.Add(Me.RibbonMiniToolbar1)
        Me.ribbonControl.Name = "ribbonControl"
        Me.ribbonControl.PageHeaderItemLinks.Add(Me.HP_ABOUT)
        Me.ribbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RBN_SCHOOL, Me.RBN_STUDENT, Me.RBN_ACCOUNT, Me.RBN_STORE, Me.RBN_FEES, Me.RBN_LIBRARY, Me.RBN_EXAMS, Me.RBN_PAYROLL, Me.RBN_BACKUP, Me.RBN_SKIN, Me.RBN_HELP})
        Me.ribbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemFontEdit1, Me.RepositoryItemSpreadsheetFontSizeEdit1, Me.RepositoryItemPopupGalleryEdit1})
        Me.ribbonControl.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
        Me.ribbonControl.Size = New System.Drawing.Size(1207, 143)
        Me.ribbonControl.StatusBar = Me.ribbonStatusBar
        Me.ribbonControl.Toolbar.ItemLinks.Add(Me.HP_HELP)
        Me.ribbonControl.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Above
        '
        'ribbonImageCollection
        '
        Me.ribbonImageCollection.ImageStream = CType(resources.GetObject("ribbonImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ribbonImageCollection.Images.SetKeyName(0, "Ribbon_New_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(1, "Ribbon_Open_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(2, "Ribbon_Close_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(3, "Ribbon_Find_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(4, "Ribbon_Save_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(5, "Ribbon_SaveAs_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(6, "Ribbon_Exit_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(7, "Ribbon_Content_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(8, "Ribbon_Info_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(9, "Ribbon_Bold_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(10, "Ribbon_Italic_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(11, "Ribbon_Underline_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(12, "Ribbon_AlignLeft_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(13, "Ribbon_AlignCenter_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(14, "Ribbon_AlignRight_16x16.png")
        '
        'iExit
        '
        Me.iExit.Caption = "Exit"
        Me.iExit.Description = "Closes this program after prompting you to save unsaved data."
        Me.iExit.Hint = "Closes this program after prompting you to save unsaved data"
        Me.iExit.Id = 20
        Me.iExit.ImageIndex = 6
        Me.iExit.ImageUri.Uri = "Cancel"
        Me.iExit.LargeImageIndex = 6
        Me.iExit.Name = "iExit"
        '
        'HP_HELP
        '
        Me.HP_HELP.AccessibleName = ""
        Me.HP_HELP.Caption = "Help"
        Me.HP_HELP.Description = "Start the program help system."
        Me.HP_HELP.DropDownEnabled = False
        Me.HP_HELP.Hint = "Start the program help system"
        Me.HP_HELP.Id = 22
        Me.HP_HELP.ImageIndex = 7
        Me.HP_HELP.ImageUri.Uri = "Home"
        Me.HP_HELP.LargeImageIndex = 7
        Me.HP_HELP.Name = "HP_HELP"
        '
        'HP_ABOUT
        '
        Me.HP_ABOUT.AccessibleName = ""
        Me.HP_ABOUT.Caption = "About"
        Me.HP_ABOUT.Description = "Displays general program information."
        Me.HP_ABOUT.Hint = "Displays general program information"
        Me.HP_ABOUT.Id = 24
        Me.HP_ABOUT.ImageIndex = 8
        Me.HP_ABOUT.LargeImageIndex = 8
        Me.HP_ABOUT.Name = "HP_ABOUT"
        '
        'siStatus
        '
        Me.siStatus.Caption = "Some Status Info"
        Me.siStatus.Id = 31
        Me.siStatus.Name = "siStatus"
        Me.siStatus.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'siInfo
        '
        Me.siInfo.Caption = "Some Info"
        Me.siInfo.Id = 32
        Me.siInfo.Name = "siInfo"
        Me.siInfo.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'SK_SKINS
        '
        Me.SK_SKINS.AccessibleName = ""
        Me.SK_SKINS.Caption = "Skins"
        Me.SK_SKINS.Gallery.AllowHoverImages = True
        Me.SK_SKINS.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseFont = True
        Me.SK_SKINS.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseTextOptions = True
        Me.SK_SKINS.Gallery.Appearance.ItemCaptionAppearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SK_SKINS.Gallery.ColumnCount = 4
        Me.SK_SKINS.Gallery.FixedHoverImageSize = False
        Me.SK_SKINS.Gallery.ImageSize = New System.Drawing.Size(32, 17)
        Me.SK_SKINS.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Right
        Me.SK_SKINS.Gallery.RowCount = 4
        Me.SK_SKINS.Id = 60
        Me.SK_SKINS.Name = "SK_SKINS"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.ActAsDropDown = True
        Me.BarButtonItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.BarButtonItem1.Caption = "Pump Closing"
        Me.BarButtonItem1.Id = 382
        Me.BarButtonItem1.ImageUri.Uri = "NavigationBar"
        Me.BarButtonItem1.LargeImageIndex = 3
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'SI_SALES_INVOICE
        '
        Me.SI_SALES_INVOICE.AccessibleName = ""
        Me.SI_SALES_INVOICE.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.SI_SALES_INVOICE.Caption = "Sales Invoice"
        Me.SI_SALES_INVOICE.Id = 400
        Me.SI_SALES_INVOICE.ImageUri.Uri = "Edit"
        Me.SI_SALES_INVOICE.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SI_SALES_INVOICE.ItemAppearance.Disabled.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.SI_SALES_INVOICE.ItemAppearance.Disabled.Options.UseFont = True
        Me.SI_SALES_INVOICE.Name = "SI_SALES_INVOICE"
        Me.SI_SALES_INVOICE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'AC_STAFF
        '
        Me.AC_STAFF.AccessibleName = ""
        Me.AC_STAFF.Caption = "Staff"
        Me.AC_STAFF.Id = 401
        Me.AC_STAFF.ImageUri.Uri = "BringForward"
        Me.AC_STAFF.Name = "AC_STAFF"
        Me.AC_STAFF.RibbonStyle = CType((DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large Or DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText), DevExpress.XtraBars.Ribbon.RibbonItemStyles)
        '
        'AC_SUPPLIER
        '
        Me.AC_SUPPLIER.AccessibleName = ""
        Me.AC_SUPPLIER.Caption = "Supplier"
        Me.AC_SUPPLIER.Id = 403
        Me.AC_SUPPLIER.ImageUri.Uri = "BringToFront"
        Me.AC_SUPPLIER.Name = "AC_SUPPLIER"
        Me.AC_SUPPLIER.RibbonStyle = CType((DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large Or DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText), DevExpress.XtraBars.Ribbon.RibbonItemStyles)
        '
        'AC_GENERALACCOUNT
        '
        Me.AC_GENERALACCOUNT.AccessibleName = ""
        Me.AC_GENERALACCOUNT.Caption = "General Account"
        Me.AC_GENERALACCOUNT.Id = 404
        Me.AC_GENERALACCOUNT.ImageUri.Uri = "AlignVerticalCenter"
        Me.AC_GENERALACCOUNT.Name = "AC_GENERALACCOUNT"
        Me.AC_GENERALACCOUNT.RibbonStyle = CType((DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large Or DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText), DevExpress.XtraBars.Ribbon.RibbonItemStyles)
        '
        'ST_STUDENT_MASTER
        '
        Me.ST_STUDENT_MASTER.AccessibleName = ""
        Me.ST_STUDENT_MASTER.Caption = "Student Master"
        Me.ST_STUDENT_MASTER.Id = 405
        Me.ST_STUDENT_MASTER.ImageUri.Uri = "AddNewDataSource"
        Me.ST_STUDENT_MASTER.Name = "ST_STUDENT_MASTER"
        '
        'Menu_Dashboard
        '
        Me.Menu_Dashboard.Caption = "Dashboard"
        Me.Menu_Dashboard.Id = 3
        Me.Menu_Dashboard.ImageUri.Uri = "CustomizeGrid"
        Me.Menu_Dashboard.Name = "Menu_Dashboard"
        Me.Menu_Dashboard.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'SI_PUMB_CLOSING
        '
        Me.SI_PUMB_CLOSING.AccessibleName = ""
        Me.SI_PUMB_CLOSING.Caption = "Pump Closing"
        Me.SI_PUMB_CLOSING.Id = 3
        Me.SI_PUMB_CLOSING.ImageUri.Uri = "Paste"
        Me.SI_PUMB_CLOSING.Name = "SI_PUMB_CLOSING"
        '
        'AC_ACCOUNTSENTRY
        '
        Me.AC_ACCOUNTSENTRY.AccessibleName = ""
        Me.AC_ACCOUNTSENTRY.Caption = "Accounts Entry"
        Me.AC_ACCOUNTSENTRY.Id = 313
        Me.AC_ACCOUNTSENTRY.ImageUri.Uri = "SnapToCells"
        Me.AC_ACCOUNTSENTRY.Name = "AC_ACCOUNTSENTRY"
        '
        'Punkdashboard
        '
        Me.Punkdashboard.Caption = "Punk Dashboard"
        Me.Punkdashboard.Id = 316
        Me.Punkdashboard.ImageUri.Uri = "BringToFrontOfText"
        Me.Punkdashboard.Name = "Punkdashboard"
        '
        'SI_SALES_BILL_SUMMARY
        '
        Me.SI_SALES_BILL_SUMMARY.AccessibleName = ""
        Me.SI_SALES_BILL_SUMMARY.Caption = "Sales Summary"
        Me.SI_SALES_BILL_SUMMARY.Id = 320
        Me.SI_SALES_BILL_SUMMARY.ImageUri.Uri = "Currency"
        Me.SI_SALES_BILL_SUMMARY.Name = "SI_SALES_BILL_SUMMARY"
        Me.SI_SALES_BILL_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.SI_SALES_BILL_SUMMARY.Tag = ""
        '
        'RPT_Purchase
        '
        Me.RPT_Purchase.Caption = "Purchase"
        Me.RPT_Purchase.Id = 322
        Me.RPT_Purchase.ImageUri.Uri = "CustomizeGrid"
        Me.RPT_Purchase.Name = "RPT_Purchase"
        '
        'RPT_Account
        '
        Me.RPT_Account.Caption = "Account"
        Me.RPT_Account.Id = 323
        Me.RPT_Account.ImageUri.Uri = "Chart"
        Me.RPT_Account.Name = "RPT_Account"
        '
        'RPT_Product
        '
        Me.RPT_Product.Caption = "Product"
        Me.RPT_Product.Id = 324
        Me.RPT_Product.ImageUri.Uri = "AddNewDataSource"
        Me.RPT_Product.Name = "RPT_Product"
        '
        'BK_BACKUP
        '
        Me.BK_BACKUP.AccessibleName = ""
        Me.BK_BACKUP.Caption = "Backup_Data"
        Me.BK_BACKUP.Id = 325
        Me.BK_BACKUP.ImageUri.Uri = "SaveAs"
        Me.BK_BACKUP.Name = "BK_BACKUP"
        '
        'Dashboard
        '
        Me.Dashboard.Caption = "Dashboard"
        Me.Dashboard.Id = 329
        Me.Dashboard.Name = "Dashboard"
        '
        'SI_SALES_BILL_DETAILED
        '
        Me.SI_SALES_BILL_DETAILED.AccessibleName = ""
        Me.SI_SALES_BILL_DETAILED.Caption = "Sales Detailed"
        Me.SI_SALES_BILL_DETAILED.Id = 331
        Me.SI_SALES_BILL_DETAILED.ImageUri.Uri = "BringForward"
        Me.SI_SALES_BILL_DETAILED.Name = "SI_SALES_BILL_DETAILED"
        Me.SI_SALES_BILL_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "good"
        Me.BarButtonItem8.Id = 2
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarCompanyText
        '
        Me.BarCompanyText.Caption = "ElreTro Software"
        Me.BarCompanyText.Id = 8
        Me.BarCompanyText.Name = "BarCompanyText"
        Me.BarCompanyText.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarSoftware
        '
        Me.BarSoftware.Caption = "ElreTro Software"
        Me.BarSoftware.Id = 10
        Me.BarSoftware.Name = "BarSoftware"
        Me.BarSoftware.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SI_VEHICLE_LEDGER
        '
        Me.SI_VEHICLE_LEDGER.AccessibleName = ""
        Me.SI_VEHICLE_LEDGER.Caption = "Vehicle Ledger"
        Me.SI_VEHICLE_LEDGER.Id = 11
        Me.SI_VEHICLE_LEDGER.ImageUri.Uri = "ClearFormatting"
        Me.SI_VEHICLE_LEDGER.Name = "SI_VEHICLE_LEDGER"
        Me.SI_VEHICLE_LEDGER.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SI_PRODUCT_SALES
        '
        Me.SI_PRODUCT_SALES.AccessibleName = ""
        Me.SI_PRODUCT_SALES.Caption = "Product Sales"
        Me.SI_PRODUCT_SALES.Id = 12
        Me.SI_PRODUCT_SALES.ImageUri.Uri = "AddNewDataSource"
        Me.SI_PRODUCT_SALES.Name = "SI_PRODUCT_SALES"
        Me.SI_PRODUCT_SALES.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SI_CREDIT_SALES
        '
        Me.SI_CREDIT_SALES.AccessibleName = ""
        Me.SI_CREDIT_SALES.Caption = "Credit Sales"
        Me.SI_CREDIT_SALES.Id = 13
        Me.SI_CREDIT_SALES.ImageUri.Uri = "Customization"
        Me.SI_CREDIT_SALES.Name = "SI_CREDIT_SALES"
        Me.SI_CREDIT_SALES.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "AGE Balance"
        Me.BarButtonItem16.Id = 1
        Me.BarButtonItem16.Name = "BarButtonItem16"
        '
        'SI_SALES_ANALISIS
        '
        Me.SI_SALES_ANALISIS.AccessibleName = ""
        Me.SI_SALES_ANALISIS.Caption = "Sales Analisis"
        Me.SI_SALES_ANALISIS.Id = 3
        Me.SI_SALES_ANALISIS.ImageUri.Uri = "ClearFormatting"
        Me.SI_SALES_ANALISIS.Name = "SI_SALES_ANALISIS"
        Me.SI_SALES_ANALISIS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PI_PURCHASE_BILL_SUMMARY
        '
        Me.PI_PURCHASE_BILL_SUMMARY.AccessibleName = ""
        Me.PI_PURCHASE_BILL_SUMMARY.Caption = "Purchase Summary"
        Me.PI_PURCHASE_BILL_SUMMARY.Id = 4
        Me.PI_PURCHASE_BILL_SUMMARY.ImageUri.Uri = "SnapToCells"
        Me.PI_PURCHASE_BILL_SUMMARY.Name = "PI_PURCHASE_BILL_SUMMARY"
        Me.PI_PURCHASE_BILL_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PI_PURCHASE_BILL_DETAILED
        '
        Me.PI_PURCHASE_BILL_DETAILED.AccessibleName = ""
        Me.PI_PURCHASE_BILL_DETAILED.Caption = "Purchase Detailed"
        Me.PI_PURCHASE_BILL_DETAILED.Id = 7
        Me.PI_PURCHASE_BILL_DETAILED.ImageUri.Uri = "SendBackward"
        Me.PI_PURCHASE_BILL_DETAILED.Name = "PI_PURCHASE_BILL_DETAILED"
        Me.PI_PURCHASE_BILL_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PI_PURCHASEINVOICE
        '
        Me.PI_PURCHASEINVOICE.AccessibleName = ""
        Me.PI_PURCHASEINVOICE.Caption = "Purchase Invoice"
        Me.PI_PURCHASEINVOICE.Id = 8
        Me.PI_PURCHASEINVOICE.ImageUri.Uri = "EditDataSource"
        Me.PI_PURCHASEINVOICE.Name = "PI_PURCHASEINVOICE"
        Me.PI_PURCHASEINVOICE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'PI_PRODUCT_PURCHASE
        '
        Me.PI_PRODUCT_PURCHASE.AccessibleName = ""
        Me.PI_PRODUCT_PURCHASE.Caption = "Product_Purchase"
        Me.PI_PRODUCT_PURCHASE.Id = 10
        Me.PI_PRODUCT_PURCHASE.ImageUri.Uri = "Zoom"
        Me.PI_PRODUCT_PURCHASE.Name = "PI_PRODUCT_PURCHASE"
        Me.PI_PRODUCT_PURCHASE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ST_STUDENT_DATA
        '
        Me.ST_STUDENT_DATA.AccessibleName = ""
        Me.ST_STUDENT_DATA.Caption = "Student Data"
        Me.ST_STUDENT_DATA.Id = 405
        Me.ST_STUDENT_DATA.ImageUri.Uri = "Currency"
        Me.ST_STUDENT_DATA.Name = "ST_STUDENT_DATA"
        Me.ST_STUDENT_DATA.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ST_STUDENT_ANALYSIS
        '
        Me.ST_STUDENT_ANALYSIS.AccessibleName = ""
        Me.ST_STUDENT_ANALYSIS.Caption = "Student Analysis"
        Me.ST_STUDENT_ANALYSIS.Id = 406
        Me.ST_STUDENT_ANALYSIS.ImageUri.Uri = "BringForward"
        Me.ST_STUDENT_ANALYSIS.Name = "ST_STUDENT_ANALYSIS"
        Me.ST_STUDENT_ANALYSIS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ST_ADMISSION_LEDGER
        '
        Me.ST_ADMISSION_LEDGER.AccessibleName = ""
        Me.ST_ADMISSION_LEDGER.Caption = "Admission Ledger"
        Me.ST_ADMISSION_LEDGER.Id = 407
        Me.ST_ADMISSION_LEDGER.ImageUri.Uri = "BringToFrontOfText"
        Me.ST_ADMISSION_LEDGER.Name = "ST_ADMISSION_LEDGER"
        Me.ST_ADMISSION_LEDGER.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_DAY_BOOK
        '
        Me.AC_DAY_BOOK.AccessibleName = ""
        Me.AC_DAY_BOOK.Caption = "Day Book"
        Me.AC_DAY_BOOK.Id = 408
        Me.AC_DAY_BOOK.ImageUri.Uri = "Copy"
        Me.AC_DAY_BOOK.Name = "AC_DAY_BOOK"
        Me.AC_DAY_BOOK.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_CASH_BOOK
        '
        Me.AC_CASH_BOOK.Caption = "Cash Book"
        Me.AC_CASH_BOOK.Id = 409
        Me.AC_CASH_BOOK.ImageUri.Uri = "Edit"
        Me.AC_CASH_BOOK.Name = "AC_CASH_BOOK"
        Me.AC_CASH_BOOK.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_BANK_BOOK
        '
        Me.AC_BANK_BOOK.Caption = "Bank Book"
        Me.AC_BANK_BOOK.Id = 411
        Me.AC_BANK_BOOK.ImageUri.Uri = "Customization"
        Me.AC_BANK_BOOK.Name = "AC_BANK_BOOK"
        Me.AC_BANK_BOOK.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_ACCOUNTLEDGER
        '
        Me.AC_ACCOUNTLEDGER.AccessibleName = ""
        Me.AC_ACCOUNTLEDGER.Caption = "Account Ledger"
        Me.AC_ACCOUNTLEDGER.Id = 412
        Me.AC_ACCOUNTLEDGER.ImageUri.Uri = "Currency"
        Me.AC_ACCOUNTLEDGER.Name = "AC_ACCOUNTLEDGER"
        Me.AC_ACCOUNTLEDGER.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_GROUP_LEDGER
        '
        Me.AC_GROUP_LEDGER.AccessibleName = ""
        Me.AC_GROUP_LEDGER.Caption = "Group Ledger"
        Me.AC_GROUP_LEDGER.Id = 413
        Me.AC_GROUP_LEDGER.ImageUri.Uri = "EditDataSource"
        Me.AC_GROUP_LEDGER.Name = "AC_GROUP_LEDGER"
        Me.AC_GROUP_LEDGER.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_ENTRY_SUMMARY
        '
        Me.AC_ENTRY_SUMMARY.AccessibleName = ""
        Me.AC_ENTRY_SUMMARY.Caption = "Entry Summary"
        Me.AC_ENTRY_SUMMARY.Id = 414
        Me.AC_ENTRY_SUMMARY.ImageUri.Uri = "Copy"
        Me.AC_ENTRY_SUMMARY.Name = "AC_ENTRY_SUMMARY"
        Me.AC_ENTRY_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_ENTRY_DETAILED
        '
        Me.AC_ENTRY_DETAILED.AccessibleName = ""
        Me.AC_ENTRY_DETAILED.Caption = "Entry Detailed"
        Me.AC_ENTRY_DETAILED.Id = 415
        Me.AC_ENTRY_DETAILED.ImageUri.Uri = "SendBehindText"
        Me.AC_ENTRY_DETAILED.Name = "AC_ENTRY_DETAILED"
        Me.AC_ENTRY_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ST_STUDENT_ENQUIRY
        '
        Me.ST_STUDENT_ENQUIRY.AccessibleName = ""
        Me.ST_STUDENT_ENQUIRY.Caption = "Student Enquiry"
        Me.ST_STUDENT_ENQUIRY.Id = 416
        Me.ST_STUDENT_ENQUIRY.ImageUri.Uri = "Customization"
        Me.ST_STUDENT_ENQUIRY.Name = "ST_STUDENT_ENQUIRY"
        Me.ST_STUDENT_ENQUIRY.RibbonStyle = CType((DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large Or DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText), DevExpress.XtraBars.Ribbon.RibbonItemStyles)
        '
        'ST_STUDENT_LEDGER
        '
        Me.ST_STUDENT_LEDGER.AccessibleName = ""
        Me.ST_STUDENT_LEDGER.Caption = "Student Ledger"
        Me.ST_STUDENT_LEDGER.Id = 417
        Me.ST_STUDENT_LEDGER.ImageUri.Uri = "CustomizeGrid"
        Me.ST_STUDENT_LEDGER.Name = "ST_STUDENT_LEDGER"
        Me.ST_STUDENT_LEDGER.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem31
        '
        Me.BarButtonItem31.Caption = "Opening Balance"
        Me.BarButtonItem31.Id = 418
        Me.BarButtonItem31.ImageUri.Uri = "New"
        Me.BarButtonItem31.Name = "BarButtonItem31"
        Me.BarButtonItem31.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_CREDITSUMMARY
        '
        Me.AC_CREDITSUMMARY.AccessibleName = ""
        Me.AC_CREDITSUMMARY.Caption = "Credit Summary"
        Me.AC_CREDITSUMMARY.Id = 419
        Me.AC_CREDITSUMMARY.ImageUri.Uri = "Paste"
        Me.AC_CREDITSUMMARY.Name = "AC_CREDITSUMMARY"
        Me.AC_CREDITSUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_Closingbalance
        '
        Me.AC_Closingbalance.Caption = "Closing Balance"
        Me.AC_Closingbalance.Id = 420
        Me.AC_Closingbalance.ImageUri.Uri = "SendBehindText"
        Me.AC_Closingbalance.Name = "AC_Closingbalance"
        Me.AC_Closingbalance.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'C
        '
        Me.C.AccessibleName = ""
        Me.C.Caption = "Expensesummary"
        Me.C.Id = 423
        Me.C.ImageUri.Uri = "BringToFrontOfText"
        Me.C.Name = "C"
        Me.C.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_DEBITSUMMARY
        '
        Me.AC_DEBITSUMMARY.AccessibleName = ""
        Me.AC_DEBITSUMMARY.Caption = "Debit Summary"
        Me.AC_DEBITSUMMARY.Id = 424
        Me.AC_DEBITSUMMARY.ImageUri.Uri = "MoreLayoutOptions"
        Me.AC_DEBITSUMMARY.Name = "AC_DEBITSUMMARY"
        Me.AC_DEBITSUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ST_STUDENT_PERSONAL
        '
        Me.ST_STUDENT_PERSONAL.AccessibleName = ""
        Me.ST_STUDENT_PERSONAL.Caption = "Student Personal"
        Me.ST_STUDENT_PERSONAL.Id = 425
        Me.ST_STUDENT_PERSONAL.ImageUri.Uri = "BringForward"
        Me.ST_STUDENT_PERSONAL.Name = "ST_STUDENT_PERSONAL"
        Me.ST_STUDENT_PERSONAL.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_TRIAL_BALANCE
        '
        Me.AC_TRIAL_BALANCE.Caption = "Trial Balance"
        Me.AC_TRIAL_BALANCE.Id = 12
        Me.AC_TRIAL_BALANCE.ImageUri.Uri = "BringToFrontOfText"
        Me.AC_TRIAL_BALANCE.Name = "AC_TRIAL_BALANCE"
        Me.AC_TRIAL_BALANCE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_PROFIT_LOSS
        '
        Me.AC_PROFIT_LOSS.Caption = "Profit Loss"
        Me.AC_PROFIT_LOSS.Id = 13
        Me.AC_PROFIT_LOSS.ImageUri.Uri = "Currency"
        Me.AC_PROFIT_LOSS.Name = "AC_PROFIT_LOSS"
        Me.AC_PROFIT_LOSS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_BALANCE_SHEET
        '
        Me.AC_BALANCE_SHEET.Caption = "Balance sheet"
        Me.AC_BALANCE_SHEET.Id = 14
        Me.AC_BALANCE_SHEET.ImageUri.Uri = "ClearFormatting"
        Me.AC_BALANCE_SHEET.Name = "AC_BALANCE_SHEET"
        Me.AC_BALANCE_SHEET.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_OPENING_BALANCE
        '
        Me.AC_OPENING_BALANCE.Caption = "Opening Balance"
        Me.AC_OPENING_BALANCE.Id = 15
        Me.AC_OPENING_BALANCE.ImageUri.Uri = "Paste"
        Me.AC_OPENING_BALANCE.Name = "AC_OPENING_BALANCE"
        '
        'SI_Tax_Report
        '
        Me.SI_Tax_Report.Caption = "Tax_Report"
        Me.SI_Tax_Report.Glyph = CType(resources.GetObject("SI_Tax_Report.Glyph"), System.Drawing.Image)
        Me.SI_Tax_Report.Id = 16
        Me.SI_Tax_Report.Name = "SI_Tax_Report"
        Me.SI_Tax_Report.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ST_STUDENT_NEWADMISSION
        '
        Me.ST_STUDENT_NEWADMISSION.Caption = "Student New Admission"
        Me.ST_STUDENT_NEWADMISSION.Id = 17
        Me.ST_STUDENT_NEWADMISSION.LargeGlyph = CType(resources.GetObject("ST_STUDENT_NEWADMISSION.LargeGlyph"), System.Drawing.Image)
        Me.ST_STUDENT_NEWADMISSION.Name = "ST_STUDENT_NEWADMISSION"
        '
        'SC_SCHOOL
        '
        Me.SC_SCHOOL.Caption = "School"
        Me.SC_SCHOOL.Glyph = CType(resources.GetObject("SC_SCHOOL.Glyph"), System.Drawing.Image)
        Me.SC_SCHOOL.Id = 18
        Me.SC_SCHOOL.Name = "SC_SCHOOL"
        Me.SC_SCHOOL.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'SC_CLASS
        '
        Me.SC_CLASS.Caption = "Class"
        Me.SC_CLASS.Glyph = CType(resources.GetObject("SC_CLASS.Glyph"), System.Drawing.Image)
        Me.SC_CLASS.Id = 19
        Me.SC_CLASS.Name = "SC_CLASS"
        Me.SC_CLASS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'SC_FEES_SETTINGS
        '
        Me.SC_FEES_SETTINGS.Caption = "Fees Setting"
        Me.SC_FEES_SETTINGS.Glyph = CType(resources.GetObject("SC_FEES_SETTINGS.Glyph"), System.Drawing.Image)
        Me.SC_FEES_SETTINGS.Id = 20
        Me.SC_FEES_SETTINGS.Name = "SC_FEES_SETTINGS"
        Me.SC_FEES_SETTINGS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'SC_TRANSFER_CERTIFICATE
        '
        Me.SC_TRANSFER_CERTIFICATE.Caption = "Transfer Certificate"
        Me.SC_TRANSFER_CERTIFICATE.Glyph = CType(resources.GetObject("SC_TRANSFER_CERTIFICATE.Glyph"), System.Drawing.Image)
        Me.SC_TRANSFER_CERTIFICATE.Id = 23
        Me.SC_TRANSFER_CERTIFICATE.Name = "SC_TRANSFER_CERTIFICATE"
        Me.SC_TRANSFER_CERTIFICATE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'SC_BONAFIDE_CERTIFICATE
        '
        Me.SC_BONAFIDE_CERTIFICATE.Caption = "Bonofide Certificate"
        Me.SC_BONAFIDE_CERTIFICATE.Glyph = CType(resources.GetObject("SC_BONAFIDE_CERTIFICATE.Glyph"), System.Drawing.Image)
        Me.SC_BONAFIDE_CERTIFICATE.Id = 24
        Me.SC_BONAFIDE_CERTIFICATE.Name = "SC_BONAFIDE_CERTIFICATE"
        Me.SC_BONAFIDE_CERTIFICATE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'SC_CONDUCT_CERTIFICATE
        '
        Me.SC_CONDUCT_CERTIFICATE.Caption = "Conduct Certificate"
        Me.SC_CONDUCT_CERTIFICATE.Glyph = CType(resources.GetObject("SC_CONDUCT_CERTIFICATE.Glyph"), System.Drawing.Image)
        Me.SC_CONDUCT_CERTIFICATE.Id = 25
        Me.SC_CONDUCT_CERTIFICATE.Name = "SC_CONDUCT_CERTIFICATE"
        Me.SC_CONDUCT_CERTIFICATE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'SC_ATTENDANCE_CERTIFICATE
        '
        Me.SC_ATTENDANCE_CERTIFICATE.Caption = "Attendance Certificate"
        Me.SC_ATTENDANCE_CERTIFICATE.Glyph = CType(resources.GetObject("SC_ATTENDANCE_CERTIFICATE.Glyph"), System.Drawing.Image)
        Me.SC_ATTENDANCE_CERTIFICATE.Id = 26
        Me.SC_ATTENDANCE_CERTIFICATE.Name = "SC_ATTENDANCE_CERTIFICATE"
        Me.SC_ATTENDANCE_CERTIFICATE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'SC_ATHELETIC_CERTIFICATE
        '
        Me.SC_ATHELETIC_CERTIFICATE.Caption = "Atheletic Certificate"
        Me.SC_ATHELETIC_CERTIFICATE.Glyph = CType(resources.GetObject("SC_ATHELETIC_CERTIFICATE.Glyph"), System.Drawing.Image)
        Me.SC_ATHELETIC_CERTIFICATE.Id = 27
        Me.SC_ATHELETIC_CERTIFICATE.Name = "SC_ATHELETIC_CERTIFICATE"
        Me.SC_ATHELETIC_CERTIFICATE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'SC_SMS_Function
        '
        Me.SC_SMS_Function.Caption = "SMS Function"
        Me.SC_SMS_Function.Glyph = CType(resources.GetObject("SC_SMS_Function.Glyph"), System.Drawing.Image)
        Me.SC_SMS_Function.Id = 28
        Me.SC_SMS_Function.Name = "SC_SMS_Function"
        Me.SC_SMS_Function.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'FE_FEES_RECEIPT
        '
        Me.FE_FEES_RECEIPT.Caption = "Fees " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Receipt"
        Me.FE_FEES_RECEIPT.Glyph = CType(resources.GetObject("FE_FEES_RECEIPT.Glyph"), System.Drawing.Image)
        Me.FE_FEES_RECEIPT.Id = 29
        Me.FE_FEES_RECEIPT.Name = "FE_FEES_RECEIPT"
        Me.FE_FEES_RECEIPT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'FE_FEES_CONFIRMATION
        '
        Me.FE_FEES_CONFIRMATION.Caption = "Fees " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Confirmation"
        Me.FE_FEES_CONFIRMATION.Glyph = CType(resources.GetObject("FE_FEES_CONFIRMATION.Glyph"), System.Drawing.Image)
        Me.FE_FEES_CONFIRMATION.Id = 30
        Me.FE_FEES_CONFIRMATION.Name = "FE_FEES_CONFIRMATION"
        Me.FE_FEES_CONFIRMATION.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'FE_OPENING_RECEIPT
        '
        Me.FE_OPENING_RECEIPT.Caption = "Opening Receipt"
        Me.FE_OPENING_RECEIPT.Glyph = CType(resources.GetObject("FE_OPENING_RECEIPT.Glyph"), System.Drawing.Image)
        Me.FE_OPENING_RECEIPT.Id = 31
        Me.FE_OPENING_RECEIPT.Name = "FE_OPENING_RECEIPT"
        Me.FE_OPENING_RECEIPT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ST_BUS_STUDENTS
        '
        Me.ST_BUS_STUDENTS.Caption = "Bus " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Students"
        Me.ST_BUS_STUDENTS.Glyph = CType(resources.GetObject("ST_BUS_STUDENTS.Glyph"), System.Drawing.Image)
        Me.ST_BUS_STUDENTS.Id = 32
        Me.ST_BUS_STUDENTS.Name = "ST_BUS_STUDENTS"
        Me.ST_BUS_STUDENTS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ST_HOSTLE_ADMISSION
        '
        Me.ST_HOSTLE_ADMISSION.Caption = "Hostel " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Students"
        Me.ST_HOSTLE_ADMISSION.Glyph = CType(resources.GetObject("ST_HOSTLE_ADMISSION.Glyph"), System.Drawing.Image)
        Me.ST_HOSTLE_ADMISSION.Id = 33
        Me.ST_HOSTLE_ADMISSION.Name = "ST_HOSTLE_ADMISSION"
        Me.ST_HOSTLE_ADMISSION.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'FE_FEES_COLLECTION
        '
        Me.FE_FEES_COLLECTION.Caption = "Fee Collection"
        Me.FE_FEES_COLLECTION.Glyph = CType(resources.GetObject("FE_FEES_COLLECTION.Glyph"), System.Drawing.Image)
        Me.FE_FEES_COLLECTION.Id = 34
        Me.FE_FEES_COLLECTION.Name = "FE_FEES_COLLECTION"
        '
        'FE_FEES_BALANCE
        '
        Me.FE_FEES_BALANCE.Caption = "Fees Balance"
        Me.FE_FEES_BALANCE.Glyph = CType(resources.GetObject("FE_FEES_BALANCE.Glyph"), System.Drawing.Image)
        Me.FE_FEES_BALANCE.Id = 35
        Me.FE_FEES_BALANCE.Name = "FE_FEES_BALANCE"
        '
        'FE_FEESRECEIPT_SUMMARY
        '
        Me.FE_FEESRECEIPT_SUMMARY.Caption = "Feesreceipt Summary"
        Me.FE_FEESRECEIPT_SUMMARY.Glyph = CType(resources.GetObject("FE_FEESRECEIPT_SUMMARY.Glyph"), System.Drawing.Image)
        Me.FE_FEESRECEIPT_SUMMARY.Id = 36
        Me.FE_FEESRECEIPT_SUMMARY.Name = "FE_FEESRECEIPT_SUMMARY"
        '
        'FE_FEESRECEIPT_DETAILED
        '
        Me.FE_FEESRECEIPT_DETAILED.Caption = "Feesreceipt Detailed"
        Me.FE_FEESRECEIPT_DETAILED.Glyph = CType(resources.GetObject("FE_FEESRECEIPT_DETAILED.Glyph"), System.Drawing.Image)
        Me.FE_FEESRECEIPT_DETAILED.Id = 37
        Me.FE_FEESRECEIPT_DETAILED.Name = "FE_FEESRECEIPT_DETAILED"
        '
        'SC_STUDENT_PROMOTION
        '
        Me.SC_STUDENT_PROMOTION.Caption = "Student Promotion"
        Me.SC_STUDENT_PROMOTION.Glyph = CType(resources.GetObject("SC_STUDENT_PROMOTION.Glyph"), System.Drawing.Image)
        Me.SC_STUDENT_PROMOTION.Id = 38
        Me.SC_STUDENT_PROMOTION.Name = "SC_STUDENT_PROMOTION"
        Me.SC_STUDENT_PROMOTION.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'SC_UN_PROMOTED_STUDENT
        '
        Me.SC_UN_PROMOTED_STUDENT.Caption = "Un Promoted Student"
        Me.SC_UN_PROMOTED_STUDENT.Glyph = CType(resources.GetObject("SC_UN_PROMOTED_STUDENT.Glyph"), System.Drawing.Image)
        Me.SC_UN_PROMOTED_STUDENT.Id = 39
        Me.SC_UN_PROMOTED_STUDENT.Name = "SC_UN_PROMOTED_STUDENT"
        Me.SC_UN_PROMOTED_STUDENT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'SC_PREPARE_TIME_TABLE
        '
        Me.SC_PREPARE_TIME_TABLE.Caption = "Prepare Time Table"
        Me.SC_PREPARE_TIME_TABLE.Glyph = CType(resources.GetObject("SC_PREPARE_TIME_TABLE.Glyph"), System.Drawing.Image)
        Me.SC_PREPARE_TIME_TABLE.Id = 40
        Me.SC_PREPARE_TIME_TABLE.Name = "SC_PREPARE_TIME_TABLE"
        Me.SC_PREPARE_TIME_TABLE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'SC_CLASS_TABLE
        '
        Me.SC_CLASS_TABLE.Caption = "Class Table"
        Me.SC_CLASS_TABLE.Glyph = CType(resources.GetObject("SC_CLASS_TABLE.Glyph"), System.Drawing.Image)
        Me.SC_CLASS_TABLE.Id = 41
        Me.SC_CLASS_TABLE.Name = "SC_CLASS_TABLE"
        '
        'SC_STAFF_TABLE
        '
        Me.SC_STAFF_TABLE.Caption = "Staff Table"
        Me.SC_STAFF_TABLE.Glyph = CType(resources.GetObject("SC_STAFF_TABLE.Glyph"), System.Drawing.Image)
        Me.SC_STAFF_TABLE.Id = 42
        Me.SC_STAFF_TABLE.Name = "SC_STAFF_TABLE"
        '
        'ST_STUDENT_ATTENDANCE
        '
        Me.ST_STUDENT_ATTENDANCE.Caption = "Student Attendance"
        Me.ST_STUDENT_ATTENDANCE.Glyph = CType(resources.GetObject("ST_STUDENT_ATTENDANCE.Glyph"), System.Drawing.Image)
        Me.ST_STUDENT_ATTENDANCE.Id = 43
        Me.ST_STUDENT_ATTENDANCE.Name = "ST_STUDENT_ATTENDANCE"
        Me.ST_STUDENT_ATTENDANCE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ST_MONTHLY_CLASS_PRESENSE
        '
        Me.ST_MONTHLY_CLASS_PRESENSE.Caption = "Monthly Class Presense"
        Me.ST_MONTHLY_CLASS_PRESENSE.Glyph = CType(resources.GetObject("ST_MONTHLY_CLASS_PRESENSE.Glyph"), System.Drawing.Image)
        Me.ST_MONTHLY_CLASS_PRESENSE.Id = 44
        Me.ST_MONTHLY_CLASS_PRESENSE.Name = "ST_MONTHLY_CLASS_PRESENSE"
        '
        'ST_ABSENT_STUDENT
        '
        Me.ST_ABSENT_STUDENT.Caption = "Absent Student"
        Me.ST_ABSENT_STUDENT.Glyph = CType(resources.GetObject("ST_ABSENT_STUDENT.Glyph"), System.Drawing.Image)
        Me.ST_ABSENT_STUDENT.Id = 45
        Me.ST_ABSENT_STUDENT.Name = "ST_ABSENT_STUDENT"
        '
        'ST_STUDENT_ATTENDANCE_HISTORY
        '
        Me.ST_STUDENT_ATTENDANCE_HISTORY.Caption = "Student Attendance History"
        Me.ST_STUDENT_ATTENDANCE_HISTORY.Glyph = CType(resources.GetObject("ST_STUDENT_ATTENDANCE_HISTORY.Glyph"), System.Drawing.Image)
        Me.ST_STUDENT_ATTENDANCE_HISTORY.Id = 46
        Me.ST_STUDENT_ATTENDANCE_HISTORY.Name = "ST_STUDENT_ATTENDANCE_HISTORY"
        '
        'PL_STAFF_ATTENDANCE
        '
        Me.PL_STAFF_ATTENDANCE.Caption = "Staff Attendance"
        Me.PL_STAFF_ATTENDANCE.Glyph = CType(resources.GetObject("PL_STAFF_ATTENDANCE.Glyph"), System.Drawing.Image)
        Me.PL_STAFF_ATTENDANCE.Id = 47
        Me.PL_STAFF_ATTENDANCE.Name = "PL_STAFF_ATTENDANCE"
        Me.PL_STAFF_ATTENDANCE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'PL_STAFF_PRESENSE
        '
        Me.PL_STAFF_PRESENSE.Caption = "Staff Presense"
        Me.PL_STAFF_PRESENSE.Glyph = CType(resources.GetObject("PL_STAFF_PRESENSE.Glyph"), System.Drawing.Image)
        Me.PL_STAFF_PRESENSE.Id = 48
        Me.PL_STAFF_PRESENSE.Name = "PL_STAFF_PRESENSE"
        '
        'PL_ABSENT_STAFF
        '
        Me.PL_ABSENT_STAFF.Caption = "Absent Staff"
        Me.PL_ABSENT_STAFF.Glyph = CType(resources.GetObject("PL_ABSENT_STAFF.Glyph"), System.Drawing.Image)
        Me.PL_ABSENT_STAFF.Id = 49
        Me.PL_ABSENT_STAFF.Name = "PL_ABSENT_STAFF"
        '
        'PL_MONTHLY_ATTENDANCE
        '
        Me.PL_MONTHLY_ATTENDANCE.Caption = "Monthly Attendance"
        Me.PL_MONTHLY_ATTENDANCE.Glyph = CType(resources.GetObject("PL_MONTHLY_ATTENDANCE.Glyph"), System.Drawing.Image)
        Me.PL_MONTHLY_ATTENDANCE.Id = 50
        Me.PL_MONTHLY_ATTENDANCE.Name = "PL_MONTHLY_ATTENDANCE"
        '
        'PL_STAFF_INCREMENT
        '
        Me.PL_STAFF_INCREMENT.Caption = "Staff Increment"
        Me.PL_STAFF_INCREMENT.Glyph = CType(resources.GetObject("PL_STAFF_INCREMENT.Glyph"), System.Drawing.Image)
        Me.PL_STAFF_INCREMENT.Id = 51
        Me.PL_STAFF_INCREMENT.Name = "PL_STAFF_INCREMENT"
        Me.PL_STAFF_INCREMENT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'PL_MONTHLY_SALARY
        '
        Me.PL_MONTHLY_SALARY.Caption = "Monthly Salary"
        Me.PL_MONTHLY_SALARY.Glyph = CType(resources.GetObject("PL_MONTHLY_SALARY.Glyph"), System.Drawing.Image)
        Me.PL_MONTHLY_SALARY.Id = 52
        Me.PL_MONTHLY_SALARY.Name = "PL_MONTHLY_SALARY"
        Me.PL_MONTHLY_SALARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'PL_STAFF_LEDGER
        '
        Me.PL_STAFF_LEDGER.Caption = "Staff Ledger"
        Me.PL_STAFF_LEDGER.Glyph = CType(resources.GetObject("PL_STAFF_LEDGER.Glyph"), System.Drawing.Image)
        Me.PL_STAFF_LEDGER.Id = 53
        Me.PL_STAFF_LEDGER.Name = "PL_STAFF_LEDGER"
        '
        'PL_SALARY_ADVANCE
        '
        Me.PL_SALARY_ADVANCE.Caption = "Salary Advance"
        Me.PL_SALARY_ADVANCE.Glyph = CType(resources.GetObject("PL_SALARY_ADVANCE.Glyph"), System.Drawing.Image)
        Me.PL_SALARY_ADVANCE.Id = 54
        Me.PL_SALARY_ADVANCE.Name = "PL_SALARY_ADVANCE"
        Me.PL_SALARY_ADVANCE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'PL_SALARY_SUMMARY
        '
        Me.PL_SALARY_SUMMARY.Caption = "Salary Summary"
        Me.PL_SALARY_SUMMARY.Glyph = CType(resources.GetObject("PL_SALARY_SUMMARY.Glyph"), System.Drawing.Image)
        Me.PL_SALARY_SUMMARY.Id = 55
        Me.PL_SALARY_SUMMARY.Name = "PL_SALARY_SUMMARY"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        Me.BarButtonItem11.Id = 56
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'AC_USER_DAY_BOOK
        '
        Me.AC_USER_DAY_BOOK.Caption = "User Day Book"
        Me.AC_USER_DAY_BOOK.Glyph = CType(resources.GetObject("AC_USER_DAY_BOOK.Glyph"), System.Drawing.Image)
        Me.AC_USER_DAY_BOOK.Id = 57
        Me.AC_USER_DAY_BOOK.Name = "AC_USER_DAY_BOOK"
        '
        'AC_CONSOLIDATE_DAY_REPORT
        '
        Me.AC_CONSOLIDATE_DAY_REPORT.Caption = "Consolidate Day Report"
        Me.AC_CONSOLIDATE_DAY_REPORT.Glyph = CType(resources.GetObject("AC_CONSOLIDATE_DAY_REPORT.Glyph"), System.Drawing.Image)
        Me.AC_CONSOLIDATE_DAY_REPORT.Id = 58
        Me.AC_CONSOLIDATE_DAY_REPORT.Name = "AC_CONSOLIDATE_DAY_REPORT"
        '
        'LI_MASTER_BOOK
        '
        Me.LI_MASTER_BOOK.Caption = "Master_Book"
        Me.LI_MASTER_BOOK.Glyph = CType(resources.GetObject("LI_MASTER_BOOK.Glyph"), System.Drawing.Image)
        Me.LI_MASTER_BOOK.Id = 63
        Me.LI_MASTER_BOOK.Name = "LI_MASTER_BOOK"
        Me.LI_MASTER_BOOK.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'LI_BOOKS_DETAILS
        '
        Me.LI_BOOKS_DETAILS.Caption = "Books Detail"
        Me.LI_BOOKS_DETAILS.Glyph = CType(resources.GetObject("LI_BOOKS_DETAILS.Glyph"), System.Drawing.Image)
        Me.LI_BOOKS_DETAILS.Id = 64
        Me.LI_BOOKS_DETAILS.Name = "LI_BOOKS_DETAILS"
        '
        'LI_BOOKS_STATISTICS
        '
        Me.LI_BOOKS_STATISTICS.Caption = "Books Statistics"
        Me.LI_BOOKS_STATISTICS.Glyph = CType(resources.GetObject("LI_BOOKS_STATISTICS.Glyph"), System.Drawing.Image)
        Me.LI_BOOKS_STATISTICS.Id = 65
        Me.LI_BOOKS_STATISTICS.Name = "LI_BOOKS_STATISTICS"
        '
        'LI_BOOKISSUE
        '
        Me.LI_BOOKISSUE.Caption = "Books Issue"
        Me.LI_BOOKISSUE.Glyph = CType(resources.GetObject("LI_BOOKISSUE.Glyph"), System.Drawing.Image)
        Me.LI_BOOKISSUE.Id = 66
        Me.LI_BOOKISSUE.Name = "LI_BOOKISSUE"
        Me.LI_BOOKISSUE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'LI_BOOKS_ISSUE_INFO
        '
        Me.LI_BOOKS_ISSUE_INFO.Caption = "Books Issued Info"
        Me.LI_BOOKS_ISSUE_INFO.Glyph = CType(resources.GetObject("LI_BOOKS_ISSUE_INFO.Glyph"), System.Drawing.Image)
        Me.LI_BOOKS_ISSUE_INFO.Id = 67
        Me.LI_BOOKS_ISSUE_INFO.Name = "LI_BOOKS_ISSUE_INFO"
        '
        'LI_BOOKS_RETURN_INFO
        '
        Me.LI_BOOKS_RETURN_INFO.Caption = "Books Return Info"
        Me.LI_BOOKS_RETURN_INFO.Glyph = CType(resources.GetObject("LI_BOOKS_RETURN_INFO.Glyph"), System.Drawing.Image)
        Me.LI_BOOKS_RETURN_INFO.Id = 68
        Me.LI_BOOKS_RETURN_INFO.Name = "LI_BOOKS_RETURN_INFO"
        '
        'AC_USER_STATEMENT
        '
        Me.AC_USER_STATEMENT.Caption = "User Statement"
        Me.AC_USER_STATEMENT.Glyph = CType(resources.GetObject("AC_USER_STATEMENT.Glyph"), System.Drawing.Image)
        Me.AC_USER_STATEMENT.Id = 69
        Me.AC_USER_STATEMENT.Name = "AC_USER_STATEMENT"
        '
        'AC_USER_INCOME_STATEMENT
        '
        Me.AC_USER_INCOME_STATEMENT.Caption = "User Income Statement"
        Me.AC_USER_INCOME_STATEMENT.Glyph = CType(resources.GetObject("AC_USER_INCOME_STATEMENT.Glyph"), System.Drawing.Image)
        Me.AC_USER_INCOME_STATEMENT.Id = 70
        Me.AC_USER_INCOME_STATEMENT.Name = "AC_USER_INCOME_STATEMENT"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Student"
        Me.BarButtonItem9.Id = 73
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'AC_DAILY_STATEMENT
        '
        Me.AC_DAILY_STATEMENT.Caption = "Daily Statement"
        Me.AC_DAILY_STATEMENT.Glyph = CType(resources.GetObject("AC_DAILY_STATEMENT.Glyph"), System.Drawing.Image)
        Me.AC_DAILY_STATEMENT.Id = 74
        Me.AC_DAILY_STATEMENT.Name = "AC_DAILY_STATEMENT"
        '
        'FE_FEES_CUM_BALANCE
        '
        Me.FE_FEES_CUM_BALANCE.Caption = "Fees Cum Balance"
        Me.FE_FEES_CUM_BALANCE.Id = 75
        Me.FE_FEES_CUM_BALANCE.ImageUri.Uri = "SnapToCells"
        Me.FE_FEES_CUM_BALANCE.Name = "FE_FEES_CUM_BALANCE"
        Me.FE_FEES_CUM_BALANCE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'FE_FEESRECEIPT_DAYSUMMARY
        '
        Me.FE_FEESRECEIPT_DAYSUMMARY.Caption = "Feesreceipt Daysummary"
        Me.FE_FEESRECEIPT_DAYSUMMARY.Glyph = CType(resources.GetObject("FE_FEESRECEIPT_DAYSUMMARY.Glyph"), System.Drawing.Image)
        Me.FE_FEESRECEIPT_DAYSUMMARY.Id = 76
        Me.FE_FEESRECEIPT_DAYSUMMARY.Name = "FE_FEESRECEIPT_DAYSUMMARY"
        '
        'LI_BOOKRETURN
        '
        Me.LI_BOOKRETURN.Caption = "Books Return"
        Me.LI_BOOKRETURN.Glyph = CType(resources.GetObject("LI_BOOKRETURN.Glyph"), System.Drawing.Image)
        Me.LI_BOOKRETURN.Id = 77
        Me.LI_BOOKRETURN.Name = "LI_BOOKRETURN"
        Me.LI_BOOKRETURN.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'LI_BOOKS_LOCATION_WISE
        '
        Me.LI_BOOKS_LOCATION_WISE.Caption = "Books Location Wise"
        Me.LI_BOOKS_LOCATION_WISE.Glyph = CType(resources.GetObject("LI_BOOKS_LOCATION_WISE.Glyph"), System.Drawing.Image)
        Me.LI_BOOKS_LOCATION_WISE.Id = 78
        Me.LI_BOOKS_LOCATION_WISE.Name = "LI_BOOKS_LOCATION_WISE"
        '
        'LI_NOT_RETURN_BOOKS
        '
        Me.LI_NOT_RETURN_BOOKS.Caption = "Not-Return Books"
        Me.LI_NOT_RETURN_BOOKS.Glyph = CType(resources.GetObject("LI_NOT_RETURN_BOOKS.Glyph"), System.Drawing.Image)
        Me.LI_NOT_RETURN_BOOKS.Id = 79
        Me.LI_NOT_RETURN_BOOKS.Name = "LI_NOT_RETURN_BOOKS"
        '
        'ribbonImageCollectionLarge
        '
        Me.ribbonImageCollectionLarge.ImageSize = New System.Drawing.Size(32, 32)
        Me.ribbonImageCollectionLarge.ImageStream = CType(resources.GetObject("ribbonImageCollectionLarge.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ribbonImageCollectionLarge.Images.SetKeyName(0, "Ribbon_New_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(1, "Ribbon_Open_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(2, "Ribbon_Close_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(3, "Ribbon_Find_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(4, "Ribbon_Save_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(5, "Ribbon_SaveAs_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(6, "Ribbon_Exit_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(7, "Ribbon_Content_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(8, "Ribbon_Info_32x32.png")
        '
        'RBN_SCHOOL
        '
        Me.RBN_SCHOOL.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_SCHOOL, Me.RPG_FEES, Me.RPG_CERTIFICATES, Me.RPG_SMS, Me.RPG_PROMOTION, Me.RPG_TIME_TABLE})
        Me.RBN_SCHOOL.Name = "RBN_SCHOOL"
        Me.RBN_SCHOOL.Text = "School"
        '
        'RPG_SCHOOL
        '
        Me.RPG_SCHOOL.ItemLinks.Add(Me.SC_SCHOOL)
        Me.RPG_SCHOOL.ItemLinks.Add(Me.SC_CLASS)
        Me.RPG_SCHOOL.Name = "RPG_SCHOOL"
        Me.RPG_SCHOOL.Text = "School"
        '
        'RPG_FEES
        '
        Me.RPG_FEES.ItemLinks.Add(Me.SC_FEES_SETTINGS)
        Me.RPG_FEES.Name = "RPG_FEES"
        Me.RPG_FEES.Text = "Fees"
        '
        'RPG_CERTIFICATES
        '
        Me.RPG_CERTIFICATES.ItemLinks.Add(Me.SC_TRANSFER_CERTIFICATE)
        Me.RPG_CERTIFICATES.ItemLinks.Add(Me.SC_BONAFIDE_CERTIFICATE)
        Me.RPG_CERTIFICATES.ItemLinks.Add(Me.SC_CONDUCT_CERTIFICATE)
        Me.RPG_CERTIFICATES.ItemLinks.Add(Me.SC_ATTENDANCE_CERTIFICATE)
        Me.RPG_CERTIFICATES.ItemLinks.Add(Me.SC_ATHELETIC_CERTIFICATE)
        Me.RPG_CERTIFICATES.Name = "RPG_CERTIFICATES"
        Me.RPG_CERTIFICATES.Text = "Certificates"
        '
        'RPG_SMS
        '
        Me.RPG_SMS.ItemLinks.Add(Me.SC_SMS_Function)
        Me.RPG_SMS.Name = "RPG_SMS"
        Me.RPG_SMS.Text = "SMS"
        '
        'RPG_PROMOTION
        '
        Me.RPG_PROMOTION.ItemLinks.Add(Me.SC_STUDENT_PROMOTION)
        Me.RPG_PROMOTION.ItemLinks.Add(Me.SC_UN_PROMOTED_STUDENT)
        Me.RPG_PROMOTION.Name = "RPG_PROMOTION"
        Me.RPG_PROMOTION.Text = "Promotion"
        '
        'RPG_TIME_TABLE
        '
        Me.RPG_TIME_TABLE.ItemLinks.Add(Me.SC_PREPARE_TIME_TABLE)
        Me.RPG_TIME_TABLE.ItemLinks.Add(Me.SC_CLASS_TABLE)
        Me.RPG_TIME_TABLE.ItemLinks.Add(Me.SC_STAFF_TABLE)
        Me.RPG_TIME_TABLE.Name = "RPG_TIME_TABLE"
        Me.RPG_TIME_TABLE.Text = "Time Table"
        '
        'RBN_STUDENT
        '
        Me.RBN_STUDENT.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_STUDENT, Me.RPG_STUDENTINFO, Me.RPG_ATTENDANCE})
        Me.RBN_STUDENT.Name = "RBN_STUDENT"
        Me.RBN_STUDENT.Text = "Student"
        '
        'RPG_STUDENT
        '
        Me.RPG_STUDENT.ItemLinks.Add(Me.ST_STUDENT_MASTER)
        Me.RPG_STUDENT.ItemLinks.Add(Me.ST_STUDENT_ENQUIRY)
        Me.RPG_STUDENT.ItemLinks.Add(Me.ST_STUDENT_NEWADMISSION)
        Me.RPG_STUDENT.ItemLinks.Add(Me.ST_BUS_STUDENTS)
        Me.RPG_STUDENT.ItemLinks.Add(Me.ST_HOSTLE_ADMISSION)
        Me.RPG_STUDENT.Name = "RPG_STUDENT"
        Me.RPG_STUDENT.Text = "Student"
        '
        'RPG_STUDENTINFO
        '
        Me.RPG_STUDENTINFO.ItemLinks.Add(Me.ST_STUDENT_DATA)
        Me.RPG_STUDENTINFO.ItemLinks.Add(Me.ST_STUDENT_PERSONAL)
        Me.RPG_STUDENTINFO.ItemLinks.Add(Me.ST_STUDENT_ANALYSIS)
        Me.RPG_STUDENTINFO.ItemLinks.Add(Me.ST_ADMISSION_LEDGER)
        Me.RPG_STUDENTINFO.ItemLinks.Add(Me.ST_STUDENT_LEDGER)
        Me.RPG_STUDENTINFO.Name = "RPG_STUDENTINFO"
        Me.RPG_STUDENTINFO.Text = "Student Info"
        '
        'RPG_ATTENDANCE
        '
        Me.RPG_ATTENDANCE.ItemLinks.Add(Me.ST_STUDENT_ATTENDANCE)
        Me.RPG_ATTENDANCE.ItemLinks.Add(Me.ST_MONTHLY_CLASS_PRESENSE)
        Me.RPG_ATTENDANCE.ItemLinks.Add(Me.ST_ABSENT_STUDENT)
        Me.RPG_ATTENDANCE.ItemLinks.Add(Me.ST_STUDENT_ATTENDANCE_HISTORY)
        Me.RPG_ATTENDANCE.Name = "RPG_ATTENDANCE"
        Me.RPG_ATTENDANCE.Text = "Attendance"
        '
        'RBN_ACCOUNT
        '
        Me.RBN_ACCOUNT.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_ACCOUNT, Me.RPG_ACCOUNTS_ENTRY, Me.RPG_ACCOUNT_ENTRY_INFO, Me.RPG_ACCOUNT_LEDGER, Me.RPG_BOOKS, Me.RPG_ACCOUNT_SUMMARY, Me.RPG_FINAL_ACCOUNTS})
        Me.RBN_ACCOUNT.Name = "RBN_ACCOUNT"
        Me.RBN_ACCOUNT.Text = "Account"
        '
        'RPG_ACCOUNT
        '
        Me.RPG_ACCOUNT.ItemLinks.Add(Me.AC_STAFF)
        Me.RPG_ACCOUNT.ItemLinks.Add(Me.AC_SUPPLIER)
        Me.RPG_ACCOUNT.ItemLinks.Add(Me.AC_GENERALACCOUNT)
        Me.RPG_ACCOUNT.ItemLinks.Add(Me.AC_OPENING_BALANCE)
        Me.RPG_ACCOUNT.Name = "RPG_ACCOUNT"
        Me.RPG_ACCOUNT.Text = "Account"
        '
        'RPG_ACCOUNTS_ENTRY
        '
        Me.RPG_ACCOUNTS_ENTRY.ItemLinks.Add(Me.AC_ACCOUNTSENTRY)
        Me.RPG_ACCOUNTS_ENTRY.Name = "RPG_ACCOUNTS_ENTRY"
        Me.RPG_ACCOUNTS_ENTRY.Text = "Accounts_Entry"
        '
        'RPG_ACCOUNT_ENTRY_INFO
        '
        Me.RPG_ACCOUNT_ENTRY_INFO.ItemLinks.Add(Me.AC_ENTRY_SUMMARY)
        Me.RPG_ACCOUNT_ENTRY_INFO.ItemLinks.Add(Me.AC_ENTRY_DETAILED)
        Me.RPG_ACCOUNT_ENTRY_INFO.Name = "RPG_ACCOUNT_ENTRY_INFO"
        Me.RPG_ACCOUNT_ENTRY_INFO.Text = "Entry Info"
        '
        'RPG_ACCOUNT_LEDGER
        '
        Me.RPG_ACCOUNT_LEDGER.ItemLinks.Add(Me.AC_ACCOUNTLEDGER)
        Me.RPG_ACCOUNT_LEDGER.ItemLinks.Add(Me.AC_GROUP_LEDGER)
        Me.RPG_ACCOUNT_LEDGER.Name = "RPG_ACCOUNT_LEDGER"
        Me.RPG_ACCOUNT_LEDGER.Text = "Account Ledger"
        '
        'RPG_BOOKS
        '
        Me.RPG_BOOKS.ItemLinks.Add(Me.AC_BANK_BOOK)
        Me.RPG_BOOKS.ItemLinks.Add(Me.AC_CASH_BOOK)
        Me.RPG_BOOKS.ItemLinks.Add(Me.AC_DAY_BOOK)
        Me.RPG_BOOKS.ItemLinks.Add(Me.AC_CONSOLIDATE_DAY_REPORT)
        Me.RPG_BOOKS.ItemLinks.Add(Me.AC_USER_STATEMENT)
        Me.RPG_BOOKS.ItemLinks.Add(Me.AC_USER_DAY_BOOK)
        Me.RPG_BOOKS.ItemLinks.Add(Me.AC_DAILY_STATEMENT)
        Me.RPG_BOOKS.Name = "RPG_BOOKS"
        Me.RPG_BOOKS.Text = "Books"
        '
        'RPG_ACCOUNT_SUMMARY
        '
        Me.RPG_ACCOUNT_SUMMARY.ItemLinks.Add(Me.AC_CREDITSUMMARY)
        Me.RPG_ACCOUNT_SUMMARY.ItemLinks.Add(Me.AC_DEBITSUMMARY)
        Me.RPG_ACCOUNT_SUMMARY.ItemLinks.Add(Me.C)
        Me.RPG_ACCOUNT_SUMMARY.Name = "RPG_ACCOUNT_SUMMARY"
        Me.RPG_ACCOUNT_SUMMARY.Text = "Account Summary"
        '
        'RPG_FINAL_ACCOUNTS
        '
        Me.RPG_FINAL_ACCOUNTS.ItemLinks.Add(Me.AC_TRIAL_BALANCE)
        Me.RPG_FINAL_ACCOUNTS.ItemLinks.Add(Me.AC_PROFIT_LOSS)
        Me.RPG_FINAL_ACCOUNTS.ItemLinks.Add(Me.AC_BALANCE_SHEET)
        Me.RPG_FINAL_ACCOUNTS.Name = "RPG_FINAL_ACCOUNTS"
        Me.RPG_FINAL_ACCOUNTS.Text = "Final Accounts"
        Me.RPG_FINAL_ACCOUNTS.Visible = False
        '
        'RBN_STORE
        '
        Me.RBN_STORE.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_SALES_INVOICE, Me.RPG_SALES_INFO, Me.RPG_TAX_REPORT})
        Me.RBN_STORE.Name = "RBN_STORE"
        reduceOperation1.Behavior = DevExpress.XtraBars.Ribbon.ReduceOperationBehavior.UntilAvailable
        reduceOperation1.Group = Nothing
        reduceOperation1.ItemLinkIndex = 2
        reduceOperation1.ItemLinksCount = 0
        reduceOperation1.Operation = DevExpress.XtraBars.Ribbon.ReduceOperationType.LargeButtons
        Me.RBN_STORE.ReduceOperations.Add(reduceOperation1)
        Me.RBN_STORE.Text = "Store"
        '
        'RPG_SALES_INVOICE
        '
        Me.RPG_SALES_INVOICE.ItemLinks.Add(Me.SI_SALES_INVOICE)
        Me.RPG_SALES_INVOICE.Name = "RPG_SALES_INVOICE"
        Me.RPG_SALES_INVOICE.Text = "Sales Invoice"
        '
        'RPG_SALES_INFO
        '
        Me.RPG_SALES_INFO.ItemLinks.Add(Me.SI_SALES_BILL_SUMMARY)
        Me.RPG_SALES_INFO.ItemLinks.Add(Me.SI_SALES_BILL_DETAILED)
        Me.RPG_SALES_INFO.ItemLinks.Add(Me.SI_VEHICLE_LEDGER)
        Me.RPG_SALES_INFO.ItemLinks.Add(Me.SI_PRODUCT_SALES)
        Me.RPG_SALES_INFO.ItemLinks.Add(Me.SI_CREDIT_SALES)
        Me.RPG_SALES_INFO.ItemLinks.Add(Me.SI_SALES_ANALISIS)
        Me.RPG_SALES_INFO.Name = "RPG_SALES_INFO"
        Me.RPG_SALES_INFO.Text = "Sales Info"
        '
        'RPG_TAX_REPORT
        '
        Me.RPG_TAX_REPORT.ItemLinks.Add(Me.SI_Tax_Report)
        Me.RPG_TAX_REPORT.Name = "RPG_TAX_REPORT"
        Me.RPG_TAX_REPORT.Text = "Tax Report"
        '
        'RBN_FEES
        '
        Me.RBN_FEES.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_FEES_RECEIPT, Me.RPG_FEES_INFO, Me.RPG_FEESRECEIPT_INFO})
        Me.RBN_FEES.Name = "RBN_FEES"
        Me.RBN_FEES.Text = "Fees"
        '
        'RPG_FEES_RECEIPT
        '
        Me.RPG_FEES_RECEIPT.ItemLinks.Add(Me.FE_FEES_RECEIPT)
        Me.RPG_FEES_RECEIPT.ItemLinks.Add(Me.FE_FEES_CONFIRMATION)
        Me.RPG_FEES_RECEIPT.ItemLinks.Add(Me.FE_OPENING_RECEIPT)
        Me.RPG_FEES_RECEIPT.Name = "RPG_FEES_RECEIPT"
        Me.RPG_FEES_RECEIPT.Text = "Fees Receipt"
        '
        'RPG_FEES_INFO
        '
        Me.RPG_FEES_INFO.ItemLinks.Add(Me.FE_FEES_COLLECTION)
        Me.RPG_FEES_INFO.ItemLinks.Add(Me.FE_FEES_BALANCE)
        Me.RPG_FEES_INFO.ItemLinks.Add(Me.FE_FEES_CUM_BALANCE)
        Me.RPG_FEES_INFO.ItemLinks.Add(Me.FE_STUDENT_FEES_ANALYSIS)
        Me.RPG_FEES_INFO.Name = "RPG_FEES_INFO"
        Me.RPG_FEES_INFO.Text = "Fees Info"
        '
        'RPG_FEESRECEIPT_INFO
        '
        Me.RPG_FEESRECEIPT_INFO.ItemLinks.Add(Me.FE_FEESRECEIPT_SUMMARY)
        Me.RPG_FEESRECEIPT_INFO.ItemLinks.Add(Me.FE_FEESRECEIPT_DETAILED)
        Me.RPG_FEESRECEIPT_INFO.ItemLinks.Add(Me.FE_FEESRECEIPT_DAYSUMMARY)
        Me.RPG_FEESRECEIPT_INFO.Name = "RPG_FEESRECEIPT_INFO"
        Me.RPG_FEESRECEIPT_INFO.Text = "Feesreceipt Info"
        '
        'RBN_LIBRARY
        '
        Me.RBN_LIBRARY.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_BOOK, Me.RPG_BOOKS_TRANSFER})
        Me.RBN_LIBRARY.Name = "RBN_LIBRARY"
        Me.RBN_LIBRARY.Text = "Library"
        '
        'RPG_BOOK
        '
        Me.RPG_BOOK.ItemLinks.Add(Me.LI_MASTER_BOOK)
        Me.RPG_BOOK.ItemLinks.Add(Me.LI_BOOKS_DETAILS)
        Me.RPG_BOOK.ItemLinks.Add(Me.LI_BOOKS_STATISTICS)
        Me.RPG_BOOK.ItemLinks.Add(Me.LI_BOOKS_LOCATION_WISE)
        Me.RPG_BOOK.Name = "RPG_BOOK"
        Me.RPG_BOOK.Text = "Books"
        '
        'RPG_BOOKS_TRANSFER
        '
        Me.RPG_BOOKS_TRANSFER.ItemLinks.Add(Me.LI_BOOKISSUE)
        Me.RPG_BOOKS_TRANSFER.ItemLinks.Add(Me.LI_BOOKRETURN)
        Me.RPG_BOOKS_TRANSFER.ItemLinks.Add(Me.LI_BOOKS_ISSUE_INFO)
        Me.RPG_BOOKS_TRANSFER.ItemLinks.Add(Me.LI_BOOKS_RETURN_INFO)
        Me.RPG_BOOKS_TRANSFER.ItemLinks.Add(Me.LI_NOT_RETURN_BOOKS)
        Me.RPG_BOOKS_TRANSFER.Name = "RPG_BOOKS_TRANSFER"
        Me.RPG_BOOKS_TRANSFER.Text = "Books Transfer"
        '
        'RBN_EXAMS
        '
        Me.RBN_EXAMS.Name = "RBN_EXAMS"
        Me.RBN_EXAMS.Text = "Exams"
        '
        'RBN_PAYROLL
        '
        Me.RBN_PAYROLL.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_STAFF_ATTENDANCE, Me.RPG_SALARY})
        Me.RBN_PAYROLL.Name = "RBN_PAYROLL"
        Me.RBN_PAYROLL.Text = "Payroll"
        '
        'RPG_STAFF_ATTENDANCE
        '
        Me.RPG_STAFF_ATTENDANCE.ItemLinks.Add(Me.PL_STAFF_ATTENDANCE)
        Me.RPG_STAFF_ATTENDANCE.ItemLinks.Add(Me.PL_STAFF_PRESENSE)
        Me.RPG_STAFF_ATTENDANCE.ItemLinks.Add(Me.PL_ABSENT_STAFF)
        Me.RPG_STAFF_ATTENDANCE.ItemLinks.Add(Me.PL_MONTHLY_ATTENDANCE)
        Me.RPG_STAFF_ATTENDANCE.Name = "RPG_STAFF_ATTENDANCE"
        Me.RPG_STAFF_ATTENDANCE.Text = "Staff Attendance"
        '
        'RPG_SALARY
        '
        Me.RPG_SALARY.ItemLinks.Add(Me.PL_STAFF_INCREMENT)
        Me.RPG_SALARY.ItemLinks.Add(Me.PL_MONTHLY_SALARY)
        Me.RPG_SALARY.ItemLinks.Add(Me.PL_SALARY_ADVANCE)
        Me.RPG_SALARY.ItemLinks.Add(Me.PL_STAFF_LEDGER)
        Me.RPG_SALARY.ItemLinks.Add(Me.PL_SALARY_SUMMARY)
        Me.RPG_SALARY.Name = "RPG_SALARY"
        Me.RPG_SALARY.Text = "Salary"
        '
        'RBN_BACKUP
        '
        Me.RBN_BACKUP.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_BACKUP})
        Me.RBN_BACKUP.Name = "RBN_BACKUP"
        Me.RBN_BACKUP.Text = "Backup"
        '
        'RPG_BACKUP
        '
        Me.RPG_BACKUP.ItemLinks.Add(Me.BK_BACKUP)
        Me.RPG_BACKUP.Name = "RPG_BACKUP"
        Me.RPG_BACKUP.Text = "Backup"
        '
        'RBN_SKIN
        '
        Me.RBN_SKIN.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_SKIINS})
        Me.RBN_SKIN.Name = "RBN_SKIN"
        Me.RBN_SKIN.Text = "Skins"
        '
        'RPG_SKIINS
        '
        Me.RPG_SKIINS.ItemLinks.Add(Me.SK_SKINS)
        Me.RPG_SKIINS.Name = "RPG_SKIINS"
        Me.RPG_SKIINS.ShowCaptionButton = False
        Me.RPG_SKIINS.Text = "Skins"
        '
        'RBN_HELP
        '
        Me.RBN_HELP.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_HELP})
        Me.RBN_HELP.Name = "RBN_HELP"
        Me.RBN_HELP.Text = "Help"
        '
        'RPG_HELP
        '
        Me.RPG_HELP.ItemLinks.Add(Me.HP_HELP)
        Me.RPG_HELP.ItemLinks.Add(Me.HP_ABOUT)
        Me.RPG_HELP.Name = "RPG_HELP"
        Me.RPG_HELP.Text = "Help"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemFontEdit1
        '
        Me.RepositoryItemFontEdit1.AutoHeight = False
        Me.RepositoryItemFontEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemFontEdit1.Name = "RepositoryItemFontEdit1"
        '
        'RepositoryItemSpreadsheetFontSizeEdit1
        '
        Me.RepositoryItemSpreadsheetFontSizeEdit1.AutoHeight = False
        Me.RepositoryItemSpreadsheetFontSizeEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpreadsheetFontSizeEdit1.Control = Nothing
        Me.RepositoryItemSpreadsheetFontSizeEdit1.Name = "RepositoryItemSpreadsheetFontSizeEdit1"
        '
        'RepositoryItemPopupGalleryEdit1
        '
        Me.RepositoryItemPopupGalleryEdit1.AutoHeight = False
        Me.RepositoryItemPopupGalleryEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupGalleryEdit1.Gallery.AllowFilter = False
        Me.RepositoryItemPopupGalleryEdit1.Gallery.AutoFitColumns = False
        Me.RepositoryItemPopupGalleryEdit1.Gallery.ColumnCount = 1
        Me.RepositoryItemPopupGalleryEdit1.Gallery.FixedImageSize = False
        spreadsheetCommandGalleryItem1.AlwaysUpdateDescription = True
        spreadsheetCommandGalleryItem1.Caption = "General"
        spreadsheetCommandGalleryItem1.CaptionAsValue = True
        spreadsheetCommandGalleryItem1.CommandName = "FormatNumberGeneral"
        spreadsheetCommandGalleryItem1.IsEmptyHint = True
        spreadsheetCommandGalleryItem1.Value = "General"
        spreadsheetCommandGalleryItem13.AlwaysUpdateDescription = True
        spreadsheetCommandGalleryItem13.Caption = "Number"
        spreadsheetCommandGalleryItem13.CaptionAsValue = True
        spreadsheetCommandGalleryItem13.CommandName = "FormatNumberDecimal"
        spreadsheetCommandGalleryItem13.IsEmptyHint = True
        spreadsheetCommandGalleryItem13.Value = "Number"
        spreadsheetCommandGalleryItem16.AlwaysUpdateDescription = True
        spreadsheetCommandGalleryItem16.Caption = "Currency"
        spreadsheetCommandGalleryItem16.CaptionAsValue = True
        spreadsheetCommandGalleryItem16.CommandName = "FormatNumberAccountingCurrency"
        spreadsheetCommandGalleryItem16.IsEmptyHint = True
        spreadsheetCommandGalleryItem16.Value = "Currency"
        spreadsheetCommandGalleryItem14.AlwaysUpdateDescription = True
        spreadsheetCommandGalleryItem14.Caption = "Accounting"
        spreadsheetCommandGalleryItem14.CaptionAsValue = True
        spreadsheetCommandGalleryItem14.CommandName = "FormatNumberAccountingRegular"
        spreadsheetCommandGalleryItem14.IsEmptyHint = True
        spreadsheetCommandGalleryItem14.Value = "Accounting"
        spreadsheetCommandGalleryItem18.AlwaysUpdateDescription = True
        spreadsheetCommandGalleryItem18.Caption = "Short Date"
        spreadsheetCommandGalleryItem18.CaptionAsValue = True
        spreadsheetCommandGalleryItem18.CommandName = "FormatNumberShortDate"
        spreadsheetCommandGalleryItem18.IsEmptyHint = True
        spreadsheetCommandGalleryItem18.Value = "Short Date"
        spreadsheetCommandGalleryItem20.AlwaysUpdateDescription = True
        spreadsheetCommandGalleryItem20.Caption = "Long Date"
        spreadsheetCommandGalleryItem20.CaptionAsValue = True
        spreadsheetCommandGalleryItem20.CommandName = "FormatNumberLongDate"
        spreadsheetCommandGalleryItem20.IsEmptyHint = True
        spreadsheetCommandGalleryItem20.Value = "Long Date"
        spreadsheetCommandGalleryItem15.AlwaysUpdateDescription = True
        spreadsheetCommandGalleryItem15.Caption = "Time"
        spreadsheetCommandGalleryItem15.CaptionAsValue = True
        spreadsheetCommandGalleryItem15.CommandName = "FormatNumberTime"
        spreadsheetCommandGalleryItem15.IsEmptyHint = True
        spreadsheetCommandGalleryItem15.Value = "Time"
        spreadsheetCommandGalleryItem19.AlwaysUpdateDescription = True
        spreadsheetCommandGalleryItem19.Caption = "Percentage"
        spreadsheetCommandGalleryItem19.CaptionAsValue = True
        spreadsheetCommandGalleryItem19.CommandName = "FormatNumberPercentage"
        spreadsheetCommandGalleryItem19.IsEmptyHint = True
        spreadsheetCommandGalleryItem19.Value = "Percentage"
        spreadsheetCommandGalleryItem17.AlwaysUpdateDescription = True
        spreadsheetCommandGalleryItem17.Caption = "Fraction"
        spreadsheetCommandGalleryItem17.CaptionAsValue = True
        spreadsheetCommandGalleryItem17.CommandName = "FormatNumberFraction"
        spreadsheetCommandGalleryItem17.IsEmptyHint = True
        spreadsheetCommandGalleryItem17.Value = "Fraction"
        spreadsheetCommandGalleryItem12.AlwaysUpdateDescription = True
        spreadsheetCommandGalleryItem12.Caption = "Scientific"
        spreadsheetCommandGalleryItem12.CaptionAsValue = True
        spreadsheetCommandGalleryItem12.CommandName = "FormatNumberScientific"
        spreadsheetCommandGalleryItem12.IsEmptyHint = True
        spreadsheetCommandGalleryItem12.Value = "Scientific"
        spreadsheetCommandGalleryItem2.AlwaysUpdateDescription = True
        spreadsheetCommandGalleryItem2.Caption = "Text"
        spreadsheetCommandGalleryItem2.CaptionAsValue = True
        spreadsheetCommandGalleryItem2.CommandName = "FormatNumberText"
        spreadsheetCommandGalleryItem2.IsEmptyHint = True
        spreadsheetCommandGalleryItem2.Value = "Text"
        galleryItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {spreadsheetCommandGalleryItem1, spreadsheetCommandGalleryItem13, spreadsheetCommandGalleryItem16, spreadsheetCommandGalleryItem14, spreadsheetCommandGalleryItem18, spreadsheetCommandGalleryItem20, spreadsheetCommandGalleryItem15, spreadsheetCommandGalleryItem19, spreadsheetCommandGalleryItem17, spreadsheetCommandGalleryItem12, spreadsheetCommandGalleryItem2})
        Me.RepositoryItemPopupGalleryEdit1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {galleryItemGroup1})
        Me.RepositoryItemPopupGalleryEdit1.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.ZoomInside
        Me.RepositoryItemPopupGalleryEdit1.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Left
        Me.RepositoryItemPopupGalleryEdit1.Gallery.RowCount = 11
        Me.RepositoryItemPopupGalleryEdit1.Gallery.ShowGroupCaption = False
        Me.RepositoryItemPopupGalleryEdit1.Gallery.ShowItemText = True
        Me.RepositoryItemPopupGalleryEdit1.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.RepositoryItemPopupGalleryEdit1.Gallery.StretchItems = True
        Me.RepositoryItemPopupGalleryEdit1.Name = "RepositoryItemPopupGalleryEdit1"
        Me.RepositoryItemPopupGalleryEdit1.ShowButtons = False
        Me.RepositoryItemPopupGalleryEdit1.ShowPopupCloseButton = False
        Me.RepositoryItemPopupGalleryEdit1.ShowSizeGrip = False
        '
        'ribbonStatusBar
        '
        Me.ribbonStatusBar.ItemLinks.Add(Me.Username)
        Me.ribbonStatusBar.ItemLinks.Add(Me.CompanyName)
        Me.ribbonStatusBar.ItemLinks.Add(Me.Usertype)
        Me.ribbonStatusBar.ItemLinks.Add(Me.SERVERNAME)
        Me.ribbonStatusBar.ItemLinks.Add(Me.Systemname)
        Me.ribbonStatusBar.ItemLinks.Add(Me.Databasename)
        Me.ribbonStatusBar.ItemLinks.Add(Me.BTNPrinters)
        Me.ribbonStatusBar.Location = New System.Drawing.Point(0, 669)
        Me.ribbonStatusBar.Name = "ribbonStatusBar"
        Me.ribbonStatusBar.Ribbon = Me.ribbonControl
        Me.ribbonStatusBar.Size = New System.Drawing.Size(1207, 27)
        '
        'Username
        '
        Me.Username.Caption = "Username"
        Me.Username.Id = 391
        Me.Username.Name = "Username"
        Me.Username.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'CompanyName
        '
        Me.CompanyName.Caption = "CompanyName"
        Me.CompanyName.Id = 392
        Me.CompanyName.Name = "CompanyName"
        Me.CompanyName.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'Usertype
        '
        Me.Usertype.Caption = "Usertype"
        Me.Usertype.Id = 393
        Me.Usertype.Name = "Usertype"
        Me.Usertype.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'SERVERNAME
        '
        Me.SERVERNAME.Caption = "SERVERNAME"
        Me.SERVERNAME.Id = 394
        Me.SERVERNAME.Name = "SERVERNAME"
        Me.SERVERNAME.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'Systemname
        '
        Me.Systemname.Caption = "Systemname"
        Me.Systemname.Id = 395
        Me.Systemname.Name = "Systemname"
        Me.Systemname.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'Databasename
        '
        Me.Databasename.Caption = "Databasename"
        Me.Databasename.Id = 396
        Me.Databasename.Name = "Databasename"
        Me.Databasename.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BTNPrinters
        '
        Me.BTNPrinters.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BTNPrinters.Caption = "Printers"
        Me.BTNPrinters.Id = 398
        Me.BTNPrinters.Name = "BTNPrinters"
        '
        'navbarImageCollectionLarge
        '
        Me.navbarImageCollectionLarge.ImageSize = New System.Drawing.Size(32, 32)
        Me.navbarImageCollectionLarge.ImageStream = CType(resources.GetObject("navbarImageCollectionLarge.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.navbarImageCollectionLarge.TransparentColor = System.Drawing.Color.Transparent
        Me.navbarImageCollectionLarge.Images.SetKeyName(0, "Mail_32x32.png")
        Me.navbarImageCollectionLarge.Images.SetKeyName(1, "Organizer_32x32.png")
        '
        'navbarImageCollection
        '
        Me.navbarImageCollection.ImageStream = CType(resources.GetObject("navbarImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.navbarImageCollection.TransparentColor = System.Drawing.Color.Transparent
        Me.navbarImageCollection.Images.SetKeyName(0, "Inbox_16x16.png")
        Me.navbarImageCollection.Images.SetKeyName(1, "Outbox_16x16.png")
        Me.navbarImageCollection.Images.SetKeyName(2, "Drafts_16x16.png")
        Me.navbarImageCollection.Images.SetKeyName(3, "Trash_16x16.png")
        Me.navbarImageCollection.Images.SetKeyName(4, "Calendar_16x16.png")
        Me.navbarImageCollection.Images.SetKeyName(5, "Tasks_16x16.png")
        '
        'SpreadsheetCommandBarSubItem39
        '
        Me.SpreadsheetCommandBarSubItem39.Caption = "Accounts"
        Me.SpreadsheetCommandBarSubItem39.CommandName = "FormatCommandGroup"
        Me.SpreadsheetCommandBarSubItem39.Enabled = False
        Me.SpreadsheetCommandBarSubItem39.Id = 329
        Me.SpreadsheetCommandBarSubItem39.Name = "SpreadsheetCommandBarSubItem39"
        '
        'SpreadsheetCommandBarSubItem40
        '
        Me.SpreadsheetCommandBarSubItem40.Caption = "Accounts"
        Me.SpreadsheetCommandBarSubItem40.CommandName = "FormatCommandGroup"
        Me.SpreadsheetCommandBarSubItem40.Enabled = False
        Me.SpreadsheetCommandBarSubItem40.Id = 329
        Me.SpreadsheetCommandBarSubItem40.Name = "SpreadsheetCommandBarSubItem40"
        '
        'CellsRibbonPageGroup2
        '
        Me.CellsRibbonPageGroup2.Name = "CellsRibbonPageGroup2"
        Me.CellsRibbonPageGroup2.Text = ""
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Sales"
        Me.BarButtonItem4.Id = 400
        Me.BarButtonItem4.ImageUri.Uri = "AddItem"
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Pump Closing"
        Me.BarButtonItem5.Id = 3
        Me.BarButtonItem5.ImageUri.Uri = "Paste"
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Pump Closing"
        Me.BarButtonItem6.Id = 3
        Me.BarButtonItem6.ImageUri.Uri = "Paste"
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'TablesRibbonPageGroup1
        '
        Me.TablesRibbonPageGroup1.Name = "TablesRibbonPageGroup1"
        Me.TablesRibbonPageGroup1.Text = ""
        '
        'IllustrationsRibbonPageGroup1
        '
        Me.IllustrationsRibbonPageGroup1.Name = "IllustrationsRibbonPageGroup1"
        Me.IllustrationsRibbonPageGroup1.Text = ""
        '
        'ChartsRibbonPageGroup1
        '
        Me.ChartsRibbonPageGroup1.Name = "ChartsRibbonPageGroup1"
        Me.ChartsRibbonPageGroup1.Text = ""
        '
        'LinksRibbonPageGroup1
        '
        Me.LinksRibbonPageGroup1.Name = "LinksRibbonPageGroup1"
        Me.LinksRibbonPageGroup1.Text = ""
        '
        'SymbolsRibbonPageGroup1
        '
        Me.SymbolsRibbonPageGroup1.Name = "SymbolsRibbonPageGroup1"
        Me.SymbolsRibbonPageGroup1.Text = ""
        '
        'CellsRibbonPageGroup3
        '
        Me.CellsRibbonPageGroup3.Name = "CellsRibbonPageGroup3"
        Me.CellsRibbonPageGroup3.Text = ""
        '
        'CellsRibbonPageGroup4
        '
        Me.CellsRibbonPageGroup4.Name = "CellsRibbonPageGroup4"
        Me.CellsRibbonPageGroup4.Text = ""
        '
        'CellsRibbonPageGroup5
        '
        Me.CellsRibbonPageGroup5.Name = "CellsRibbonPageGroup5"
        Me.CellsRibbonPageGroup5.Text = ""
        '
        'CellsRibbonPageGroup6
        '
        Me.CellsRibbonPageGroup6.Name = "CellsRibbonPageGroup6"
        Me.CellsRibbonPageGroup6.Text = ""
        '
        'CellsRibbonPageGroup7
        '
        Me.CellsRibbonPageGroup7.Name = "CellsRibbonPageGroup7"
        Me.CellsRibbonPageGroup7.Text = ""
        '
        'CellsRibbonPageGroup8
        '
        Me.CellsRibbonPageGroup8.Name = "CellsRibbonPageGroup8"
        Me.CellsRibbonPageGroup8.Text = ""
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "Product Sales"
        Me.BarButtonItem12.Id = 12
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'DocumentManager1
        '
        Me.DocumentManager1.MdiParent = Me
        Me.DocumentManager1.MenuManager = Me.ribbonControl
        Me.DocumentManager1.View = Me.TabbedView1
        Me.DocumentManager1.ViewCollection.AddRange(New DevExpress.XtraBars.Docking2010.Views.BaseView() {Me.TabbedView1})
        '
        'TabbedView1
        '
        Me.TabbedView1.DocumentGroupProperties.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Bottom
        Me.TabbedView1.DocumentProperties.AllowFloat = False
        Me.TabbedView1.DocumentProperties.AllowFloatOnDoubleClick = False
        '
        'MainPanel
        '
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 143)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(1207, 526)
        Me.MainPanel.TabIndex = 2
        '
        'RBN_STUDENTS
        '
        Me.RBN_STUDENTS.Name = "RBN_STUDENTS"
        Me.RBN_STUDENTS.Text = "Student"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Student"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Student"
        '
        'FE_STUDENT_FEES_ANALYSIS
        '
        Me.FE_STUDENT_FEES_ANALYSIS.Caption = "Student" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fees Analysis"
        Me.FE_STUDENT_FEES_ANALYSIS.Glyph = CType(resources.GetObject("FE_STUDENT_FEES_ANALYSIS.Glyph"), System.Drawing.Image)
        Me.FE_STUDENT_FEES_ANALYSIS.Id = 80
        Me.FE_STUDENT_FEES_ANALYSIS.Name = "FE_STUDENT_FEES_ANALYSIS"
        Me.FE_STUDENT_FEES_ANALYSIS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'MAINFORM
        '
        Me.AllowDraggingByPageCategory = DevExpress.Utils.DefaultBoolean.[True]
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.[True]
        Me.Appearance.Image = My.Resources.Resources.TELVIRIXLogo
        Me.Appearance.Options.UseImage = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1207, 696)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.ribbonStatusBar)
        Me.Controls.Add(Me.ribbonControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "MAINFORM"
        Me.Ribbon = Me.ribbonControl
        Me.StatusBar = Me.ribbonStatusBar
        Me.Text = "TELVIRIX Tech Software"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.appMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribbonImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribbonImageCollectionLarge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemFontEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpreadsheetFontSizeEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupGalleryEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navbarImageCollectionLarge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navbarImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
