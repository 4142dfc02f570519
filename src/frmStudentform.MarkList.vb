Partial Public Class frmStudentform

    ''' <summary>
    ''' "By Exams > Student MarkList": one student's marks in every exam, by CrystalReport.studentMarklist (which
    ''' takes the admission number in textname1), shown in this form's viewer.
    ''' </summary>
    Private Sub StudentMarkListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StudentMarkListToolStripMenuItem.Click
        Dim AdmissionNo As String = Studentsearch(True, "Class Student")
        If AdmissionNo = "" Then Exit Sub
        Using Marklist As New CrystalReport
            Marklist.textname1 = AdmissionNo
            Marklist.studentMarklist()
            CrystalReportViewer1.ReportSource = Marklist.CrystalReportViewer1.ReportSource
        End Using
    End Sub
End Class
