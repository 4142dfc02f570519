' Declares a Windows form's menu items, a SQL Server data adapter and table, and public string
' fields that other code can set or read. The constructor builds the controls through
' InitializeComponent. Dispose releases the component container before disposing the base form.
#Region "Import namespace"
Imports System.Data.SqlClient
#End Region
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStudentform
    Inherits System.Windows.Forms.Form

    'Windows Form Designer üçün lazımdır
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to these items' events with Handles clauses.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Student_With_Photo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Student_Without_Photo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C_BF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C_CT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C_AC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByBusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByHostelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByOthersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IdentificationCertificateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtheleticCertificateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdmissionLedgerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Enquiry_Data As System.Windows.Forms.ToolStripMenuItem

#Region "Variable & Object!"
    'Main Object
    Dim Da As SqlDataAdapter
    Dim DT As DataTable
    ''' <summary>
    ''' These public fields start as Nothing until some caller assigns them.
    ''' </summary>
    Public Birthdate As String
    Public Star As String
    Public Gender As String
    Public Community As String
    Public Caste As String
    Public Searchstar As String
    Public Resultstar As String
    Public Operators As String
    Public DataID As String
    ''' <summary>
    ''' This is the only public string here that is given an initial value.
    ''' </summary>
    Public datareport As String = ""
    Dim AttendanceAutoComplete As Integer = 0

#End Region 'Variable & Object

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is still disposed if releasing the components
        ' throws.
        Try
            ' The container is released only on an explicit Dispose call, and only when it exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
