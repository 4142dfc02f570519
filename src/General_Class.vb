Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.IO

''' <summary>
''' The program's shared helpers: the SQL Server connection (My.Settings.ConnectionString), the
''' query helpers every form uses, and the student, fee, number, picture and word helpers.
''' Errors of the query helpers are written to the error log (Error_Update) and give the
''' empty result: an empty table, "" or 0, and False from Cmd_Execute.
''' </summary>
Public Module General_Class

#Region "Connection"
    Private SharedCon As SqlConnection
    Private SharedConString As String = ""
    ''' <summary>Set from BeginTransaction to EndTransaction: the query helpers run on its connection, inside it.</summary>
    Private Tran As SqlTransaction

    ''' <summary>The shared connection, opened; made again when the connection string changed.</summary>
    Public Function Con_Open() As SqlConnection
        Dim cs As String = My.Settings.ConnectionString
        If SharedCon Is Nothing OrElse SharedConString <> cs Then
            ConClosed()
            SharedCon = New SqlConnection(cs)
            SharedConString = cs
        End If
        If SharedCon.State <> ConnectionState.Open Then
            If SharedCon.State <> ConnectionState.Closed Then SharedCon.Close()
            SharedCon.Open()
        End If
        Return SharedCon
    End Function

    Public Sub ConOpen()
        Try
            Con_Open()
        Catch ex As Exception
            Error_Update(ex.Message)
        End Try
    End Sub

    ''' <summary>Closes the shared connection; the next Con_Open reads the connection string again.</summary>
    Public Sub ConClosed()
        Try
            If SharedCon IsNot Nothing Then SharedCon.Dispose()
        Catch ex As Exception
        End Try
        SharedCon = Nothing
        SharedConString = ""
    End Sub

    ''' <summary>A new, closed connection for a TableAdapter, which opens and closes it itself.</summary>
    Public Function SETConOpen() As SqlConnection
        Return New SqlConnection(My.Settings.ConnectionString)
    End Function

    ''' <summary>Runs the query helpers' statements that follow in one transaction, until EndTransaction.</summary>
    Public Sub BeginTransaction()
        Try
            Tran = Connect(My.Settings.ConnectionString).BeginTransaction()
        Catch ex As Exception
            Error_Update(ex.Message)
        End Try
    End Sub

    ''' <summary>Commits the transaction when Done, else rolls it back; returns whether it was committed.</summary>
    Public Function EndTransaction(Done As Boolean) As Boolean
        If Tran Is Nothing Then Return Done
        Dim con As SqlConnection = Tran.Connection
        Try
            If Done Then Tran.Commit() Else Tran.Rollback()
        Catch ex As Exception
            Error_Update(ex.Message)
            Done = False
        End Try
        Tran = Nothing
        con.Dispose()
        Return Done
    End Function

    ''' <summary>A new open connection; Nothing inside a transaction, whose connection NewCommand then uses.</summary>
    Private Function Connect(conString As String) As SqlConnection
        If Tran IsNot Nothing Then Return Nothing
        Dim con As New SqlConnection(conString)
        con.Open()
        Return con
    End Function
#End Region

#Region "Queries"
    Private Function NewCommand(sql As String, con As SqlConnection, values() As Object) As SqlCommand
        Dim cmd As New SqlCommand(sql, If(con, Tran?.Connection), Tran)
        cmd.CommandTimeout = 600
        If values IsNot Nothing Then
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
        End If
        Return cmd
    End Function

    Private Function Table(sql As String, conString As String, values() As Object) As DataTable
        Dim dt As New DataTable
        Try
            Using con As SqlConnection = Connect(conString)
                Using da As New SqlDataAdapter(NewCommand(sql, con, values))
                    da.Fill(dt)
                End Using
            End Using
        Catch ex As Exception
            Error_Update(ex.Message & " : " & sql)
        End Try
        Return dt
    End Function

    Private Function Execute(sql As String, conString As String, values() As Object) As Boolean
        Try
            Using con As SqlConnection = Connect(conString)
                Using cmd As SqlCommand = NewCommand(sql, con, values)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            Return True
        Catch ex As Exception
            Error_Update(ex.Message & " : " & sql)
            Return False
        End Try
    End Function

    ''' <summary>First column of the first row, Nothing when there is none or it is NULL.</summary>
    Private Function Scalar(sql As String, values() As Object) As Object
        Dim dt As DataTable = Table(sql, My.Settings.ConnectionString, values)
        If dt.Rows.Count = 0 OrElse dt.Columns.Count = 0 OrElse IsDBNull(dt.Rows(0)(0)) Then Return Nothing
        Return dt.Rows(0)(0)
    End Function

    Public Function Get_Datatable(sql As String) As DataTable
        Return Table(sql, My.Settings.ConnectionString, Nothing)
    End Function

    Public Function Cmd_Execute(sql As String) As Boolean
        Return Execute(sql, My.Settings.ConnectionString, Nothing)
    End Function

    ''' <summary>Get_Datatable with values passed as @p0, @p1, ...</summary>
    Friend Function Param_Datatable(sql As String, ParamArray values() As Object) As DataTable
        Return Table(sql, My.Settings.ConnectionString, values)
    End Function

    ''' <summary>Cmd_Execute with values passed as @p0, @p1, ...</summary>
    Friend Function Param_Execute(sql As String, ParamArray values() As Object) As Boolean
        Return Execute(sql, My.Settings.ConnectionString, values)
    End Function

    Public Function SingleString(sql As String) As String
        Dim v As Object = Scalar(sql, Nothing)
        If v Is Nothing Then Return ""
        Return Convert.ToString(v)
    End Function

    Public Function SingleInteger(sql As String, Optional ShowMsg As Boolean = False) As Integer
        Dim v As Object = Scalar(sql, Nothing)
        Try
            If v Is Nothing Then Return 0
            If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
            If TypeOf v Is String Then Return CInt(Val(v))
            Return CInt(v)
        Catch ex As Exception
            If ShowMsg Then MsgBox(ex.Message)
            Return 0
        End Try
    End Function

    Public Function SingleDouble(sql As String) As Double
        Dim v As Object = Scalar(sql, Nothing)
        Try
            If v Is Nothing Then Return 0
            Return CDbl(v)
        Catch ex As Exception
            Return Val(Convert.ToString(v))
        End Try
    End Function

    Public Function SingleDecimal(sql As String) As Decimal
        Dim v As Object = Scalar(sql, Nothing)
        Try
            If v Is Nothing Then Return 0
            Return CDec(v)
        Catch ex As Exception
            Return CDec(Val(Convert.ToString(v)))
        End Try
    End Function

    ''' <summary>Get_Datatable against another database, named by a whole connection string.</summary>
    Public Function Get_SearchDB_Datatable(sql As String, ConnectionString As String) As DataTable
        Return Table(sql, ConnectionString, Nothing)
    End Function

    Public Function Cmd_SearchDB_Execute(sql As String, ConnectionString As String) As Boolean
        Return Execute(sql, ConnectionString, Nothing)
    End Function

    ''' <summary>Appends the message to ErrorLog.txt in the program's folder.</summary>
    Public Sub Error_Update(Message As String)
        Try
            File.AppendAllText(Path.Combine(Application.StartupPath, "ErrorLog.txt"),
                               Format(Now, "yyyy-MM-dd HH:mm:ss") & " " & Message & Environment.NewLine)
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Searches"
    ''' <summary>
    ''' Asks for a student and returns the admission number, "" when cancelled. With Stop_TC_Show
    ''' on, a False flag leaves out the students gone with a TC unless the caption begins with
    ''' "All"; the caption is the window title.
    ''' </summary>
    Public Function Studentsearch(AllStudents As Boolean, Caption As String) As String
        Try
            Dim stopTC As Boolean = False
            Try
                stopTC = Math.Abs(Val(MAINFORM.GENERAL_OPTIONS_1("Stop_TC_Show"))) = 1
            Catch ex As Exception
            End Try
            Using frm As New FRMSEARCHDIALOG
                frm.Text = Caption
                If AllStudents OrElse Not stopTC OrElse Caption.StartsWith("All", StringComparison.OrdinalIgnoreCase) Then
                    frm.Tag = "All Fees Student"
                Else
                    frm.Tag = "Fees Student"
                End If
                If frm.ShowDialog() = DialogResult.OK Then
                    Dim dt As DataTable = Param_Datatable("Select AdmissionNo From Master_Student Where ID=@p0", CInt(Val(frm.SEARCHTXT.Tag)))
                    If dt.Rows.Count > 0 Then Return Convert.ToString(dt.Rows(0)(0))
                End If
            End Using
        Catch ex As Exception
            Error_Update(ex.Message)
        End Try
        Return ""
    End Function

    ''' <summary>The ticked bus names as a quoted list for IN (...); 'NO SECTION' when none or cancelled.</summary>
    Public Function busFeessearch() As String
        Try
            Using frm As New frmClasssearch
                frm.Types = "Fees"
                frm.Text = "Bus"
                frm.Query = "Select Name From Master_Bus Order By Name"
                If frm.ShowDialog() = DialogResult.OK Then Return frm.SectionStr
            End Using
        Catch ex As Exception
            Error_Update(ex.Message)
        End Try
        Return "'NO SECTION'"
    End Function

    ''' <summary>The columns of a table or view, comma-separated without spaces.</summary>
    Public Function Get_Columns(TableName As String) As String
        Dim dt As DataTable = Get_Datatable("Select * From [" & TableName.Replace("]", "]]") & "] Where 1=0")
        Dim names As New List(Of String)
        For Each c As DataColumn In dt.Columns
            names.Add(c.ColumnName)
        Next
        Return String.Join(",", names)
    End Function
#End Region

#Region "Voucher numbers"
    ''' <summary>
    ''' The next voucher number of TableName.VNo. With the option SERIALNO_RECEIPT_BILL on it is a
    ''' plain running number (Prefix & n); otherwise it counts per day: DateText & "-" & Prefix &
    ''' "A" & n in four digits, e.g. 14/10/15-A0001. Numbers start after StartNo.
    ''' </summary>
    Public Function InvoiceID(VType As String, TableName As String, Prefix As String, Suffix As String, StartNo As Integer, DateText As String) As String
        Dim serial As Boolean = False
        Try
            serial = MAINFORM.SERIALNO_RECEIPT_BILL = 1 OrElse Math.Abs(Val(MAINFORM.GENERAL_OPTIONS_1("SERIALNO_RECEIPT_BILL"))) = 1
        Catch ex As Exception
        End Try
        Dim head As String = If(serial, Prefix, DateText & "-" & Prefix & "A")
        Dim last As Long = StartNo
        Dim dt As DataTable = Param_Datatable("Select VNo From [" & TableName.Replace("]", "]]") & "] Where VNo Like @p0", head & "%")
        For Each r As DataRow In dt.Rows
            Dim vno As String = Convert.ToString(r(0))
            If Not vno.StartsWith(head, StringComparison.OrdinalIgnoreCase) Then Continue For
            Dim rest As String = vno.Substring(head.Length)
            If Suffix <> "" AndAlso rest.EndsWith(Suffix) Then rest = rest.Substring(0, rest.Length - Suffix.Length)
            Dim n As Long
            If rest <> "" AndAlso rest.All(AddressOf Char.IsDigit) AndAlso Long.TryParse(rest, n) AndAlso n > last Then last = n
        Next
        Return head & If(serial, (last + 1).ToString, Format(last + 1, "0000")) & Suffix
    End Function
