Option Strict Off
Option Explicit On

' The table adapter of Student_Fees_DataSet (its generated part is missing), in the typed-DataSet generator's pattern.
Namespace Student_Fees_DataSetTableAdapters

    '''<summary>
    '''Reads one row per fee demanded of a student (Master_StudentClassfees) with the student's details, for the fee analysis pivot.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class Student_Fee_AnalysisTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' The adapter is built on first use through Adapter and holds only the table mapping; Fill
        ''' and GetData set its SelectCommand on every call.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        ''' <summary>
        ''' Built from My.Settings.ConnectionString on the first read of Connection, unless a caller
        ''' assigns a connection first.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection

        ''' <summary>
        ''' Holds the one SELECT command. It is built on first access through CommandCollection.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        ''' <summary>
        ''' When True, Fill empties the target table before loading, so a repeated fill replaces the
        ''' rows instead of adding to them.
        ''' </summary>
        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            ' A default Fill therefore replaces whatever the table already holds.
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        ''' <summary>
        ''' The getter creates the default connection on demand. The setter also moves every command
        ''' onto the new connection. Reading CommandCollection inside the setter may build the
        ''' commands, and InitCommandCollection reads Connection, which already holds the new value
        ''' at that point, so the commands end up on it either way.
        ''' </summary>
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        ''' <summary>
        ''' Fill, GetData and the Connection setter all reach the command through this property, so
        ''' they share one command object.
        ''' </summary>
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        ''' <summary>
        ''' Maps the result set "Table" onto the Student_Fee_Analysis DataTable, with each column
        ''' under its own name. Fill therefore puts each SELECT alias into the typed column of the
        ''' same name.
        ''' </summary>
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Student_Fee_Analysis"
            ' These 25 names are exactly the column aliases of the SELECT. A column renamed in one
            ' place must be renamed in the other, or it will not land in its typed column.
            For Each name As String In New String() {"Admno", "Name", "Class", "Section", "Father", "Contact", "Religion", "Caste", "Gender", "SubCaste", "Student", "Startdate", "Feestype", "Feesterm", "FeesCategory", "BusStop", "Photo", "Description", "AcademicYear", "Fees", "Paid", "Adjusted", "Reason", "Balance", "Counts"}
                tableMapping.ColumnMappings.Add(name, name)
            Next
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.Settings.ConnectionString
        End Sub

        ' Fees is the gross demand (opening balance, carried amount, fee and penalty); Adjusted is the discount
        ' and Reason its reason; Paid and Balance are the row's own columns, as the receipt forms read them.
        Private Sub InitCommandCollection()
            ' A one-element array, because the upper bound is 0.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Class, section, fee category and bus stop come from scalar subqueries, so a missing
            ' referenced ID yields NULL without dropping the row. Only the inner join to
            ' Master_Student can drop a fee row. Fees adds four amounts, with NULL taken as 0:
            ' opening 500, carried NULL, amount 2000 and penalty 0 give 2500. Counts is 1 on each
            ' row, so summing it counts fee rows. Rows come in F.ID order.
            Me._commandCollection(0).CommandText = "SELECT M.AdmissionNo AS Admno, M.Name, (SELECT Name FROM Master_Class WHERE ID=M.Class) AS Class, "& _ 
                "(SELECT Name FROM Master_Section WHERE ID=M.Section) AS Section, M.Father, M.Phone AS Contact, M.Religion, "& _ 
                "M.Caste, M.Gender, M.SubCaste, M.ID AS Student, F.Startdate, F.Feestype, F.FeesTerm AS Feesterm, "& _ 
                "(SELECT FeesCategory FROM Master_Classfees WHERE ID=F.Classfees) AS FeesCategory, "& _ 
                "(SELECT Name FROM Master_BusRoute WHERE ID=M.BusRoute) AS BusStop, M.Images AS Photo, F.Description, "& _ 
                "F.AcademicYear, ISNULL(F.Openingbalance,0)+ISNULL(F.Carriedby,0)+ISNULL(F.Amount,0)+ISNULL(F.Penaltyamount,0) AS Fees, "& _ 
                "ISNULL(F.Paid,0) AS Paid, ISNULL(F.Discount,0) AS Adjusted, ISNULL(F.ReasonofDiscount,'') AS Reason, "& _ 
                "ISNULL(F.Balance,0) AS Balance, 1 AS Counts "& _ 
                "FROM Master_StudentClassfees F INNER JOIN Master_Student M ON M.ID=F.Student ORDER BY F.ID"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        ''' <summary>
        ''' Returns the row count that SqlDataAdapter.Fill reports. With ClearBeforeFill set to
        ''' False, the new rows join those already in the table.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As Student_Fees_DataSet.Student_Fee_AnalysisDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' Runs the same query as Fill but always into a new, empty table. ClearBeforeFill plays no
        ''' part, and the row count is discarded.
        ''' </summary>
        Public Overloads Overridable Function GetData() As Student_Fees_DataSet.Student_Fee_AnalysisDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As Student_Fees_DataSet.Student_Fee_AnalysisDataTable = New Student_Fees_DataSet.Student_Fee_AnalysisDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
