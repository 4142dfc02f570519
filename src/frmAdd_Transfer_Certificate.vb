' Collects transfer-certificate details for one student and writes them into that student's
' Master_Student row when OK is pressed, leaving the dialog with OK only if Param_Execute returns
' True; Cancel closes it without writing.
Imports System.Windows.Forms

Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Public Class frmAdd_Transfer_Certificate
#Region "Movableform"
    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = 2
#End Region
    ''' <summary>
    ''' Sends a Tab keystroke on Enter so focus moves to the next control in tab order.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")

        End If

    End Sub

    ''' <summary>
    ''' Setting DialogResult on a modal form closes it and returns this value to the caller.
    ''' </summary>
    Private Sub BTNCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmAdd_Bus_Student_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Saves the certificate details on the student whose admission number LAdmissionNo shows, in the
    ''' Master_Student columns the TransferCertificate view prints, and closes with OK.
    ''' </summary>
    Private Sub BTNOk_Click(sender As Object, e As EventArgs) Handles BTNOk.Click
        ' The values bind in order to @p0 through @p9, so DateEdit1 fills TCApplydate and
        ' DateEdit2 fills TCDate; .Date drops the time of day. If the call returns False, the form
        ' stays open.
        If Param_Execute("Update Master_Student Set CertificateNo=@p0,TMRCodeNo=@p1,TCReason=@p2,TCSignedAuthority=@p3,TCPreparedBy=@p4,TCApplydate=@p5,TCDate=@p6,CertificateDate=@p7,Registerno=@p8 Where AdmissionNo=@p9",
                         TCertificateNo.Text, TTMRNo.Text, TReason.Text, TSignedAuthority.Text, TPreparedby.Text,
                         DateEdit1.Value.Date, DateEdit2.Value.Date, TCertificateDate.Value.Date, TRegisterNo.Text, LAdmissionNo.Text) Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
End Class
