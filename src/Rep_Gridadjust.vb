''' <summary>
''' Edits the saved layout (GridAdjustment rows) of the grid named in GridName: heading, width,
''' shown, order and read-only of each field. BTN_SHOW_Click loads the rows; Save writes them and
''' returns OK.
''' </summary>
Public Class Rep_Gridadjust
    Inherits Form

    Public Rep_Type As String = ""

    ''' <summary>
    ''' Read-only to the user. Its text keys both the load and every saved row.
    ''' </summary>
    Friend GridName As New TextBox
    Friend WithEvents DGV As New DataGridView
    Friend WithEvents BTN_SHOW As New Button
    Friend WithEvents BTN_SAVE As New Button
    Friend WithEvents BTNCancel As New Button

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim top As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 32}
        GridName.Width = 200
        GridName.ReadOnly = True
        BTN_SHOW.Text = "Show"
        BTN_SAVE.Text = "Save"
        BTNCancel.Text = "Cancel"
        BTNCancel.DialogResult = DialogResult.Cancel
        top.Controls.AddRange(New Control() {GridName, BTN_SHOW, BTN_SAVE, BTNCancel})
        DGV.Dock = DockStyle.Fill
        DGV.AllowUserToAddRows = False
        DGV.AllowUserToDeleteRows = False
        DGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Controls.Add(DGV)
        Controls.Add(top)
        CancelButton = BTNCancel
        Text = "Grid Adjustment"
        ClientSize = New Size(560, 360)
        StartPosition = FormStartPosition.CenterParent
        ShowInTaskbar = False
    End Sub

    Public Sub USER_RIGHTS_Load(sender As Object, e As EventArgs)
        Text = "Grid Adjustment - " & GridName.Text
    End Sub

    Public Sub BTN_SHOW_Click(sender As Object, e As EventArgs) Handles BTN_SHOW.Click
        ' Missing values show as defaults: Visiblity 'True' and Readonlyfield 0. Rows are listed
        ' in Display_At order.
        DGV.DataSource = Param_Datatable("Select Field,LabelName,Width,IsNull(Visiblity,'True') As Visiblity,Display_At,IsNull(Readonlyfield,0) As Readonlyfield" &
                                         " From GridAdjustment Where GridName=@p0 Order By Display_At", GridName.Text)
        ' Field is part of the Where of each save, so editing it would make the update match no
        ' row.
        If DGV.Columns.Contains("Field") Then DGV.Columns("Field").ReadOnly = True
    End Sub

    Private Sub BTN_SAVE_Click(sender As Object, e As EventArgs) Handles BTN_SAVE.Click
        DGV.EndEdit()
        Dim dt As DataTable = TryCast(DGV.DataSource, DataTable)
        If dt Is Nothing Then Exit Sub
        Dim ok As Boolean = True
        For Each r As DataRow In dt.Rows
            ' And, not AndAlso, so each row is still written after one fails; ok ends False if any
            ' update failed.
            ok = ok And Param_Execute("Update GridAdjustment Set LabelName=@p0,Width=@p1,Visiblity=@p2,Display_At=@p3,Readonlyfield=@p4 Where GridName=@p5 And Field=@p6",
                                      Convert.ToString(r("LabelName")), Num(r("Width")), Convert.ToString(r("Visiblity")),
                                      Num(r("Display_At")), Num(r("Readonlyfield")), GridName.Text, Convert.ToString(r("Field")))
        Next
        If ok Then DialogResult = DialogResult.OK Else MsgBox("Storing failed")
    End Sub

    Private Shared Function Num(v As Object) As Integer
        ' Check box cells can give a Boolean, so True becomes 1 and False 0. Anything else goes
        ' through Val, so "120" gives 120 and a blank gives 0.
        If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
        Return CInt(Val(Convert.ToString(v)))
    End Function

End Class
