' Form state fields start empty, false or zero, and the constructor builds the form's controls.
Imports MySql.Data.MySqlClient
Imports System
Imports System.IO.StringReader
Imports System.String

Partial Public Class frmFEESRECEIPT

    Public Id As Integer = 0
    Dim ModeList As New ArrayList
    Dim List As New ArrayList
    Dim ChkSelectVisible As Boolean = False
    Dim ChkReceiptVisible As Boolean = False
    Dim Action As String = ""
    Dim DateValue As Date
    Dim Mode As String = ""

    ''' <summary>
    ''' InitializeComponent runs first so the form's controls exist before any later code uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
