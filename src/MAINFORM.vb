' Part of a ribbon-style main window, built on the DevExpress RibbonForm. It declares the ribbon
' pages, the page groups inside them and the button items that sit in those groups, along with a
' few fields holding state for the rest of the class. Each control is a Friend WithEvents field,
' so event handlers elsewhere in the partial class can attach through Handles clauses. Other code
' in the same assembly can also reach each control directly. The remaining fields are plain values
' read and written by members outside this part.
Imports VelroVex.ClsMain.Temp
Imports VelroVex.BOL
Imports VelroVex.BSL
Imports VelroVex.ClsMain.Temp.Ladger
Imports VelroVex.ClsMain
Imports VelroVex.UserController
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing.PrinterSettings
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Imports System.Drawing.Printing
Imports DevExpress.Utils
Imports DevExpress.XtraRichEdit
Imports VelroVex.ClsMain.Temp.Ladger.OpeningBalances

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Handles-based handlers are hooked up when a WithEvents field is assigned and unhooked when
    ''' it is reassigned or set to Nothing. A handler therefore fires only once the field holds the
    ''' live button. Replacing the item at runtime moves the handlers to the new instance.
    ''' </summary>
    Friend WithEvents SC_ATTENDANCE_CERTIFICATE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SC_ATHELETIC_CERTIFICATE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SC_SMS_Function As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RPG_SMS As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' A RibbonPage holds RibbonPageGroups, and each group shows links to BarButtonItems. Making a
    ''' button visible means adding it to a group, not only declaring it.
    ''' </summary>
    Friend WithEvents RBN_FEES As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents FE_FEES_RECEIPT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FE_FEES_CONFIRMATION As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FE_OPENING_RECEIPT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ST_BUS_STUDENTS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ST_HOSTLE_ADMISSION As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FE_FEES_COLLECTION As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FE_FEES_BALANCE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FE_FEESRECEIPT_SUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FE_FEESRECEIPT_DETAILED As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SC_STUDENT_PROMOTION As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SC_UN_PROMOTED_STUDENT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SC_PREPARE_TIME_TABLE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SC_CLASS_TABLE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SC_STAFF_TABLE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RPG_PROMOTION As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RPG_TIME_TABLE As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RPG_FEES_RECEIPT As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RPG_FEES_INFO As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RPG_FEESRECEIPT_INFO As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ST_STUDENT_ATTENDANCE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ST_MONTHLY_CLASS_PRESENSE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ST_ABSENT_STUDENT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ST_STUDENT_ATTENDANCE_HISTORY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RPG_ATTENDANCE As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RBN_LIBRARY As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RBN_EXAMS As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents PL_STAFF_ATTENDANCE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PL_STAFF_PRESENSE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PL_ABSENT_STAFF As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PL_MONTHLY_ATTENDANCE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PL_STAFF_INCREMENT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PL_MONTHLY_SALARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PL_STAFF_LEDGER As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PL_SALARY_ADVANCE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PL_SALARY_SUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RBN_PAYROLL As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RPG_STAFF_ATTENDANCE As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RPG_SALARY As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Keep this and the other designer-numbered items as they are. Renaming a WithEvents field
    ''' breaks every Handles clause that names it.
    ''' </summary>
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_USER_DAY_BOOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_CONSOLIDATE_DAY_REPORT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RPG_CERTIFICATES As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents LI_MASTER_BOOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LI_BOOKS_DETAILS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LI_BOOKS_STATISTICS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LI_BOOKISSUE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LI_BOOKS_ISSUE_INFO As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LI_BOOKS_RETURN_INFO As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RPG_BOOK As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RPG_BOOKS_TRANSFER As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents AC_USER_STATEMENT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_USER_INCOME_STATEMENT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_DAILY_STATEMENT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FE_FEES_CUM_BALANCE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FE_FEESRECEIPT_DAYSUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LI_BOOKRETURN As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LI_BOOKS_LOCATION_WISE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LI_NOT_RETURN_BOOKS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FE_STUDENT_FEES_ANALYSIS As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Until it is assigned, this is Date.MinValue. Code that compares against it should not treat
    ''' that value as a real end date.
    ''' </summary>
    Public EndDate As Date
    Public AccountDetails As String
    ''' <summary>
    ''' A class-level Dim is Private, so only code in MAINFORM can read this. It stays Nothing until
    ''' it is set.
    ''' </summary>
    Dim PATH As String
#Region "XTRAGRID"


#End Region
    ''' <summary>
    ''' This is a non-generic Hashtable, so keys and values come back as Object and must be cast. It
    ''' stays Nothing until an instance is created, and a lookup on it before then throws
    ''' NullReferenceException.
    ''' </summary>
    Dim MENU_HLIST As Hashtable

    ''' <summary>
    ''' This is an auto-implemented property with a hidden backing field that starts as False.
    ''' Nothing in this part reads it, so its effect depends on where it is used.
    ''' </summary>
    Public Property CollapseMinimizedRibbon As Boolean

    ''' <summary>
    ''' This string stays Nothing until assigned, so check for Nothing before parsing it.
    ''' </summary>
    Public Can_Vas_Date As String

    ''' <summary>
    ''' This defaults to 0 until set.
    ''' </summary>
    Public Can_Vas_AmC_Period As Integer

    ''' <summary>
    ''' This is kept apart from the local clock's Now and defaults to Date.MinValue until assigned.
    ''' </summary>
    Public ServerDate As Date

End Class
