' Stand-in for the DevExpress.XtraSpreadsheet.UI / .Design ribbon pieces that MAINFORM's designer still creates
' (never added to the ribbon's pages): inert subclasses of the ribbon, bar and gallery types, written from src/.
Imports DevExpress.XtraBars.Ribbon

Namespace DevExpress.XtraSpreadsheet.UI
    ''' <summary>
    ''' These items only store their properties and run nothing, unlike DevExpress, whose
    ''' spreadsheet command items carry out their command on the spreadsheet control they are bound
    ''' to.
    ''' </summary>
    Public Class SpreadsheetCommandGalleryItem
        Inherits GalleryItem
        Public Property AlwaysUpdateDescription As Boolean
        Public Property CaptionAsValue As Boolean
        Public Property CommandName As String
        Public Property IsEmptyHint As Boolean
        Public Property Value As Object
    End Class

    Public Class SpreadsheetCommandBarSubItem
        Inherits DevExpress.XtraBars.BarSubItem
        Public Property CommandName As String
    End Class

    Public Class HomeRibbonPage : Inherits RibbonPage : End Class
    Public Class FileRibbonPage : Inherits RibbonPage : End Class
    Public Class PageLayoutRibbonPage : Inherits RibbonPage : End Class

    Public Class CommonRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class ArrangeRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class CellsRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class IllustrationsRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class SymbolsRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class TablesRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class LinksRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class ChartsRibbonPageGroup : Inherits RibbonPageGroup : End Class
End Namespace

Namespace DevExpress.XtraSpreadsheet.Design
    Public Class RepositoryItemSpreadsheetFontSizeEdit
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Public Property Control As Object
    End Class
End Namespace
