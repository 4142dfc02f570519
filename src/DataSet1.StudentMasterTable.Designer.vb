Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VIEW_Student_MasterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VIEW_Student_MasterRowDeleted As VIEW_Student_MasterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVIEW_Student_MasterRow(ByVal row As VIEW_Student_MasterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVIEW_Student_MasterRow( _
                    ByVal SchoolName As String,  _
                    ByVal SchoolAddress1 As String,  _
                    ByVal SchoolAddress2 As String,  _
                    ByVal AdmissionNo As String,  _
                    ByVal Name As String,  _
                    ByVal AdmissionDate As String,  _
                    ByVal RollNo As String,  _
                    ByVal Phone As String,  _
                    ByVal _Class As String,  _
                    ByVal Section As String,  _
                    ByVal Gender As String,  _
                    ByVal Groupdata As String,  _
                    ByVal Bus As String,  _
                    ByVal BusRoute As String,  _
                    ByVal BusJoinDate As String,  _
                    ByVal Hostel As String,  _
                    ByVal HostelRoomNo As String,  _
                    ByVal HostelJoindate As Date,  _
                    ByVal Father As String,  _
                    ByVal Mother As String,  _
                    ByVal Parents As String,  _
                    ByVal Fatherdetails As String,  _
                    ByVal Motherdetails As String,  _
                    ByVal Course1 As String,  _
                    ByVal Course2 As String,  _
                    ByVal Course3 As String,  _
                    ByVal Coursedetails1 As String,  _
                    ByVal Coursedetails2 As String,  _
                    ByVal Coursedetails3 As String,  _
                    ByVal Caste As String,  _
                    ByVal Subcaste As String,  _
                    ByVal Community As String,  _
                    ByVal Religion As String,  _
                    ByVal dob As String,  _
                    ByVal MailID As String,  _
                    ByVal Blood As String,  _
                    ByVal IdentityMarks As String,  _
                    ByVal Presentaddress As String,  _
                    ByVal Permanentaddress As String,  _
                    ByVal Physicalstatus As String,  _
                    ByVal Study As String,  _
                    ByVal Images() As Byte,  _
                    ByVal Logo() As Byte,  _
                    ByVal DOBName As String,  _
                    ByVal AdmissionClass As String,  _
                    ByVal ReleaveClass As String,  _
                    ByVal ReleaveDate As String,  _
                    ByVal Promotion As String,  _
                    ByVal Scholorship As String,  _
                    ByVal MedicalInspection As String,  _
                    ByVal TCApplyDate As String,  _
                    ByVal TCDate As String,  _
                    ByVal AcademicYear As String,  _
                    ByVal Mothertongue As String,  _
                    ByVal MediumofInstruction As String,  _
                    ByVal AdmissionDatename As String,  _
                    ByVal Standardstudied As String,  _
                    ByVal SerialNo As Long,  _
                    ByVal TC As String,  _
                    ByVal Birthcertificate As String,  _
                    ByVal Communitycertificate As String,  _
                    ByVal Marksheet As String,  _
                    ByVal Certify As String,  _
                    ByVal Markinfo As String,  _
                    ByVal Tamilname As String,  _
                    ByVal Conduct As String,  _
                    ByVal City As String,  _
                    ByVal Groupfield As String,  _
                    ByVal Fathername As String,  _
                    ByVal RTE As String) As VIEW_Student_MasterRow
            Dim rowVIEW_Student_MasterRow As VIEW_Student_MasterRow = CType(Me.NewRow,VIEW_Student_MasterRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SchoolName, SchoolAddress1, SchoolAddress2, AdmissionNo, Name, AdmissionDate, RollNo, Phone, _Class, Section, Gender, Groupdata, Bus, BusRoute, BusJoinDate, Hostel, HostelRoomNo, HostelJoindate, Father, Mother, Parents, Fatherdetails, Motherdetails, Course1, Course2, Course3, Coursedetails1, Coursedetails2, Coursedetails3, Caste, Subcaste, Community, Religion, dob, MailID, Blood, IdentityMarks, Presentaddress, Permanentaddress, Physicalstatus, Study, Images, Logo, DOBName, AdmissionClass, ReleaveClass, ReleaveDate, Promotion, Scholorship, MedicalInspection, TCApplyDate, TCDate, AcademicYear, Mothertongue, MediumofInstruction, AdmissionDatename, Standardstudied, SerialNo, TC, Birthcertificate, Communitycertificate, Marksheet, Certify, Markinfo, Tamilname, Conduct, City, Groupfield, Fathername, RTE}
            rowVIEW_Student_MasterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVIEW_Student_MasterRow)
            Return rowVIEW_Student_MasterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VIEW_Student_MasterDataTable = CType(MyBase.Clone,VIEW_Student_MasterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VIEW_Student_MasterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnSchoolName = MyBase.Columns("SchoolName")
            Me.columnSchoolAddress1 = MyBase.Columns("SchoolAddress1")
            Me.columnSchoolAddress2 = MyBase.Columns("SchoolAddress2")
            Me.columnAdmissionNo = MyBase.Columns("AdmissionNo")
            Me.columnName = MyBase.Columns("Name")
            Me.columnAdmissionDate = MyBase.Columns("AdmissionDate")
            Me.columnRollNo = MyBase.Columns("RollNo")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnClass = MyBase.Columns("Class")
            Me.columnSection = MyBase.Columns("Section")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnGroupdata = MyBase.Columns("Groupdata")
            Me.columnBus = MyBase.Columns("Bus")
            Me.columnBusRoute = MyBase.Columns("BusRoute")
            Me.columnBusJoinDate = MyBase.Columns("BusJoinDate")
            Me.columnHostel = MyBase.Columns("Hostel")
            Me.columnHostelRoomNo = MyBase.Columns("HostelRoomNo")
            Me.columnHostelJoindate = MyBase.Columns("HostelJoindate")
            Me.columnFather = MyBase.Columns("Father")
            Me.columnMother = MyBase.Columns("Mother")
            Me.columnParents = MyBase.Columns("Parents")
            Me.columnFatherdetails = MyBase.Columns("Fatherdetails")
            Me.columnMotherdetails = MyBase.Columns("Motherdetails")
            Me.columnCourse1 = MyBase.Columns("Course1")
            Me.columnCourse2 = MyBase.Columns("Course2")
            Me.columnCourse3 = MyBase.Columns("Course3")
            Me.columnCoursedetails1 = MyBase.Columns("Coursedetails1")
            Me.columnCoursedetails2 = MyBase.Columns("Coursedetails2")
            Me.columnCoursedetails3 = MyBase.Columns("Coursedetails3")
            Me.columnCaste = MyBase.Columns("Caste")
            Me.columnSubcaste = MyBase.Columns("Subcaste")
            Me.columnCommunity = MyBase.Columns("Community")
            Me.columnReligion = MyBase.Columns("Religion")
            Me.columndob = MyBase.Columns("dob")
            Me.columnMailID = MyBase.Columns("MailID")
            Me.columnBlood = MyBase.Columns("Blood")
            Me.columnIdentityMarks = MyBase.Columns("IdentityMarks")
            Me.columnPresentaddress = MyBase.Columns("Presentaddress")
            Me.columnPermanentaddress = MyBase.Columns("Permanentaddress")
            Me.columnPhysicalstatus = MyBase.Columns("Physicalstatus")
            Me.columnStudy = MyBase.Columns("Study")
            Me.columnImages = MyBase.Columns("Images")
            Me.columnLogo = MyBase.Columns("Logo")
            Me.columnDOBName = MyBase.Columns("DOBName")
            Me.columnAdmissionClass = MyBase.Columns("AdmissionClass")
            Me.columnReleaveClass = MyBase.Columns("ReleaveClass")
            Me.columnReleaveDate = MyBase.Columns("ReleaveDate")
            Me.columnPromotion = MyBase.Columns("Promotion")
            Me.columnScholorship = MyBase.Columns("Scholorship")
            Me.columnMedicalInspection = MyBase.Columns("MedicalInspection")
            Me.columnTCApplyDate = MyBase.Columns("TCApplyDate")
            Me.columnTCDate = MyBase.Columns("TCDate")
            Me.columnAcademicYear = MyBase.Columns("AcademicYear")
            Me.columnMothertongue = MyBase.Columns("Mothertongue")
            Me.columnMediumofInstruction = MyBase.Columns("MediumofInstruction")
            Me.columnAdmissionDatename = MyBase.Columns("AdmissionDatename")
            Me.columnStandardstudied = MyBase.Columns("Standardstudied")
            Me.columnSerialNo = MyBase.Columns("SerialNo")
            Me.columnTC = MyBase.Columns("TC")
            Me.columnBirthcertificate = MyBase.Columns("Birthcertificate")
            Me.columnCommunitycertificate = MyBase.Columns("Communitycertificate")
            Me.columnMarksheet = MyBase.Columns("Marksheet")
            Me.columnCertify = MyBase.Columns("Certify")
            Me.columnMarkinfo = MyBase.Columns("Markinfo")
            Me.columnTamilname = MyBase.Columns("Tamilname")
            Me.columnConduct = MyBase.Columns("Conduct")
            Me.columnCity = MyBase.Columns("City")
            Me.columnGroupfield = MyBase.Columns("Groupfield")
            Me.columnFathername = MyBase.Columns("Fathername")
            Me.columnRTE = MyBase.Columns("RTE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnSchoolName = New Global.System.Data.DataColumn("SchoolName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchoolName)
            Me.columnSchoolAddress1 = New Global.System.Data.DataColumn("SchoolAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchoolAddress1)
            Me.columnSchoolAddress2 = New Global.System.Data.DataColumn("SchoolAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchoolAddress2)
            Me.columnAdmissionNo = New Global.System.Data.DataColumn("AdmissionNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdmissionNo)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnAdmissionDate = New Global.System.Data.DataColumn("AdmissionDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdmissionDate)
            Me.columnRollNo = New Global.System.Data.DataColumn("RollNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRollNo)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnClass = New Global.System.Data.DataColumn("Class", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnClass.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ClassColumn")
            Me.columnClass.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnClass")
            Me.columnClass.ExtendedProperties.Add("Generator_UserColumnName", "Class")
            MyBase.Columns.Add(Me.columnClass)
            Me.columnSection = New Global.System.Data.DataColumn("Section", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSection)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnGroupdata = New Global.System.Data.DataColumn("Groupdata", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupdata)
            Me.columnBus = New Global.System.Data.DataColumn("Bus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBus)
            Me.columnBusRoute = New Global.System.Data.DataColumn("BusRoute", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusRoute)
            Me.columnBusJoinDate = New Global.System.Data.DataColumn("BusJoinDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusJoinDate)
            Me.columnHostel = New Global.System.Data.DataColumn("Hostel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHostel)
            Me.columnHostelRoomNo = New Global.System.Data.DataColumn("HostelRoomNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHostelRoomNo)
            Me.columnHostelJoindate = New Global.System.Data.DataColumn("HostelJoindate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHostelJoindate)
            Me.columnFather = New Global.System.Data.DataColumn("Father", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFather)
            Me.columnMother = New Global.System.Data.DataColumn("Mother", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMother)
            Me.columnParents = New Global.System.Data.DataColumn("Parents", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParents)
            Me.columnFatherdetails = New Global.System.Data.DataColumn("Fatherdetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatherdetails)
            Me.columnMotherdetails = New Global.System.Data.DataColumn("Motherdetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotherdetails)
            Me.columnCourse1 = New Global.System.Data.DataColumn("Course1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourse1)
            Me.columnCourse2 = New Global.System.Data.DataColumn("Course2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourse2)
            Me.columnCourse3 = New Global.System.Data.DataColumn("Course3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourse3)
            Me.columnCoursedetails1 = New Global.System.Data.DataColumn("Coursedetails1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoursedetails1)
            Me.columnCoursedetails2 = New Global.System.Data.DataColumn("Coursedetails2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoursedetails2)
            Me.columnCoursedetails3 = New Global.System.Data.DataColumn("Coursedetails3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoursedetails3)
            Me.columnCaste = New Global.System.Data.DataColumn("Caste", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaste)
            Me.columnSubcaste = New Global.System.Data.DataColumn("Subcaste", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcaste)
            Me.columnCommunity = New Global.System.Data.DataColumn("Community", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommunity)
            Me.columnReligion = New Global.System.Data.DataColumn("Religion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReligion)
            Me.columndob = New Global.System.Data.DataColumn("dob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndob)
            Me.columnMailID = New Global.System.Data.DataColumn("MailID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailID)
            Me.columnBlood = New Global.System.Data.DataColumn("Blood", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlood)
            Me.columnIdentityMarks = New Global.System.Data.DataColumn("IdentityMarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentityMarks)
            Me.columnPresentaddress = New Global.System.Data.DataColumn("Presentaddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPresentaddress)
            Me.columnPermanentaddress = New Global.System.Data.DataColumn("Permanentaddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermanentaddress)
            Me.columnPhysicalstatus = New Global.System.Data.DataColumn("Physicalstatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysicalstatus)
            Me.columnStudy = New Global.System.Data.DataColumn("Study", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudy)
            Me.columnImages = New Global.System.Data.DataColumn("Images", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImages)
            Me.columnLogo = New Global.System.Data.DataColumn("Logo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo)
            Me.columnDOBName = New Global.System.Data.DataColumn("DOBName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOBName)
            Me.columnAdmissionClass = New Global.System.Data.DataColumn("AdmissionClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdmissionClass)
            Me.columnReleaveClass = New Global.System.Data.DataColumn("ReleaveClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReleaveClass)
            Me.columnReleaveDate = New Global.System.Data.DataColumn("ReleaveDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReleaveDate)
            Me.columnPromotion = New Global.System.Data.DataColumn("Promotion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromotion)
            Me.columnScholorship = New Global.System.Data.DataColumn("Scholorship", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScholorship)
            Me.columnMedicalInspection = New Global.System.Data.DataColumn("MedicalInspection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicalInspection)
            Me.columnTCApplyDate = New Global.System.Data.DataColumn("TCApplyDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCApplyDate)
            Me.columnTCDate = New Global.System.Data.DataColumn("TCDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCDate)
            Me.columnAcademicYear = New Global.System.Data.DataColumn("AcademicYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcademicYear)
            Me.columnMothertongue = New Global.System.Data.DataColumn("Mothertongue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMothertongue)
            Me.columnMediumofInstruction = New Global.System.Data.DataColumn("MediumofInstruction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMediumofInstruction)
            Me.columnAdmissionDatename = New Global.System.Data.DataColumn("AdmissionDatename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdmissionDatename)
            Me.columnStandardstudied = New Global.System.Data.DataColumn("Standardstudied", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStandardstudied)
            Me.columnSerialNo = New Global.System.Data.DataColumn("SerialNo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNo)
            Me.columnTC = New Global.System.Data.DataColumn("TC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTC)
            Me.columnBirthcertificate = New Global.System.Data.DataColumn("Birthcertificate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthcertificate)
            Me.columnCommunitycertificate = New Global.System.Data.DataColumn("Communitycertificate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommunitycertificate)
            Me.columnMarksheet = New Global.System.Data.DataColumn("Marksheet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarksheet)
            Me.columnCertify = New Global.System.Data.DataColumn("Certify", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertify)
            Me.columnMarkinfo = New Global.System.Data.DataColumn("Markinfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarkinfo)
            Me.columnTamilname = New Global.System.Data.DataColumn("Tamilname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTamilname)
            Me.columnConduct = New Global.System.Data.DataColumn("Conduct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConduct)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnGroupfield = New Global.System.Data.DataColumn("Groupfield", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupfield)
            Me.columnFathername = New Global.System.Data.DataColumn("Fathername", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFathername)
            Me.columnRTE = New Global.System.Data.DataColumn("RTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint11", New Global.System.Data.DataColumn() {Me.columnID}, false))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnSchoolName.ReadOnly = true
            Me.columnSchoolName.MaxLength = 100
            Me.columnSchoolAddress1.ReadOnly = true
            Me.columnSchoolAddress1.MaxLength = 100
            Me.columnSchoolAddress2.ReadOnly = true
            Me.columnSchoolAddress2.MaxLength = 100
            Me.columnAdmissionNo.MaxLength = 20
            Me.columnName.MaxLength = 50
            Me.columnAdmissionDate.ReadOnly = true
            Me.columnAdmissionDate.MaxLength = 20
            Me.columnRollNo.MaxLength = 20
            Me.columnPhone.MaxLength = 50
            Me.columnClass.ReadOnly = true
            Me.columnClass.MaxLength = 50
            Me.columnSection.ReadOnly = true
            Me.columnSection.MaxLength = 50
            Me.columnGender.MaxLength = 15
            Me.columnGroupdata.ReadOnly = true
            Me.columnGroupdata.MaxLength = 92
            Me.columnBus.ReadOnly = true
            Me.columnBus.MaxLength = 15
            Me.columnBusRoute.ReadOnly = true
            Me.columnBusRoute.MaxLength = 143
            Me.columnBusJoinDate.ReadOnly = true
            Me.columnBusJoinDate.MaxLength = 20
            Me.columnFather.MaxLength = 50
            Me.columnMother.MaxLength = 50
            Me.columnParents.ReadOnly = true
            Me.columnParents.MaxLength = 108
            Me.columnFatherdetails.MaxLength = 150
            Me.columnMotherdetails.MaxLength = 150
            Me.columnCourse1.MaxLength = 50
            Me.columnCourse2.MaxLength = 50
            Me.columnCourse3.MaxLength = 50
            Me.columnCoursedetails1.MaxLength = 150
            Me.columnCoursedetails2.MaxLength = 150
            Me.columnCoursedetails3.MaxLength = 150
            Me.columnCaste.MaxLength = 50
            Me.columnSubcaste.MaxLength = 50
            Me.columnCommunity.ReadOnly = true
            Me.columnCommunity.MaxLength = 101
            Me.columnReligion.MaxLength = 50
            Me.columndob.ReadOnly = true
            Me.columndob.MaxLength = 20
            Me.columnMailID.MaxLength = 50
            Me.columnBlood.MaxLength = 50
            Me.columnIdentityMarks.MaxLength = 100
            Me.columnPresentaddress.MaxLength = 250
            Me.columnPermanentaddress.MaxLength = 250
            Me.columnPhysicalstatus.MaxLength = 100
            Me.columnStudy.MaxLength = 100
            Me.columnLogo.ReadOnly = true
            Me.columnDOBName.MaxLength = 100
            Me.columnAdmissionClass.MaxLength = 100
            Me.columnReleaveClass.MaxLength = 100
            Me.columnReleaveDate.ReadOnly = true
            Me.columnReleaveDate.MaxLength = 20
            Me.columnPromotion.MaxLength = 100
            Me.columnScholorship.MaxLength = 100
            Me.columnMedicalInspection.MaxLength = 100
            Me.columnTCApplyDate.ReadOnly = true
            Me.columnTCApplyDate.MaxLength = 20
            Me.columnTCDate.ReadOnly = true
            Me.columnTCDate.MaxLength = 20
            Me.columnAcademicYear.MaxLength = 100
            Me.columnMothertongue.MaxLength = 100
            Me.columnMediumofInstruction.MaxLength = 100
            Me.columnAdmissionDatename.MaxLength = 50
            Me.columnStandardstudied.MaxLength = 50
            Me.columnTC.ReadOnly = true
            Me.columnTC.MaxLength = 3
            Me.columnBirthcertificate.ReadOnly = true
            Me.columnBirthcertificate.MaxLength = 3
            Me.columnCommunitycertificate.ReadOnly = true
            Me.columnCommunitycertificate.MaxLength = 3
            Me.columnMarksheet.ReadOnly = true
            Me.columnMarksheet.MaxLength = 3
            Me.columnCertify.ReadOnly = true
            Me.columnCertify.MaxLength = 250
            Me.columnMarkinfo.MaxLength = 200
            Me.columnTamilname.MaxLength = 100
            Me.columnConduct.MaxLength = 100
            Me.columnCity.MaxLength = 100
            Me.columnFathername.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVIEW_Student_MasterRow() As VIEW_Student_MasterRow
            Return CType(Me.NewRow,VIEW_Student_MasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VIEW_Student_MasterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VIEW_Student_MasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VIEW_Student_MasterRowChanged(Me, New VIEW_Student_MasterRowChangeEvent(CType(e.Row,VIEW_Student_MasterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VIEW_Student_MasterRowChanging(Me, New VIEW_Student_MasterRowChangeEvent(CType(e.Row,VIEW_Student_MasterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VIEW_Student_MasterRowDeleted(Me, New VIEW_Student_MasterRowChangeEvent(CType(e.Row,VIEW_Student_MasterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VIEW_Student_MasterRowDeleting(Me, New VIEW_Student_MasterRowChangeEvent(CType(e.Row,VIEW_Student_MasterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVIEW_Student_MasterRow(ByVal row As VIEW_Student_MasterRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
