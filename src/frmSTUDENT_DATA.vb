' Holds the field half of a DevExpress XtraForm for student data. The constructor builds the form
' through InitializeComponent, and Dispose frees the component container before base cleanup.
' WithEvents fields hold the labels, text boxes, panels and fee-grid columns, so handlers can
' attach to them with Handles clauses. Public fields at the end keep form state that outside code
' can read or set.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSTUDENT_DATA
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Any added code that uses the control fields belongs after InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is released only on an explicit Dispose (disposing is True); when
            ' disposing is False, managed components are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form still cleans up if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents PR6 As System.Windows.Forms.Panel
    Friend WithEvents Religiontxt As System.Windows.Forms.TextBox
    Friend WithEvents Castetxt As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Subcastetxt As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents PR7 As System.Windows.Forms.Panel
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Conducttxt As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Mediumtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Medicalinspectiontxt As System.Windows.Forms.TextBox
    Friend WithEvents Firstlanguagetxt As System.Windows.Forms.TextBox
    Friend WithEvents Scholarshiptxt As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TabNavigationPage2 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents PANEL_GRID As System.Windows.Forms.Panel
    ''' <summary>
    ''' Columns for a fee grid: amount, discount with its reason, penalty, paid and balance, plus a
    ''' start and last date for each row.
    ''' </summary>
    Friend WithEvents Classfees As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReasonofDiscount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Penaltyamount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastDate As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Strings start empty and numbers start at zero.
    ''' </summary>
    Public Mode As String = ""
    Public Typeofdata As String = ""
    ''' <summary>
    ''' Starts False with oldclass at 0; both are public, so callers may set them before the form
    ''' runs.
    ''' </summary>
    Public ClassChanged As Boolean = False
    Public oldclass As Integer = 0
    Public Transaction_Affected As Boolean = False
    Public id As Integer = 0
End Class
