''' <summary>Test helper: a school database restored from agsdefaultbunk and the seeded ADMIN logged in on it, as the
''' program does: its window shown (MAINFORM_LOAD), then the user checked by its Logon dialog (connection set, the checked user handed to LOGINDETAILS).</summary>
Public Module Session
    Public Function LogIn(dbName As String) As String
        Dim con = Db.Restore(dbName)
        VelroVex.My.MySettings.Default.ConnectionString = con
        VelroVex.General_Class.ConClosed()
        Dim main = VelroVex.My.MyProject.Forms.MAINFORM
        If Not main.Visible Then main.Show()
        main.Login_UserID = 1 : main.Login_UserName = "ADMIN" : main.Login_UserType = "ADMIN"
        main.LOGINDETAILS()
        Ui.Reset()
        Return con
    End Function
End Module
