Imports System.IO
Imports System.Security.Cryptography
Imports MySql.Data.MySqlClient
Imports System.Resources
Imports System.Data.OleDb
Imports DevExpress.XtraSplashScreen
Imports System.Net.Mail
''' <summary>
''' Runs licence and AMC activation against a remote MySQL server and, once AMC is approved,
''' rewrites the canvas value in Master_Company on the local SQL Server and on every database that
''' server lists. Each of the four request buttons checks the company details through General, fills
''' the shared fields the worker reads (TypeofLicence, Harddiskno), starts BW1 with a command string
''' and starts Timer1. AddSubGrid runs on the worker thread and reports only through the Message
''' field, which RunWorkerCompleted shows after stopping the timer. A separate password-gated button
''' applies the same canvas update without any server approval.
''' </summary>
Public Class LICENSE

    ''' <summary>
    ''' Key sent to and matched on the remote server; set by a click handler before BW1 starts and
    ''' read on the worker thread.
    ''' </summary>
    Dim TypeofLicence As String = ""
    Dim TypeofTerm As String = ""
    Dim Harddiskno As String = ""
    Dim Al As New ArrayList

    Dim AC_SENDER As String = ""
    Public PathInfo As String = ""

    Dim TypeofKey As String = ""

    Dim Message As String = ""
    ''' <summary>
    ''' Untyped counter reset to 0 on each request and incremented by Timer1 so the label shows
    ''' progress while BW1 runs.
    ''' </summary>
    Dim cnt = 0
    Dim AC_SENDER_2 As String = ""

    ''' <summary>
    ''' Polls the server for approval of a licence request already sent; RunWorkerAsync throws if
    ''' BW1 is still busy, so a second click during a request is not queued.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Import_LicenceKey.Click
        Dim GeneralResult As String = General()
        If GeneralResult <> "" Then

            Exit Sub
        End If
        cnt = 0
        ' The licence key is Sys_Security passed through Get_Security, whereas the AMC handlers
        ' send Sys_amc_Security unchanged.
        TypeofLicence = Get_Security(Sys_Security())
        Harddiskno = Sys_HardDriveNo()
        AC_SENDER = "licence.desk@mail.example"
        TypeofTerm = " Licence"
        TypeofKey = "_Licence"


        Timer1.Enabled = True

        Me.BW1.RunWorkerAsync("Activate License")
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Writes the raw Sys_Security text to the chosen file; the .dll filter only sets the
    ''' extension, and any I/O error is swallowed with no message.
    ''' </summary>
    Private Sub BTN_EXPORT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_EXPORT_LicenceKEY.Click
        Try
            Dim SaveFileDialog As New SaveFileDialog
            SaveFileDialog.Filter = "Library(*.dll)|*.dll"
            If SaveFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim SW As New StreamWriter(SaveFileDialog.FileName)
                Dim STR As String = Sys_Security()
                SW.Write(STR)
                SW.Close()
            End If

        Catch ex As Exception

        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Same preparation as the import handler, but the "License" command inserts a new pending
    ''' request instead of polling.
    ''' </summary>
    Private Sub BTN_EMAIL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_send_license_via_internet.Click
        Dim GeneralResult As String = General()
        If GeneralResult <> "" Then

            Exit Sub
        End If
        cnt = 0
        TypeofLicence = Get_Security(Sys_Security())
        Harddiskno = Sys_HardDriveNo()
        AC_SENDER = "licence.desk@mail.example"
        TypeofTerm = " Licence"
        TypeofKey = "_Licence"


        Timer1.Enabled = True

        Me.BW1.RunWorkerAsync("License")
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' e.Argument is the command string chosen by the click handler; it selects which block of
    ''' AddSubGrid runs.
    ''' </summary>
    Private Sub BW1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BW1.DoWork
        AddSubGrid(e.Argument)
    End Sub

    Private Delegate Sub AddDelegate(ByVal CMB As System.Windows.Forms.ComboBox, ByVal Value As String)

    Private List As New Hashtable
    Private PATH As String = Application.StartupPath & "\sqlcompany.telvirix"
    Private dt As DataTable

    ''' <summary>
    ''' Each of the four blocks opens its own connection and leaves its outcome in Message; a
    ''' successful activation also sets DialogResult to OK. An unknown command string leaves Message
    ''' unchanged.
    ''' </summary>
    Private Sub AddSubGrid(ByVal Value As String)
        If Value = "License" Then
            Message = ""
            Dim mydbconnection As New MySqlConnection()
            Dim StrInsert As String = ""

            Dim DT As New DataTable
            Dim Sconnectionstring As String = "server=db.licensing.example;uid=<DB_USER>;pwd=<DB_PASSWORD>;database=licence_accounts"
            Try
                mydbconnection.ConnectionString = Sconnectionstring
                mydbconnection.Open()
                ' The duplicate check depends on an exception: when no row matches, DT.Rows(0)
                ' throws, the inner Catch clears Message, and execution falls through to the
                ' INSERT.
                Try

                    Dim Str_Select_Check As String = "Select Licensekey From TELVIRIX_Users where Licensekey=@Licensekey And CompanyName=@CompanyName And City=@City  And Harddiskno=@Harddiskno "
                    Dim CMD_Select_Check As New MySqlDataAdapter(Str_Select_Check, mydbconnection)
                    CMD_Select_Check.SelectCommand.Parameters.AddWithValue("@Licensekey", TypeofLicence)
                    CMD_Select_Check.SelectCommand.Parameters.AddWithValue("@CompanyName", LCompany.Text)
                    CMD_Select_Check.SelectCommand.Parameters.AddWithValue("@City", LCity.Text)
                    CMD_Select_Check.SelectCommand.Parameters.AddWithValue("@Harddiskno", Harddiskno)
                    CMD_Select_Check.Fill(DT)
                    ' A row that matches on key, company, city and disk number means a request
                    ' already exists, so nothing is inserted.
                    If DT.Rows(0)(0) = TypeofLicence Then
                        Message = "Actvation Licence Request Already Sent"
                        Exit Sub
                    End If
                Catch ex As Exception
                    Message = ""
                End Try
                ' New requests are stored with Permission '0'; the "Activate License" block treats
                ' only a value of 1 as approved.
                StrInsert = "INSERT INTO TELVIRIX_Users (CompanyName, Phone, City, Systemname, Licensekey,Harddiskno, Permission) VALUES (@CompanyName, @Phone, @City, @Systemname, @Licensekey, @Harddiskno, '0')"
                Dim cmdInsert As New MySqlCommand(StrInsert, mydbconnection)
                cmdInsert.Parameters.AddWithValue("@CompanyName", LCompany.Text)
                cmdInsert.Parameters.AddWithValue("@Phone", LPhone.Text)
                cmdInsert.Parameters.AddWithValue("@City", LCity.Text)
                cmdInsert.Parameters.AddWithValue("@Systemname", My.Computer.Name)
                cmdInsert.Parameters.AddWithValue("@Licensekey", TypeofLicence)
                cmdInsert.Parameters.AddWithValue("@Harddiskno", Harddiskno)
                cmdInsert.ExecuteNonQuery()
                Message = "Activation Licence Request Sent"
            Catch ex As Exception
                ' Reached when the connection cannot be opened or the INSERT fails; a failed
                ' duplicate check does not lead here.
                Message = "Failed to Licence Request,Check your Internet"
            End Try

        End If
        If Value = "Activate License" Then

            Message = ""
            Dim mydbconnection As New MySqlConnection()
            Dim StrInsert As String = ""
            Dim DT As New DataTable
            Dim Sconnectionstring As String = "server=db.licensing.example;uid=<DB_USER>;pwd=<DB_PASSWORD>;database=licence_accounts"
            Try
                mydbconnection.ConnectionString = Sconnectionstring
                mydbconnection.Open()
                Try
                    ' Reads back the Permission of the row that was inserted by the "License"
                    ' block for this same key, company, city and disk number.
                    Dim Str_Select_Check As String = "Select Permission From TELVIRIX_Users where Licensekey=@Licensekey And  CompanyName=@CompanyName And City=@City  And Harddiskno=@Harddiskno "
                    Dim CMD_Select_Check As New MySqlDataAdapter(Str_Select_Check, mydbconnection)
                    CMD_Select_Check.SelectCommand.Parameters.AddWithValue("@Licensekey", TypeofLicence)
                    CMD_Select_Check.SelectCommand.Parameters.AddWithValue("@CompanyName", LCompany.Text)
                    CMD_Select_Check.SelectCommand.Parameters.AddWithValue("@City", LCity.Text)
                    CMD_Select_Check.SelectCommand.Parameters.AddWithValue("@Harddiskno", Harddiskno)
                    CMD_Select_Check.Fill(DT)
                    ' Val turns the cell into a number, so 1 or "1" approves and 0 stays pending;
                    ' with no matching row Rows(0) throws and Message is left empty, so the label
                    ' goes blank.
                    If Val(DT.Rows(0)(0)) = 1 Then
                        Message = "Licence Activatation Succeeded"
                        ' The key is persisted locally before the dialog result is set, so a form
                        ' closed with OK already has its licence written.
                        WriteSecurity(TypeofLicence)


                        ' Setting DialogResult closes a form shown modally and reports success to
                        ' the caller.
                        Me.DialogResult = DialogResult.OK
                        Exit Sub
                    Else
                        Message = "Licence Activatation Request Pending....Please Ask to TELVIRIX Administratives..."
                    End If
                Catch ex As Exception
                    Message = ""
                End Try
            Catch ex As Exception
                Message = "Failed to Licence Activate,Check your Internet"
            End Try

        End If
        ' Mirrors the "License" block against the AMC users table, using the AMC key from
        ' Sys_amc_Security.
        If Value = "AMC" Then
            Message = ""
            Dim mydbconnection As New MySqlConnection()
            Dim StrInsert As String = ""

            Dim DT As New DataTable
            Dim Sconnectionstring As String = "server=db.licensing.example;uid=<DB_USER>;pwd=<DB_PASSWORD>;database=licence_accounts"
            Try
                mydbconnection.ConnectionString = Sconnectionstring
                mydbconnection.Open()
                Try

                    Dim Str_Select_Check As String = "Select Licensekey From TELVIRIX_Amcuser where Licensekey=@Licensekey And CompanyName=@CompanyName And City=@City  And Harddiskno=@Harddiskno "
                    Dim CMD_Select_Check As New MySqlDataAdapter(Str_Select_Check, mydbconnection)
                    CMD_Select_Check.SelectCommand.Parameters.AddWithValue("@Licensekey", TypeofLicence)
                    CMD_Select_Check.SelectCommand.Parameters.AddWithValue("@CompanyName", LCompany.Text)
                    CMD_Select_Check.SelectCommand.Parameters.AddWithValue("@City", LCity.Text)
                    CMD_Select_Check.SelectCommand.Parameters.AddWithValue("@Harddiskno", Harddiskno)
                    CMD_Select_Check.Fill(DT)
                    ' As in the licence block, an empty result throws and falls through to the
                    ' INSERT.
                    If DT.Rows(0)(0) = TypeofLicence Then
                        Message = "Actvation AMC Request Already Sent"
                        Exit Sub
                    End If
                Catch ex As Exception
                    Message = ""
                End Try
                StrInsert = "INSERT INTO TELVIRIX_Amcuser (CompanyName, Phone, City, Systemname, Licensekey,Harddiskno, Permission) VALUES (@CompanyName, @Phone, @City, @Systemname, @Licensekey, @Harddiskno, '0')"
                Dim cmdInsert As New MySqlCommand(StrInsert, mydbconnection)
                cmdInsert.Parameters.AddWithValue("@CompanyName", LCompany.Text)
                cmdInsert.Parameters.AddWithValue("@Phone", LPhone.Text)
                cmdInsert.Parameters.AddWithValue("@City", LCity.Text)
                cmdInsert.Parameters.AddWithValue("@Systemname", My.Computer.Name)
                cmdInsert.Parameters.AddWithValue("@Licensekey", TypeofLicence)
                cmdInsert.Parameters.AddWithValue("@Harddiskno", Harddiskno)
                cmdInsert.ExecuteNonQuery()
                Message = "AMC Activation Request Sent"
            Catch ex As Exception
                Message = "Failed to AMC Request,Check your Internet"
            End Try

        End If
        ' Mirrors "Activate License" against the AMC table; approval updates the canvas date
        ' instead of writing a local key.
        If Value = "Activate AMC" Then

            Message = ""
            Dim mydbconnection As New MySqlConnection()
            Dim StrInsert As String = ""
            Dim DT As New DataTable
            Dim Sconnectionstring As String = "server=db.licensing.example;uid=<DB_USER>;pwd=<DB_PASSWORD>;database=licence_accounts"
            Try
                mydbconnection.ConnectionString = Sconnectionstring
                mydbconnection.Open()
                Try
                    Dim Str_Select_Check As String = "Select Permission From TELVIRIX_Amcuser where Licensekey=@Licensekey And  CompanyName=@CompanyName And City=@City  And Harddiskno=@Harddiskno "
                    Dim CMD_Select_Check As New MySqlDataAdapter(Str_Select_Check, mydbconnection)
                    CMD_Select_Check.SelectCommand.Parameters.AddWithValue("@Licensekey", TypeofLicence)
                    CMD_Select_Check.SelectCommand.Parameters.AddWithValue("@CompanyName", LCompany.Text)
                    CMD_Select_Check.SelectCommand.Parameters.AddWithValue("@City", LCity.Text)
                    CMD_Select_Check.SelectCommand.Parameters.AddWithValue("@Harddiskno", Harddiskno)
                    CMD_Select_Check.Fill(DT)
                    If Val(DT.Rows(0)(0)) = 1 Then
                        Message = "AMC Activatation Succeeded"
                        ' Update_Data must run first so that the canvas read on the next line is
                        ' the new value.
                        Update_Data()
                        ' Decodes the stored canvas into a date string that MAINFORM keeps for
                        ' later checks.
                        MAINFORM.Can_Vas_Date = Set_Date_Canvas_Reverse(Get_Canvas_Convert_Date(SingleString("Select Canvas from Master_Company Where ID=1")))
                        If MAINFORM.Can_Vas_Date.ToString <> "" Then
                            ' Days from today to the canvas date, computed by the database; for
                            ' example a canvas date 30 days ahead gives 30 and a past date gives a
                            ' negative count.
                            MAINFORM.Can_Vas_AmC_Period = SingleInteger("Select  DateDiff(day,Convert(Date,Getdate()),Convert(Date,'" + MAINFORM.Can_Vas_Date + "')) ", False)
                        Else
                            ' With no decodable date, the period is treated as zero days.
                            MAINFORM.Can_Vas_AmC_Period = 0
                        End If

                        Me.DialogResult = DialogResult.OK
                        Exit Sub
                    Else
                        Message = "AMC Activatation Request Pending....Please Ask to TELVIRIX Administratives..."
                    End If
                Catch ex As Exception
                    Message = ""
                End Try
            Catch ex As Exception
                Message = "Failed to AMC Activate,Check your Internet"
            End Try

        End If


    End Sub

    ''' <summary>
    ''' Runs on the UI thread once AddSubGrid returns; replaces the tick counter text with the final
    ''' Message.
    ''' </summary>
    Private Sub BW1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BW1.RunWorkerCompleted
        Timer1.Enabled = False
        LabelName.Text = Message
    End Sub

    ''' <summary>
    ''' After three ticks the label reads "Email Sending 3", until RunWorkerCompleted overwrites it.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        cnt = cnt + 1

        LabelName.Text = "Email Sending " & cnt
    End Sub

    ''' <summary>
    ''' Returns an empty string when the request may proceed, otherwise the error text after showing
    ''' it. Because of the ElseIf chain only the first missing field is handled per call: an empty
    ''' company is an error, and an empty city or phone is prompted for and saved to Master_company
    ''' row 1.
    ''' </summary>
    Public Function General() As String

        Dim ERR As String = ""
        If LCompany.Text = "" Then
            ERR &= "Company ;"
        ElseIf LCity.Text = "" Then
            Dim Str As String = InputBox("Enter City")
            Dim Dit As Double = Val(Str)

            ' Any non-empty city is accepted and stored both in the database and on the label, so
            ' the next call finds it filled.
            If Str.Length <> 0 Then
                ' Single quotes are doubled so the typed text stays inside the SQL string literal.
                Cmd_Execute("Update Master_company SET City='" & Str.Replace("'", "''") & "'  Where id=1")
                LCity.Text = Str
            Else
                ERR &= "City "
            End If

        ElseIf LPhone.Text = "" Then
            Dim Phone As String = InputBox("Enter Mobile No")
            Dim Dit As Double = Val(Phone)
            ' The phone is checked through its numeric value: "98765 43210" becomes 9876543210 (10
            ' digits, accepted), while "0987654321" becomes 987654321 (9 digits, rejected),
            ' because Val drops spaces and leading zeros.
            If Dit.ToString.Length = 10 Then
                Cmd_Execute("Update Master_company SET Mobile1='" & Phone.Replace("'", "''") & "'  Where id=1")
                LPhone.Text = Phone
            Else
                ERR &= "Mobile "
            End If

        End If

        If ERR <> "" Then
            MsgBox(ERR)
            Return ERR
        End If
        Return ""
    End Function
    ''' <summary>
    ''' Sends an AMC request, inserting a pending row keyed by the AMC security string.
    ''' </summary>
    Private Sub BTN_AMC_Send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_AMC_Send.Click
        Dim GeneralResult As String = General()
        If GeneralResult <> "" Then

            Exit Sub
        End If
        cnt = 0
        TypeofLicence = Sys_amc_Security()
        Harddiskno = Sys_HardDriveNo()
        AC_SENDER = "licence.desk@mail.example"
        TypeofTerm = " Licence"
        TypeofKey = "_Licence"


        Timer1.Enabled = True

        Me.BW1.RunWorkerAsync("AMC")
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Polls the server for approval of an AMC request sent earlier.
    ''' </summary>
    Private Sub BTN_Impoty_AMC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Impoty_AMC.Click
        Dim GeneralResult As String = General()
        If GeneralResult <> "" Then

            Exit Sub
        End If
        cnt = 0
        TypeofLicence = Sys_amc_Security()
        Harddiskno = Sys_HardDriveNo()
        AC_SENDER = "licence.desk@mail.example"
        TypeofTerm = " Licence"
        TypeofKey = "_Licence"


        Timer1.Enabled = True

        Me.BW1.RunWorkerAsync("Activate AMC")
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Advances the canvas value through Get_Canvas_UPDate, stores it in the local Master_Company
    ''' row 1, then repeats it in every database listed by sys.databases. Any exception stops the
    ''' loop silently, so databases after the failing one keep their old value.
    ''' </summary>
    Sub Update_Data()
        Try
            Dim Canvas As String = SingleString("Select Canvas from Master_company Where id=1")
            Dim Can_Date As String = Get_Canvas_UPDate(Canvas)
            Cmd_Execute("Update Master_Company Set canvas='" & Can_Date & "' Where ID=1")

            ' M_Constr holds a "#####" placeholder; removing it together with its semicolon gives
            ' a connection with no catalog, used only to list the databases.
            Using DTDatabase As Object = Get_SearchDB_Datatable("select Name from sys.databases", MAINFORM.M_Constr.Replace("#####;", ""))

                For I As Integer = 0 To DTDatabase.Rows.Count - 1
                    ' The placeholder is replaced with each database's Initial Catalog; the column
                    ' is added first so the following UPDATE has a column to write in databases
                    ' that lack it.
                    Cmd_SearchDB_Execute("Alter Table Master_Company Add canvas Nvarchar(100) Null", MAINFORM.M_Constr.Replace("#####", "Initial Catalog=" & DTDatabase.Rows(I).Item(0)))
                    Cmd_SearchDB_Execute("Update Master_Company Set canvas='" & Can_Date & "' Where ID=1", MAINFORM.M_Constr.Replace("#####", "Initial Catalog=" & DTDatabase.Rows(I).Item(0)))
                Next
            End Using
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills the three labels from Master_company row 1; General later prompts for any that come
    ''' back empty.
    ''' </summary>
    Private Sub LICENSE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        LCompany.Text = SingleString("Select Name from Master_company Where id=1")
        LCity.Text = SingleString("Select City from Master_company Where id=1")
        LPhone.Text = SingleString("Select Mobile1 from Master_company Where id=1")
    End Sub

    Private Sub BTNActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNActivate.Click
        Update_Data_This_Year()
    End Sub

    ''' <summary>
    ''' Requires PASSWORDFORM to return OK and its text to equal a fixed string, then applies the
    ''' same canvas update as Update_Data with no server approval. A cancelled dialog does nothing,
    ''' and errors during the update are swallowed.
    ''' </summary>
    Sub Update_Data_This_Year()
        If PASSWORDFORM.ShowDialog = DialogResult.OK Then
            If PASSWORDFORM.TextBox1.Text = "<ADMIN_PASSWORD>" Then
                Try
                    Dim Canvas As String = SingleString("Select Canvas from Master_company Where id=1")
                    Dim Can_Date As String = Set_Date_Canvas_Reverse(Get_Canvas_Convert_Date(Canvas))
                    ' The update is skipped when the decoded canvas date already equals one
                    ' specific value, which is compared in two spellings, with and without the
                    ' leading zero on the month.
                    If Can_Date <> "3/31/2019" And Can_Date <> "03/31/2019" Then
                        Dim Can_Date1 As String = Get_Canvas_UPDate(Canvas)
                        Cmd_Execute("Update Master_Company Set canvas='" & Can_Date1 & "' Where ID=1")
                        Using DTDatabase As Object = Get_SearchDB_Datatable("select Name from sys.databases", MAINFORM.M_Constr.Replace("#####;", ""))

                            For I As Integer = 0 To DTDatabase.Rows.Count - 1
                                Cmd_SearchDB_Execute("Alter Table Master_Company Add canvas Nvarchar(100) Null", MAINFORM.M_Constr.Replace("#####", "Initial Catalog=" & DTDatabase.Rows(I).Item(0)))
                                Cmd_SearchDB_Execute("Update Master_Company Set canvas='" & Can_Date1 & "' Where ID=1", MAINFORM.M_Constr.Replace("#####", "Initial Catalog=" & DTDatabase.Rows(I).Item(0)))
                            Next
                        End Using
                    End If
                Catch ex As Exception

                End Try
            Else
                MsgBox("Wrong Password!")
            End If
        Else

        End If
    End Sub
End Class
