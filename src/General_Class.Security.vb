Imports System.Data.SqlClient
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports MySql.Data.MySqlClient

''' <summary>
''' The licence and trial helpers of the login (MAINFORM.LOGIN_MENU_CLICK) and of the LICENSE form.
''' Only the licence server grants a licence: LICENSE sends the request key (Get_Security) and,
''' once the server has set Permission to 1, stores it with WriteSecurity. No key is made here, and
''' CheckSecurity asks the server again, so nothing local can stand in for an activation.
''' </summary>
Partial Module General_Class

    ''' <summary>The licence server named in LICENSE.vb.</summary>
    Private Const LicenceServer As String = "server=db.licensing.example;uid=<DB_USER>;pwd=<DB_PASSWORD>;database=licence_accounts;Connection Timeout=10"

    ''' <summary>Where WriteSecurity keeps the activated key.</summary>
    Private Function LicenceFile() As String
        Return Path.Combine(Application.StartupPath, "licence.telvirix")
    End Function

    ''' <summary>SHA-256 of the text, upper-case hex in groups of five: "1A2B3-C4D5E-...".</summary>
    Private Function Digest(Text As String, Groups As Integer) As String
        Dim hex As String
        Using sha As SHA256 = SHA256.Create()
            hex = BitConverter.ToString(sha.ComputeHash(Encoding.UTF8.GetBytes(Text))).Replace("-", "")
        End Using
        Dim parts As New List(Of String)
        For i As Integer = 0 To Groups - 1
            parts.Add(hex.Substring(i * 5, 5))
        Next
        Return String.Join("-", parts)
    End Function

    ''' <summary>This machine's disk/installation number: the machine id where the system has one, else the computer name.</summary>
    Public Function Sys_HardDriveNo() As String
        For Each f As String In {"/etc/machine-id", "/var/lib/dbus/machine-id"}
            Try
                If File.Exists(f) Then
                    Dim id As String = File.ReadAllText(f).Trim()
                    If id <> "" Then Return id.ToUpperInvariant()
                End If
            Catch ex As Exception
            End Try
        Next
        Return Environment.MachineName.ToUpperInvariant()
    End Function

    ''' <summary>The machine request code the user exports or sends (computer name and disk number).</summary>
    Public Function Sys_Security() As String
        Return Digest("SYS|" & Environment.MachineName.ToUpperInvariant() & "|" & Sys_HardDriveNo(), 4)
    End Function

    ''' <summary>The AMC request code: the machine code with the school's name.</summary>
    Public Function Sys_amc_Security() As String
        Return "AMC-" & Digest("AMC|" & Sys_Security() & "|" & SingleString("Select Name From Master_Company Where ID=1").ToUpperInvariant(), 4)
    End Function

    ''' <summary>The key under which the licence server files this machine's request.</summary>
    Public Function Get_Security(RequestCode As String) As String
        Return Digest("KEY|" & RequestCode, 5)
    End Function

    ''' <summary>Stores the key that the licence server has granted (LICENSE, after Permission=1).</summary>
    Public Sub WriteSecurity(LicenceKey As String)
        Try
            File.WriteAllText(LicenceFile(), LicenceKey)
        Catch ex As Exception
            Error_Update(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' True only when a key stored by WriteSecurity belongs to this machine and the licence server
    ''' still grants it. Without a stored key, or when the server can't be reached, it is False.
    ''' </summary>
    Public Function CheckSecurity() As Boolean
        Dim key As String = ""
        Try
            If File.Exists(LicenceFile()) Then key = File.ReadAllText(LicenceFile()).Trim()
        Catch ex As Exception
        End Try
        If key = "" OrElse key <> Get_Security(Sys_Security()) Then Return False
        Try
            Using con As New MySqlConnection(LicenceServer)
                con.Open()
                Using cmd As New MySqlCommand("Select Permission From TELVIRIX_Users Where Licensekey=@Licensekey And Harddiskno=@Harddiskno", con)
                    cmd.Parameters.AddWithValue("@Licensekey", key)
                    cmd.Parameters.AddWithValue("@Harddiskno", Sys_HardDriveNo())
                    Return Val(Convert.ToString(cmd.ExecuteScalar())) = 1
                End Using
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' True while the trial runs, False once it is over. The trial is the school's first financial
    ''' year: one year from the earliest Master_Company.Startdate among the company databases on the
    ''' server (a new year's database does not start it again), counted by the server's date. A
    ''' start that can't be read, or one later than today, counts as over.
    ''' </summary>
    Public Function Find_TrialExpired() As Boolean
        Dim today As Object = Quiet_Value("Select GetDate()", My.Settings.ConnectionString)
        Dim start As Date = Trial_Start()
        If today Is Nothing OrElse start = Date.MinValue Then Return False
        Dim day As Date = CDate(today).Date
        Return start <= day AndAlso day < start.AddYears(1)
    End Function

    ''' <summary>The earliest Master_Company.Startdate of this database and of every database on the server (Date.MinValue when none).</summary>
    Private Function Trial_Start() As Date
        Dim found As Date = Date.MinValue
        Dim sources As New List(Of String) From {My.Settings.ConnectionString}
        If MAINFORM.M_Constr <> "" Then
            For Each row As DataRow In Get_SearchDB_Datatable("select Name from sys.databases", MAINFORM.M_Constr.Replace("#####;", "")).Rows
                Dim name As String = Convert.ToString(row(0))
                If Array.IndexOf({"master", "tempdb", "model", "msdb"}, name.ToLowerInvariant()) < 0 Then
                    sources.Add(MAINFORM.M_Constr.Replace("#####", "Initial Catalog=" & name))
                End If
            Next
        End If
        For Each cs As String In sources
            Dim v As Object = Quiet_Value("Select Min(Startdate) From Master_Company", cs)
            If v IsNot Nothing AndAlso IsDate(v) Then
                Dim d As Date = CDate(v).Date
                If found = Date.MinValue OrElse d < found Then found = d
            End If
        Next
        Return found
    End Function

    ''' <summary>First value of a query on the given connection, Nothing on NULL or any error (databases without the table are skipped silently).</summary>
    Private Function Quiet_Value(sql As String, ConnectionString As String) As Object
        Try
            Using con As New SqlConnection(ConnectionString)
                con.Open()
                Using cmd As New SqlCommand(sql, con)
                    Dim v As Object = cmd.ExecuteScalar()
                    If v Is Nothing OrElse IsDBNull(v) Then Return Nothing
                    Return v
                End Using
            End Using
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ' Master_Company.Canvas holds the AMC end date in an encoding that is not part of this code.
    ' These three helpers neither read nor make it: an AMC date they can't verify counts as no AMC
    ' (LICENSE then works out 0 days), and no Canvas value ever extends anything.

    ''' <summary>The date a Canvas value stands for: "" (it can't be verified here).</summary>
    Public Function Get_Canvas_Convert_Date(Canvas As String) As String
        Return ""
    End Function

    ''' <summary>The date text in M/d/yyyy form, as LICENSE compares and converts it; "" for anything that isn't a date.</summary>
    Public Function Set_Date_Canvas_Reverse(DateText As String) As String
        If String.IsNullOrEmpty(DateText) OrElse Not IsDate(DateText) Then Return ""
        Return CDate(DateText).ToString("M/d/yyyy", Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>The next Canvas value: the same one, since no new AMC date can be made here.</summary>
    Public Function Get_Canvas_UPDate(Canvas As String) As String
        Return Canvas
    End Function

End Module
