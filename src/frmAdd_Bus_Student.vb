''' <summary>
''' Edits a student's bus-route record. On load, the route lookup is filled with the IDs and names
''' from Master_Busroute. When LID.Tag holds a nonzero ID, that Master_BusStudent row is read into
''' the controls. The end-date editor and its label appear only when the record has an end date or
''' the close check box is checked. OK closes the dialog only once a route is chosen.
''' </summary>
Public Class frmAdd_Bus_Student
    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = 2

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then
            ' Pressing Enter sends a Tab keystroke, which moves focus to the next control.
            SendKeys.Send("{TAB}")
        End If


    End Sub
    Private Sub BTNCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmAdd_Bus_Student_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Tbusroute.Focus()
        Startdate.EditValue = Now
        enddate.EditValue = Now
        Tbusroute.Properties.DataSource = General_Class.Get_Datatable("select ID,Name  from Master_Busroute ")
        Tbusroute.Properties.DisplayMember = "Name"
        Tbusroute.Properties.ValueMember = "ID"
        ' Clears the route selection so that a new record starts with no route chosen.
        Tbusroute.EditValue = ""
        enddate.Visible = False
        Label6.Visible = False
        Dim Dt As DataTable
        ' A zero or non-numeric tag means a new record, so loading is skipped and the form stays
        ' blank.
        If Val(LID.Tag) <> 0 Then

            ' Single quotes in the tag are doubled to keep it a valid string literal. chk is 1
            ' only when enddate is not null, and it decides whether the end date is shown.
            Dt = General_Class.Get_Datatable("Select IDNo,IsNull(Student,0) as Student,IsNull((Select AdmissionNo+'-'+Name from Master_student where ID=M.Student),'') as Studentname,Startdate,BusRoute,(Select Name from Master_BusRoute where ID=M.BusRoute) as Busroutename,Remarks,enddate,case when enddate is null then 0 else 1 end as chk from Master_BusStudent M Where ID='" & Replace(CStr(LID.Tag), "'", "''") & "'")

            Dim i As Int16
            ' Every pass reads row 0, so one matching row fills the form and no rows leave it
            ' unchanged.
            For i = 0 To Dt.Rows.Count - 1
                Startdate.EditValue = Dt.Rows(0).Item("startdate")
                LID.Text = Dt.Rows(0).Item("IDNo")
                Lname.Text = Dt.Rows(0).Item("Studentname")
                Lname.Tag = Dt.Rows(0).Item("Student")
                Lname.Text = Dt.Rows(0).Item("Studentname")
                Tbusroute.EditValue = Dt.Rows(0).Item("BusRoute")
                tRemarks.Text = Dt.Rows(0).Item("Remarks").ToString()
                If Val(Dt.Rows(0).Item("chk")) = 1 Then
                    enddate.EditValue = Dt.Rows(0).Item("enddate")
                    enddate.Visible = True
                    Label6.Visible = True
                Else
                    enddate.Visible = False
                    Label6.Visible = False
                End If
                Me.tRemarks.Focus()

            Next
        End If
    End Sub

    Private Sub BTNOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOk.Click
        ' The dialog stays open, with no message, until the route value is nonzero.
        If Val(Tbusroute.EditValue) <> 0 Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            Exit Sub
        End If

    End Sub

    Private Sub TCDate_Paint(sender As Object, e As PaintEventArgs) Handles TCDate.Paint

    End Sub

    Private Sub btnclose_CheckedChanged(sender As Object, e As EventArgs) Handles btnclose.CheckedChanged
        ' Shows or hides the end date the same way the load step does for a record that has one.
        If (btnclose.CheckState = CheckState.Checked) Then
            enddate.Visible = True
            Label6.Visible = True
        Else
            enddate.Visible = False
            Label6.Visible = False
        End If
    End Sub
End Class
