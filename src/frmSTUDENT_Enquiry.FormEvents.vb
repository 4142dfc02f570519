' Event handlers for a student enquiry form, keyed by the field id. On load, the serial number is
' read from master_student into the SerialNO label, and clicking that label saves a new value
' back. Other handlers let the user pick a photo file for TImage, choose a student type from a
' fixed list through frmSEARCH, and delete the enquiry row. A successful delete closes the form
' with an OK result. Every query is built by joining id into the SQL text, so id must hold the
' record key before the form loads.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports VelroVex.General_Class

Partial Public Class frmSTUDENT_Enquiry
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub frmSTUDENTDATA_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try

            ' Any exception from this lookup is caught and the label keeps whatever text it
            ' already had.
            SerialNO.Text = General_Class.SingleString("select SerialNo from master_student Where ID='" & id & "'")


        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmSTUDENTDATANEW_Resize(sender As System.Object, e As System.EventArgs) Handles Me.Resize

        ' Runs on each resize, so RoundShape is applied again to PR at its new size.
        RoundShape(PR, 48)

    End Sub


    Private Sub frmSTUDENT_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
        ' Focus is set in Shown rather than Load because controls cannot take focus before the
        ' form is visible.
        Admissiontxt.Focus()
    End Sub

    Private Sub BTNOk_MouseHover(sender As System.Object, e As System.EventArgs) Handles BTNOk.MouseHover, BTNCancel.MouseHover


    End Sub

    Private Sub BTNOk_Leave(sender As System.Object, e As System.EventArgs) Handles BTNOk.Leave, BTNCancel.Leave


    End Sub

    Private Sub TImage_Click(sender As Object, e As System.EventArgs) Handles TImage.Click
        Dim o As New OpenFileDialog
        o.Filter = "IMAGEFILES(*.jpg;*.gif;*.bmp;*.png;)|*.jpg;*.JPG;*.gif;*.bmp;*.png;"
        If o.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim b As String
            ' The sender's name is checked, so only a box named TImage takes the file. Tag keeps
            ' the chosen path alongside ImageLocation.
            b = CType(sender, PictureBox).Name
            Select Case b
                Case "TImage"
                    TImage.ImageLocation = o.FileName
                    TImage.Tag = o.FileName
            End Select
        End If

    End Sub

    Private Sub LinkLabel9_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        ' This deletes from Master_Student_Enquiry, while load reads master_student, both by the
        ' same id. Only a True result from Cmd_Execute sets DialogResult, which closes a modal
        ' form and tells the caller the row was removed.
        If MsgBox("Confirm to Delete " & Nametxt.Text & " Details?", vbYesNo) = vbYes Then
            Dim v As Boolean
            v = General_Class.Cmd_Execute("Delete from Master_Student_Enquiry Where ID='" & id & "'")
            If v = True Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        End If
    End Sub

    Private Sub LID_Click(sender As System.Object, e As System.EventArgs) Handles LID.Click

    End Sub

    Private Sub SerialNO_Click(sender As System.Object, e As System.EventArgs) Handles SerialNO.Click
        Try
            Dim k As Boolean
            Dim ReturnValue As String
            ' Val keeps only the leading number, so "12A" gives 12. Cancelling the box returns an
            ' empty string, and then nothing is saved.
            ReturnValue = InputBox("Enter Serial No", , CStr(Val(SerialNO.Text)))
            If ReturnValue = "" Then Exit Sub
            k = General_Class.Cmd_Execute("Update  Master_Student Set SerialNo='" & Val(ReturnValue) & "' Where ID='" & id & "'")
            ' The label shows the raw entry while the update above stores its Val form, so the two
            ' can differ until the form reloads.
            If k = True Then
                SerialNO.Text = ReturnValue
            Else
                MsgBox("Serial No was not saved.")
            End If
        Catch ex As Exception
            ' Errors from the update are shown to the user, unlike in the load handler.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Label54_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub StudentTypetxt_Click(sender As System.Object, e As System.EventArgs) Handles StudentTypetxt.Click
        Using frm = New frmSEARCH
            ' The query returns three fixed rows, each with ID 0 and the value in a column named
            ' Gender.
            frm.Query = "With T as (select 'REGULAR' as Gender UNION ALL Select 'SELFFINANCE' as Gender UNION ALL Select 'RTE' as Gender ) Select 0 as ID,Gender From T where Gender <>'' Order By Gender"
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                StudentTypetxt.Text = frm.Quota
                StudentTypetxt.Tag = frm.QuotaID
            End If
        End Using
    End Sub

    Private Sub BTNOk_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles BTNOk.LinkClicked

    End Sub

    Private Sub BTNCancel_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles BTNCancel.LinkClicked

    End Sub
End Class
