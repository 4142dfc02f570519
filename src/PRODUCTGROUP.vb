''' <summary>
''' Book group picker of frm_Product_info: the groups the books already have (and "BOOKS"); a new
''' name may be typed. The chosen group comes back in AccessibleName with DialogResult OK.
''' </summary>
Public Class PRODUCTGROUP
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GroupCombo As New ComboBox
    Friend WithEvents BTNOk As New Button
    Friend WithEvents BTNCancel As New Button

    Public Sub New()
        GroupCombo.SetBounds(8, 8, 260, 24)
        GroupCombo.DropDownStyle = ComboBoxStyle.DropDown
        BTNOk.Text = "OK"
        BTNOk.SetBounds(112, 42, 75, 26)
        BTNCancel.Text = "Cancel"
        BTNCancel.SetBounds(193, 42, 75, 26)
        Controls.AddRange(New Control() {GroupCombo, BTNOk, BTNCancel})
        SetDialogStyle(Me, "Group", New Size(276, 76), BTNOk, BTNCancel)
    End Sub

    Private Sub PRODUCTGROUP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GroupCombo.Items.Add("BOOKS")
        For Each R As DataRow In Get_Datatable("Select Distinct Parent From Master_Book Where IsNull(Parent,'')<>'' Order By Parent").Rows
            If Not GroupCombo.Items.Contains(R(0)) Then GroupCombo.Items.Add(R(0))
        Next
    End Sub

    Private Sub BTNOk_Click(sender As Object, e As EventArgs) Handles BTNOk.Click
        If GroupCombo.Text.Trim = "" Then Exit Sub
        AccessibleName = GroupCombo.Text.Trim
        DialogResult = DialogResult.OK
    End Sub
End Class
