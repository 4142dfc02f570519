Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BONAFIDEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn

        Private columnAdmissionNo As Global.System.Data.DataColumn

        Private columnClass As Global.System.Data.DataColumn

        Private columnGender As Global.System.Data.DataColumn

        Private columnSection As Global.System.Data.DataColumn

        Private columnSchoolname As Global.System.Data.DataColumn

        Private columnAddress1 As Global.System.Data.DataColumn

        Private columnAddress2 As Global.System.Data.DataColumn

        Private columnName As Global.System.Data.DataColumn

        Private columnRollNo As Global.System.Data.DataColumn

        Private columnAcademicYear As Global.System.Data.DataColumn

        Private columnFather As Global.System.Data.DataColumn

        Private columnMother As Global.System.Data.DataColumn

        Private columnPermanentaddress As Global.System.Data.DataColumn

        Private columnPresentaddress As Global.System.Data.DataColumn

        Private columnDescriptions As Global.System.Data.DataColumn

        Private columnHeadmaster As Global.System.Data.DataColumn

        Private columnImages As Global.System.Data.DataColumn

        Private columnEmis As Global.System.Data.DataColumn

        Private columnSelvan As Global.System.Data.DataColumn

        Private columnSon As Global.System.Data.DataColumn

        Private columnDob As Global.System.Data.DataColumn

        Private columnAadhaarNo As Global.System.Data.DataColumn

        Private columnDOBName As Global.System.Data.DataColumn

        Private columnRevenue As Global.System.Data.DataColumn

        Private columnDivision As Global.System.Data.DataColumn

        Private columnZone As Global.System.Data.DataColumn

        Private columnEducational As Global.System.Data.DataColumn

        Private columnIdentity1 As Global.System.Data.DataColumn

        Private columnImages1 As Global.System.Data.DataColumn

        Private columnIdentity2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FatherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFather
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MotherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMother
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PermanentaddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermanentaddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PresentaddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresentaddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescriptions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HeadmasterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeadmaster
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImages
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SelvanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelvan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AadhaarNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAadhaarNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DOBNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOBName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RevenueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRevenue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EducationalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEducational
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Identity1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentity1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Images1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImages1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Identity2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentity2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BONAFIDERow
            Get
                Return CType(Me.Rows(index),BONAFIDERow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BONAFIDERowChanging As BONAFIDERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BONAFIDERowChanged As BONAFIDERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BONAFIDERowDeleting As BONAFIDERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BONAFIDERowDeleted As BONAFIDERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddBONAFIDERow(ByVal row As BONAFIDERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddBONAFIDERow( _
                    ByVal AdmissionNo As String,  _
                    ByVal _Class As String,  _
                    ByVal Gender As String,  _
                    ByVal Section As String,  _
                    ByVal Schoolname As String,  _
                    ByVal Address1 As String,  _
                    ByVal Address2 As String,  _
                    ByVal Name As String,  _
                    ByVal RollNo As String,  _
                    ByVal AcademicYear As String,  _
                    ByVal Father As String,  _
                    ByVal Mother As String,  _
                    ByVal Permanentaddress As String,  _
                    ByVal Presentaddress As String,  _
                    ByVal Descriptions As String,  _
                    ByVal Headmaster As String,  _
                    ByVal Images() As Byte,  _
                    ByVal Emis As String,  _
                    ByVal Selvan As String,  _
                    ByVal Son As String,  _
                    ByVal Dob As String,  _
                    ByVal AadhaarNo As String,  _
                    ByVal DOBName As String,  _
                    ByVal Revenue As String,  _
                    ByVal Division As String,  _
                    ByVal Zone As String,  _
                    ByVal Educational As String,  _
                    ByVal Identity1 As String,  _
                    ByVal Images1() As Byte,  _
                    ByVal Identity2 As String) As BONAFIDERow
            Dim rowBONAFIDERow As BONAFIDERow = CType(Me.NewRow,BONAFIDERow)
            Dim columnValuesArray() As Object = New Object() {Nothing, AdmissionNo, _Class, Gender, Section, Schoolname, Address1, Address2, Name, RollNo, AcademicYear, Father, Mother, Permanentaddress, Presentaddress, Descriptions, Headmaster, Images, Emis, Selvan, Son, Dob, AadhaarNo, DOBName, Revenue, Division, Zone, Educational, Identity1, Images1, Identity2}
            rowBONAFIDERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBONAFIDERow)
            Return rowBONAFIDERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BONAFIDEDataTable = CType(MyBase.Clone,BONAFIDEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BONAFIDEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnAdmissionNo = MyBase.Columns("AdmissionNo")
            Me.columnClass = MyBase.Columns("Class")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnSection = MyBase.Columns("Section")
            Me.columnSchoolname = MyBase.Columns("Schoolname")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnName = MyBase.Columns("Name")
            Me.columnRollNo = MyBase.Columns("RollNo")
            Me.columnAcademicYear = MyBase.Columns("AcademicYear")
            Me.columnFather = MyBase.Columns("Father")
            Me.columnMother = MyBase.Columns("Mother")
            Me.columnPermanentaddress = MyBase.Columns("Permanentaddress")
            Me.columnPresentaddress = MyBase.Columns("Presentaddress")
            Me.columnDescriptions = MyBase.Columns("Descriptions")
            Me.columnHeadmaster = MyBase.Columns("Headmaster")
            Me.columnImages = MyBase.Columns("Images")
            Me.columnEmis = MyBase.Columns("Emis")
            Me.columnSelvan = MyBase.Columns("Selvan")
            Me.columnSon = MyBase.Columns("Son")
            Me.columnDob = MyBase.Columns("Dob")
            Me.columnAadhaarNo = MyBase.Columns("AadhaarNo")
            Me.columnDOBName = MyBase.Columns("DOBName")
            Me.columnRevenue = MyBase.Columns("Revenue")
            Me.columnDivision = MyBase.Columns("Division")
            Me.columnZone = MyBase.Columns("Zone")
            Me.columnEducational = MyBase.Columns("Educational")
            Me.columnIdentity1 = MyBase.Columns("Identity1")
            Me.columnImages1 = MyBase.Columns("Images1")
            Me.columnIdentity2 = MyBase.Columns("Identity2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnAdmissionNo = New Global.System.Data.DataColumn("AdmissionNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdmissionNo)
            Me.columnClass = New Global.System.Data.DataColumn("Class", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnClass.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ClassColumn")
            Me.columnClass.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnClass")
            Me.columnClass.ExtendedProperties.Add("Generator_UserColumnName", "Class")
            MyBase.Columns.Add(Me.columnClass)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnSection = New Global.System.Data.DataColumn("Section", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSection)
            Me.columnSchoolname = New Global.System.Data.DataColumn("Schoolname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchoolname)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnRollNo = New Global.System.Data.DataColumn("RollNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRollNo)
            Me.columnAcademicYear = New Global.System.Data.DataColumn("AcademicYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcademicYear)
            Me.columnFather = New Global.System.Data.DataColumn("Father", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFather)
            Me.columnMother = New Global.System.Data.DataColumn("Mother", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMother)
            Me.columnPermanentaddress = New Global.System.Data.DataColumn("Permanentaddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermanentaddress)
            Me.columnPresentaddress = New Global.System.Data.DataColumn("Presentaddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPresentaddress)
            Me.columnDescriptions = New Global.System.Data.DataColumn("Descriptions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescriptions)
            Me.columnHeadmaster = New Global.System.Data.DataColumn("Headmaster", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeadmaster)
            Me.columnImages = New Global.System.Data.DataColumn("Images", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImages)
            Me.columnEmis = New Global.System.Data.DataColumn("Emis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmis)
            Me.columnSelvan = New Global.System.Data.DataColumn("Selvan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelvan)
            Me.columnSon = New Global.System.Data.DataColumn("Son", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSon)
            Me.columnDob = New Global.System.Data.DataColumn("Dob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDob)
            Me.columnAadhaarNo = New Global.System.Data.DataColumn("AadhaarNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAadhaarNo)
            Me.columnDOBName = New Global.System.Data.DataColumn("DOBName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOBName)
            Me.columnRevenue = New Global.System.Data.DataColumn("Revenue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevenue)
            Me.columnDivision = New Global.System.Data.DataColumn("Division", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivision)
            Me.columnZone = New Global.System.Data.DataColumn("Zone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZone)
            Me.columnEducational = New Global.System.Data.DataColumn("Educational", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEducational)
            Me.columnIdentity1 = New Global.System.Data.DataColumn("Identity1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentity1)
            Me.columnImages1 = New Global.System.Data.DataColumn("Images1", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImages1)
            Me.columnIdentity2 = New Global.System.Data.DataColumn("Identity2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentity2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint11", New Global.System.Data.DataColumn() {Me.columnID}, false))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnAdmissionNo.MaxLength = 20
            Me.columnClass.ReadOnly = true
            Me.columnClass.MaxLength = 50
            Me.columnGender.ReadOnly = true
            Me.columnGender.MaxLength = 8
            Me.columnSection.ReadOnly = true
            Me.columnSection.MaxLength = 50
            Me.columnSchoolname.ReadOnly = true
            Me.columnSchoolname.MaxLength = 100
            Me.columnAddress1.ReadOnly = true
            Me.columnAddress1.MaxLength = 100
            Me.columnAddress2.ReadOnly = true
            Me.columnAddress2.MaxLength = 100
            Me.columnName.MaxLength = 50
            Me.columnRollNo.MaxLength = 20
            Me.columnAcademicYear.MaxLength = 100
            Me.columnFather.MaxLength = 50
            Me.columnMother.MaxLength = 50
            Me.columnPermanentaddress.MaxLength = 250
            Me.columnPresentaddress.MaxLength = 250
            Me.columnDescriptions.ReadOnly = true
            Me.columnDescriptions.MaxLength = 1000
            Me.columnHeadmaster.MaxLength = 100
            Me.columnImages1.Caption = "Images"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewBONAFIDERow() As BONAFIDERow
            Return CType(Me.NewRow,BONAFIDERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BONAFIDERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BONAFIDERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BONAFIDERowChanged(Me, New BONAFIDERowChangeEvent(CType(e.Row,BONAFIDERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BONAFIDERowChanging(Me, New BONAFIDERowChangeEvent(CType(e.Row,BONAFIDERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BONAFIDERowDeleted(Me, New BONAFIDERowChangeEvent(CType(e.Row,BONAFIDERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BONAFIDERowDeleting(Me, New BONAFIDERowChangeEvent(CType(e.Row,BONAFIDERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveBONAFIDERow(ByVal row As BONAFIDERow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BONAFIDEDataTable"
            type.Attributes.Add(attribute2)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AdmissionLedgerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSNo As Global.System.Data.DataColumn

        Private columnAdmissionNo As Global.System.Data.DataColumn

        Private columnName As Global.System.Data.DataColumn

        Private columnFMName As Global.System.Data.DataColumn

        Private columnPermanentaddress As Global.System.Data.DataColumn

        Private columnOccupation As Global.System.Data.DataColumn

        Private columnPreviouseschool As Global.System.Data.DataColumn

        Private columnAdmissionDate As Global.System.Data.DataColumn

        Private columnDOB As Global.System.Data.DataColumn

        Private columnNationality As Global.System.Data.DataColumn

        Private columnReligion As Global.System.Data.DataColumn

        Private columnCaste As Global.System.Data.DataColumn

        Private columnSubcaste As Global.System.Data.DataColumn

        Private columnMothertongue As Global.System.Data.DataColumn

        Private columnAdmissionClass As Global.System.Data.DataColumn

        Private columnMediumofInstruction As Global.System.Data.DataColumn

        Private columnFinancialyear As Global.System.Data.DataColumn

        Private columnMother As Global.System.Data.DataColumn

        Private columnFather As Global.System.Data.DataColumn
        
    End Class
    
End Class
