Imports System.Data.SqlClient

''' <summary>
''' The database connection (App menu "Connection"): server, database and sign-in (Windows or SQL
''' Server login). OK tries the connection, then saves it to My.Settings.ConnectionString and makes
''' it MAINFORM's connection (M_Constr and the SERVERNAME/Databasename captions).
''' </summary>
Public Class Connection
    Inherits Form

    Friend WithEvents ServerTxt As New ComboBox
    ''' <summary>
    ''' The DropDownList style set in InitializeComponent limits this box to the two sign-in
    ''' constants below, and other methods compare its Text against them.
    ''' </summary>
    Friend WithEvents AuthenticationTxt As New ComboBox
    Friend WithEvents LoginTxt As New TextBox
    Friend WithEvents PasswordTxt As New TextBox
    Friend WithEvents DatabaseTxt As New ComboBox
    Friend WithEvents BTNTest As New Button
    Friend WithEvents BTNOk As New Button
    Friend WithEvents BTNCancel As New Button

    ''' <summary>
    ''' These strings serve both as the list items and as the values tested in SelectedIndexChanged
    ''' and Built_Connection, so editing one changes both uses.
    ''' </summary>
    Private Const WindowsSignIn As String = "Windows Authentication"
    Private Const SqlSignIn As String = "SQL Server Authentication"

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim y As Integer = 12
        For Each pair In {Tuple.Create("Server", CType(ServerTxt, Control)), Tuple.Create("Sign-in", CType(AuthenticationTxt, Control)),
                          Tuple.Create("Login", CType(LoginTxt, Control)), Tuple.Create("Password", CType(PasswordTxt, Control)),
                          Tuple.Create("Database", CType(DatabaseTxt, Control))}
            Controls.Add(New Label With {.Text = pair.Item1, .AutoSize = True, .Location = New Point(10, y + 3)})
            pair.Item2.SetBounds(90, y, 250, 22)
            Controls.Add(pair.Item2)
            y += 30
        Next
        ServerTxt.Items.AddRange({"127.0.0.1", "(local)", Environment.MachineName, Environment.MachineName & "\SQLEXPRESS"})
        AuthenticationTxt.DropDownStyle = ComboBoxStyle.DropDownList
        AuthenticationTxt.Items.AddRange({WindowsSignIn, SqlSignIn})
        PasswordTxt.UseSystemPasswordChar = True
        BTNTest.Text = "Test"
        BTNTest.SetBounds(10, y + 6, 75, 26)
        BTNOk.Text = "OK"
        BTNOk.SetBounds(184, y + 6, 75, 26)
        BTNCancel.Text = "Cancel"
        BTNCancel.SetBounds(265, y + 6, 75, 26)
        Controls.AddRange({BTNTest, BTNOk, BTNCancel})
        SetDialogStyle(Me, "Connection", New Size(352, y + 42), BTNOk, BTNCancel)
    End Sub

    Private Sub Connection_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Defaults are set first, so an empty or unparsable saved string still leaves Windows
        ' sign-in to 127.0.0.1.
        AuthenticationTxt.SelectedItem = WindowsSignIn
        ServerTxt.Text = "127.0.0.1"
        Try
            ' A malformed saved string throws here, and the empty Catch keeps the defaults set
            ' above.
            Dim csb As New SqlConnectionStringBuilder(My.Settings.ConnectionString)
            If csb.DataSource <> "" Then ServerTxt.Text = csb.DataSource
            DatabaseTxt.Text = csb.InitialCatalog
            ' SQL login is chosen only when the saved string has a user ID and no integrated
            ' security; otherwise Windows sign-in stays selected.
            If Not csb.IntegratedSecurity AndAlso csb.UserID <> "" Then
                AuthenticationTxt.SelectedItem = SqlSignIn
                LoginTxt.Text = csb.UserID
                PasswordTxt.Text = csb.Password
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub AuthenticationTxt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AuthenticationTxt.SelectedIndexChanged
        ' Setting SelectedItem in Connection_Load raises this handler too, so the login boxes
        ' start disabled for Windows sign-in.
        Dim sqlLogin As Boolean = AuthenticationTxt.Text = SqlSignIn
        LoginTxt.Enabled = sqlLogin
        PasswordTxt.Enabled = sqlLogin
    End Sub

    ''' <summary>The connection string of the entries; Database empty means master.</summary>
    Public Function Built_Connection() As String
        Dim csb As New SqlConnectionStringBuilder
        csb.DataSource = ServerTxt.Text.Trim()
        ' An empty Database entry becomes master; for example, server "(local)" with no database
        ' gives Initial Catalog=master.
        csb.InitialCatalog = If(DatabaseTxt.Text.Trim() = "", "master", DatabaseTxt.Text.Trim())
        If AuthenticationTxt.Text = SqlSignIn Then
            csb.UserID = LoginTxt.Text.Trim()
            csb.Password = PasswordTxt.Text
        Else
            csb.IntegratedSecurity = True
        End If
        Return csb.ConnectionString
    End Function

    ''' <summary>Opens the connection; "" when it works, else the error.</summary>
    Private Function Try_Connection(ConnectionString As String) As String
        Try
            ' Using disposes the connection right after Open, so this only checks that the server
            ' accepts the sign-in.
            Using con As New SqlConnection(ConnectionString)
                con.Open()
            End Using
            Return ""
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    ''' <summary>Lists the server's databases when the list opens.</summary>
    Private Sub DatabaseTxt_DropDown(sender As Object, e As EventArgs) Handles DatabaseTxt.DropDown
        ' The typed name is kept aside and put back after the list is refilled, so reloading the
        ' items does not replace the user's entry.
        Dim typed As String = DatabaseTxt.Text
        DatabaseTxt.Items.Clear()
        If ServerTxt.Text.Trim() = "" Then Exit Sub
        Dim csb As New SqlConnectionStringBuilder(Built_Connection())
        ' The list is read through master, so it works even when the typed database does not exist
        ' yet.
        csb.InitialCatalog = "master"
        Cursor = Cursors.WaitCursor
        For Each row As DataRow In Get_SearchDB_Datatable("select Name from sys.databases order by Name", csb.ConnectionString).Rows
            DatabaseTxt.Items.Add(Convert.ToString(row(0)))
        Next
        Cursor = Cursors.Default
        DatabaseTxt.Text = typed
    End Sub

    Private Sub BTNTest_Click(sender As Object, e As EventArgs) Handles BTNTest.Click
        Dim message As String = Try_Connection(Built_Connection())
        MsgBox(If(message = "", "Connection succeeded", "Connection failed: " & message))
    End Sub

    Private Sub BTNOk_Click(sender As Object, e As EventArgs) Handles BTNOk.Click
        If ServerTxt.Text.Trim() = "" Then
            MsgBox("Please enter the server")
            Exit Sub
        End If
        ' The entries are tested before anything is saved, so a failing connection leaves the
        ' stored setting and MAINFORM unchanged.
        Dim cs As String = Built_Connection()
        Dim message As String = Try_Connection(cs)
        If message <> "" Then
            MsgBox("Connection failed: " & message)
            Exit Sub
        End If
        My.Settings.ConnectionString = cs
        My.Settings.Save()
        ' The current shared connection is closed before MAINFORM switches to the new string.
        General_Class.ConClosed()
        MAINFORM.Set_Connection(cs)
        DialogResult = DialogResult.OK
    End Sub

End Class
