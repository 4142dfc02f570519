Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraSplashScreen
Imports DevExpress.Utils
Imports DevExpress.Data
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars.Ribbon.Gallery
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid


Partial Public Class MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
