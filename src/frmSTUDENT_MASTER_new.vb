''' <summary>
''' Student Master: the list of students, found by name, admission or roll number (SEARCHTXT) and
''' by class/section (CmbSection). Open (or a double click) shows the student in
''' frmSTUDENT_DATA_NEW to view, edit or delete it; New Admission admits one through
''' frmSTUDENTDATANEW.
''' </summary>
Public Class frmSTUDENT_MASTER_new
    Inherits Form

    Friend WithEvents SEARCHTXT As New TextBox
    Friend WithEvents CmbSection As New ComboBox
    Friend WithEvents BTNNew As New Button
    Friend WithEvents BTNEdit As New Button
    Friend WithEvents DGV As DataGridView = NewListGrid()
    ''' <summary>Newest admissions first (the New Admission list) instead of by class and name.</summary>
    Protected NewestFirst As Boolean = False

    Public Sub New()
        Dim top As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 32}
        SEARCHTXT.Width = 220
        CmbSection.Width = 180
        CmbSection.DropDownStyle = ComboBoxStyle.DropDownList
        BTNEdit.Text = "Open"
        BTNNew.Text = "New Admission"
        BTNNew.AutoSize = True
        top.Controls.AddRange({New Label With {.Text = "Find", .AutoSize = True, .Margin = New Padding(3, 8, 3, 0)}, SEARCHTXT, CmbSection, BTNEdit, BTNNew})
        DGV.BackgroundColor = Color.Cornsilk
        Controls.Add(DGV)
        Controls.Add(top)
        ClientSize = New Size(900, 450)
        Text = "Student Master"
    End Sub

    Private Sub frmSTUDENT_MASTER_new_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dt As DataTable = Get_Datatable("Select 0 as ID,'All Classes' as Name Union All Select S.ID,C.Name+' - '+S.Name From Master_Section S Inner Join Master_Class C On C.ID=S.Class")
        CmbSection.DisplayMember = "Name"
        CmbSection.ValueMember = "ID"
        CmbSection.DataSource = dt
        LoadData()
    End Sub

    ''' <summary>Fills the list with the students that match the search text and the class/section.</summary>
    Public Sub LoadData()
        Dim section As Integer = If(CmbSection.SelectedValue Is Nothing, 0, CInt(Val(Convert.ToString(CmbSection.SelectedValue))))
        DGV.DataSource = Param_Datatable("Select S.ID,S.AdmissionNo,S.Name,S.RollNo,C.Name as Class,SE.Name as Section,S.Gender,S.Father,S.Phone" &
            " From Master_Student S Left Join Master_Class C On C.ID=S.Class Left Join Master_Section SE On SE.ID=S.Section" &
            " Where (S.Name Like @p0 Or S.AdmissionNo Like @p0 Or S.RollNo Like @p0) And (@p1=0 Or S.Section=@p1)" &
            If(NewestFirst, " Order By S.ID Desc", " Order By C.Name,SE.Name,S.Name"), SEARCHTXT.Text.Trim & "%", section)
        If DGV.Columns.Contains("ID") Then DGV.Columns("ID").Visible = False
    End Sub

    Private Sub Filter_Changed(sender As Object, e As EventArgs) Handles SEARCHTXT.TextChanged, CmbSection.SelectionChangeCommitted
        LoadData()
    End Sub

    ''' <summary>Shows the student in frmSTUDENT_DATA_NEW (edit, class or route change, photo, fees, delete) and refreshes the list.</summary>
    Public Sub OpenStudent(ID As Integer)
        Using frm As New frmSTUDENT_DATA_NEW
            frm.id = ID
            frm.LID.Text = ID
            frm.Mode = "EDIT"
            frm.oldclass = SingleInteger("Select IsNull(Class,0) From Master_Student Where ID=" & ID)
            frm.LClass.Tag = frm.oldclass
            frm.ShowDialog(Me)
        End Using
        LoadData()
    End Sub

    Private Sub BTNEdit_Click(sender As Object, e As EventArgs) Handles BTNEdit.Click
        If DGV.CurrentRow IsNot Nothing Then OpenStudent(CInt(DGV.CurrentRow.Cells("ID").Value))
    End Sub

    Private Sub DGV_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellDoubleClick
        If e.RowIndex >= 0 Then OpenStudent(CInt(DGV.Rows(e.RowIndex).Cells("ID").Value))
    End Sub

    Private Sub BTNNew_Click(sender As Object, e As EventArgs) Handles BTNNew.Click
        If AdmitStudent(Me) <> 0 Then LoadData()
    End Sub
End Class

''' <summary>Student New Admission: the student list, newest first, whose New Admission admits a student.</summary>
Public Class frmSTUDENT_NEW_ADMISSION
    Inherits frmSTUDENT_MASTER_new

    Public Sub New()
        NewestFirst = True
    End Sub
End Class
