Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTransferCertificate = CType(MyBase.Tables("TransferCertificate"),TransferCertificateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTransferCertificate) Is Nothing) Then
                Me.tableTransferCertificate.InitVars
            End If
        End If
        Me.tableBONAFIDE = CType(MyBase.Tables("BONAFIDE"),BONAFIDEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBONAFIDE) Is Nothing) Then
                Me.tableBONAFIDE.InitVars
            End If
        End If
        Me.tableAdmissionLedger = CType(MyBase.Tables("AdmissionLedger"),AdmissionLedgerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAdmissionLedger) Is Nothing) Then
                Me.tableAdmissionLedger.InitVars
            End If
        End If
        Me.tableVIEW_Student_Master = CType(MyBase.Tables("VIEW_Student_Master"),VIEW_Student_MasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVIEW_Student_Master) Is Nothing) Then
                Me.tableVIEW_Student_Master.InitVars
            End If
        End If
        Me.tableAttendanceCertificate = CType(MyBase.Tables("AttendanceCertificate"),AttendanceCertificateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAttendanceCertificate) Is Nothing) Then
                Me.tableAttendanceCertificate.InitVars
            End If
        End If
        Me.tableFeestypeBalance = CType(MyBase.Tables("FeestypeBalance"),FeestypeBalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFeestypeBalance) Is Nothing) Then
                Me.tableFeestypeBalance.InitVars
            End If
        End If
        Me.tableDataTable2 = CType(MyBase.Tables("DataTable2"),DataTable2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable2) Is Nothing) Then
                Me.tableDataTable2.InitVars
            End If
        End If
        Me.table_Consolidatefeespending = CType(MyBase.Tables(" Consolidatefeespending"),_ConsolidatefeespendingDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Consolidatefeespending) Is Nothing) Then
                Me.table_Consolidatefeespending.InitVars
            End If
        End If
        Me.table_Master_Studentactivities = CType(MyBase.Tables(" Master_Studentactivities"),_Master_StudentactivitiesDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Master_Studentactivities) Is Nothing) Then
                Me.table_Master_Studentactivities.InitVars
            End If
        End If
        Me.tableFeesbalance = CType(MyBase.Tables("Feesbalance"),FeesbalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFeesbalance) Is Nothing) Then
                Me.tableFeesbalance.InitVars
            End If
        End If
        Me.tableView_Studentbalance = CType(MyBase.Tables("View_Studentbalance"),View_StudentbalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_Studentbalance) Is Nothing) Then
                Me.tableView_Studentbalance.InitVars
            End If
        End If
        Me.tableView_Studentledgerinfo = CType(MyBase.Tables("View_Studentledgerinfo"),View_StudentledgerinfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_Studentledgerinfo) Is Nothing) Then
                Me.tableView_Studentledgerinfo.InitVars
            End If
        End If
        Me.tableAdmissionStudent = CType(MyBase.Tables("AdmissionStudent"),AdmissionStudentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAdmissionStudent) Is Nothing) Then
                Me.tableAdmissionStudent.InitVars
            End If
        End If
        Me.tableStaffattendance = CType(MyBase.Tables("Staffattendance"),StaffattendanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStaffattendance) Is Nothing) Then
                Me.tableStaffattendance.InitVars
            End If
        End If
        Me.tableStaffpayroll = CType(MyBase.Tables("Staffpayroll"),StaffpayrollDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStaffpayroll) Is Nothing) Then
                Me.tableStaffpayroll.InitVars
            End If
        End If
        Me.tableFeessummary = CType(MyBase.Tables("Feessummary"),FeessummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFeessummary) Is Nothing) Then
                Me.tableFeessummary.InitVars
            End If
        End If
        Me.tableView_Summarybalance = CType(MyBase.Tables("View_Summarybalance"),View_SummarybalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_Summarybalance) Is Nothing) Then
                Me.tableView_Summarybalance.InitVars
            End If
        End If
        Me.tableShortattendance = CType(MyBase.Tables("Shortattendance"),ShortattendanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShortattendance) Is Nothing) Then
                Me.tableShortattendance.InitVars
            End If
        End If
        Me.tableStudentattendance = CType(MyBase.Tables("Studentattendance"),StudentattendanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStudentattendance) Is Nothing) Then
                Me.tableStudentattendance.InitVars
            End If
        End If
        Me.tableAccountsledger = CType(MyBase.Tables("Accountsledger"),AccountsledgerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountsledger) Is Nothing) Then
                Me.tableAccountsledger.InitVars
            End If
        End If
        Me.tableLedger = CType(MyBase.Tables("Ledger"),LedgerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLedger) Is Nothing) Then
                Me.tableLedger.InitVars
            End If
        End If
        Me.tableSection_Data = CType(MyBase.Tables("Section_Data"),Section_DataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSection_Data) Is Nothing) Then
                Me.tableSection_Data.InitVars
            End If
        End If
        Me.tableExammark = CType(MyBase.Tables("Exammark"),ExammarkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExammark) Is Nothing) Then
                Me.tableExammark.InitVars
            End If
        End If
        Me.tableStrength_Data = CType(MyBase.Tables("Strength_Data"),Strength_DataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStrength_Data) Is Nothing) Then
                Me.tableStrength_Data.InitVars
            End If
        End If
        Me.tableMaster_DaIlyactivities = CType(MyBase.Tables("Master_DaIlyactivities"),Master_DaIlyactivitiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaster_DaIlyactivities) Is Nothing) Then
                Me.tableMaster_DaIlyactivities.InitVars
            End If
        End If
        Me.tableClassattendance = CType(MyBase.Tables("Classattendance"),ClassattendanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClassattendance) Is Nothing) Then
                Me.tableClassattendance.InitVars
            End If
        End If
        Me.tableView_Studentmarklist = CType(MyBase.Tables("View_Studentmarklist"),View_StudentmarklistDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_Studentmarklist) Is Nothing) Then
                Me.tableView_Studentmarklist.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTransferCertificate = New TransferCertificateDataTable()
        MyBase.Tables.Add(Me.tableTransferCertificate)
        Me.tableBONAFIDE = New BONAFIDEDataTable()
        MyBase.Tables.Add(Me.tableBONAFIDE)
        Me.tableAdmissionLedger = New AdmissionLedgerDataTable()
        MyBase.Tables.Add(Me.tableAdmissionLedger)
        Me.tableVIEW_Student_Master = New VIEW_Student_MasterDataTable()
        MyBase.Tables.Add(Me.tableVIEW_Student_Master)
        Me.tableAttendanceCertificate = New AttendanceCertificateDataTable()
        MyBase.Tables.Add(Me.tableAttendanceCertificate)
        Me.tableFeestypeBalance = New FeestypeBalanceDataTable()
        MyBase.Tables.Add(Me.tableFeestypeBalance)
        Me.tableDataTable2 = New DataTable2DataTable()
        MyBase.Tables.Add(Me.tableDataTable2)
        Me.table_Consolidatefeespending = New _ConsolidatefeespendingDataTable()
        MyBase.Tables.Add(Me.table_Consolidatefeespending)
        Me.table_Master_Studentactivities = New _Master_StudentactivitiesDataTable()
        MyBase.Tables.Add(Me.table_Master_Studentactivities)
        Me.tableFeesbalance = New FeesbalanceDataTable()
        MyBase.Tables.Add(Me.tableFeesbalance)
        Me.tableView_Studentbalance = New View_StudentbalanceDataTable()
        MyBase.Tables.Add(Me.tableView_Studentbalance)
        Me.tableView_Studentledgerinfo = New View_StudentledgerinfoDataTable()
        MyBase.Tables.Add(Me.tableView_Studentledgerinfo)
        Me.tableAdmissionStudent = New AdmissionStudentDataTable()
        MyBase.Tables.Add(Me.tableAdmissionStudent)
        Me.tableStaffattendance = New StaffattendanceDataTable()
        MyBase.Tables.Add(Me.tableStaffattendance)
        Me.tableStaffpayroll = New StaffpayrollDataTable()
        MyBase.Tables.Add(Me.tableStaffpayroll)
        Me.tableFeessummary = New FeessummaryDataTable()
        MyBase.Tables.Add(Me.tableFeessummary)
        Me.tableView_Summarybalance = New View_SummarybalanceDataTable()
        MyBase.Tables.Add(Me.tableView_Summarybalance)
        Me.tableShortattendance = New ShortattendanceDataTable()
        MyBase.Tables.Add(Me.tableShortattendance)
        Me.tableStudentattendance = New StudentattendanceDataTable()
        MyBase.Tables.Add(Me.tableStudentattendance)
        Me.tableAccountsledger = New AccountsledgerDataTable()
        MyBase.Tables.Add(Me.tableAccountsledger)
        Me.tableLedger = New LedgerDataTable()
        MyBase.Tables.Add(Me.tableLedger)
        Me.tableSection_Data = New Section_DataDataTable()
        MyBase.Tables.Add(Me.tableSection_Data)
        Me.tableExammark = New ExammarkDataTable()
        MyBase.Tables.Add(Me.tableExammark)
        Me.tableStrength_Data = New Strength_DataDataTable()
        MyBase.Tables.Add(Me.tableStrength_Data)
        Me.tableMaster_DaIlyactivities = New Master_DaIlyactivitiesDataTable()
        MyBase.Tables.Add(Me.tableMaster_DaIlyactivities)
        Me.tableClassattendance = New ClassattendanceDataTable()
        MyBase.Tables.Add(Me.tableClassattendance)
        Me.tableView_Studentmarklist = New View_StudentmarklistDataTable()
        MyBase.Tables.Add(Me.tableView_Studentmarklist)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTransferCertificate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBONAFIDE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAdmissionLedger() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVIEW_Student_Master() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAttendanceCertificate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFeestypeBalance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDataTable2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_Consolidatefeespending() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_Master_Studentactivities() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFeesbalance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeView_Studentbalance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeView_Studentledgerinfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAdmissionStudent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStaffattendance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStaffpayroll() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFeessummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeView_Summarybalance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeShortattendance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStudentattendance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAccountsledger() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLedger() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSection_Data() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeExammark() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStrength_Data() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMaster_DaIlyactivities() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeClassattendance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeView_Studentmarklist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet1 = New DataSet1()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
End Class
