' Dialog for choosing a date range and, for admin users only, a username. Picking an entry in
' TQuick fills Tfromdate and Ttodate with a preset range. OK and Cancel only set DialogResult, so
' the caller reads the dates and Username after ShowDialog returns.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Data.Helpers

Public Class frmUser_incExp_dialog
    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = &H2
    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Key code 13 is Enter, which is turned into a Tab so focus moves to the next control.
        If e.KeyCode = 13 Then
            SendKeys.Send("{TAB}")
        End If
    End Sub
    Private Sub TQuick_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TQuick.SelectedIndexChanged
        ' Only the first character of the selected text picks the preset, so the list entries must
        ' start with their digit. Val gives 0 for a non-digit, no branch matches, and the dates
        ' stay unchanged.
        Dim Quick As Integer = CInt(Val(TQuick.Text.Substring(0, 1)))
        If Quick = 1 Then 'Today
            Try
                Me.Tfromdate.Value = Date.Today
                Me.Ttodate.Value = Date.Today
            Catch ex As Exception

            End Try
        ElseIf Quick = 2 Then 'This Week
            ' The week runs Sunday to Saturday, for example on a Wednesday (DayOfWeek 3) the range
            ' is Today-3 to Today+3.
            Dim days_to_saturday As Integer = 6
            Dim days_from_sunday As Integer = Date.Today.DayOfWeek
            Dim axis As Integer = days_to_saturday - days_from_sunday
            Me.Tfromdate.Value = Date.Today.AddDays(-days_from_sunday)
            Me.Ttodate.Value = Date.Today.AddDays(axis)
        ElseIf Quick = 3 Then 'This Month
            Dim Dateamount As Integer
            Dim Minus As Integer
            Dim Plus As Integer
            ' For a 30-day month on day 12, Minus is 11 and Plus is 19, giving Today-11 (day 1) to
            ' Today+18 (day 30).
            Dateamount = Date.DaysInMonth(Now.Year, Now.Month)
            Minus = Date.Today.Day - 1
            Plus = Dateamount - Minus
            Me.Tfromdate.Value = Date.Today.AddDays(-Minus)
            Me.Ttodate.Value = Date.Today.AddDays(Plus - 1)
        ElseIf Quick = 4 Then
            Me.Tfromdate.Value = Date.Today.AddDays(-1)
            Me.Ttodate.Value = Date.Today.AddDays(-1)
        ElseIf Quick = 5 Then
            Dim Days As Integer 'Last Week
            Dim Dateamount As Integer
            Dim Minus As Integer
            Days = 7
            ' On a Wednesday, Minus is 4 and Dateamount is 11, so the range is Today-10 (the
            ' Sunday before last) to Today-4 (last Saturday).
            Minus = Date.Today.DayOfWeek + 1
            Dateamount = Minus + 7
            Me.Tfromdate.Value = Date.Today.AddDays((-Dateamount) + 1)
            Me.Ttodate.Value = Date.Today.AddDays(-Minus)
        ElseIf Quick = 6 Then 'Last Month
            Dim Months As Integer
            Dim Carryback As Integer
            Dim Dateamount As Integer
            Dim Minus As Integer
            Try
                Months = Now.Month
                If Months = 1 Then
                    Months = 12
                Else
                    Months = Now.Month - 1
                End If
                ' On 15 March with a 28-day February, Minus is 16 and Carryback is 44, so the
                ' range is Today-42 (1 Feb) to Today-15 (28 Feb).
                Dateamount = Date.DaysInMonth(Now.Year, Months)
                Minus = Date.Today.Day + 1
                Carryback = Dateamount + Minus
                Me.Tfromdate.Value = Date.Today.AddDays(-Carryback + 2)
                Me.Ttodate.Value = Date.Today.AddDays(-Minus + 1)
            Catch ex As Exception

            End Try
        ElseIf Quick = 7 Then 'Financial Year
            Try
                ' The first row's two columns are the financial year's start and end. Any failure
                ' is swallowed and the dates are left as they were.
                Using Dt As Object = General_Class.Get_Datatable("Select Startdate,Enddate From Master_Company")
                    Me.Tfromdate.Value = CDate(Dt.rows(0).item(0))
                    Me.Ttodate.Value = CDate(Dt.rows(0).item(1))
                End Using

            Catch ex As Exception

            Finally
            End Try
        End If

    End Sub

    Private Sub BTNCancel_Click(sender As Object, e As EventArgs) Handles BTNCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmAdd_Bus_Student_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Users who are not admins cannot open the user picker.
        If MAINFORM.Usertype.Caption <> "ADMIN" Then
            Me.BTN_Username.Enabled = False
        End If

    End Sub

    Private Sub BTNOk_Click(sender As Object, e As EventArgs) Handles BTNOk.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub TCDate_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles TCDate.Paint

    End Sub

    Private Sub btnclose_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub BTN_Username_Click(sender As Object, e As EventArgs) Handles BTN_Username.Click
        ' Whatever the search dialog holds in SEARCHTXT is copied into Username only when that
        ' dialog returns OK.
        Dim Data As New Logon_Search
        Data.Tag = "Usertype"
        Data.AccessibleName = "All"
        If Data.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.Username.Text = Data.SEARCHTXT.Text
        End If
    End Sub
End Class
