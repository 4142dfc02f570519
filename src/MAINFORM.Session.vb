Imports DevExpress.XtraBars

''' <summary>
''' The session: the connection (Set_Connection), log-in (LOGINDETAILS), log-out (LOGOUTDETAILS) and
''' the ribbon shown for it (HideRights / ShowRights). The Logon dialog leaves the checked user in
''' Login_UserID / Login_UserName / Login_UserType; LOGINDETAILS makes it the session only after
''' the licence check in LOGIN_MENU_CLICK has let the login through.
''' </summary>
Partial Public Class MAINFORM

    Friend Login_UserID As Integer = 0
    Friend Login_UserName As String = ""
    Friend Login_UserType As String = ""

    ''' <summary>
    ''' Takes a connection string as the current connection: M_Constr becomes its template with
    ''' "#####" where "Initial Catalog=..." goes, and the status bar shows its server and database.
    ''' </summary>
    Public Sub Set_Connection(ConnectionString As String)
        Try
            Dim csb As New SqlClient.SqlConnectionStringBuilder(ConnectionString)
            Dim database As String = csb.InitialCatalog
            csb.Remove("Initial Catalog")
            M_Constr = "#####;" & csb.ConnectionString
            SERVERNAME.Caption = csb.DataSource
            Databasename.Caption = database
        Catch ex As Exception
            M_Constr = ""
            SERVERNAME.Caption = ""
            Databasename.Caption = ""
        End Try
    End Sub

    ''' <summary>Sets the session the forms read from the logged-in user and Master_Company, loads the settings and shows the ribbon.</summary>
    Public Sub LOGINDETAILS()
        Set_Connection(My.Settings.ConnectionString)
        Username.Caption = Login_UserName
        Username.Tag = Login_UserID
        Usertype.Caption = Login_UserType

        Dim company As DataTable = Get_Datatable("Select Name,IsNull(Address1,'') As Address1,IsNull(Address2,'') As Address2,IsNull(City,'') As City,Startdate,Enddate From Master_Company Where ID=1")
        Dim startYear As Integer = If(Now.Month >= 4, Now.Year, Now.Year - 1)
        Dim endYear As Integer = startYear + 1
        If company.Rows.Count > 0 Then
            Dim row As DataRow = company.Rows(0)
            CompanyName.Caption = Convert.ToString(row("Name"))
            Address = (Convert.ToString(row("Address1")) & " " & Convert.ToString(row("Address2"))).Trim()
            City = Convert.ToString(row("City"))
            If Not IsDBNull(row("Startdate")) Then startYear = CDate(row("Startdate")).Year
            endYear = If(IsDBNull(row("Enddate")), startYear + 1, CDate(row("Enddate")).Year)
        Else
            CompanyName.Caption = Databasename.Caption
            Address = ""
            City = ""
        End If
        ' The academic year "yyyy-yyyy" of this company database, e.g. 2026-2027.
        FinancialYear = startYear & "-" & endYear
        Usertype.Tag = FinancialYear
        Systemname.Caption = My.Computer.Name

        LOADSETTINGS()
        ShowRights()
    End Sub

    ''' <summary>Ends the session: clears what LOGINDETAILS set and hides the ribbon. The connection (server and database captions) stays for AUTOBACK.</summary>
    Public Sub LOGOUTDETAILS()
        Login_UserID = 0
        Login_UserName = ""
        Login_UserType = ""
        Username.Caption = "Not logged in"
        Username.Tag = Nothing
        Usertype.Caption = ""
        Usertype.Tag = Nothing
        CompanyName.Caption = ""
        Address = ""
        City = ""
        FinancialYear = ""
        Licence = "Licence"
        GENERAL_OPTIONS_1.Clear()
        GENERAL_OPTIONS_2.Clear()
        GENERAL_OPTIONS_3.Clear()
        GENERAL_OPTIONS_4.Clear()
        If SERVERNAME.Caption = "SERVERNAME" Then Set_Connection(My.Settings.ConnectionString)
        Systemname.Caption = My.Computer.Name
        HideRights()
        Show_Home()
    End Sub

    ''' <summary>The ribbon pages and application-menu items that need a logged-in user.</summary>
    Private Function Session_Pages() As DevExpress.XtraBars.Ribbon.RibbonPage()
        Return {RBN_SCHOOL, RBN_STUDENT, RBN_ACCOUNT, RBN_STORE, RBN_FEES, RBN_LIBRARY, RBN_EXAMS, RBN_PAYROLL, RBN_BACKUP}
    End Function

    Private Function Session_Items() As BarItem()
        Return {Menu_Settings, Menu_Company, Menu_SMS_Settings, Menu_PrintSettings, Menu_Logout}
    End Function

    ''' <summary>Hides every page and menu item that needs a session; Login, Connection, New Company, Skins and Help stay.</summary>
    Public Sub HideRights()
        For Each page As DevExpress.XtraBars.Ribbon.RibbonPage In Session_Pages()
            page.Visible = False
        Next
        For Each item As BarItem In Session_Items()
            item.Visibility = BarItemVisibility.Never
        Next
        Menu_Login.Visibility = BarItemVisibility.Always
    End Sub

    ''' <summary>
    ''' Shows the ribbon for the logged-in user, less the items USERRIGHTS denies the user's type;
    ''' Login is hidden until Logout.
    ''' </summary>
    Public Sub ShowRights()
        For Each page As DevExpress.XtraBars.Ribbon.RibbonPage In Session_Pages()
            page.Visible = True
        Next
        For Each item As BarItem In Session_Items()
            item.Visibility = BarItemVisibility.Always
        Next
        Menu_Login.Visibility = BarItemVisibility.Never
        ribbonControl.SelectedPage = RBN_SCHOOL
        Apply_UserRights(Usertype.Caption)
    End Sub

    ''' <summary>Shows the home panel (frmHome in MainPanel), as the Help button does.</summary>
    Private Sub Show_Home()
        If Not MainPanel.Controls.OfType(Of frmHome).Any() Then
            Dim HOME As New frmHome
            HOME.TopLevel = False
            MainPanel.Controls.Add(HOME)
            HOME.Show()
        End If
        MainPanel.Visible = True
    End Sub

    ''' <summary>
    ''' Brings an older company database up to what the code uses: Master_Company.canvas, which
    ''' LICENSE reads and writes (the same ALTER TABLE as LICENSE.Update_Data).
    ''' </summary>
    Public Sub Update_Database()
        Dim columns As String = "," & Get_Columns("Master_Company").ToLowerInvariant() & ","
        If columns <> ",," AndAlso Not columns.Contains(",canvas,") Then
            Cmd_Execute("Alter Table Master_Company Add canvas Nvarchar(100) Null")
        End If
    End Sub

End Class