#End Region

#Region "Student fees"
    ''' <summary>
    ''' Gives a student (or, with 0, every student without a TC) the Master_StudentClassfees rows
    ''' of this financial year's Master_Classfees for its class and, when it takes the bus, its
    ''' bus route; rows the student already has are skipped.
    ''' </summary>
    Public Sub CMD_CLASSFEES_INSERT(StudentID As Integer)
        Dim sql As String = "Insert Into Master_StudentClassfees(Student,Class,Classfees,RouteID,GroupName,Startdate,LastDate,Description,AcademicYear,Feestype,FeesTerm,Amount,Discount,Penaltyamount,Openingbalance,Paid,Balance)" &
                            " Select S.ID,S.Class,C.ID,C.RouteID,C.Groupname,C.Startdate,C.LastDate,C.Description,@p0,C.Feestype,C.FeesTerm,IsNull(C.Amount,0),0,0,0,0,IsNull(C.Amount,0)" &
                            " From Master_Classfees C, Master_Student S" &
                            " Where C.Financialyear=@p0 And (C.Class=S.Class Or (C.RouteID=S.BusRoute And IsNull(S.Bus,0)<>0))" &
                            " And Not Exists (Select 1 From Master_StudentClassfees F Where F.Student=S.ID And F.Classfees=C.ID)"
        If StudentID <> 0 Then
            Param_Execute(sql & " And S.ID=@p1", MAINFORM.FinancialYear, StudentID)
        Else
            Param_Execute(sql & " And IsNull(S.TCAdmitted,0)=0", MAINFORM.FinancialYear)
        End If
        CMD_UPDATE(If(StudentID <> 0, " And Student=" & StudentID, ""))
    End Sub

    ''' <summary>Fills the missing amounts from the class fee, then works out paid and balance (see CMD_UPDATE).</summary>
    Public Sub CMD_CLASSFEES_UPDATE(Condition As String)
        Cmd_Execute("Update Master_StudentClassfees Set Amount=(Select C.Amount From Master_Classfees C Where C.ID=Master_StudentClassfees.Classfees)" &
                    " Where Amount Is Null" & Condition)
        CMD_UPDATE(Condition)
    End Sub

    ''' <summary>
    ''' Works out Paid (fees receipts and opening receipts against the row) and Balance (opening
    ''' balance + carried + amount - discount + penalty - paid) of the Master_StudentClassfees rows;
    ''' Condition is an SQL fragment such as " and Student=5", "" for all rows.
    ''' </summary>
    Public Sub CMD_UPDATE(Condition As String)
        Const PaidSql As String = "(IsNull((Select Sum(B.Amount) From Feesreceipt_Body B Where B.Studentfees=Master_StudentClassfees.ID),0)" &
                                  "+IsNull((Select Sum(O.Amount) From Openingreceipt_Body O Where O.Studentfees=Master_StudentClassfees.ID),0))"
        Cmd_Execute("Update Master_StudentClassfees Set Paid=" & PaidSql &
                    ",Balance=IsNull(Openingbalance,0)+IsNull(Carriedby,0)+IsNull(Amount,0)-IsNull(Discount,0)+IsNull(Penaltyamount,0)-" & PaidSql &
                    " Where 1=1" & Condition)
    End Sub
#End Region

#Region "Words and pictures"
    Private Function Words(n As Long, list As Hashtable) As String
        Dim result As String = ""
        For Each scale As Long In {100000000000L, 1000000000L, 10000000L, 100000L, 1000L, 100L}
            Dim q As Long = n \ scale
            If q > 0 Then
                result &= Words(q, list) & list(scale)
                n = n Mod scale
            End If
        Next
        If n > 20 Then
            result &= list((n \ 10) * 10) & list(n Mod 10)
        ElseIf n > 0 Then
            result &= list(n)
        End If
        Return result
    End Function

    ''' <summary>
    ''' The number in English words from MAINFORM.ArrWordList, Indian scale: 2015 gives "Two
    ''' Thousand Fifteen", 150000 "One Lakh Fifty Thousand"; paise follow after "and".
    ''' </summary>
    Public Function NumToWord(Value As Double, Language As String) As String
        Dim list As Hashtable = MAINFORM.ArrWordList
        Dim amount As Decimal = Math.Round(CDec(Math.Abs(Value)), 2)
        Dim whole As Long = CLng(Math.Floor(amount))
        Dim paise As Long = CLng((amount - whole) * 100)
        Dim text As String = If(whole = 0, "Zero ", Words(whole, list))
        If paise > 0 Then text &= "and " & Words(paise, list) & "Paise"
        Return text.Trim
    End Function

    ''' <summary>The picture stored in an image column (bytes), Nothing for NULL.</summary>
    Public Function Get_Image(Data As Object) As Image
        If Data Is Nothing OrElse IsDBNull(Data) Then Return Nothing
        Dim bytes() As Byte = CType(Data, Byte())
        If bytes.Length = 0 Then Return Nothing
        Using ms As New MemoryStream(bytes)
            Using img As Image = Image.FromStream(ms)
                Return New Bitmap(img)
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Stores the picture file in TableName.ColumnName of the rows matching Condition ("ID=5").
    ''' A file over MaxBytes is stored as a smaller JPEG.
    ''' </summary>
    Public Sub WriteImage(FilePath As String, ColumnName As String, Condition As String, TableName As String, ShowMsg As Boolean, MaxBytes As Long)
        Try
            Dim bytes() As Byte = File.ReadAllBytes(FilePath)
            If MaxBytes > 0 AndAlso bytes.Length > MaxBytes Then bytes = Shrink(bytes, MaxBytes)
            Dim ok As Boolean = Param_Execute("Update [" & TableName.Replace("]", "]]") & "] Set [" & ColumnName.Replace("]", "]]") & "]=@p0 Where " & Condition, bytes)
            If ShowMsg Then MsgBox(If(ok, "Image stored", "Image storing failed"))
        Catch ex As Exception
            Error_Update(ex.Message)
            If ShowMsg Then MsgBox(ex.Message)
        End Try
    End Sub

    Private Function Shrink(bytes() As Byte, MaxBytes As Long) As Byte()
        Using ms As New MemoryStream(bytes)
            Using src As Image = Image.FromStream(ms)
                Dim scale As Double = Math.Min(1.0, Math.Sqrt(MaxBytes / bytes.Length) * 2)
                Do
                    Dim w As Integer = Math.Max(1, CInt(src.Width * scale)), h As Integer = Math.Max(1, CInt(src.Height * scale))
                    Using bmp As New Bitmap(src, w, h), outMs As New MemoryStream
                        bmp.Save(outMs, ImageFormat.Jpeg)
                        If outMs.Length <= MaxBytes OrElse w = 1 Then Return outMs.ToArray()
                    End Using
                    scale *= 0.8
                Loop
            End Using
        End Using
    End Function
#End Region

End Module
