' Declares the instance state and control fields of the frm_receipt form, a DevExpress XtraForm
' defined across partial class files. The public constructor calls InitializeComponent before
' anything else, and the WithEvents control fields hold Nothing until they are assigned. Plain
' fields hold an id, a date, mode and action strings, two visibility flags and per-payment-kind
' strings, integers and decimals, each starting at its declared or default value. Dispose releases
' the designer component container and then always hands off to the base form.
Imports System.Data.OleDb
Imports DevExpress.XtraNavBar
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_receipt
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Public, so code outside the form can set or read it; it starts at zero.
    ''' </summary>
    Public Id As Integer = 0
    ''' <summary>
    ''' ArrayList stores entries as Object, so code reading them must cast each one to its real
    ''' type.
    ''' </summary>
    Dim ModeList As New ArrayList
    Dim List As New ArrayList
    ''' <summary>
    ''' Both flags start False and only change where other code assigns them.
    ''' </summary>
    Dim ChkSelectVisible As Boolean = False
    Dim ChkReceiptVisible As Boolean = False
    Dim Action As String = ""


    Public DateValue As DateTime
    Dim Mode As String = ""
    ''' <summary>
    ''' Declared in one Dim, each of these is a separate String that starts as Nothing rather than
    ''' the empty string used for Mode and Action. VB's = operator treats the two as equal, but
    ''' members such as Length throw on Nothing.
    ''' </summary>
    Dim BankName, ChequeNo, Term, UPIService, CardTYpe, ChequeDate As String
    ''' <summary>
    ''' Both integers start at zero.
    ''' </summary>
    Dim Bank, Cash As Integer
    ''' <summary>
    ''' Each amount starts at zero; Decimal keeps money sums exact, where Double would round values
    ''' such as 0.1.
    ''' </summary>
    Dim CashReceipt, Credit, Card, UPI, Voucher, Cheque, CashRefunt As Decimal

    ''' <summary>
    ''' Any setup that touches controls must come after InitializeComponent, since the control
    ''' fields are Nothing before that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' disposing is True only on an explicit Dispose call, not during finalization, and
            ' components may still be Nothing, so both checks guard the call.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the form's partial files attach handlers, and assigning a
    ''' new control to such a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents CenterPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TopPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents BTNSearch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNNew As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTN_Refresh As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNSave As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNDELETE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FLG As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Panel1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel40 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel38 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' These are standard WinForms DataGridView columns, separate from the imported DevExpress grid
    ''' types.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Particular As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Receipt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Currentbalance As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The checkbox column is the only non-text column declared.
    ''' </summary>
    Friend WithEvents Chkselect As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel34 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel32 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel26 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel14 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel15 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel33 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel18 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel23 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel24 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel36 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel22 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel25 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl21 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl22 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl23 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
End Class
