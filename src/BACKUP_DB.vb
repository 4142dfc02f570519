Imports System.Data.SqlClient
Imports System.IO

''' <summary>
''' Backs the company database (COMPANY_NAME) up through its server (SERVER_NAME) into a folder
''' (FILELOCATION2; "..." chooses it) as &lt;database&gt;_yyyyMMdd_HHmmss.bak. ProcessMode "Save" is
''' the backup. With AUTOBACK (at logout) it runs as soon as it shows, into the last folder used,
''' and closes. The last folder is kept in backupfolder.telvirix in the program's folder.
''' </summary>
Public Class BACKUP_DB
    Inherits Form

    Friend WithEvents SERVER_NAME As New TextBox
    Friend WithEvents COMPANY_NAME As New TextBox
    Friend WithEvents FILELOCATION2 As New TextBox
    Friend WithEvents BTNFolder As New Button
    Friend WithEvents BTNBackup As New Button
    Friend WithEvents BTNCancel As New Button

    ''' <summary>
    ''' Run_Backup does nothing and returns False unless this is "Save".
    ''' </summary>
    Public ProcessMode As String = "Save"
    ''' <summary>
    ''' Set before the form is shown. The Shown handler then backs up without waiting for a click
    ''' and closes the form.
    ''' </summary>
    Public AUTOBACK As Boolean = False

    Private ReadOnly FolderFile As String = Path.Combine(Application.StartupPath, "backupfolder.telvirix")

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim y As Integer = 12
        For Each pair In {Tuple.Create("Server", SERVER_NAME), Tuple.Create("Database", COMPANY_NAME), Tuple.Create("Folder", FILELOCATION2)}
            Controls.Add(New Label With {.Text = pair.Item1, .AutoSize = True, .Location = New Point(10, y + 3)})
            pair.Item2.SetBounds(80, y, 260, 22)
            Controls.Add(pair.Item2)
            y += 30
        Next
        FILELOCATION2.ReadOnly = True
        BTNFolder.Text = "..."
        BTNFolder.SetBounds(346, y - 31, 30, 24)
        BTNBackup.Text = "Backup"
        BTNBackup.SetBounds(220, y + 6, 75, 26)
        BTNCancel.Text = "Cancel"
        BTNCancel.SetBounds(301, y + 6, 75, 26)
        Controls.AddRange({BTNFolder, BTNBackup, BTNCancel})
        SetDialogStyle(Me, "BACKUP", New Size(388, y + 42), BTNBackup, BTNCancel)
    End Sub

    Private Sub BACKUP_DB_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The saved folder is read only when the box is still empty, so a folder the caller fills
        ' in before showing takes precedence. A read error falls through to the default "Backup"
        ' folder under the program's folder.
        If FILELOCATION2.Text = "" Then
            Try
                If File.Exists(FolderFile) Then FILELOCATION2.Text = File.ReadAllText(FolderFile).Trim()
            Catch ex As Exception
            End Try
        End If
        If FILELOCATION2.Text = "" Then FILELOCATION2.Text = Path.Combine(Application.StartupPath, "Backup")
    End Sub

    Private Sub BACKUP_DB_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        If AUTOBACK Then
            ' Paints the form before the backup, which blocks the UI thread until the server
            ' finishes.
            Refresh()
            Run_Backup()
            ' Closes the modal form once Run_Backup returns, whatever it returned.
            DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub BTNFolder_Click(sender As Object, e As EventArgs) Handles BTNFolder.Click
        Using dialog As New FolderBrowserDialog
            dialog.SelectedPath = FILELOCATION2.Text
            If dialog.ShowDialog(Me) = DialogResult.OK Then FILELOCATION2.Text = dialog.SelectedPath
        End Using
    End Sub

    Private Sub BTNBackup_Click(sender As Object, e As EventArgs) Handles BTNBackup.Click
        ' The form stays open when the backup fails, so the folder can be changed and the backup
        ' tried again.
        If Run_Backup() Then DialogResult = DialogResult.OK
    End Sub

    ''' <summary>Runs the backup; True when the server wrote the file. The outcome is shown unless AUTOBACK succeeded.</summary>
    Public Function Run_Backup() As Boolean
        If ProcessMode <> "Save" Then Return False
        If COMPANY_NAME.Text.Trim() = "" OrElse SERVER_NAME.Text.Trim() = "" Then
            MsgBox("No database to back up: please log in first")
            Return False
        End If
        ' Trailing slashes are dropped so the joined path has one separator: "D:\Bak\" becomes
        ' "D:\Bak". The timestamp in the file name goes down to seconds.
        Dim folder As String = FILELOCATION2.Text.Trim().TrimEnd("\"c, "/"c)
        Dim target As String = folder & "\" & COMPANY_NAME.Text.Trim() & "_" & Format(Now, "yyyyMMdd_HHmmss") & ".bak"
        Cursor = Cursors.WaitCursor
        Try
            ' The folder is made here when the server is this computer; otherwise it must exist on the server.
            Try
                ' Errors are ignored here because the path is resolved by the server, which may be
                ' another computer.
                Directory.CreateDirectory(folder)
            Catch ex As Exception
            End Try
            ' Reuses the configured connection string's credentials, but points it at the typed
            ' server and at master rather than the company database.
            Dim csb As New SqlConnectionStringBuilder(My.Settings.ConnectionString)
            csb.DataSource = SERVER_NAME.Text.Trim()
            csb.InitialCatalog = "master"
            Using con As New SqlConnection(csb.ConnectionString)
                con.Open()
                Using cmd As New SqlCommand("BACKUP DATABASE @Database TO DISK = @Target", con)
                    ' 0 removes the command time limit, so a large backup is not cut off.
                    cmd.CommandTimeout = 0
                    ' The database name and the target path go in as parameters; BACKUP DATABASE
                    ' accepts variables for both.
                    cmd.Parameters.AddWithValue("@Database", COMPANY_NAME.Text.Trim())
                    cmd.Parameters.AddWithValue("@Target", target)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            Try
                ' The folder is remembered only after the server has written the file.
                File.WriteAllText(FolderFile, folder)
            Catch ex As Exception
            End Try
            If Not AUTOBACK Then MsgBox("Backup completed: " & target)
            Return True
        Catch ex As Exception
            ' Logs the message, then tells the user. The Finally block restores the cursor on both
            ' the success and failure paths.
            Error_Update(ex.Message)
            MsgBox("Backup failed: " & ex.Message)
            Return False
        Finally
            Cursor = Cursors.Default
        End Try
    End Function

End Class
