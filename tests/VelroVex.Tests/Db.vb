Imports System.Data.SqlClient
Imports System.IO

''' <summary>Test helper: a fresh school database restored from agsdefaultbunk through the SQL Server stand-in,
''' the way frmCOMPANY.NEWCOMPANY restores it.</summary>
Public Module Db
    Private ReadOnly Port As String = Environment.GetEnvironmentVariable("SQLSTANDIN_PORT")
    Public ReadOnly Server As String = "127.0.0.1" & If(Port Is Nothing, "", "," & Port)
    ''' <summary>
    ''' Maps each restored database name to its connection string, so a second Restore of the same
    ''' name returns the stored string without restoring again.
    ''' </summary>
    Private ReadOnly Made As New Dictionary(Of String, String)

    Public Function Master() As String
        Return "Data Source=" & Server & ";Initial Catalog=master;Integrated Security=True"
    End Function

    ''' <summary>Restores agsdefaultbunk into a new database (once per name) and returns its connection string.</summary>
    Public Function Restore(name As String) As String
        ' The lock stops two test classes from restoring the same name at once; because the
        ' restore runs inside the lock, restores of different names also wait for each other.
        SyncLock Made
            If Not Made.ContainsKey(name) Then
                Dim folder = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)
                ' The backup is read from the test assembly's folder, and MOVE puts its two
                ' logical files in the temp folder under the new name, so each restored database
                ' has its own data and log files.
                Exec(Master, "RESTORE DATABASE [" & name & "] FROM  DISK = N'" & folder & "\agsdefaultbunk' WITH  FILE = 1,  MOVE N'agserp' TO N'" & Path.GetTempPath() & "\" & name & ".MDF',  MOVE N'agserp_log' TO N'" & Path.GetTempPath() & "\" & name & ".LDF',  NOUNLOAD,  STATS = 10")
                Made(name) = "Data Source=" & Server & ";Initial Catalog=" & name & " ;Integrated Security=True"
            End If
            Return Made(name)
        End SyncLock
    End Function

    Public Function Exec(constr As String, sql As String, ParamArray args() As Object) As Integer
        Using con As New SqlConnection(constr), cmd As New SqlCommand(sql, con)
            For i = 0 To args.Length - 1 Step 2
                cmd.Parameters.AddWithValue(CStr(args(i)), args(i + 1))
            Next
            con.Open()
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>
    ''' Parameters use the same pairs as Exec; Fill opens and closes the connection itself, so no
    ''' Open call is needed.
    ''' </summary>
    Public Function Table(constr As String, sql As String, ParamArray args() As Object) As DataTable
        Using con As New SqlConnection(constr), da As New SqlDataAdapter(sql, con)
            For i = 0 To args.Length - 1 Step 2
                da.SelectCommand.Parameters.AddWithValue(CStr(args(i)), args(i + 1))
            Next
            Dim dt As New DataTable
            da.Fill(dt)
            Return dt
        End Using
    End Function
End Module
