''' <summary>
''' Fees Confirmation: gives the students of a class (or of every class) the fee rows of this year's class and
''' bus-stop fees (Master_Classfees to Master_StudentClassfees through CMD_CLASSFEES_INSERT), fills amounts still
''' missing and works out paid and balance (CMD_CLASSFEES_UPDATE). Students gone with a TC are left out. The grid
''' lists the students of the chosen class with their fee rows, fees, paid and balance.
''' </summary>
Public Class frmFeeupdate
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents CMBClass As New ComboBox
    Friend WithEvents BTNUpdate As New Button
    Friend WithEvents BTNRefresh As New Button
    Friend WithEvents DGV As New DataGridView
    Friend LStatus As New Label

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim top As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 36, .Padding = New Padding(4)}
        Dim caption As New Label With {.Text = "Class", .AutoSize = True, .Margin = New Padding(3, 8, 3, 3)}
        CMBClass.DropDownStyle = ComboBoxStyle.DropDownList
        CMBClass.Width = 180
        BTNUpdate.Text = "Confirm Fees"
        BTNUpdate.AutoSize = True
        BTNRefresh.Text = "Refresh"
        BTNRefresh.AutoSize = True
        LStatus.AutoSize = True
        LStatus.Margin = New Padding(12, 8, 3, 3)
        top.Controls.AddRange(New Control() {caption, CMBClass, BTNUpdate, BTNRefresh, LStatus})
        DGV.Dock = DockStyle.Fill
        DGV.ReadOnly = True
        DGV.AllowUserToAddRows = False
        DGV.AllowUserToDeleteRows = False
        DGV.RowHeadersVisible = False
        DGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Controls.Add(DGV)
        Controls.Add(top)
        Text = "Fees Confirmation"
        ClientSize = New Size(760, 460)
    End Sub

    ''' <summary>The Master_Class ID chosen, 0 for all classes.</summary>
    Private ReadOnly Property ClassID As Integer
        Get
            If CMBClass.SelectedValue Is Nothing Then Return 0
            Return CInt(Val(CMBClass.SelectedValue))
        End Get
    End Property

    Private Sub frmFeeupdate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CMBClass.DisplayMember = "Name"
        CMBClass.ValueMember = "ID"
        CMBClass.DataSource = General_Class.Get_Datatable("Select 0 As ID,'All Classes' As Name,'' As ControllerName,0 As Ord Union All Select ID,Name,IsNull(ControllerName,''),1 From Master_Class Where Name<>'' And Upper(Name)<>'TC' Order By Ord,ControllerName,Name")
        LoadStudents()
    End Sub

    Private Sub CMBClass_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CMBClass.SelectionChangeCommitted, BTNRefresh.Click
        LoadStudents()
    End Sub

    Private Function StudentWhere() As String
        Return " Where IsNull(S.TCAdmitted,0)=0 And IsNull(S.Class,0) Not In (Select ID From Master_Class Where Upper(Name)='TC')" &
               If(ClassID <> 0, " And S.Class=@p0", "")
    End Function

    ''' <summary>Lists the students of the chosen class with their fee rows and totals.</summary>
    Public Sub LoadStudents()
        DGV.DataSource = General_Class.Param_Datatable(
            "Select S.ID,S.AdmissionNo As AdmNo,S.Name,(Select Name From Master_Section Where ID=S.Section) As Section," &
            "(Select Count(*) From Master_StudentClassfees F Where F.Student=S.ID) As Terms," &
            "IsNull((Select Sum(IsNull(F.Openingbalance,0)+IsNull(F.Carriedby,0)+IsNull(F.Amount,0)-IsNull(F.Discount,0)+IsNull(F.Penaltyamount,0)) From Master_StudentClassfees F Where F.Student=S.ID),0) As Fees," &
            "IsNull((Select Sum(F.Paid) From Master_StudentClassfees F Where F.Student=S.ID),0) As Paid," &
            "IsNull((Select Sum(F.Balance) From Master_StudentClassfees F Where F.Student=S.ID),0) As Balance" &
            " From Master_Student S" & StudentWhere() & " Order By S.Name", ClassID)
        If DGV.Columns.Contains("ID") Then DGV.Columns("ID").Visible = False
    End Sub

    ''' <summary>Gives every listed student the fee rows of their class and bus stop, after a confirm.</summary>
    Private Sub BTNUpdate_Click(sender As Object, e As EventArgs) Handles BTNUpdate.Click
        If MsgBox("Confirm Fees to " & CMBClass.Text & "?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        Dim students As DataTable = General_Class.Param_Datatable("Select S.ID From Master_Student S" & StudentWhere(), ClassID)
        If ClassID = 0 Then
            General_Class.CMD_CLASSFEES_INSERT(0)
            General_Class.CMD_CLASSFEES_UPDATE("")
        Else
            For Each r As DataRow In students.Rows
                General_Class.CMD_CLASSFEES_INSERT(CInt(r("ID")))
            Next
            General_Class.CMD_CLASSFEES_UPDATE(" And Student In (Select ID From Master_Student Where Class=" & ClassID & ")")
        End If
        LStatus.Text = "Fees confirmed to " & students.Rows.Count & " students"
        LoadStudents()
        MsgBox(LStatus.Text)
    End Sub
End Class
