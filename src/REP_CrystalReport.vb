' Shows a weekly timetable in a Crystal Reports viewer for one class section or one staff member.
' On load, the form's Tag picks the builder. Each builder asks the user to pick a record in a
' search dialog. It then runs a pivot query over TimeTable_ClassPeriod, fills a Rep_Dataset and
' binds it to a TimeTable report. Cancelling the dialog leaves the viewer empty, and any error
' closes the shared connection and shows a message box.
Imports System.Data.SqlClient

Public Class REP_CrystalReport

    Private Sub Config_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigToolStripMenuItem.Click

    End Sub
    ''' <summary>
    ''' Shared by both builders; each run replaces the adapter and the table.
    ''' </summary>
    Dim Da As SqlDataAdapter
    Dim DT As DataTable
    Public Birthdate As String
    Public Star As String
    Public Gender As String
    Public Community As String
    Public Caste As String
    Public Searchstar As String
    Public Resultstar As String
    Public Operators As String
    Public DataID As String
    Public datareport As String = ""
    Public textname1 As String = ""
    Public textname2 As String = ""
    Public textname3 As String = ""
    Public textname4 As String = ""
    Public textname5 As String = ""
    Public textname6 As String = ""
    Public fromdate As String = ""
    Public todate As String = ""
    Public textname As String = ""
    Public vfromdate As String = ""
    Public vtodate As String = ""
    Public reportname As String = ""
    Public reportid As String = ""

    Sub LoadInfo()

        ' Tag must be set before the form loads. Any other value, including Nothing, leaves the
        ' viewer with no report.
        If Me.Tag = "ClassSubject" Then
            ClassSubject()
        ElseIf Me.Tag = "StaffSubject" Then
            StaffSubject()

        End If
    End Sub
    Sub ClassSubject()
        Try

            DefaultOption()
            Dim Str As String
            Dim Section As String = ""
            Dim Title As String = ""
            Dim SectionValue As String = ""
            Dim TitleValue As String = ""

            Dim lg As New frmSEARCH
            Try
                lg.Query = "SELECT  ID,Name as Section FROM [Master_Section] Where Name Like '#values#%'  "
                If lg.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Section = " Where Section =@Section"
                    ' The chosen record's ID is read from LName.Tag and its display text from
                    ' LName.Text. Both end up as command parameters, not as SQL text.
                    SectionValue = Convert.ToString(lg.LName.Tag)
                    Title = "@Title"
                    TitleValue = " Section : " & lg.LName.Text
                Else
                    Exit Sub
                End If
            Finally
                If lg IsNot Nothing Then lg.Dispose()
            End Try

            ' The title is passed as a parameter and selected as a constant column, so every row
            ' carries it. Rows for one period and day collapse to one cell through Max. For
            ' example, two subjects on Monday period 3 show only the larger name. Days other than
            ' Monday to Friday are dropped. Company name and address always come from
            ' Master_Company row 1.
            Str = "Select (Select Name from Master_Company Where ID=1) as CompanyName,(Select Address1+' '+Address2+' '+City from Master_Company Where ID=1) as Address," & Title & " as Title,Period,Monday,Tuesday,Wednesday,Thursday,Friday from (Select Period,(Select GroupName from Grouptable Where S.Subject =ID) as Subject,StudyDay  from TimeTable_ClassPeriod S " & Section & ")T" _
           & " Pivot (Max(Subject) For StudyDay In ([Monday],[Tuesday],[Wednesday],[Thursday],[Friday])) as Period"
            Da = New SqlClient.SqlDataAdapter(Str, General_Class.Con_Open)
            Da.SelectCommand.Parameters.AddWithValue("@Section", SectionValue)
            Da.SelectCommand.Parameters.AddWithValue("@Title", TitleValue)
            DT = New DataTable
            ' The query runs once into DT and again into the TimeTable table of the Rep_Dataset.
            ' Only the Rep_Dataset is bound to the report.
            Da.Fill(DT)
            Dim cr As New Rep_Dataset
            Dim RP As New TimeTable
            Da.Fill(cr, "TimeTable")
            RP.SetDataSource(cr)
            CrystalReportViewer1.ReportSource = RP
        Catch ex As Exception
            ' Runs for any failure in the dialog, query or binding, so the shared connection is
            ' closed before the message appears.
            General_Class.ConClosed()
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Sub StaffSubject()
        Try
            DefaultOption()
            Dim Str As String
            Dim Section As String = ""
            Dim Title As String = ""
            Dim TeacherValue As String = ""
            Dim TitleValue As String = ""
            Dim lg As New frmSEARCH
            Try
                lg.Query = "SELECT  ID,Name  FROM [Master_Account] Where Name Like '#values#%' And Accounttype=6  Order By Name"
                If lg.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Section = " Where Teacher =@Teacher"
                    TeacherValue = Convert.ToString(lg.LName.Tag)
                    Title = "@Title"
                    TitleValue = " Staff : " & lg.LName.Text
                Else
                    Exit Sub
                End If
            Finally
                If lg IsNot Nothing Then lg.Dispose()
            End Try

            ' Each cell shows "subject / section". Under SQL Server's default null concatenation,
            ' a missing subject or section makes the whole cell NULL.
            Str = "Select (Select Name from Master_Company Where ID=1) as CompanyName,(Select Address1+' '+Address2+' '+City from Master_Company Where ID=1) as Address," & Title & " as Title,Period,Monday,Tuesday,Wednesday,Thursday,Friday " _
           & " from (Select Period,(Select GroupName from Grouptable Where S.Subject =ID)+' / '+(Select Name from Master_Section Where ID=S.Section ) as Subject,StudyDay  from TimeTable_ClassPeriod S " & Section & ")T" _
           & " Pivot (Max(Subject) For StudyDay In ([Monday],[Tuesday],[Wednesday],[Thursday],[Friday])) as Period"
            Da = New SqlClient.SqlDataAdapter(Str, General_Class.Con_Open)
            Da.SelectCommand.Parameters.AddWithValue("@Teacher", TeacherValue)
            Da.SelectCommand.Parameters.AddWithValue("@Title", TitleValue)
            DT = New DataTable
            Da.Fill(DT)
            Dim cr As New Rep_Dataset
            Dim RP As New TimeTable
            Da.Fill(cr, "TimeTable")
            RP.SetDataSource(cr)
            CrystalReportViewer1.ReportSource = RP
        Catch ex As Exception
            General_Class.ConClosed()
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Called first by both builders, so these viewer settings apply even when the user cancels the
    ''' dialog.
    ''' </summary>
    Sub DefaultOption()
        CrystalReportViewer1.DisplayGroupTree = False
        CrystalReportViewer1.Zoom(0)

    End Sub
    Private Sub REP_CrystalReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The report is built while the form loads, so the search dialog appears before the form
        ' is first shown.
        LoadInfo()
    End Sub

End Class
