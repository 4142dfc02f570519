' Sets up the main ribbon form and loads its shared settings. The constructor registers skins and
' then builds the controls. The Load handler applies a skin, sets the temp path and runs the
' language, report, printer and logout routines. LOADSETTINGS refreshes the database and fills
' four hashtables keyed by the General_Settings Description, one per value column. It then adds
' key/value pairs from a local file, but only for keys that are not already present.
' PRINTERNAME_INFO lists the installed printers and copies up to five printer names from a text
' file into application settings.
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports DevExpress.UserSkins
Imports DevExpress.XtraBars.Helpers
Imports System.Drawing.Printing
Imports System.IO
Imports CrystalDecisions.Shared
Imports DevExpress.XtraEditors
Imports System
Imports System.Security.Cryptography
Imports CrystalDecisions.CrystalReports.Engine
Imports DevExpress.XtraBars

Partial Public Class MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public ValidDate As String = ""
    Public EnterPrice As Int32 = 0
    Public PreviewTABOBject As New PrintPreviewDialog
    Public FinancialYear As String = ""

    Public TAMIL As New Hashtable
    Public ENGLISH As New Hashtable
    Public ArrWordList As New Hashtable
    Public tArrWordList As New Hashtable

    Public MVNo As String = ""
    Public PurchaseList As New ArrayList
    Public SalesList As New ArrayList
    Public InventoryList As New ArrayList
    Public ProductionList As New ArrayList
    Public CashList As New ArrayList

    Public P_NO As Integer = 0
    Public I_NO As Integer = 0
    Public s_NO As Integer = 0
    Public C_NO As Integer = 0
    Public PR_NO As Integer = 0

    Public SalesFNO As Integer = 0
    Public PurchaseFNO As Integer = 0
    Public SERIALNO_RECEIPT_BILL As Integer = 0
    Public InventoryFNO As Integer = 0
    Public ProductionFNO As Integer = 0
    Public CashFNO As Integer = 0
    Public Current_Grid_Form As String = ""

    ''' <summary>
    ''' The path is built from the executable's folder when the form instance is created.
    ''' </summary>
    Private PRINTER_PATH As String = Application.StartupPath & "\PRINTER_NAME.TXT"

    Public GENERAL_OPTIONS_1 As New Hashtable
    Public GENERAL_OPTIONS_2 As New Hashtable
    Public GENERAL_OPTIONS_3 As New Hashtable
    Public GENERAL_OPTIONS_4 As New Hashtable

    Public Address As String = ""
    Public City As String = ""
    Public Licence As String = ""

    Public STOPCLOSE As Boolean = False


#Region "Ribbon Sking "
    ''' <summary>
    ''' Skins are registered before InitializeComponent builds the controls, and the gallery is
    ''' filled afterwards because it uses the SK_SKINS control.
    ''' </summary>
    Public Sub New()
        InitSkins()

        InitializeComponent()

        InitSkinGallery()

    End Sub

    Public Sub InitSkins()
        SkinManager.EnableFormSkins()
        BonusSkins.Register()
        UserLookAndFeel.Default.SetSkinStyle("DevExpress Style")
    End Sub
    Private Sub InitSkinGallery()
        SkinHelper.InitSkinGallery(SK_SKINS, True)
    End Sub

#End Region


#Region "LOAD SETTINGS"

    Public Sub LOADSETTINGS()
        Update_Database()
        ' Clearing first lets LOADSETTINGS be called again, because Hashtable.Add throws
        ' ArgumentException on a duplicate key. A Description repeated in General_Settings would
        ' throw here too, since this loop is outside any Try.
        GENERAL_OPTIONS_1.Clear()
        GENERAL_OPTIONS_2.Clear()
        GENERAL_OPTIONS_3.Clear()
        GENERAL_OPTIONS_4.Clear()


        Dim TABOBJECT As New DataTable
        ' isNull turns NULL value columns into empty strings. Column positions 1 to 4 map to
        ' GENERAL_OPTIONS_1 to GENERAL_OPTIONS_4.
        TABOBJECT = Get_Datatable("SELECT Description ,isNull(Value1,'') AS Value1,isNull(Value2,'') AS Value2,isNull(Value3,'') AS Value3,isNull(Value4,'') AS Value4  FROM General_Settings")

        For I As Integer = 0 To TABOBJECT.Rows.Count - 1
            GENERAL_OPTIONS_1.Add(TABOBJECT.Rows(I).Item(0), TABOBJECT.Rows(I).Item(1))
            GENERAL_OPTIONS_2.Add(TABOBJECT.Rows(I).Item(0), TABOBJECT.Rows(I).Item(2))
            GENERAL_OPTIONS_3.Add(TABOBJECT.Rows(I).Item(0), TABOBJECT.Rows(I).Item(3))
            GENERAL_OPTIONS_4.Add(TABOBJECT.Rows(I).Item(0), TABOBJECT.Rows(I).Item(4))
        Next
        ' If the file is missing or unreadable, SetData stays empty, and its split yields one
        ' entry with no comma, so nothing is added.
        Dim SetData As Object = ""
        Try
            Dim lsr As New StreamReader(Application.StartupPath & "\zgeneraloption.telvirix")
            SetData = lsr.ReadToEnd().ToString()
            lsr.Close()
        Catch ex As Exception

        End Try
        Try
            ' For example, "A,1~B,2" adds A=1 and B=2 to GENERAL_OPTIONS_1 only, and any text
            ' after a second comma in an entry is ignored.
            Dim AL() As String = SetData.Split("~")
            For I As Integer = 0 To AL.Length - 1
                If AL(I).Contains(",") Then
                    Dim VR() As String = AL(I).Split(",")
                    ' A key already loaded from the database keeps its database value, and the
                    ' file entry is skipped.
                    If Not GENERAL_OPTIONS_1.ContainsKey(VR(0)) Then
                        GENERAL_OPTIONS_1.Add(VR(0), VR(1))
                    End If
                End If
            Next

        Catch ex As Exception

        End Try
    End Sub

#End Region

    Private Sub MAINFORM_LOAD(sender As Object, e As EventArgs) Handles Me.Load
        ' This replaces the "DevExpress Style" skin set in InitSkins.
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("Springtime")

        Licence = "Licence"
        PATH = Application.StartupPath & "\temp"

        ENG2TAM()
        ReportQueries()
        PRINTERNAME_INFO()
        Call LOGOUTDETAILS()


    End Sub


    Public M_Constr As String = ""


    Public Sub PRINTERNAME_INFO()
        ' Clearing first keeps repeated calls from listing printers twice.
        PrinterArrayList.Clear()
        For I As Integer = 0 To PrinterSettings.InstalledPrinters.Count - 1
            PrinterArrayList.Add(PrinterSettings.InstalledPrinters.Item(I))
        Next
        Try
            Dim streamrw As New StreamReader(PRINTER_PATH)
            ' With fewer than five comma-separated names, indexing throws after the earlier
            ' settings are assigned. For example, "P1,P2" sets only PRINTER1 and PRINTER2, and the
            ' others keep their previous values.
            Dim STRR() As String = streamrw.ReadToEnd.Split(",")
            streamrw.Close()
            My.Settings.PRINTER1 = STRR(0)
            My.Settings.PRINTER2 = STRR(1)
            My.Settings.PRINTER3 = STRR(2)
            My.Settings.PRINTER4 = STRR(3)
            My.Settings.PRINTER5 = STRR(4)
        Catch ex As Exception

        End Try
    End Sub


    Public PrinterArrayList As New ArrayList

    Private ATS As New ArrayList
    Private HTS As New Hashtable
    Private MNU_Click As New Hashtable

End Class
