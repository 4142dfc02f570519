''' <summary>Test helper: a school database restored from agsdefaultbunk and the seeded ADMIN logged in on it, as the
''' program does: its window shown (MAINFORM_LOAD), the user checked by its Logon dialog, the licence check of
''' LOGIN_MENU_CLICK (no licence, so only while the trial is running), then LOGINDETAILS. SessionTests drives the Logon
''' dialog and the trial question themselves.</summary>
Public Module Session
    Public Function LogIn(dbName As String) As String
        Dim main = Ui.Main()
        For Each child In main.MdiChildren ' pages an earlier test left open, closed on their own database; log-out refuses while any is open
            child.Close()
        Next
        Dim con = Db.Restore(dbName)
        VelroVex.My.MySettings.Default.ConnectionString = con
        VelroVex.General_Class.ConClosed()
        If Not main.Visible Then main.Show()
        Xunit.Assert.False(VelroVex.General_Class.CheckSecurity())
        Xunit.Assert.True(VelroVex.General_Class.Find_TrialExpired(), "the trial is over")
        main.Login_UserID = 1 : main.Login_UserName = "ADMIN" : main.Login_UserType = "ADMIN"
        main.LOGINDETAILS()
        Ui.Reset()
        Return con
    End Function
End Module
