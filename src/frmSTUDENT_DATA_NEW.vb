' Designer-generated partial form deriving from the DevExpress XtraForm that declares its controls
' as Friend WithEvents fields, keeps a few public state values, and builds its controls in the
' constructor. The control fields hold Nothing until InitializeComponent runs in New, so any code
' that touches them must run after construction. The public fields start as empty strings, zero
' and False, and no logic here changes them; code holding the form instance can set or read them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSTUDENT_DATA_NEW
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class attach to these controls' events. Assigning a
    ''' new object to one of these fields detaches the handlers from the old object and attaches
    ''' them to the new one automatically.
    ''' </summary>
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PR2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents EMIStxt As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents aadhartxt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Admissiontxt As System.Windows.Forms.TextBox
    Friend WithEvents Nametxt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Tamilnametxt As VelroVex.Tamiltxt
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Rollnotxt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ADatetxt As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AdmissionClass As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    ''' <summary>
    ''' The order of these column declarations sets no column order. A column's position comes from
    ''' how it is added to a grid, not from where its field is declared.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Studytxt As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BTNDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddIndividualFeesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Classfees As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Openingbalance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReasonofDiscount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Penaltyamount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Gendertxt As System.Windows.Forms.TextBox

    ''' <summary>
    ''' These fields are Public, so any code with a reference to the form can set them before or
    ''' after showing it. Until something assigns them, both booleans read False and both integers
    ''' read 0.
    ''' </summary>
    Public Mode As String = ""
    Public Typeofdata As String = ""
    Public ClassChanged As Boolean = False
    Public oldclass As Integer = 0
    Public Transaction_Affected As Boolean = False
    Public id As Integer = 0

    ''' <summary>
    ''' InitializeComponent must be the first call because it creates and wires the controls. Any
    ''' member that touches a control before it returns would find that field still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
