Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the method that will handle the ExammarkRowChanging, ExammarkRowChanged, ExammarkRowDeleting, and ExammarkRowDeleted events.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ExammarkRowChangeEventHandler(ByVal sender As Object, ByVal e As ExammarkRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the FeesbalanceRowChanging, FeesbalanceRowChanged, FeesbalanceRowDeleting, and FeesbalanceRowDeleted events.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FeesbalanceRowChangeEventHandler(ByVal sender As Object, ByVal e As FeesbalanceRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the FeessummaryRowChanging, FeessummaryRowChanged, FeessummaryRowDeleting, and FeessummaryRowDeleted events.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FeessummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As FeessummaryRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the FeestypeBalanceRowChanging, FeestypeBalanceRowChanged, FeestypeBalanceRowDeleting, and FeestypeBalanceRowDeleted events.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FeestypeBalanceRowChangeEventHandler(ByVal sender As Object, ByVal e As FeestypeBalanceRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the LedgerRowChanging, LedgerRowChanged, LedgerRowDeleting, and LedgerRowDeleted events.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LedgerRowChangeEventHandler(ByVal sender As Object, ByVal e As LedgerRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the Master_DaIlyactivitiesRowChanging, Master_DaIlyactivitiesRowChanged, Master_DaIlyactivitiesRowDeleting, and Master_DaIlyactivitiesRowDeleted events.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Master_DaIlyactivitiesRowChangeEventHandler(ByVal sender As Object, ByVal e As Master_DaIlyactivitiesRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the Section_DataRowChanging, Section_DataRowChanged, Section_DataRowDeleting, and Section_DataRowDeleted events.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Section_DataRowChangeEventHandler(ByVal sender As Object, ByVal e As Section_DataRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the ShortattendanceRowChanging, ShortattendanceRowChanged, ShortattendanceRowDeleting, and ShortattendanceRowDeleted events.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ShortattendanceRowChangeEventHandler(ByVal sender As Object, ByVal e As ShortattendanceRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the StaffattendanceRowChanging, StaffattendanceRowChanged, StaffattendanceRowDeleting, and StaffattendanceRowDeleted events.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub StaffattendanceRowChangeEventHandler(ByVal sender As Object, ByVal e As StaffattendanceRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the StaffpayrollRowChanging, StaffpayrollRowChanged, StaffpayrollRowDeleting, and StaffpayrollRowDeleted events.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub StaffpayrollRowChangeEventHandler(ByVal sender As Object, ByVal e As StaffpayrollRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the Strength_DataRowChanging, Strength_DataRowChanged, Strength_DataRowDeleting, and Strength_DataRowDeleted events.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Strength_DataRowChangeEventHandler(ByVal sender As Object, ByVal e As Strength_DataRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the StudentattendanceRowChanging, StudentattendanceRowChanged, StudentattendanceRowDeleting, and StudentattendanceRowDeleted events.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub StudentattendanceRowChangeEventHandler(ByVal sender As Object, ByVal e As StudentattendanceRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the TransferCertificateRowChanging, TransferCertificateRowChanged, TransferCertificateRowDeleting, and TransferCertificateRowDeleted events.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TransferCertificateRowChangeEventHandler(ByVal sender As Object, ByVal e As TransferCertificateRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the VIEW_Student_MasterRowChanging, VIEW_Student_MasterRowChanged, VIEW_Student_MasterRowDeleting, and VIEW_Student_MasterRowDeleted events.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VIEW_Student_MasterRowChangeEventHandler(ByVal sender As Object, ByVal e As VIEW_Student_MasterRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the View_StudentbalanceRowChanging, View_StudentbalanceRowChanged, View_StudentbalanceRowDeleting, and View_StudentbalanceRowDeleted events.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub View_StudentbalanceRowChangeEventHandler(ByVal sender As Object, ByVal e As View_StudentbalanceRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the View_StudentledgerinfoRowChanging, View_StudentledgerinfoRowChanged, View_StudentledgerinfoRowDeleting, and View_StudentledgerinfoRowDeleted events.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub View_StudentledgerinfoRowChangeEventHandler(ByVal sender As Object, ByVal e As View_StudentledgerinfoRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the View_StudentmarklistRowChanging, View_StudentmarklistRowChanged, View_StudentmarklistRowDeleting, and View_StudentmarklistRowDeleted events.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub View_StudentmarklistRowChangeEventHandler(ByVal sender As Object, ByVal e As View_StudentmarklistRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the View_SummarybalanceRowChanging, View_SummarybalanceRowChanged, View_SummarybalanceRowDeleting, and View_SummarybalanceRowDeleted events.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub View_SummarybalanceRowChangeEventHandler(ByVal sender As Object, ByVal e As View_SummarybalanceRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the _ConsolidatefeespendingRowChanging, _ConsolidatefeespendingRowChanged, _ConsolidatefeespendingRowDeleting, and _ConsolidatefeespendingRowDeleted events.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub _ConsolidatefeespendingRowChangeEventHandler(ByVal sender As Object, ByVal e As _ConsolidatefeespendingRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the _Master_StudentactivitiesRowChanging, _Master_StudentactivitiesRowChanged, _Master_StudentactivitiesRowDeleting, and _Master_StudentactivitiesRowDeleted events.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub _Master_StudentactivitiesRowChangeEventHandler(ByVal sender As Object, ByVal e As _Master_StudentactivitiesRowChangeEvent)
    
End Class
Namespace DataSet1TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class TransferCertificateTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "TransferCertificate"
            tableMapping.ColumnMappings.Add("SNo", "SNo")
            tableMapping.ColumnMappings.Add("AdmissionNo", "AdmissionNo")
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("Class", "Class")
            tableMapping.ColumnMappings.Add("GENDER", "GENDER")
            tableMapping.ColumnMappings.Add("Section", "Section")
            tableMapping.ColumnMappings.Add("RollNo", "RollNo")
            tableMapping.ColumnMappings.Add("School", "School")
            tableMapping.ColumnMappings.Add("District", "District")
            tableMapping.ColumnMappings.Add("Caste", "Caste")
            tableMapping.ColumnMappings.Add("Images", "Images")
            tableMapping.ColumnMappings.Add("SC", "SC")
            tableMapping.ColumnMappings.Add("BC", "BC")
            tableMapping.ColumnMappings.Add("MBC", "MBC")
            tableMapping.ColumnMappings.Add("CCTOSC", "CCTOSC")
            tableMapping.ColumnMappings.Add("OC", "OC")
            tableMapping.ColumnMappings.Add("Logo", "Logo")
            tableMapping.ColumnMappings.Add("DOB", "DOB")
            tableMapping.ColumnMappings.Add("AdmissionDate", "AdmissionDate")
            tableMapping.ColumnMappings.Add("Releaveclass", "Releaveclass")
            tableMapping.ColumnMappings.Add("Promotion", "Promotion")
            tableMapping.ColumnMappings.Add("Scholorship", "Scholorship")
            tableMapping.ColumnMappings.Add("MedicalInspection", "MedicalInspection")
            tableMapping.ColumnMappings.Add("Releavedate", "Releavedate")
            tableMapping.ColumnMappings.Add("Contact", "Contact")
            tableMapping.ColumnMappings.Add("TCApplyDate", "TCApplyDate")
            tableMapping.ColumnMappings.Add("TCDate", "TCDate")
            tableMapping.ColumnMappings.Add("Studiedschool", "Studiedschool")
            tableMapping.ColumnMappings.Add("Studiedyear", "Studiedyear")
            tableMapping.ColumnMappings.Add("Studiedclass", "Studiedclass")
            tableMapping.ColumnMappings.Add("Firstlanguage", "Firstlanguage")
            tableMapping.ColumnMappings.Add("Medium", "Medium")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.IXDAZA1516ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT SNo, AdmissionNo, Name, Class, GENDER, Section, RollNo, School, District,"& _ 
                " Caste, Images, SC, BC, MBC, CCTOSC, OC, Logo, DOB, AdmissionDate, Releaveclass, "& _ 
                "Promotion, Scholorship, MedicalInspection, Releavedate, Contact, TCApplyDate, TC"& _ 
                "Date, Studiedschool, Studiedyear, Studiedclass, Firstlanguage, Medium FROM dbo.T"& _ 
                "ransferCertificate"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet1.TransferCertificateDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSet1.TransferCertificateDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet1.TransferCertificateDataTable = New DataSet1.TransferCertificateDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
