''' <summary>Test helper: a school database restored from agsdefaultbunk and the seeded ADMIN logged in on it, as the
''' program does: its window shown (MAINFORM_LOAD), the user checked by its Logon dialog, the licence check of
''' LOGIN_MENU_CLICK (no licence, so only while the trial is running), then LOGINDETAILS. SessionTests drives the Logon
''' dialog and the trial question themselves.</summary>
Public Module Session
    Private ReadOnly Dated As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Private Proposed As VelroVex.frmCOMPANY

    Public Function LogIn(dbName As String) As String
        Dim main = Ui.Main()
        For Each child In main.MdiChildren ' pages an earlier test left open, closed on their own database; log-out refuses while any is open
            child.Close()
        Next
        Dim con = School(dbName)
        Xunit.Assert.False(VelroVex.General_Class.CheckSecurity())
        Xunit.Assert.True(VelroVex.General_Class.Find_TrialExpired(), "the trial is over")
        main.Login_UserID = 1 : main.Login_UserName = "ADMIN" : main.Login_UserType = "ADMIN"
        main.LOGINDETAILS()
        Ui.Reset()
        Return con
    End Function

    ''' <summary>The school restored from agsdefaultbunk and made the program's current database (not logged in). The
    ''' first time, App menu "Company" saves it on the financial year a user's New Company proposes, the one that holds
    ''' today, so the trial runs from that year's start.</summary>
    Public Function School(dbName As String) As String
        Dim con = Db.Restore(dbName)
        VelroVex.My.MySettings.Default.ConnectionString = con
        VelroVex.General_Class.ConClosed()
        If Not Ui.Main().Visible Then Ui.Main().Show()
        If Dated.Add(dbName) Then
            Ui.Reset()
            Ui.OnDialog("frmCOMPANY", Sub(f)
                                          Dim c = CType(f, VelroVex.frmCOMPANY)
                                          c.Startdate.Value = YearStart() : c.Enddate.Value = Proposed.Enddate.Value
                                          c.BTN_COMPANY.PerformClick()
                                          c.Close()
                                      End Sub)
            Ui.Main().Menu_Company.PerformClick()
        End If
        Return con
    End Function

    ''' <summary>The start of the financial year that frmCOMPANY proposes for a new company: the tests' schools run on it.</summary>
    Public Function YearStart() As Date
        If Proposed Is Nothing Then
            Proposed = New VelroVex.frmCOMPANY ' New Company mode, whose Load proposes the year
            Ui.Raise(Proposed, "OnLoad", EventArgs.Empty)
        End If
        Return Proposed.Startdate.Value.Date
    End Function
End Module
