''' <summary>
''' Picks a value into SEARCHTXT.Text, which can also be typed. Tag "Servername" lists SQL Server
''' names for this machine (127.0.0.1 first, where the stand-in listens); Tag "Usertype" lists the
''' user types in Master_User, with "ALL" first when AccessibleName is "All".
''' </summary>
Public Class Logon_Search
    Inherits Form

    Friend WithEvents SEARCHTXT As New TextBox
    Friend WithEvents LIST As New ListBox
    Friend WithEvents BTNOk As New Button
    Friend WithEvents BTNCancel As New Button

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim bottom As New Panel With {.Dock = DockStyle.Bottom, .Height = 32}
        SEARCHTXT.Dock = DockStyle.Top
        LIST.Dock = DockStyle.Fill
        LIST.IntegralHeight = False
        BTNOk.Text = "OK"
        BTNOk.Dock = DockStyle.Right
        BTNCancel.Text = "Cancel"
        BTNCancel.Dock = DockStyle.Right
        BTNCancel.DialogResult = DialogResult.Cancel
        bottom.Controls.Add(BTNOk)
        bottom.Controls.Add(BTNCancel)
        Controls.Add(LIST)
        Controls.Add(SEARCHTXT)
        Controls.Add(bottom)
        AcceptButton = BTNOk
        CancelButton = BTNCancel
        Text = "Search"
        ClientSize = New Size(300, 260)
        StartPosition = FormStartPosition.CenterParent
        MinimizeBox = False
        MaximizeBox = False
        ShowInTaskbar = False
    End Sub

    Private Sub Logon_Search_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LIST.Items.Clear()
        ' Any other Tag, including none, gives the user-type list.
        If Convert.ToString(Tag) = "Servername" Then
            Text = "Server"
            ' A fixed list of names, not a search of the network.
            For Each name As String In {"127.0.0.1", "(local)", Environment.MachineName, Environment.MachineName & "\SQLEXPRESS"}
                LIST.Items.Add(name)
            Next
        Else
            Text = "User Type"
            ' Added before the query's rows, so "ALL" comes first.
            If Convert.ToString(AccessibleName) = "All" Then LIST.Items.Add("ALL")
            For Each row As DataRow In Get_Datatable("Select Distinct UserType From Master_User Where UserType Is Not Null Order By UserType").Rows
                LIST.Items.Add(Convert.ToString(row(0)))
            Next
        End If
        ' The first item is chosen only when nothing was put in SEARCHTXT beforehand. The
        ' selection change then copies it into SEARCHTXT.
        If SEARCHTXT.Text = "" AndAlso LIST.Items.Count > 0 Then LIST.SelectedIndex = 0
    End Sub

    Private Sub LIST_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LIST.SelectedIndexChanged
        If LIST.SelectedItem IsNot Nothing Then SEARCHTXT.Text = LIST.SelectedItem.ToString
    End Sub

    Private Sub LIST_DoubleClick(sender As Object, e As EventArgs) Handles LIST.DoubleClick
        BTNOk.PerformClick()
    End Sub

    Private Sub BTNOk_Click(sender As Object, e As EventArgs) Handles BTNOk.Click
        ' BTNOk has no DialogResult of its own, so blank text leaves the dialog open, while Cancel
        ' always closes it.
        If SEARCHTXT.Text.Trim <> "" Then DialogResult = DialogResult.OK
    End Sub

End Class
