''' <summary>
''' The enquiry list's new enquiry (BTNNewEnquiry, through frmSTUDENT_Enquiry) and its Admission
''' column, which admits the enquiry as a student through the admission dialog, filled from it.
''' </summary>
Partial Class Master_Student_Followup
    Friend WithEvents BTNNewEnquiry As New Button With {.Text = "New Enquiry", .Dock = DockStyle.Top, .Height = 30}

    Public Sub New()
        InitializeComponent()
        Controls.Add(BTNNewEnquiry)
    End Sub

    ''' <summary>Records a new enquiry: frmSTUDENT_Enquiry checks it (duplicate Enq No, name, date, bus route, hostel room) and returns OK.</summary>
    Public Sub NewEnquiry()
        Using frm As New frmSTUDENT_Enquiry
            frm.Mode = "NEW"
            frm.LID.Text = "0"
            frm.Admissiontxt.Text = SingleInteger("Select IsNull(Max(ID),0)+1 From Master_Student_Enquiry")
            If frm.ShowDialog(Me) = DialogResult.OK AndAlso StoreStudent(frm, "Master_Student_Enquiry", 0) <> 0 Then LoadData()
        End Using
    End Sub

    Private Sub BTNNewEnquiry_Click(sender As Object, e As EventArgs) Handles BTNNewEnquiry.Click
        NewEnquiry()
    End Sub

    ''' <summary>Admits enquiry ID as a new student (with its photo); returns the student's ID, 0 when cancelled.</summary>
    Public Function AdmitEnquiry(ID As Integer) As Integer
        Dim dt As DataTable = Param_Datatable("Select * From Master_Student_Enquiry Where ID=@p0", ID)
        If dt.Rows.Count = 0 Then Return 0
        Dim student As Integer = AdmitStudent(Me, dt.Rows(0))
        If student <> 0 AndAlso Not IsDBNull(dt.Rows(0)("Images")) Then
            Param_Execute("Update Master_Student Set Images=(Select Images From Master_Student_Enquiry Where ID=@p0) Where ID=@p1 And Images Is Null", ID, student)
        End If
        Return student
    End Function

    Private Sub DGV_AdmissionClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso DGV.Columns(e.ColumnIndex).Name = Admission.Name Then AdmitEnquiry(CInt(DGV.Rows(e.RowIndex).Tag))
    End Sub
End Class

''' <summary>Student Enquiry (MAINFORM's name for it) is the enquiry follow-up list.</summary>
Public Class frmSTUDENT_ENQUIRY_ADMISSION
    Inherits Master_Student_Followup
End Class
