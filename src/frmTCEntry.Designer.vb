<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTCEntry
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CMS_LOADSERVER = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_AddClass = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_AddByRegister = New System.Windows.Forms.ToolStripMenuItem()
        Me.LStatus = New System.Windows.Forms.Label()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.Change = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.SerialNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Admno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fathername = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gender = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RegisterNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Conduct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Workday = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Present = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Attendance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AcademicYear = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Place = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GEdit = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CMS_LOADSERVER
        '
        Me.CMS_LOADSERVER.Name = "CMS_LOADSERVER"
        Me.CMS_LOADSERVER.Size = New System.Drawing.Size(135, 22)
        Me.CMS_LOADSERVER.Text = "Load Server"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.LStatus)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1005, 31)
        Me.Panel1.TabIndex = 29
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.MenuStrip1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(882, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(123, 31)
        Me.Panel2.TabIndex = 1
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.White
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TMenu})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(123, 31)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "Studentreport"
        '
        'TMenu
        '
        Me.TMenu.BackColor = System.Drawing.Color.Brown
        Me.TMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTN_AddClass, Me.BTN_AddByRegister})
        Me.TMenu.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TMenu.ForeColor = System.Drawing.Color.Orange
        Me.TMenu.ImageTransparentColor = System.Drawing.Color.Green
        Me.TMenu.Name = "TMenu"
        Me.TMenu.Size = New System.Drawing.Size(94, 27)
        Me.TMenu.Text = "TC Settings"
        '
        'BTN_AddClass
        '
        Me.BTN_AddClass.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_AddClass.ForeColor = System.Drawing.Color.Green
        Me.BTN_AddClass.Name = "BTN_AddClass"
        Me.BTN_AddClass.Size = New System.Drawing.Size(175, 22)
        Me.BTN_AddClass.Text = "By add TC"
        '
        'BTN_AddByRegister
        '
        Me.BTN_AddByRegister.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_AddByRegister.ForeColor = System.Drawing.Color.Green
        Me.BTN_AddByRegister.Name = "BTN_AddByRegister"
        Me.BTN_AddByRegister.Size = New System.Drawing.Size(175, 22)
        Me.BTN_AddByRegister.Text = "By add Register"
        '
        'LStatus
        '
        Me.LStatus.BackColor = System.Drawing.Color.Green
        Me.LStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LStatus.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LStatus.ForeColor = System.Drawing.Color.White
        Me.LStatus.Location = New System.Drawing.Point(0, 0)
        Me.LStatus.Name = "LStatus"
        Me.LStatus.Size = New System.Drawing.Size(1005, 31)
        Me.LStatus.TabIndex = 0
        Me.LStatus.Text = "Status"
        Me.LStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PapayaWhip
        Me.DGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Brown
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV.ColumnHeadersHeight = 35
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Change, Me.SerialNo, Me.Admno, Me.SName, Me.Fathername, Me.Gender, Me.RegisterNo, Me.Conduct, Me.Workday, Me.Present, Me.Attendance, Me.AcademicYear, Me.Place, Me.GEdit})
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.Location = New System.Drawing.Point(0, 31)
        Me.DGV.Name = "DGV"
        Me.DGV.RowHeadersVisible = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.PaleGreen
        Me.DGV.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV.Size = New System.Drawing.Size(1005, 509)
        Me.DGV.TabIndex = 30
        '
        'Change
        '
        Me.Change.FillWeight = 10.0!
        Me.Change.HeaderText = "Change"
        Me.Change.Name = "Change"
        Me.Change.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Change.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'SerialNo
        '
        Me.SerialNo.FillWeight = 25.0!
        Me.SerialNo.HeaderText = "SNo"
        Me.SerialNo.Name = "SerialNo"
        Me.SerialNo.ReadOnly = True
        '
        'Admno
        '
        Me.Admno.FillWeight = 15.0!
        Me.Admno.HeaderText = "Admis_No"
        Me.Admno.Name = "Admno"
        Me.Admno.ReadOnly = True
        '
        'SName
        '
        Me.SName.FillWeight = 30.0!
        Me.SName.HeaderText = "Name"
        Me.SName.Name = "SName"
        Me.SName.ReadOnly = True
        '
        'Fathername
        '
        Me.Fathername.FillWeight = 25.0!
        Me.Fathername.HeaderText = "Father"
        Me.Fathername.Name = "Fathername"
        Me.Fathername.ReadOnly = True
        '
        'Gender
        '
        Me.Gender.FillWeight = 15.0!
        Me.Gender.HeaderText = "Gender"
        Me.Gender.Name = "Gender"
        Me.Gender.ReadOnly = True
        '
        'RegisterNo
        '
        Me.RegisterNo.FillWeight = 20.0!
        Me.RegisterNo.HeaderText = "RegisterNo"
        Me.RegisterNo.Name = "RegisterNo"
        '
        'Conduct
        '
        Me.Conduct.FillWeight = 20.0!
        Me.Conduct.HeaderText = "Conduct"
        Me.Conduct.Name = "Conduct"
        '
        'Workday
        '
        Me.Workday.FillWeight = 15.0!
        Me.Workday.HeaderText = "Workday"
        Me.Workday.Name = "Workday"
        '
        'Present
        '
        Me.Present.FillWeight = 15.0!
        Me.Present.HeaderText = "Present"
        Me.Present.Name = "Present"
        '
        'Attendance
        '
        Me.Attendance.FillWeight = 15.0!
        Me.Attendance.HeaderText = "Attend"
        Me.Attendance.Name = "Attendance"
        Me.Attendance.ReadOnly = True
        '
        'AcademicYear
        '
        Me.AcademicYear.FillWeight = 15.0!
        Me.AcademicYear.HeaderText = "Academic Year"
        Me.AcademicYear.Name = "AcademicYear"
        '
        'Place
        '
        Me.Place.FillWeight = 20.0!
        Me.Place.HeaderText = "Place"
        Me.Place.Name = "Place"
        Me.Place.ReadOnly = True
        '
        'GEdit
        '
        Me.GEdit.FillWeight = 10.0!
        Me.GEdit.HeaderText = "Edit"
        Me.GEdit.Name = "GEdit"
        Me.GEdit.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GEdit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.FillWeight = 25.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "SNo"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 94
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.FillWeight = 15.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Admis_No"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 57
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.FillWeight = 30.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 114
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.FillWeight = 25.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Father"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 94
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.FillWeight = 15.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Gender"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 57
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.FillWeight = 20.0!
        Me.DataGridViewTextBoxColumn6.HeaderText = "RegisterNo"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 76
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.FillWeight = 20.0!
        Me.DataGridViewTextBoxColumn7.HeaderText = "Conduct"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 75
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.FillWeight = 15.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "Workday"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 57
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.FillWeight = 15.0!
        Me.DataGridViewTextBoxColumn9.HeaderText = "Present"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 57
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.FillWeight = 15.0!
        Me.DataGridViewTextBoxColumn10.HeaderText = "Attend"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 57
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.FillWeight = 15.0!
        Me.DataGridViewTextBoxColumn11.HeaderText = "Academic Year"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 56
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.FillWeight = 20.0!
        Me.DataGridViewTextBoxColumn12.HeaderText = "Place"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 76
        '
        'frmTCEntry
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1005, 540)
        Me.Controls.Add(Me.DGV)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmTCEntry"
        Me.Text = "Members"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CMS_LOADSERVER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents TMenu As ToolStripMenuItem
    Friend WithEvents BTN_AddClass As ToolStripMenuItem
    Friend WithEvents LStatus As Label
    Friend WithEvents BTN_AddByRegister As ToolStripMenuItem
    Friend WithEvents DGV As DataGridView
    Friend WithEvents Change As DataGridViewButtonColumn
    Friend WithEvents SerialNo As DataGridViewTextBoxColumn
    Friend WithEvents Admno As DataGridViewTextBoxColumn
    Friend WithEvents SName As DataGridViewTextBoxColumn
    Friend WithEvents Fathername As DataGridViewTextBoxColumn
    Friend WithEvents Gender As DataGridViewTextBoxColumn
    Friend WithEvents RegisterNo As DataGridViewTextBoxColumn
    Friend WithEvents Conduct As DataGridViewTextBoxColumn
    Friend WithEvents Workday As DataGridViewTextBoxColumn
    Friend WithEvents Present As DataGridViewTextBoxColumn
    Friend WithEvents Attendance As DataGridViewTextBoxColumn
    Friend WithEvents AcademicYear As DataGridViewTextBoxColumn
    Friend WithEvents Place As DataGridViewTextBoxColumn
    Friend WithEvents GEdit As DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
End Class
