' Creates and edits the company record in Master_Company through this form. The caption of
' BTN_COMPANY chooses the mode. In edit mode, load fills the fields from the row with ID 1, and
' the button saves them. In new mode, the button goes through NEWCOMPANY: it restores a backup
' into a new database named from the short name and the financial-year ends, points the shared
' connection string at it, then calls Save_Company. A picture chosen in TImage_Click travels as a
' file path in TImage.Tag until a save succeeds.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports System.ComponentModel
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.BandedGrid
Public Class frmCOMPANY
    ''' <summary>
    ''' Set by GET_Servername during NEWCOMPANY and used to build both connection strings there.
    ''' </summary>
    Dim Servername As String = ""
    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a '...' SQL literal, e.g. O'Neil becomes
    ''' O''Neil; Nothing becomes an empty string.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        If value Is Nothing Then
            Return ""
        End If
        Return value.Replace("'", "''")
    End Function
    Public Sub Save_Company()
        Dim createDB As Boolean = False
        ' Dots and spaces are stripped before the checks, e.g. "A.B Co" becomes "ABCo", matching
        ' how NEWCOMPANY builds the database name.
        ShortNameTxt.Text = ShortNameTxt.Text.ToString.Replace(".", "").Replace(" ", "")
        If ShortNameTxt.Text = "" Then
            MsgBox("Please need databasename")
        ElseIf NameTxt.Text = "" Then
            MsgBox("Please need name")
        Else
            ' Val gives 0 for an empty or non-numeric ID, so a cleared form inserts; NEWCOMPANY
            ' sets the ID to 1 first, so that path always updates.
            If Val(IDTxt.Text) = 0 Then
                ' Dates go in as yyyy-MM-dd text, and Message carries the N prefix so Unicode text
                ' survives.
                createDB = General_Class.Cmd_Execute("Insert Into Master_Company(Name,Shortname,Address1,Address2,City,Tin,Register,Mobile1,Mobile2,Pin,Email,Website,Startdate,Enddate,Prefix,Message)Values('" & SqlText(NameTxt.Text) & "','" & SqlText(ShortNameTxt.Text) & "','" & SqlText(Address1Txt.Text) & "','" & SqlText(Address2Txt.Text) & "','" & SqlText(CityTxt.Text) & "','" & SqlText(TinTxt.Text) & "','" & SqlText(RegisterTxt.Text) & "','" & SqlText(Mobile1Txt.Text) & "','" & SqlText(Mobile2Txt.Text) & "','" & SqlText(PinTxt.Text) & "','" & SqlText(EMailTxt.Text) & "','" & SqlText(WebsiteTxt.Text) & "','" & Format(Startdate.Value, "yyyy-MM-dd") & "','" & Format(Enddate.Value, "yyyy-MM-dd") & "','" & SqlText(Prefixtxt.Text) & "',N'" & SqlText(Messagetxt.Text) & "') ")
            Else
                createDB = General_Class.Cmd_Execute("Update Master_Company SET Name='" & SqlText(NameTxt.Text) & "',Shortname='" & SqlText(ShortNameTxt.Text) & "',Address1='" & SqlText(Address1Txt.Text) & "',Address2='" & SqlText(Address2Txt.Text) & "',City='" & SqlText(CityTxt.Text) & "',Tin='" & SqlText(TinTxt.Text) & "',Register='" & SqlText(RegisterTxt.Text) & "',Mobile1='" & SqlText(Mobile1Txt.Text) & "',Mobile2='" & SqlText(Mobile2Txt.Text) & "',Pin='" & SqlText(PinTxt.Text) & "',Email='" & SqlText(EMailTxt.Text) & "',Website='" & SqlText(WebsiteTxt.Text) & "',Startdate='" & Format(Startdate.Value, "yyyy-MM-dd") & "',Enddate='" & Format(Enddate.Value, "yyyy-MM-dd") & "',Prefix='" & SqlText(Prefixtxt.Text) & "',Message=N'" & SqlText(Messagetxt.Text) & "' Where ID='" & IDTxt.Text & "'")
            End If
            ' When Cmd_Execute reports failure, no image is written, no message is shown and the
            ' form stays open.
            If createDB = True Then
                ' The logo is written only after the row saved. Tag holds the chosen file path and
                ' is set only by TImage_Click; with no picture left (Remove Image) the stored image is cleared.
                If TImage.Tag <> "" Then
                    General_Class.WriteImage(TImage.Tag, "Image", "ID=" & IDTxt.Text, "Master_Company", False, 1048576)
                ElseIf TImage.Image Is Nothing Then
                    General_Class.Cmd_Execute("Update Master_Company Set Image=Null Where ID=" & IDTxt.Text)
                End If
                MsgBox("PROCESS COMPLETED")
                ' Setting DialogResult closes the form when it was shown modally.
                Me.DialogResult = DialogResult.OK
            End If
        End If

    End Sub

    Private Sub MASTER_COMPANY_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any caption other than "NEW COMPANY" is treated as editing company 1.
        If Not BTN_COMPANY.Text = "NEW COMPANY" Then
            Clear()
            IDTxt.Text = 1
            LoadData(IDTxt.Text)
        Else
            NameTxt.ReadOnly = False
            NameTxt.Enabled = True
            IDTxt.Text = 0
            ' The financial year runs 1 April to 31 March, so in January to March of year Y the
            ' range is 1 April of Y-1 to 31 March of Y; later months give 1 April of Y to 31 March
            ' of Y+1.
            If Now.Month >= 1 And Now.Month <= 3 Then
                Startdate.Value = CDate((Now.Year - 1) & "-" & 4 & "-" & 1)
                Enddate.Value = CDate((Now.Year) & "-" & 3 & "-" & 31)
            Else
                Startdate.Value = CDate(Now.Year & "-" & 4 & "-" & 1)
                Enddate.Value = CDate((Now.Year + 1) & "-" & 3 & "-" & 31)
            End If
        End If

    End Sub
    Public Sub LoadData(ID As Integer)
        Dim dt As New DataTable
        dt = General_Class.Get_Datatable("Select ID,Prefix,IsNull(Message,'') as Message, Name,Shortname,Address1,Address2,City,Tin,Register,Mobile1,Mobile2,Pin,Email,Website,Image,Startdate,Enddate From Master_Company Where ID='" & ID & "'")
        ' Nothing is treated as a failed query and the fields are left untouched.
        If dt Is Nothing Then
            Exit Sub
        End If
        ' Every pass reads row 0, so extra rows only repeat the same assignments, and zero rows
        ' change nothing.
        For y As Integer = 0 To dt.Rows.Count - 1
            ' Columns assigned here directly must not be null; only Image, the dates and Prefix
            ' are checked for DBNull, and Message is made non-null by IsNull in the query.
            IDTxt.Text = dt.Rows(0).Item("ID")
            NameTxt.Text = dt.Rows(0).Item("Name")
            ShortNameTxt.Text = dt.Rows(0).Item("Shortname")
            Address1Txt.Text = dt.Rows(0).Item("Address1")
            Address2Txt.Text = dt.Rows(0).Item("Address2")
            CityTxt.Text = dt.Rows(0).Item("City")
            TinTxt.Text = dt.Rows(0).Item("Tin")
            RegisterTxt.Text = dt.Rows(0).Item("Register")
            Mobile1Txt.Text = dt.Rows(0).Item("Mobile1")
            Mobile2Txt.Text = dt.Rows(0).Item("Mobile2")
            PinTxt.Text = dt.Rows(0).Item("Pin")
            EMailTxt.Text = dt.Rows(0).Item("Email")
            WebsiteTxt.Text = dt.Rows(0).Item("Website")
            ' A null image leaves TImage as it was; the edit-mode load has already cleared it
            ' through Clear.
            If Not IsDBNull(dt.Rows(0).Item("Image")) Then
                TImage.Image = General_Class.Get_Image(dt.Rows(0).Item("Image"))
            End If
            If Not IsDBNull(dt.Rows(0).Item("Startdate")) Then
                Startdate.Value = dt.Rows(0).Item("Startdate")
            End If
            If Not IsDBNull(dt.Rows(0).Item("Enddate")) Then
                Enddate.Value = dt.Rows(0).Item("Enddate")
            End If
            If Not IsDBNull(dt.Rows(0).Item("Prefix")) Then
                Prefixtxt.Text = dt.Rows(0).Item("Prefix")
            End If
            Messagetxt.Text = dt.Rows(0).Item("Message")
        Next
    End Sub
    ''' <summary>
    ''' The short name is always made read-only, while the name stays editable except in SAVE
    ''' COMPANY mode; the empty ID makes the next save an insert.
    ''' </summary>
    Public Sub Clear()
        IDTxt.Text = ""
        NameTxt.Text = ""
        ShortNameTxt.ReadOnly = True
        If BTN_COMPANY.Text = "SAVE COMPANY" Then
            NameTxt.ReadOnly = True
        Else
            NameTxt.ReadOnly = False
            NameTxt.Enabled = True
        End If
        ShortNameTxt.Text = ""
        Prefixtxt.Text = ""
        Address1Txt.Text = ""
        Address2Txt.Text = ""
        CityTxt.Text = ""
        TinTxt.Text = ""
        Messagetxt.Text = ""
        RegisterTxt.Text = ""
        Mobile1Txt.Text = ""
        Mobile2Txt.Text = ""
        PinTxt.Text = ""
        EMailTxt.Text = ""
        WebsiteTxt.Text = ""
        TImage.Image = Nothing
        Startdate.Value = Today
        Enddate.Value = Today
    End Sub
    ''' <summary>
    ''' ImageLocation shows the chosen file, and Tag keeps its path for Save_Company to write after
    ''' a successful save.
    ''' </summary>
    Private Sub TImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TImage.Click
        Dim od As New OpenFileDialog
        od.Filter = "IMAGEFILES(*.jpg;*.gif;*.bmp;*.png;)|*.jpg;*.gif;*.bmp;*.png;"
        If od.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim ThisPictureBox As PictureBox = DirectCast(sender, PictureBox)
            Select Case ThisPictureBox.Name
                Case "TImage"
                    TImage.ImageLocation = od.FileName
                    TImage.Tag = od.FileName
                    ' If reading SafeFileName throws, the path is dropped from Tag so no logo is
                    ' written, though the preview stays.
                    Try
                        TImage.AccessibleName = od.SafeFileName
                    Catch ex As Exception
                        MsgBox("Invalid Image")
                        TImage.Tag = ""
                    End Try
            End Select
        End If
    End Sub
    Private Sub BTN_RemoveImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_RemoveImage.Click
        ' Clearing both Image and Tag makes the next successful save set the stored image to Null.
        TImage.Image = Nothing : TImage.Tag = ""
    End Sub
    Private Sub BTNDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNDelete.Click
        ' Val turns an empty ID into 0; the row is deleted without a confirmation prompt, and the
        ' form is cleared only when the command reports success.
        Dim createDB As Boolean = General_Class.Cmd_Execute("Delete From Master_Company Where ID='" & Val(IDTxt.Text) & "'")
        If createDB = True Then
            Clear()
        End If
    End Sub
    ''' <summary>
    ''' A double-click here lets the name be changed through an input box even when NameTxt is
    ''' read-only; an empty reply, including Cancel, keeps the old name.
    ''' </summary>
    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.DoubleClick
        Try
            Dim str As String
            str = InputBox("Companyname", "Companyname", NameTxt.Text)
            If str = "" Then
                Exit Sub
            End If
            NameTxt.Text = str
        Catch ex As Exception
        End Try
    End Sub
    Public Sub NEWCOMPANY()
        Dim DBName As String
        Dim createDB As Boolean
        ' The empty Catch swallows every error, which also skips the connection rollback below, so
        ' the setting keeps whatever value it last had.
        Try
            Dim Shortname As String
            Dim Financialyear As String
            Dim day = Enddate.Value
            ' The last two digits of each year are appended to the short name, e.g. "ABC" with
            ' years ending 24 and 25 gives "ABC2425".
            Financialyear = Startdate.Value.Year.ToString.Substring(2, 2)
            Shortname = ShortNameTxt.Text.ToString.Replace(".", "").Replace(" ", "")
            DBName = Shortname & Financialyear & day.Year.ToString.Substring(2, 2)
            If ShortNameTxt.Text = "" Then
                MsgBox("Please need databasename")
                Exit Sub
            ElseIf NameTxt.Text = "" Then
                MsgBox("Please need name")
                Exit Sub
            End If
            ' Captured before GET_Servername, which blanks the connection string.
            Dim OldConnection As String = My.Settings.ConnectionString
            Servername = GET_Servername()
            If Not Servername = "" Then
                Dim shortDialog As New FolderBrowserDialog
                If shortDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' The restore runs while connected to master, since the target database does
                    ' not exist yet.
                    My.Settings.ConnectionString = "Data Source=" & Servername & ";Initial Catalog=master;Integrated Security=True"
                    ' Restores agsdefaultbunk from the application folder, moving its agserp and
                    ' agserp_log files into the chosen folder as DBName.MDF and DBName.LDF; a ] in
                    ' the name is doubled for the bracketed identifier.
                    createDB = General_Class.Cmd_Execute("RESTORE DATABASE [" & DBName.Replace("]", "]]") & "] FROM  DISK = N'" & SqlText(Application.StartupPath) & "\agsdefaultbunk' WITH  FILE = 1,  MOVE N'agserp' TO N'" & SqlText(shortDialog.SelectedPath) & "\" & SqlText(DBName) & ".MDF',  MOVE N'agserp_log' TO N'" & SqlText(shortDialog.SelectedPath) & "\" & SqlText(DBName) & ".LDF',  NOUNLOAD,  STATS = 10")
                    If createDB = True Then
                        My.Settings.ConnectionString = "Data Source=" & Servername & ";Initial Catalog=" & DBName & " ;Integrated Security=True"
                        General_Class.ConClosed()
                        ' ID 1 sends Save_Company down its update branch inside the newly restored
                        ' database.
                        IDTxt.Text = 1
                        Save_Company()
                    End If
                End If
            End If
            ' A cancelled dialog or a failed restore puts the connection back as it was.
            If createDB = False Then My.Settings.ConnectionString = OldConnection
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Shows Logon_Search tagged "Servername" and returns its search text on OK, or an empty
    ''' string, which NEWCOMPANY treats as cancelled; the connection string is left blank either
    ''' way.
    ''' </summary>
    Public Function GET_Servername() As String
        Dim SERVERTYPE As New Logon_Search
        SERVERTYPE.Tag = "Servername"
        My.Settings.ConnectionString = ""
        My.Settings.Purchase_KeyDN = True
        If SERVERTYPE.ShowDialog = Windows.Forms.DialogResult.OK Then
            Return SERVERTYPE.SEARCHTXT.Text
        Else
            Return ""
        End If
    End Function
    Private Sub BTN_COMPANY_Click(sender As Object, e As EventArgs) Handles BTN_COMPANY.Click
        ' The button caption decides between saving the current company and creating a new
        ' database.
        If BTN_COMPANY.Text = "SAVE COMPANY" Then
            Save_Company()
        Else
            NEWCOMPANY()
        End If
    End Sub
End Class
