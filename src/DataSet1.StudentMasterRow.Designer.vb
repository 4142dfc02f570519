Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VIEW_Student_MasterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bus() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.BusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bus' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.BusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BusRoute() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.BusRouteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusRoute' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.BusRouteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BusJoinDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.BusJoinDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusJoinDate' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.BusJoinDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hostel() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.HostelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hostel' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.HostelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HostelRoomNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.HostelRoomNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HostelRoomNo' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.HostelRoomNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HostelJoindate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.HostelJoindateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HostelJoindate' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.HostelJoindateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Father() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.FatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Father' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.FatherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mother() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.MotherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mother' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.MotherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Parents() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.ParentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parents' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.ParentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fatherdetails() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.FatherdetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fatherdetails' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.FatherdetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Motherdetails() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.MotherdetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motherdetails' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.MotherdetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Course1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.Course1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Course1' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.Course1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Course2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.Course2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Course2' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.Course2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Course3() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.Course3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Course3' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.Course3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Coursedetails1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.Coursedetails1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coursedetails1' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.Coursedetails1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Coursedetails2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.Coursedetails2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coursedetails2' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.Coursedetails2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Coursedetails3() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.Coursedetails3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coursedetails3' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.Coursedetails3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Caste() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.CasteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caste' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.CasteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Subcaste() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.SubcasteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subcaste' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.SubcasteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Community() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.CommunityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Community' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.CommunityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Religion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.ReligionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Religion' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.ReligionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dob() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.dobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dob' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.dobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MailID() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.MailIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MailID' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.MailIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Blood() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.BloodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Blood' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.BloodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdentityMarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.IdentityMarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdentityMarks' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.IdentityMarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Presentaddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.PresentaddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Presentaddress' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.PresentaddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Permanentaddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.PermanentaddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Permanentaddress' in table 'VIEW_Student_Master' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.PermanentaddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Physicalstatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.PhysicalstatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Physicalstatus' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.PhysicalstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Study() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.StudyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Study' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.StudyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Images() As Byte()
            Get
                If Me.IsImagesNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableVIEW_Student_Master.ImagesColumn),Byte())
                End If
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.ImagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Logo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.LogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.LogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DOBName() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.DOBNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOBName' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.DOBNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdmissionClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.AdmissionClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdmissionClass' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.AdmissionClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReleaveClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.ReleaveClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReleaveClass' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.ReleaveClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReleaveDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.ReleaveDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReleaveDate' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.ReleaveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Promotion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.PromotionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Promotion' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.PromotionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scholorship() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.ScholorshipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scholorship' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.ScholorshipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedicalInspection() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.MedicalInspectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedicalInspection' in table 'VIEW_Student_Master' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.MedicalInspectionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
