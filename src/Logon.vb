Imports System.Data.SqlClient

''' <summary>
''' The log-in (App menu "Login"): the company database on the connection's server, user name and
''' password, checked against that database's Master_User. OK makes the chosen database the
''' connection and leaves the user in MAINFORM.Login_UserID/Name/Type for LOGINDETAILS.
''' </summary>
Public Class Logon
    Inherits Form

    Friend WithEvents CompanyTxt As New ComboBox
    Friend WithEvents UsernameTxt As New TextBox
    Friend WithEvents PasswordTxt As New TextBox
    Friend WithEvents LServer As New Label
    Friend WithEvents BTNOk As New Button
    Friend WithEvents BTNCancel As New Button

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim y As Integer = 12
        For Each pair In {Tuple.Create("Company", CType(CompanyTxt, Control)), Tuple.Create("User", CType(UsernameTxt, Control)),
                          Tuple.Create("Password", CType(PasswordTxt, Control))}
            Controls.Add(New Label With {.Text = pair.Item1, .AutoSize = True, .Location = New Point(10, y + 3)})
            pair.Item2.SetBounds(80, y, 220, 22)
            Controls.Add(pair.Item2)
            y += 30
        Next
        CompanyTxt.DropDownStyle = ComboBoxStyle.DropDownList
        PasswordTxt.UseSystemPasswordChar = True
        LServer.SetBounds(10, y + 10, 130, 20)
        LServer.AutoEllipsis = True
        BTNOk.Text = "Login"
        BTNOk.SetBounds(144, y + 6, 75, 26)
        BTNCancel.Text = "Cancel"
        BTNCancel.SetBounds(225, y + 6, 75, 26)
        Controls.AddRange({LServer, BTNOk, BTNCancel})
        SetDialogStyle(Me, "Login", New Size(312, y + 42), BTNOk, BTNCancel)
    End Sub

    ''' <summary>Lists the databases of the connection's server (system databases left out), the current one chosen.</summary>
    Private Sub Logon_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' An empty connection setting is reloaded from the saved settings before Set_Connection
        ' gets it.
        If My.Settings.ConnectionString = "" Then My.Settings.Reload()
        ' Runs before MAINFORM's server caption, database caption and M_Constr are read below.
        MAINFORM.Set_Connection(My.Settings.ConnectionString)
        LServer.Text = MAINFORM.SERVERNAME.Caption
        Dim current As String = MAINFORM.Databasename.Caption
        CompanyTxt.Items.Clear()
        If MAINFORM.M_Constr <> "" Then
            ' Connects with the "#####;" marker taken out of M_Constr, so no database is named.
            ' Any error is logged and gives an empty table, which leaves the list empty and brings
            ' up the message below.
            For Each row As DataRow In Get_SearchDB_Datatable("select Name from sys.databases order by Name", MAINFORM.M_Constr.Replace("#####;", "")).Rows
                Dim name As String = Convert.ToString(row(0))
                ' The four system databases are left out whatever the case of their names.
                If Array.IndexOf({"master", "tempdb", "model", "msdb"}, name.ToLowerInvariant()) < 0 Then CompanyTxt.Items.Add(name)
            Next
        End If
        For Each name As String In CompanyTxt.Items
            ' Chooses the list's own spelling of the current database, matched without regard to
            ' case.
            If String.Equals(name, current, StringComparison.OrdinalIgnoreCase) Then CompanyTxt.SelectedItem = name
        Next
        ' When the current database is not listed, the first company is chosen.
        If CompanyTxt.SelectedIndex < 0 AndAlso CompanyTxt.Items.Count > 0 Then CompanyTxt.SelectedIndex = 0
        ' Only a message: the dialog stays open, and OK then stops at the company check.
        If CompanyTxt.Items.Count = 0 Then MsgBox("No company on this server: set the Connection or create a New Company")
    End Sub

    Private Sub Logon_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        UsernameTxt.Select()
    End Sub

    Private Sub BTNOk_Click(sender As Object, e As EventArgs) Handles BTNOk.Click
        ' CompanyTxt is a DropDownList, so its Text is empty only when no item is chosen.
        If CompanyTxt.Text = "" Then
            MsgBox("Please choose the company")
            Exit Sub
        ElseIf UsernameTxt.Text.Trim() = "" Then
            MsgBox("Please enter the user name")
            Exit Sub
        End If
        ' The "#####" marker in M_Constr becomes "Initial Catalog=" and the chosen name, giving
        ' the connection string for that database.
        Dim cs As String = MAINFORM.M_Constr.Replace("#####", "Initial Catalog=" & CompanyTxt.Text)
        Dim users As New DataTable
        Try
            Using con As New SqlConnection(cs)
                con.Open()
                ' Every row with this user name is fetched, and the password is compared in code
                ' below. A duplicated user name succeeds with any of its passwords.
                Using da As New SqlDataAdapter("Select ID,UserName,Password,UserType From Master_User Where UserName=@UserName", con)
                    da.SelectCommand.Parameters.AddWithValue("@UserName", UsernameTxt.Text.Trim())
                    da.Fill(users)
                End Using
            End Using
        Catch ex As Exception
            ' Any failure is reported this way, whether the connection or a missing Master_User
            ' table caused it, and nothing is saved.
            MsgBox("This is not a company database: " & ex.Message)
            Exit Sub
        End Try
        ' The password must match exactly (case included).
        Dim user As DataRow = users.Rows.Cast(Of DataRow).FirstOrDefault(Function(r) String.Equals(Convert.ToString(r("Password")), PasswordTxt.Text, StringComparison.Ordinal))
        ' One message covers both an unknown name and a wrong password.
        If user Is Nothing Then
            MsgBox("Invalid user name or password")
            PasswordTxt.Clear()
            PasswordTxt.Select()
            Exit Sub
        End If
        ' Saved before ConClosed, so the next Con_Open reads this string and opens the shared
        ' connection on the new database.
        My.Settings.ConnectionString = cs
        My.Settings.Save()
        General_Class.ConClosed()
        MAINFORM.Set_Connection(cs)
        MAINFORM.Login_UserID = CInt(user("ID"))
        MAINFORM.Login_UserName = Convert.ToString(user("UserName"))
        MAINFORM.Login_UserType = Convert.ToString(user("UserType"))
        ' Only this success path sets OK, which closes the modal dialog.
        DialogResult = DialogResult.OK
    End Sub

End Class
