''' <summary>
''' The home/help panel that MAINFORM shows in MainPanel (Help button, and while logged out): the
''' program's name and its main steps. A new one replaces any older one in the same panel.
''' </summary>
Public Class frmHome
    Inherits Form

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim title As New Label With {.Text = "VelroVex School Management", .Dock = DockStyle.Top, .Height = 48,
                                     .Font = New Font(Font.FontFamily, 20, FontStyle.Bold), .TextAlign = ContentAlignment.MiddleLeft}
        Dim steps As New Label With {.Dock = DockStyle.Fill, .Font = New Font(Font.FontFamily, 11), .Text =
            "1.  App menu > Connection: choose the SQL Server, the sign-in and the database." & vbCrLf & vbCrLf &
            "2.  App menu > New Company: enter the school's details and create its database for the financial year." & vbCrLf & vbCrLf &
            "3.  App menu > Login: choose the company and log in with your user name and password." & vbCrLf & vbCrLf &
            "4.  Use the ribbon pages: School, Student, Fees, Account, Library, Backup." & vbCrLf & vbCrLf &
            "5.  App menu > Company: edit the school's details and logo." & vbCrLf & vbCrLf &
            "6.  App menu > Logout when you finish (the database is backed up on the server computer)."}
        Controls.Add(steps)
        Controls.Add(title)
        Padding = New Padding(24)
        BackColor = Color.White
        FormBorderStyle = FormBorderStyle.None
        Dock = DockStyle.Fill
        Text = "Home"
    End Sub

    ''' <summary>
    ''' When loaded, it disposes any other frmHome in the same parent, so only the newest panel
    ''' remains.
    ''' </summary>
    Private Sub frmHome_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Parent Is Nothing Then Exit Sub
        For Each older As frmHome In Parent.Controls.OfType(Of frmHome)().Where(Function(f) f IsNot Me).ToList()
            older.Dispose()
        Next
    End Sub

End Class
