Imports System.IO
Imports DevExpress.XtraBars
Imports VelroVex

''' <summary>The App menu's settings: general options, users, user rights and SMS, each opened from its item as MAINFORM opens it.</summary>
Public Class SettingsTests
    ''' <summary>
    ''' Logging in once gives the connection string that every test here uses for its direct
    ''' database checks. Each test still calls Session.LogIn itself first and ignores the returned
    ''' string.
    ''' </summary>
    Private Shared ReadOnly Con As String = Session.LogIn("SET2627")

    ''' <summary>
    ''' Looks an option up by the key in the grid's first cell. First throws if no row has that key,
    ''' so a renamed option fails the test before anything is saved. Casting to GENERALOPTION means
    ''' only that form can be passed.
    ''' </summary>
    Private Shared Function OptionRow(f As Form, key As String) As DataGridViewRow
        Return CType(f, GENERALOPTION).OptionsGrid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = key)
    End Function

    ''' <summary>Clicks after the dialog handler returns, so that message boxes the click shows get answered.</summary>
    Private Shared Sub Later(f As Form, act As Action)
        f.BeginInvoke(act)
    End Sub

    ''' <summary>
    ''' Sets two options, marks DEFAULT_UNIT as kept on this computer, saves, then reloads settings.
    ''' Both values come back, yet General_Settings holds no DEFAULT_UNIT row.
    ''' </summary>
    <Fact>
    Public Sub OptionSavedIsReadBackByLoadSettings()
        Session.LogIn("SET2627")
        ' Deleted in Finally, whether or not the asserts pass, so that settings loaded by later
        ' tests do not pick up what this one saved.
        Dim file = Path.Combine(Application.StartupPath, "zgeneraloption.telvirix")
        Try
            Ui.OnDialog("GENERALOPTION", Sub(f)
                                             ' The value is written to the second cell by index,
                                             ' while the Local flag is reached by its column name.
                                             OptionRow(f, "SERIALNO_RECEIPT_BILL").Cells(1).Value = "1"
                                             OptionRow(f, "DEFAULT_UNIT").Cells(1).Value = "5"
                                             OptionRow(f, "DEFAULT_UNIT").Cells("Local").Value = True
                                             Later(f, Sub() CType(f, GENERALOPTION).BTNSave.PerformClick())
                                         End Sub)
            ' Opening the dialog from its menu item runs the handler registered above. The asserts
            ' run only after the click returns.
            Main.Menu_GeneralOption.PerformClick()
            ' LOADSETTINGS fills GENERAL_OPTIONS_1 again, so the asserts check what was stored
            ' rather than what the grid held.
            Main.LOADSETTINGS()
            Assert.Equal("1", Main.GENERAL_OPTIONS_1("SERIALNO_RECEIPT_BILL"))
            Assert.Equal("5", Main.GENERAL_OPTIONS_1("DEFAULT_UNIT"))
            ' Zero rows: the DEFAULT_UNIT value marked Local was not written to the table, even
            ' though LOADSETTINGS still returned it.
            Assert.Equal(0, Db.Table(Con, "Select * From General_Settings Where Description='DEFAULT_UNIT'").Rows.Count)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    ''' <summary>
    ''' Marks a value containing a comma as Local and saves. The save must be refused with a message
    ''' naming the option, and SECONDARY in the table must still read S.
    ''' </summary>
    <Fact>
    Public Sub OptionKeptOnThisComputerRefusesASeparatorInItsValue()
        Session.LogIn("SET2627")
        Ui.OnDialog("GENERALOPTION", Sub(f)
                                         OptionRow(f, "SECONDARY").Cells(1).Value = "S,2"
                                         OptionRow(f, "SECONDARY").Cells("Local").Value = True
                                         Later(f, Sub()
                                                      CType(f, GENERALOPTION).BTNSave.PerformClick()
                                                      ' Close ends the dialog whether the save was
                                                      ' accepted or refused, so the menu click below can
                                                      ' return.
                                                      f.Close()
                                                  End Sub)
                                     End Sub)
        Main.Menu_GeneralOption.PerformClick()
        ' Contains compares whole message texts, so the wording must match exactly, including the
        ' two quoted separators.
        Assert.Contains("SECONDARY: a value kept on this computer cannot contain "","" or ""~""", Ui.Messages)
        Assert.Equal("S", Db.Table(Con, "Select Value1 From General_Settings Where Description='SECONDARY'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub UserAddedCanLogIn()
        Session.LogIn("SET2627")
        Ui.OnDialog("frmUsers", Sub(f)
                                    Dim u = CType(f, frmUsers)
                                    u.UsernameTxt.Text = "KAVYA" : u.PasswordTxt.Text = "k4vya" : u.UsertypeCmb.SelectedItem = "school"
                                    Later(f, Sub()
                                                 u.BTNSave.PerformClick()
                                                 f.Close()
                                             End Sub)
                                End Sub)
        Main.Menu_Users.PerformClick()
        Ui.OnDialog("Logon", Sub(f)
                                 Dim l = CType(f, Logon)
                                 l.UsernameTxt.Text = "KAVYA" : l.PasswordTxt.Text = "k4vya"
                                 Later(f, Sub() l.BTNOk.PerformClick())
                             End Sub)
        Main.Menu_Login.PerformClick()
        ' These captions are the main window's record of who is logged in, set by the log-on that
        ' the OK click performs.
        Assert.Equal("KAVYA", Main.Username.Caption)
        Assert.Equal("school", Main.Usertype.Caption)
    End Sub

    <Fact>
    Public Sub UsersRefuseADuplicateNameAndKeepTheLastAdmin()
        Session.LogIn("SET2627")
        Ui.OnDialog("frmUsers", Sub(f)
                                    Dim u = CType(f, frmUsers)
                                    u.UsernameTxt.Text = "admin" : u.UsertypeCmb.SelectedItem = "bus"
                                    Later(f, Sub()
                                                 u.BTNSave.PerformClick()
                                                 ' Show_User gets the grid index of the ADMIN row,
                                                 ' which makes that user the one the delete below
                                                 ' acts on.
                                                 u.Show_User(u.UsersGrid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "ADMIN").Index)
                                                 u.BTNDelete.PerformClick()
                                                 f.Close()
                                             End Sub)
                                End Sub)
        Main.Menu_Users.PerformClick()
        ' The assert compares the whole sequence, so these two texts must be the only messages, in
        ' this order.
        Assert.Equal({"The user admin already exists", "This is the only ADMIN user: it cannot be deleted"}, Ui.Messages)
        ' Exactly one ADMIN row still exists after the refused delete.
        Assert.Equal(1, Db.Table(Con, "Select * From Master_User Where UserType='ADMIN'").Rows.Count)
    End Sub

    <Fact>
    Public Sub RightRemovedHidesItsItemAtThatUsersLogIn()
        Session.LogIn("SET2627")
        Ui.OnDialog("USERRIGHTS", Sub(f)
                                      Dim r = CType(f, USERRIGHTS)
                                      r.UsertypeCmb.SelectedItem = "bus"
                                      ' ItemNames must list the items in the same order as
                                      ' RightsList, because IndexOf on one gives the index used on
                                      ' the other.
                                      r.RightsList.SetItemChecked(r.ItemNames.IndexOf("FE_FEES_RECEIPT"), False)
                                      ' Unchecks each entry whose text starts with "Library: ",
                                      ' covering every Library item.
                                      For i = 0 To r.RightsList.Items.Count - 1
                                          If CStr(r.RightsList.Items(i)).StartsWith("Library: ") Then r.RightsList.SetItemChecked(i, False)
                                      Next
                                      Later(f, Sub()
                                                   r.BTNSave.PerformClick()
                                                   f.Close()
                                               End Sub)
                                  End Sub)
        Main.Menu_Usersettings.PerformClick()
        Db.Exec(Con, "Insert Into Master_User (UserName, Password, UserType) Values ('RAJU', 'r', 'bus')")
        ' Main's log-in fields are set directly, as a successful log-on would set them.
        ' LOGINDETAILS then applies that user type's rights to the ribbon.
        Main.Login_UserID = 2 : Main.Login_UserName = "RAJU" : Main.Login_UserType = "bus"
        Main.LOGINDETAILS()
        Assert.Equal(BarItemVisibility.Never, Main.FE_FEES_RECEIPT.Visibility)
        ' Another item on the Fees page stays visible, so only the unchecked right is hidden.
        Assert.Equal(BarItemVisibility.Always, Main.FE_OPENING_RECEIPT.Visibility)
        ' With every Library item unchecked, the whole page is hidden. The Fees page keeps a
        ' visible item, so it stays.
        Assert.False(Main.RBN_LIBRARY.Visible)
        Assert.True(Main.RBN_FEES.Visible)
        ' A new log-in reapplies rights, so nothing hidden for the bus user carries over to the
        ' session user.
        Session.LogIn("SET2627")
        Assert.Equal(BarItemVisibility.Always, Main.FE_FEES_RECEIPT.Visibility)
        Assert.True(Main.RBN_LIBRARY.Visible)
    End Sub

    <Fact>
    Public Sub ReceiptAndAbsenceSmsReachTheGatewayNamedInSmsSettings()
        Session.LogIn("SET2627")
        ' The process ID in the name keeps test runs in separate processes from sharing one log.
        Dim log = Path.Combine(Path.GetTempPath(), "velrovex-sms-" & Process.GetCurrentProcess().Id & ".log")
        Dim port As Integer
        Using gateway = StartGateway(log, port)
            Ui.OnDialog("frmSMSSETTINGS", Sub(f)
                                              Dim s = CType(f, frmSMSSETTINGS)
                                              ' Send_sms fills #MOBILE#, #SENDER# and #MESSAGE#
                                              ' into this address. The gateway records each query
                                              ' field it receives.
                                              s.GatewayTxt.Text = "http://127.0.0.1:" & port & "/sms?to=#MOBILE#&from=#SENDER#&text=#MESSAGE#"
                                              s.SenderTxt.Text = "VVSCH"
                                              s.ReceiptTxt.Text = "Received #AMOUNT# for #NAME# (#ADMISSIONNO#), receipt #VNO#, balance #BALANCE#"
                                              s.AttendanceTxt.Text = "#NAME# is absent on #DATE#"
                                              Later(f, Sub() s.BTNSave.PerformClick())
                                          End Sub)
            Main.Menu_SMS_Settings.PerformClick()
            Db.Exec(Con, "Insert Into Master_Student (AdmissionNo, Name, Phone) Values ('S9', 'Meena', '9000000009')")
            Dim student = Db.Table(Con, "Select ID From Master_Student Where AdmissionNo='S9'").Rows(0)(0)
            ' The fee row starts at 1500 owed. The 500 receipt below leaves the balance of 1000
            ' that the message reports.
            Db.Exec(Con, "Insert Into Master_StudentClassfees (Student, Amount, Balance) Values (@s, 1500, 1500)", "@s", student)
            Dim fees = Db.Table(Con, "Select ID From Master_StudentClassfees Where Student=@s", "@s", student).Rows(0)(0)
            Db.Exec(Con, "Insert Into Feesreceipt_Header (VNo, Date, Student, Amount) Values ('SMS-1', @d, @s, 500)", "@s", student, "@d", Session.YearStart())
            Db.Exec(Con, "Insert Into Feesreceipt_Body (VNo, Studentfees, Amount, Student) Values ('SMS-1', @f, 500, @s)", "@f", fees, "@s", student)
            Db.Exec(Con, "Insert Into Studentattendance_Body (Student, Status, Date) Values (@s, 0, @d)", "@s", student, "@d", Session.YearStart())
            Dim absence = Db.Table(Con, "Select ID From Studentattendance_Body Where Student=@s", "@s", student).Rows(0)(0)
            ' As the receipt screens (after saving a new receipt, then an edit) and the attendance screen call it.
            Assert.True(General_Class.Send_sms("Feesreceipt_1", "insert", "SMS-1"))
            ' An update sends nothing and returns False. The log's two-line assert confirms it
            ' added no request.
            Assert.False(General_Class.Send_sms("Feesreceipt_1", "update", "SMS-1"))
            Assert.True(General_Class.Send_sms("ATTENDANCE", "INSERT", absence))
            ' Drops everything up to and including each line's first tab, keeping the query
            ' fields. A line with no tab gives IndexOf −1, so Substring(0) keeps it whole.
            Dim lines = File.ReadAllLines(log).Select(Function(l) l.Substring(l.IndexOf(vbTab) + 1)).ToArray()
            ' Amounts appear with two decimals, so 500 becomes 500.00 and the balance 1500 − 500
            ' becomes 1000.00. The absence date appears as dd/MM/yyyy.
            Assert.Equal({"to=9000000009" & vbTab & "from=VVSCH" & vbTab & "text=Received 500.00 for Meena (S9), receipt SMS-1, balance 1000.00",
                          "to=9000000009" & vbTab & "from=VVSCH" & vbTab & "text=Meena is absent on " & Session.YearStart().ToString("dd/MM/yyyy")}, lines)
        End Using
    End Sub

    <Fact>
    Public Sub SmsSettingsRefuseAGatewayAddressWithoutTheMessage()
        Session.LogIn("SET2627")
        Ui.OnDialog("frmSMSSETTINGS", Sub(f)
                                          Dim s = CType(f, frmSMSSETTINGS)
                                          s.GatewayTxt.Text = "http://127.0.0.1:8725/sms?to=#MOBILE#"
                                          Later(f, Sub()
                                                       s.BTNSave.PerformClick()
                                                       f.Close()
                                                   End Sub)
                                      End Sub)
        Main.Menu_SMS_Settings.PerformClick()
        Assert.Single(Ui.Messages)
        Assert.Equal(0, Db.Table(Con, "Select * From General_Settings Where Description='SMS_GATEWAY' And Value1 Like '%8725%'").Rows.Count)
    End Sub

    ''' <summary>Builds and starts the SMS gateway stand-in (stubs/SmsGateway) on a free port, recording to log; disposing stops it.</summary>
    Private Shared Function StartGateway(log As String, ByRef port As Integer) As IDisposable
        ' Starts at the test binaries' folder and climbs until a parent holds stubs/SmsGateway.
        Dim root = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        ' If no ancestor has that folder, Parent eventually returns Nothing and the next FullName
        ' throws, ending the test.
        Do Until Directory.Exists(Path.Combine(root.FullName, "stubs", "SmsGateway")) : root = root.Parent : Loop
        Dim out = Path.Combine(Path.GetTempPath(), "velrovex-smsgateway-" & Process.GetCurrentProcess().Id)
        ' Builds the gateway project quietly into a temporary folder named by process ID. Its
        ' standard output is redirected so a failed build can be reported.
        Using build = Process.Start(New ProcessStartInfo("dotnet", "build """ & Path.Combine(root.FullName, "stubs", "SmsGateway") & """ -o """ & out & """ -nologo -v q") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' The output is read to its end before WaitForExit, so a full output buffer cannot
            ' block the build while the test waits for it.
            Dim output = build.StandardOutput.ReadToEnd()
            build.WaitForExit()
            ' A nonzero exit code fails the test, with the build output as the failure message.
            Assert.True(build.ExitCode = 0, output)
        End Using
        Dim free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        ' Binding to port 0 lets the system choose a free port. Stopping the listener releases it
        ' for the gateway to take.
        free.Start() : port = CType(free.LocalEndpoint, Net.IPEndPoint).Port : free.Stop()
        ' Deleting any old log means the later read sees only this run's requests.
        IO.File.Delete(log)
        Dim gateway = Process.Start(New ProcessStartInfo("dotnet", """" & Path.Combine(out, "SmsGateway.dll") & """ " & port & " """ & log & """") With {.UseShellExecute = False})
        ' Tries to connect up to 100 times, 100 ms apart (about ten seconds), until the gateway
        ' accepts. If it never does, the loop just ends and the sends fail later.
        For i = 1 To 100
            Try
                Using c As New Net.Sockets.TcpClient("127.0.0.1", port)
                End Using
                Exit For
            Catch ex As Net.Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Return New Stopper(gateway)
    End Function

    ''' <summary>
    ''' Wraps the gateway process so that the Using block in the SMS test ends it.
    ''' </summary>
    Private Class Stopper
        Implements IDisposable
        Private ReadOnly Gateway As Process
        Public Sub New(p As Process)
            Gateway = p
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            ' Kills the gateway only if it is still running, then releases the Process object
            ' either way.
            If Not Gateway.HasExited Then Gateway.Kill()
            Gateway.Dispose()
        End Sub
    End Class
End Class
