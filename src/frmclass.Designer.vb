<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmclass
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CMS_LOADSERVER = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BTN_Editclass = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_EditSection = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_Changefees = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New DevExpress.XtraEditors.PanelControl()
        Me.LStatus = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_addSection = New DevExpress.XtraEditors.SimpleButton()
        Me.BTN_AddClass = New DevExpress.XtraEditors.SimpleButton()
        Me.BodyPNL = New DevExpress.XtraEditors.PanelControl()
        Me.Panel4 = New DevExpress.XtraEditors.PanelControl()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DGV = New VelroVex.MyDataGridView()
        Me.SClass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tutorname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RoomNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Promote = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.GEdit = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.BodyPNL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BodyPNL.SuspendLayout()
        CType(Me.Panel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CMS_LOADSERVER
        '
        Me.CMS_LOADSERVER.Name = "CMS_LOADSERVER"
        Me.CMS_LOADSERVER.Size = New System.Drawing.Size(135, 22)
        Me.CMS_LOADSERVER.Text = "Load Server"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTN_Editclass, Me.BTN_EditSection, Me.BTN_Changefees})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(146, 70)
        '
        'BTN_Editclass
        '
        Me.BTN_Editclass.Name = "BTN_Editclass"
        Me.BTN_Editclass.Size = New System.Drawing.Size(145, 22)
        Me.BTN_Editclass.Text = "Edit Class"
        '
        'BTN_EditSection
        '
        Me.BTN_EditSection.Name = "BTN_EditSection"
        Me.BTN_EditSection.Size = New System.Drawing.Size(145, 22)
        Me.BTN_EditSection.Text = "Edit Section"
        '
        'BTN_Changefees
        '
        Me.BTN_Changefees.Name = "BTN_Changefees"
        Me.BTN_Changefees.Size = New System.Drawing.Size(145, 22)
        Me.BTN_Changefees.Text = "Change Class"
        '
        'Panel1
        '
        Me.Panel1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Appearance.Options.UseBackColor = True
        Me.Panel1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel1.Controls.Add(Me.LStatus)
        Me.Panel1.Controls.Add(Me.BTN_addSection)
        Me.Panel1.Controls.Add(Me.BTN_AddClass)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(806, 31)
        Me.Panel1.TabIndex = 29
        '
        'LStatus
        '
        Me.LStatus.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.LStatus.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LStatus.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LStatus.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LStatus.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LStatus.Location = New System.Drawing.Point(89, 0)
        Me.LStatus.Name = "LStatus"
        Me.LStatus.Size = New System.Drawing.Size(628, 31)
        Me.LStatus.TabIndex = 5
        Me.LStatus.Text = "Status"
        '
        'BTN_addSection
        '
        Me.BTN_addSection.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_addSection.Location = New System.Drawing.Point(717, 0)
        Me.BTN_addSection.Name = "BTN_addSection"
        Me.BTN_addSection.Size = New System.Drawing.Size(89, 31)
        Me.BTN_addSection.TabIndex = 4
        Me.BTN_addSection.Text = "Add Section"
        '
        'BTN_AddClass
        '
        Me.BTN_AddClass.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTN_AddClass.Location = New System.Drawing.Point(0, 0)
        Me.BTN_AddClass.Name = "BTN_AddClass"
        Me.BTN_AddClass.Size = New System.Drawing.Size(89, 31)
        Me.BTN_AddClass.TabIndex = 3
        Me.BTN_AddClass.Text = "Add Class"
        '
        'BodyPNL
        '
        Me.BodyPNL.Appearance.BackColor = System.Drawing.Color.White
        Me.BodyPNL.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BodyPNL.Appearance.Options.UseBackColor = True
        Me.BodyPNL.Appearance.Options.UseFont = True
        Me.BodyPNL.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.BodyPNL.Controls.Add(Me.DGV)
        Me.BodyPNL.Controls.Add(Me.Panel4)
        Me.BodyPNL.Controls.Add(Me.Button1)
        Me.BodyPNL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BodyPNL.Location = New System.Drawing.Point(0, 31)
        Me.BodyPNL.Name = "BodyPNL"
        Me.BodyPNL.Size = New System.Drawing.Size(806, 509)
        Me.BodyPNL.TabIndex = 30
        '
        'Panel4
        '
        Me.Panel4.Appearance.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Panel4.Appearance.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel4.Appearance.Options.UseBackColor = True
        Me.Panel4.Appearance.Options.UseForeColor = True
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(806, 4)
        Me.Panel4.TabIndex = 26
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Location = New System.Drawing.Point(14, 454)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.AllowUserToResizeColumns = False
        Me.DGV.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.LightYellow
        Me.DGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV.BackgroundColor = System.Drawing.Color.LavenderBlush
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Brown
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DGV.ColumnHeadersHeight = 33
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SClass, Me.Tutorname, Me.RoomNo, Me.Total, Me.Promote, Me.GEdit})
        Me.DGV.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.GridColor = System.Drawing.Color.SteelBlue
        Me.DGV.Location = New System.Drawing.Point(0, 4)
        Me.DGV.Name = "DGV"
        Me.DGV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DGV.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DGV.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DGV.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV.RowTemplate.Height = 20
        Me.DGV.RowTemplate.ReadOnly = True
        Me.DGV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV.Size = New System.Drawing.Size(806, 505)
        Me.DGV.TabIndex = 27
        '
        'SClass
        '
        Me.SClass.FillWeight = 20.0!
        Me.SClass.HeaderText = "Class"
        Me.SClass.Name = "SClass"
        '
        'Tutorname
        '
        Me.Tutorname.FillWeight = 25.0!
        Me.Tutorname.HeaderText = "LTutor"
        Me.Tutorname.Name = "Tutorname"
        '
        'RoomNo
        '
        Me.RoomNo.FillWeight = 15.0!
        Me.RoomNo.HeaderText = "Room No"
        Me.RoomNo.Name = "RoomNo"
        '
        'Total
        '
        Me.Total.FillWeight = 15.0!
        Me.Total.HeaderText = "Total"
        Me.Total.Name = "Total"
        '
        'Promote
        '
        Me.Promote.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Promote.FillWeight = 20.0!
        Me.Promote.HeaderText = "Promote To"
        Me.Promote.Name = "Promote"
        Me.Promote.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Promote.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Promote.Width = 90
        '
        'GEdit
        '
        Me.GEdit.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.GEdit.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GEdit.FillWeight = 25.0!
        Me.GEdit.HeaderText = "Edit"
        Me.GEdit.Name = "GEdit"
        Me.GEdit.Width = 34
        '
        'frmclass
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(806, 540)
        Me.Controls.Add(Me.BodyPNL)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Name = "frmclass"
        Me.Text = "Members"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.BodyPNL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BodyPNL.ResumeLayout(False)
        CType(Me.Panel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CMS_LOADSERVER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents BTN_Editclass As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_EditSection As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Changefees As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BodyPNL As DevExpress.XtraEditors.PanelControl
    Public WithEvents DGV As MyDataGridView
    Friend WithEvents Panel4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTN_addSection As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTN_AddClass As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SClass As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tutorname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RoomNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Promote As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents GEdit As System.Windows.Forms.DataGridViewButtonColumn
End Class
