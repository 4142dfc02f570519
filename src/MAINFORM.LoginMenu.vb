' Handles the ribbon menu items for help, login and connection, and runs an automatic backup. On
' login, the Logon dialog is shown first. Its success triggers a licence check that may ask for
' activation. LOGINDETAILS runs only if no step on that path is cancelled. AUTOBACK starts a
' locked-down backup dialog only on the machine named in the server caption.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors

Partial Public Class MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Toggles MainPanel. Each time it is made visible, a fresh frmHome is added, and earlier
    ''' instances stay in the panel's controls.
    ''' </summary>
    Private Sub iHelp_ItemClick(sender As Object, e As ItemClickEventArgs) Handles HP_HELP.ItemClick
        If MainPanel.Visible = False Then
            MainPanel.Visible = True
            RibbonMinMize()
            Dim HOME As New frmHome
            ' A form must stop being top-level before it can be added to another control's
            ' Controls collection; Windows Forms throws otherwise.
            HOME.TopLevel = False
            MainPanel.Controls.Add(HOME)
            HOME.Show()
        Else
            MainPanel.Visible = False
        End If
    End Sub
    Public Sub RibbonMinMize()
        ribbonControl.Minimized = True
    End Sub
    ''' <summary>
    ''' Collapses the ribbon first, then runs the shared login flow.
    ''' </summary>
    Private Sub Menu_Login_ItemClick(sender As Object, e As ItemClickEventArgs) Handles Menu_Login.ItemClick
        RibbonMinMize()
        LOGIN_MENU_CLICK(sender, e)
    End Sub
    Private Sub Menu_Connection_ItemClick(sender As Object, e As ItemClickEventArgs) Handles Menu_Connection.ItemClick
        RibbonMinMize()
        Dim CONNECTION As New Connection
        ' The dialog result is not acted on here.
        If CONNECTION.ShowDialog = Windows.Forms.DialogResult.OK Then
        End If
    End Sub
    Public Sub LOGIN_MENU_CLICK(sender As Object, e As EventArgs)
        Using LOGIN As New Logon
            Dim Licence_Name As String
            Licence_Name = "Servername"
            ' A cancelled login exits before the licence check and LOGINDETAILS.
            If LOGIN.ShowDialog = Windows.Forms.DialogResult.OK Then
                '-------------------------------------------------------------------------------------SET THE LICENCE 
                Licence = "Trial"
                '----------------------------------------------------------------------------------------------
                If General_Class.CheckSecurity() = False Then
                    '--------------------------------------------------------------------------CHECK IF TRIAL VERSION IS STILL ACTIVE
                    If General_Class.Find_TrialExpired() = False Then
                        ' Reached when both CheckSecurity and Find_TrialExpired return False;
                        ' cancelling activation ends the login without LOGINDETAILS.
                        Dim ACTIVATION As New LICENSE
                        ACTIVATION.LabelName.Text = "Trial Version Expired,Please Activate"
                        If ACTIVATION.ShowDialog = Windows.Forms.DialogResult.OK Then
                            MsgBox("Enjoy Enterprise Version")
                        Else
                            Exit Sub
                        End If
                    Else
                        ' Answering No leads to the same activation dialog; Yes continues with the
                        ' trial.
                        Dim Ans As MsgBoxResult = MsgBox("Will You Continue Trial Version?", MsgBoxStyle.YesNo)
                        If Ans = vbNo Then
                            Dim ACTIVATION As New LICENSE
                            ACTIVATION.LabelName.Text = "Trial Version Expired,Please Activate"
                            If ACTIVATION.ShowDialog = Windows.Forms.DialogResult.OK Then
                                MsgBox("Enjoy Enterprise Version")
                            Else
                                Exit Sub
                            End If
                        End If
                    End If
                End If
                '-------------------------------------------------------------------------------------------------------------
                Licence = "Enterprice"
            Else
                'NO LOGIN
                Exit Sub
            End If
            ' Runs only after a successful login with no activation dialog cancelled. The Using
            ' block then disposes the Logon form.
            LOGINDETAILS()
        End Using
    End Sub
    Public Sub AUTOBACK()
        Dim sERVER As String = SERVERNAME.Caption
        Dim Node() As String
        Dim Computer, Computername As String

        ' Takes the host part of a server caption; for example, "PC1\SQLEXPRESS" gives Node(0) =
        ' "PC1", and a caption without a backslash is used whole.
        Node = sERVER.Split("\"c)

        Computername = Node(0)

        Computer = My.Computer.Name

        If Computer <> Computername Then
            Exit Sub
        End If

        ' Server, database and file location are prefilled or locked, so the backup uses only the
        ' current connection.
        Using BACK As New BACKUP_DB
            BACK.SERVER_NAME.Text = SERVERNAME.Caption
            BACK.ProcessMode = "Save"
            BACK.Text = "BACKUP"
            BACK.AUTOBACK = True
            BACK.COMPANY_NAME.Text = Databasename.Caption
            BACK.COMPANY_NAME.Enabled = False
            BACK.SERVER_NAME.Enabled = False
            BACK.FILELOCATION2.Enabled = False
            If BACK.ShowDialog = Windows.Forms.DialogResult.OK Then
            End If
        End Using
    End Sub

End Class
