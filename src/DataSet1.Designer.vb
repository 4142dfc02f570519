'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableTransferCertificate As TransferCertificateDataTable
    
    Private tableBONAFIDE As BONAFIDEDataTable
    
    Private tableAdmissionLedger As AdmissionLedgerDataTable
    
    Private tableVIEW_Student_Master As VIEW_Student_MasterDataTable
    
    Private tableAttendanceCertificate As AttendanceCertificateDataTable
    
    Private tableFeestypeBalance As FeestypeBalanceDataTable
    
    Private tableDataTable2 As DataTable2DataTable
    
    Private table_Consolidatefeespending As _ConsolidatefeespendingDataTable
    
    Private table_Master_Studentactivities As _Master_StudentactivitiesDataTable
    
    Private tableFeesbalance As FeesbalanceDataTable
    
    Private tableView_Studentbalance As View_StudentbalanceDataTable
    
    Private tableView_Studentledgerinfo As View_StudentledgerinfoDataTable
    
    Private tableAdmissionStudent As AdmissionStudentDataTable
    
    Private tableStaffattendance As StaffattendanceDataTable
    
    Private tableStaffpayroll As StaffpayrollDataTable
    
    Private tableFeessummary As FeessummaryDataTable
    
    Private tableView_Summarybalance As View_SummarybalanceDataTable
    
    Private tableShortattendance As ShortattendanceDataTable
    
    Private tableStudentattendance As StudentattendanceDataTable
    
    Private tableAccountsledger As AccountsledgerDataTable
    
    Private tableLedger As LedgerDataTable
    
    Private tableSection_Data As Section_DataDataTable
    
    Private tableExammark As ExammarkDataTable
    
    Private tableStrength_Data As Strength_DataDataTable
    
    Private tableMaster_DaIlyactivities As Master_DaIlyactivitiesDataTable
    
    Private tableClassattendance As ClassattendanceDataTable
    
    Private tableView_Studentmarklist As View_StudentmarklistDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TransferCertificate")) Is Nothing) Then
                MyBase.Tables.Add(New TransferCertificateDataTable(ds.Tables("TransferCertificate")))
            End If
            If (Not (ds.Tables("BONAFIDE")) Is Nothing) Then
                MyBase.Tables.Add(New BONAFIDEDataTable(ds.Tables("BONAFIDE")))
            End If
            If (Not (ds.Tables("AdmissionLedger")) Is Nothing) Then
                MyBase.Tables.Add(New AdmissionLedgerDataTable(ds.Tables("AdmissionLedger")))
            End If
            If (Not (ds.Tables("VIEW_Student_Master")) Is Nothing) Then
                MyBase.Tables.Add(New VIEW_Student_MasterDataTable(ds.Tables("VIEW_Student_Master")))
            End If
            If (Not (ds.Tables("AttendanceCertificate")) Is Nothing) Then
                MyBase.Tables.Add(New AttendanceCertificateDataTable(ds.Tables("AttendanceCertificate")))
            End If
            If (Not (ds.Tables("FeestypeBalance")) Is Nothing) Then
                MyBase.Tables.Add(New FeestypeBalanceDataTable(ds.Tables("FeestypeBalance")))
            End If
            If (Not (ds.Tables("DataTable2")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable2DataTable(ds.Tables("DataTable2")))
            End If
            If (Not (ds.Tables(" Consolidatefeespending")) Is Nothing) Then
                MyBase.Tables.Add(New _ConsolidatefeespendingDataTable(ds.Tables(" Consolidatefeespending")))
            End If
            If (Not (ds.Tables(" Master_Studentactivities")) Is Nothing) Then
                MyBase.Tables.Add(New _Master_StudentactivitiesDataTable(ds.Tables(" Master_Studentactivities")))
            End If
            If (Not (ds.Tables("Feesbalance")) Is Nothing) Then
                MyBase.Tables.Add(New FeesbalanceDataTable(ds.Tables("Feesbalance")))
            End If
            If (Not (ds.Tables("View_Studentbalance")) Is Nothing) Then
                MyBase.Tables.Add(New View_StudentbalanceDataTable(ds.Tables("View_Studentbalance")))
            End If
            If (Not (ds.Tables("View_Studentledgerinfo")) Is Nothing) Then
                MyBase.Tables.Add(New View_StudentledgerinfoDataTable(ds.Tables("View_Studentledgerinfo")))
            End If
            If (Not (ds.Tables("AdmissionStudent")) Is Nothing) Then
                MyBase.Tables.Add(New AdmissionStudentDataTable(ds.Tables("AdmissionStudent")))
            End If
            If (Not (ds.Tables("Staffattendance")) Is Nothing) Then
                MyBase.Tables.Add(New StaffattendanceDataTable(ds.Tables("Staffattendance")))
            End If
            If (Not (ds.Tables("Staffpayroll")) Is Nothing) Then
                MyBase.Tables.Add(New StaffpayrollDataTable(ds.Tables("Staffpayroll")))
            End If
            If (Not (ds.Tables("Feessummary")) Is Nothing) Then
                MyBase.Tables.Add(New FeessummaryDataTable(ds.Tables("Feessummary")))
            End If
            If (Not (ds.Tables("View_Summarybalance")) Is Nothing) Then
                MyBase.Tables.Add(New View_SummarybalanceDataTable(ds.Tables("View_Summarybalance")))
            End If
            If (Not (ds.Tables("Shortattendance")) Is Nothing) Then
                MyBase.Tables.Add(New ShortattendanceDataTable(ds.Tables("Shortattendance")))
            End If
            If (Not (ds.Tables("Studentattendance")) Is Nothing) Then
                MyBase.Tables.Add(New StudentattendanceDataTable(ds.Tables("Studentattendance")))
            End If
            If (Not (ds.Tables("Accountsledger")) Is Nothing) Then
                MyBase.Tables.Add(New AccountsledgerDataTable(ds.Tables("Accountsledger")))
            End If
            If (Not (ds.Tables("Ledger")) Is Nothing) Then
                MyBase.Tables.Add(New LedgerDataTable(ds.Tables("Ledger")))
            End If
            If (Not (ds.Tables("Section_Data")) Is Nothing) Then
                MyBase.Tables.Add(New Section_DataDataTable(ds.Tables("Section_Data")))
            End If
            If (Not (ds.Tables("Exammark")) Is Nothing) Then
                MyBase.Tables.Add(New ExammarkDataTable(ds.Tables("Exammark")))
            End If
            If (Not (ds.Tables("Strength_Data")) Is Nothing) Then
                MyBase.Tables.Add(New Strength_DataDataTable(ds.Tables("Strength_Data")))
            End If
            If (Not (ds.Tables("Master_DaIlyactivities")) Is Nothing) Then
                MyBase.Tables.Add(New Master_DaIlyactivitiesDataTable(ds.Tables("Master_DaIlyactivities")))
            End If
            If (Not (ds.Tables("Classattendance")) Is Nothing) Then
                MyBase.Tables.Add(New ClassattendanceDataTable(ds.Tables("Classattendance")))
            End If
            If (Not (ds.Tables("View_Studentmarklist")) Is Nothing) Then
                MyBase.Tables.Add(New View_StudentmarklistDataTable(ds.Tables("View_Studentmarklist")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TransferCertificate() As TransferCertificateDataTable
        Get
            Return Me.tableTransferCertificate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BONAFIDE() As BONAFIDEDataTable
        Get
            Return Me.tableBONAFIDE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AdmissionLedger() As AdmissionLedgerDataTable
        Get
            Return Me.tableAdmissionLedger
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VIEW_Student_Master() As VIEW_Student_MasterDataTable
        Get
            Return Me.tableVIEW_Student_Master
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AttendanceCertificate() As AttendanceCertificateDataTable
        Get
            Return Me.tableAttendanceCertificate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FeestypeBalance() As FeestypeBalanceDataTable
        Get
            Return Me.tableFeestypeBalance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTable2() As DataTable2DataTable
        Get
            Return Me.tableDataTable2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Consolidatefeespending() As _ConsolidatefeespendingDataTable
        Get
            Return Me.table_Consolidatefeespending
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Master_Studentactivities() As _Master_StudentactivitiesDataTable
        Get
            Return Me.table_Master_Studentactivities
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Feesbalance() As FeesbalanceDataTable
        Get
            Return Me.tableFeesbalance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property View_Studentbalance() As View_StudentbalanceDataTable
        Get
            Return Me.tableView_Studentbalance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property View_Studentledgerinfo() As View_StudentledgerinfoDataTable
        Get
            Return Me.tableView_Studentledgerinfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AdmissionStudent() As AdmissionStudentDataTable
        Get
            Return Me.tableAdmissionStudent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Staffattendance() As StaffattendanceDataTable
        Get
            Return Me.tableStaffattendance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Staffpayroll() As StaffpayrollDataTable
        Get
            Return Me.tableStaffpayroll
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Feessummary() As FeessummaryDataTable
        Get
            Return Me.tableFeessummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property View_Summarybalance() As View_SummarybalanceDataTable
        Get
            Return Me.tableView_Summarybalance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Shortattendance() As ShortattendanceDataTable
        Get
            Return Me.tableShortattendance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Studentattendance() As StudentattendanceDataTable
        Get
            Return Me.tableStudentattendance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Accountsledger() As AccountsledgerDataTable
        Get
            Return Me.tableAccountsledger
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ledger() As LedgerDataTable
        Get
            Return Me.tableLedger
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Section_Data() As Section_DataDataTable
        Get
            Return Me.tableSection_Data
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Exammark() As ExammarkDataTable
        Get
            Return Me.tableExammark
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Strength_Data() As Strength_DataDataTable
        Get
            Return Me.tableStrength_Data
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Master_DaIlyactivities() As Master_DaIlyactivitiesDataTable
        Get
            Return Me.tableMaster_DaIlyactivities
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Classattendance() As ClassattendanceDataTable
        Get
            Return Me.tableClassattendance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property View_Studentmarklist() As View_StudentmarklistDataTable
        Get
            Return Me.tableView_Studentmarklist
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
End Class
