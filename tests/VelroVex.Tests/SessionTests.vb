Imports System.IO
Imports VelroVex

''' <summary>The session jobs through MAINFORM's own items: connection, log-in continuing the trial, a wrong
''' password, the licence refusal once the trial is over, log-out, a new company and its edit, backup and help.</summary>
Public Class SessionTests
    Private Const DbName As String = "SES2627"

    ''' <summary>Starts logged out on the database, then App menu "Login" with the Logon dialog filled; answers queue the message boxes.</summary>
    Private Shared Sub LogInThroughMenu(db As String, password As String, ParamArray answers() As DialogResult)
        ' Session.LogIn restores the database and sets the connection. Logging out then makes the
        ' menu log-in start from no session.
        VelroVex.My.MySettings.Default.ConnectionString = Session.LogIn(db)
        Main.LOGOUTDETAILS()
        ' Answers are queued before the click. The tests pass Yes for the trial question.
        For Each a In answers
            Ui.Answers.Enqueue(a)
        Next
        Ui.OnDialog("Logon", Sub(f)
                                 Dim l = CType(f, Logon)
                                 ' The database is chosen case-insensitively from the dialog's
                                 ' list; First throws when it is missing.
                                 l.CompanyTxt.SelectedItem = l.CompanyTxt.Items.Cast(Of String).First(Function(n) String.Equals(n, db, StringComparison.OrdinalIgnoreCase))
                                 l.UsernameTxt.Text = "ADMIN" : l.PasswordTxt.Text = password
                                 l.BTNOk.PerformClick()
                             End Sub)
        Main.Menu_Login.PerformClick()
    End Sub

    ''' <summary>Runs a click after the dialog handler returns, so the message box it opens is answered too.</summary>
    Private Shared Sub Later(f As Control, click As Action)
        ' BeginInvoke runs the click only after the dialog handler returns, so message boxes
        ' opened by the click are handled too.
        f.BeginInvoke(click)
    End Sub

    Private Shared Function FindButton(parent As Control, text As String) As Button
        For Each c As Control In parent.Controls
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = text Then Return DirectCast(c, Button)
            Dim inner = FindButton(c, text)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub ConnectionIsSavedAndShown()
        Session.LogIn(DbName)
        Ui.OnDialog("Connection", Sub(f)
                                      Dim c = CType(f, Connection)
                                      c.ServerTxt.Text = Db.Server : c.DatabaseTxt.Text = DbName
                                      c.BTNOk.PerformClick()
                                  End Sub)
        Main.Menu_Connection.PerformClick()
        ' The saved connection string must now name the chosen database.
        Assert.Contains("Initial Catalog=" & DbName, VelroVex.My.MySettings.Default.ConnectionString)
        Assert.Equal("#####;Data Source=" & Db.Server & ";Integrated Security=True", Main.M_Constr)
        Assert.Equal(Db.Server, Main.SERVERNAME.Caption)
        Assert.Equal(DbName, Main.Databasename.Caption)
    End Sub

    <Fact>
    Public Sub AdminLogsInContinuingTheTrial()
        ' Yes answers the trial question, so the log-in goes on.
        LogInThroughMenu(DbName, "admin", DialogResult.Yes)
        Assert.Contains("Will You Continue Trial Version?", Ui.Messages)
        Assert.False(General_Class.CheckSecurity())
        Assert.Equal("ADMIN", Main.Username.Caption)
        Assert.Equal(1, CInt(Main.Username.Tag))
        Assert.Equal("ADMIN", Main.Usertype.Caption)
        ' The financial year is the start year and the next one joined by a hyphen.
        Dim year = Session.YearStart().Year & "-" & (Session.YearStart().Year + 1)
        Assert.Equal(year, Main.FinancialYear)
        Assert.Equal(year, CStr(Main.Usertype.Tag))
        Assert.Equal("SAMPLE HIGHER SECONDARY SCHOOL", Main.CompanyName.Caption)
        ' The case is ignored because the caption's database name may differ in case from the one
        ' restored.
        Assert.Equal(DbName, Main.Databasename.Caption, ignoreCase:=True)
        Assert.True(Main.RBN_SCHOOL.Visible)
        Assert.NotEmpty(Main.GENERAL_OPTIONS_1)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        ' The database is made current without logging in, and LOGOUTDETAILS clears any session
        ' left by earlier tests.
        Session.School(DbName)
        Ui.Reset()
        Main.LOGOUTDETAILS()
        Ui.OnDialog("Logon", Sub(f)
                                 Dim l = CType(f, Logon)
                                 ' "Admin" differs from the accepted "admin" only in case, so the
                                 ' refusal shows that case counts.
                                 l.UsernameTxt.Text = "ADMIN" : l.PasswordTxt.Text = "Admin"
                                 ' OK raises the refusal message, and Cancel then closes the Logon
                                 ' dialog so the menu click returns.
                                 Later(l, Sub()
                                              l.BTNOk.PerformClick()
                                              l.BTNCancel.PerformClick()
                                          End Sub)
                             End Sub)
        Main.Menu_Login.PerformClick()
        Assert.Contains("Invalid user name or password", Ui.Messages)
        Assert.Equal("Not logged in", Main.Username.Caption)
        Assert.False(Main.RBN_SCHOOL.Visible)
    End Sub

    <Fact>
    Public Sub TrialOverEndsInTheLicenceServersRefusal()
        Const Old As String = "SESOLD"
        Dim con = Session.School(Old)
        ' A start date six years back puts the trial out of time. Finally restores the year start
        ' for later runs on this database.
        Db.Exec(con, "Update Master_Company Set Startdate=@d Where ID=1", "@d", Session.YearStart().AddYears(-6))
        Try
            Dim refusal As String = ""
            Ui.Reset()
            Main.LOGOUTDETAILS()
            Ui.OnDialog("Logon", Sub(f)
                                     Dim l = CType(f, Logon)
                                     l.UsernameTxt.Text = "ADMIN" : l.PasswordTxt.Text = "admin"
                                     l.BTNOk.PerformClick()
                                 End Sub)
            Ui.OnDialog("LICENSE", Sub(f)
                                       Dim lic = CType(f, LICENSE)
                                       Click(lic.BTN_send_license_via_internet)
                                       Dim stopAt = Date.Now.AddSeconds(30)
                                       ' The loop waits up to 30 seconds while the background
                                       ' worker sends the request. It then pumps once more so the
                                       ' worker's completion can update the label.
                                       Do While lic.BW1.IsBusy AndAlso Date.Now < stopAt
                                           Ui.Pump(50)
                                       Loop
                                       Ui.Pump(100)
                                       refusal = lic.LabelName.Text
                                       lic.Close()
                                   End Sub)
            Main.Menu_Login.PerformClick()
            ' Once the trial is over, the trial question must not be asked.
            Assert.DoesNotContain("Will You Continue Trial Version?", Ui.Messages)
            Assert.Equal("Failed to Licence Request,Check your Internet", refusal)
            Assert.Equal("Not logged in", Main.Username.Caption)
            Assert.False(Main.RBN_SCHOOL.Visible)
        Finally
            Db.Exec(con, "Update Master_Company Set Startdate=@d Where ID=1", "@d", Session.YearStart())
        End Try
    End Sub

    <Fact>
    Public Sub LogoutClearsTheSession()
        LogInThroughMenu(DbName, "admin", DialogResult.Yes)
        Main.Menu_Logout.PerformClick()
        Assert.Equal("Not logged in", Main.Username.Caption)
        Assert.Equal("", Main.FinancialYear)
        Assert.Equal("", Main.CompanyName.Caption)
        Assert.False(Main.RBN_SCHOOL.Visible)
        ' The database caption survives log-out, while the session fields are emptied.
        Assert.Equal(DbName, Main.Databasename.Caption, ignoreCase:=True)
    End Sub

    <Fact>
    Public Sub BackupWritesTheDatabaseFile()
        LogInThroughMenu(DbName, "admin", DialogResult.Yes)
        ' A fresh GUID-named folder keeps each run's backup apart, and Finally removes it.
        Dim folder = Path.Combine(Path.GetTempPath(), "velrovex-backup-" & Guid.NewGuid().ToString("N"))
        Try
            Ui.OnDialog("BACKUP_DB", Sub(f)
                                         Dim b = CType(f, BACKUP_DB)
                                         Assert.Equal(Main.Databasename.Caption, b.COMPANY_NAME.Text)
                                         b.FILELOCATION2.Text = folder
                                         ' Deferring the click lets its completion message reach
                                         ' Ui.Messages after the handler returns.
                                         Later(b, AddressOf b.BTNBackup.PerformClick)
                                     End Sub)
            Main.BK_BACKUP.PerformClick()
            Assert.Contains(Ui.Messages, Function(m) m.StartsWith("Backup completed"))
            ' The backup must leave exactly one .bak file in the folder.
            Assert.Single(Directory.GetFiles(folder, "*.bak"))
        Finally
            If Directory.Exists(folder) Then Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub HelpShowsTheHomePanel()
        Session.LogIn(DbName)
        ' The panel is hidden first, so only the Help click can make it visible.
        Main.MainPanel.Visible = False
        ' Help is taken from the quick-access toolbar by its caption.
        Main.Ribbon.Toolbar.ItemLinks.Select(Function(l) l.Item).First(Function(i) i.Caption = "Help").PerformClick()
        Assert.True(Main.MainPanel.Visible)
        Assert.Single(Main.MainPanel.Controls.OfType(Of frmHome))
    End Sub
    <Fact>
    Public Sub NewCompanyIsCreatedThenEdited()
        Session.LogIn(DbName)
        ' The program restores the template from its own folder (here the test host's).
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "agsdefaultbunk"), Path.Combine(Application.StartupPath, "agsdefaultbunk"), True)
        ' A cancelled server dialog keeps the connection.
        Dim current = VelroVex.My.MySettings.Default.ConnectionString
        ' On the first run the company is saved but the server dialog is cancelled, which must
        ' leave the connection unchanged.
        Ui.OnDialog("frmCOMPANY", Sub(f)
                                      Dim c = CType(f, frmCOMPANY)
                                      c.NameTxt.Text = "Hill View School" : c.ShortNameTxt.Text = "HVS"
                                      c.BTN_COMPANY.PerformClick()
                                      c.Close()
                                  End Sub)
        Ui.OnDialog("Logon_Search", Sub(f) f.DialogResult = DialogResult.Cancel)
        Main.Menu_NewCompany.PerformClick()
        Assert.Equal(current, VelroVex.My.MySettings.Default.ConnectionString)
        Ui.OnDialog("frmCOMPANY", Sub(f)
                                      Dim c = CType(f, frmCOMPANY)
                                      c.NameTxt.Text = "Hill View School" : c.ShortNameTxt.Text = "HVS" : c.CityTxt.Text = "Ooty"
                                      c.BTN_COMPANY.PerformClick()
                                      c.Close()
                                  End Sub)
        ' On the second run a server is given and the confirmation dialog is accepted, so the new
        ' database is created.
        Ui.OnDialog("Logon_Search", Sub(f)
                                        CType(f, Logon_Search).SEARCHTXT.Text = Db.Server
                                        f.DialogResult = DialogResult.OK
                                    End Sub)
        Ui.OnDialog("DialogForm", Sub(f) f.DialogResult = DialogResult.OK)
        Main.Menu_NewCompany.PerformClick()
        ' The new database name is the short name followed by the last two digits of the start
        ' year and of the next year.
        Dim con = "Data Source=" & Db.Server & ";Initial Catalog=HVS" & Session.YearStart().ToString("yy") & Session.YearStart().AddYears(1).ToString("yy") & ";Integrated Security=True"
        Assert.Equal("Hill View School", Db.Table(con, "Select Name From Master_Company Where ID=1").Rows(0)(0))

        Ui.OnDialog("frmCOMPANY", Sub(f)
                                      Dim c = CType(f, frmCOMPANY)
                                      c.Address1Txt.Text = "12 Lake Road"
                                      c.BTN_COMPANY.PerformClick()
                                      c.Close()
                                  End Sub)
        ' The Company menu edits the now-current company. The assertion below checks that name and
        ' city from creation survive the address edit.
        Main.Menu_Company.PerformClick()
        Dim row = Db.Table(con, "Select Name, Address1, City From Master_Company Where ID=1").Rows(0)
        Assert.Equal({"Hill View School", "12 Lake Road", "Ooty"}, row.ItemArray.Select(Function(v) v.ToString()).ToArray())
    End Sub

End Class
