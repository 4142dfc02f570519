<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMaster_Timetable
    Inherits DevExpress.XtraEditors.XtraForm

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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CMS_LOADSERVER = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BTNRepair = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateTCInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UploadPhotosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RollNoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdmissionNoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackstageViewControl1 = New DevExpress.XtraBars.Ribbon.BackstageViewControl()
        Me.BackstageViewClientControl1 = New DevExpress.XtraBars.Ribbon.BackstageViewClientControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.SDGV = New VelroVex.MyDataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SClass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSection = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Subject = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Teacher = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Periods = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV = New VelroVex.MyDataGridView()
        Me.Period = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DClass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DSection = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Monday = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tuesday = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wednesday = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Thursday = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Friday = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LStatus = New System.Windows.Forms.Label()
        Me.TITLELabel = New System.Windows.Forms.Label()
        Me.BackstageViewItemSeparator1 = New DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator()
        Me.BackstageViewTabItem1 = New DevExpress.XtraBars.Ribbon.BackstageViewTabItem()
        Me.BackstageViewItemSeparator2 = New DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator()
        Me.LClass = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.BackstageViewItemSeparator3 = New DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator()
        Me.BTN_Refresh = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.BackstageViewItemSeparator4 = New DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.BackstageViewControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BackstageViewControl1.SuspendLayout()
        Me.BackstageViewClientControl1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.SDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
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
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTNRepair, Me.UpdateTCInfoToolStripMenuItem, Me.UploadPhotosToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(154, 70)
        '
        'BTNRepair
        '
        Me.BTNRepair.Name = "BTNRepair"
        Me.BTNRepair.Size = New System.Drawing.Size(153, 22)
        Me.BTNRepair.Text = "Repair"
        '
        'UpdateTCInfoToolStripMenuItem
        '
        Me.UpdateTCInfoToolStripMenuItem.Name = "UpdateTCInfoToolStripMenuItem"
        Me.UpdateTCInfoToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.UpdateTCInfoToolStripMenuItem.Text = "Update TC Info"
        '
        'UploadPhotosToolStripMenuItem
        '
        Me.UploadPhotosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RollNoToolStripMenuItem, Me.AdmissionNoToolStripMenuItem})
        Me.UploadPhotosToolStripMenuItem.Name = "UploadPhotosToolStripMenuItem"
        Me.UploadPhotosToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.UploadPhotosToolStripMenuItem.Text = "Upload Photos"
        '
        'RollNoToolStripMenuItem
        '
        Me.RollNoToolStripMenuItem.Name = "RollNoToolStripMenuItem"
        Me.RollNoToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.RollNoToolStripMenuItem.Text = "RollNo"
        '
        'AdmissionNoToolStripMenuItem
        '
        Me.AdmissionNoToolStripMenuItem.Name = "AdmissionNoToolStripMenuItem"
        Me.AdmissionNoToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.AdmissionNoToolStripMenuItem.Text = "AdmissionNo"
        '
        'BackstageViewControl1
        '
        Me.BackstageViewControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Default
        Me.BackstageViewControl1.Controls.Add(Me.BackstageViewClientControl1)
        Me.BackstageViewControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewItemSeparator1)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewTabItem1)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewItemSeparator2)
        Me.BackstageViewControl1.Items.Add(Me.LClass)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewItemSeparator3)
        Me.BackstageViewControl1.Items.Add(Me.BTN_Refresh)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewItemSeparator4)
        Me.BackstageViewControl1.Location = New System.Drawing.Point(0, 0)
        Me.BackstageViewControl1.Name = "BackstageViewControl1"
        Me.BackstageViewControl1.SelectedTab = Me.BackstageViewTabItem1
        Me.BackstageViewControl1.SelectedTabIndex = 1
        Me.BackstageViewControl1.Size = New System.Drawing.Size(955, 540)
        Me.BackstageViewControl1.TabIndex = 19
        Me.BackstageViewControl1.Text = "BackstageViewControl1"
        '
        'BackstageViewClientControl1
        '
        Me.BackstageViewClientControl1.Controls.Add(Me.TableLayoutPanel1)
        Me.BackstageViewClientControl1.Controls.Add(Me.PanelControl1)
        Me.BackstageViewClientControl1.Location = New System.Drawing.Point(132, 0)
        Me.BackstageViewClientControl1.Name = "BackstageViewClientControl1"
        Me.BackstageViewClientControl1.Size = New System.Drawing.Size(823, 540)
        Me.BackstageViewClientControl1.TabIndex = 1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.SDGV, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DGV, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 25)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(823, 515)
        Me.TableLayoutPanel1.TabIndex = 24
        '
        'SDGV
        '
        Me.SDGV.AllowUserToAddRows = False
        Me.SDGV.AllowUserToDeleteRows = False
        Me.SDGV.AllowUserToOrderColumns = True
        Me.SDGV.AllowUserToResizeColumns = False
        Me.SDGV.AllowUserToResizeRows = False
        Me.SDGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.SDGV.BackgroundColor = System.Drawing.Color.Cornsilk
        Me.SDGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SDGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.SDGV.ColumnHeadersHeight = 30
        Me.SDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.SClass, Me.SSection, Me.Subject, Me.Teacher, Me.Periods})
        Me.SDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SDGV.Location = New System.Drawing.Point(496, 3)
        Me.SDGV.Name = "SDGV"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SDGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.SDGV.RowHeadersVisible = False
        Me.SDGV.RowTemplate.Height = 30
        Me.SDGV.Size = New System.Drawing.Size(324, 509)
        Me.SDGV.TabIndex = 4
        '
        'ID
        '
        Me.ID.FillWeight = 50.0!
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.Visible = False
        '
        'SClass
        '
        Me.SClass.HeaderText = "SClass"
        Me.SClass.Name = "SClass"
        Me.SClass.Visible = False
        '
        'SSection
        '
        Me.SSection.HeaderText = "SSection"
        Me.SSection.Name = "SSection"
        Me.SSection.Visible = False
        '
        'Subject
        '
        Me.Subject.HeaderText = "Subject"
        Me.Subject.Name = "Subject"
        '
        'Teacher
        '
        Me.Teacher.HeaderText = "Teacher"
        Me.Teacher.Name = "Teacher"
        Me.Teacher.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Teacher.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Periods
        '
        Me.Periods.FillWeight = 50.0!
        Me.Periods.HeaderText = "Periods"
        Me.Periods.Name = "Periods"
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.AllowUserToResizeColumns = False
        Me.DGV.AllowUserToResizeRows = False
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV.BackgroundColor = System.Drawing.Color.Cornsilk
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV.ColumnHeadersHeight = 30
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Period, Me.DClass, Me.DSection, Me.Monday, Me.Tuesday, Me.Wednesday, Me.Thursday, Me.Friday})
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.Location = New System.Drawing.Point(3, 3)
        Me.DGV.Name = "DGV"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV.RowHeadersVisible = False
        Me.DGV.RowTemplate.Height = 30
        Me.DGV.Size = New System.Drawing.Size(487, 509)
        Me.DGV.TabIndex = 3
        '
        'Period
        '
        Me.Period.FillWeight = 50.0!
        Me.Period.HeaderText = "Period"
        Me.Period.Name = "Period"
        Me.Period.ReadOnly = True
        '
        'DClass
        '
        Me.DClass.HeaderText = "DClass"
        Me.DClass.Name = "DClass"
        Me.DClass.Visible = False
        '
        'DSection
        '
        Me.DSection.HeaderText = "DSection"
        Me.DSection.Name = "DSection"
        Me.DSection.Visible = False
        '
        'Monday
        '
        Me.Monday.HeaderText = "Monday"
        Me.Monday.Name = "Monday"
        '
        'Tuesday
        '
        Me.Tuesday.HeaderText = "Tuesday"
        Me.Tuesday.Name = "Tuesday"
        '
        'Wednesday
        '
        Me.Wednesday.HeaderText = "Wednesday"
        Me.Wednesday.Name = "Wednesday"
        '
        'Thursday
        '
        Me.Thursday.HeaderText = "Thursday"
        Me.Thursday.Name = "Thursday"
        '
        'Friday
        '
        Me.Friday.HeaderText = "Friday"
        Me.Friday.Name = "Friday"
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.LStatus)
        Me.PanelControl1.Controls.Add(Me.TITLELabel)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(823, 25)
        Me.PanelControl1.TabIndex = 23
        '
        'LStatus
        '
        Me.LStatus.BackColor = System.Drawing.Color.Transparent
        Me.LStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LStatus.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LStatus.ForeColor = System.Drawing.Color.Black
        Me.LStatus.Location = New System.Drawing.Point(0, 0)
        Me.LStatus.Name = "LStatus"
        Me.LStatus.Size = New System.Drawing.Size(823, 25)
        Me.LStatus.TabIndex = 22
        Me.LStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TITLELabel
        '
        Me.TITLELabel.AutoSize = True
        Me.TITLELabel.BackColor = System.Drawing.Color.Transparent
        Me.TITLELabel.Dock = System.Windows.Forms.DockStyle.Left
        Me.TITLELabel.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TITLELabel.ForeColor = System.Drawing.Color.Black
        Me.TITLELabel.Location = New System.Drawing.Point(0, 0)
        Me.TITLELabel.Name = "TITLELabel"
        Me.TITLELabel.Size = New System.Drawing.Size(0, 19)
        Me.TITLELabel.TabIndex = 21
        Me.TITLELabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BackstageViewItemSeparator1
        '
        Me.BackstageViewItemSeparator1.Name = "BackstageViewItemSeparator1"
        '
        'BackstageViewTabItem1
        '
        Me.BackstageViewTabItem1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackstageViewTabItem1.Appearance.Options.UseFont = True
        Me.BackstageViewTabItem1.Caption = "Time Table"
        Me.BackstageViewTabItem1.ContentControl = Me.BackstageViewClientControl1
        Me.BackstageViewTabItem1.Name = "BackstageViewTabItem1"
        Me.BackstageViewTabItem1.Selected = True
        '
        'BackstageViewItemSeparator2
        '
        Me.BackstageViewItemSeparator2.Name = "BackstageViewItemSeparator2"
        '
        'LClass
        '
        Me.LClass.Caption = "Class"
        Me.LClass.Name = "LClass"
        '
        'BackstageViewItemSeparator3
        '
        Me.BackstageViewItemSeparator3.Name = "BackstageViewItemSeparator3"
        '
        'BTN_Refresh
        '
        Me.BTN_Refresh.Caption = "Refresh"
        Me.BTN_Refresh.Name = "BTN_Refresh"
        '
        'BackstageViewItemSeparator4
        '
        Me.BackstageViewItemSeparator4.Name = "BackstageViewItemSeparator4"
        '
        'frmMaster_Timetable
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(955, 540)
        Me.Controls.Add(Me.BackstageViewControl1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmMaster_Timetable"
        Me.Text = "STUDENT"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.BackstageViewControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BackstageViewControl1.ResumeLayout(False)
        Me.BackstageViewClientControl1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.SDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CMS_LOADSERVER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents BTNRepair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateTCInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UploadPhotosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RollNoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdmissionNoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackstageViewControl1 As DevExpress.XtraBars.Ribbon.BackstageViewControl
    Friend WithEvents BackstageViewClientControl1 As DevExpress.XtraBars.Ribbon.BackstageViewClientControl
    Friend WithEvents BackstageViewTabItem1 As DevExpress.XtraBars.Ribbon.BackstageViewTabItem
    Friend WithEvents BackstageViewItemSeparator1 As DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LStatus As System.Windows.Forms.Label
    Friend WithEvents TITLELabel As System.Windows.Forms.Label
    Friend WithEvents BackstageViewItemSeparator2 As DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator
    Friend WithEvents LClass As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
    Friend WithEvents BackstageViewItemSeparator3 As DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator
    Friend WithEvents BTN_Refresh As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
    Friend WithEvents BackstageViewItemSeparator4 As DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SDGV As VelroVex.MyDataGridView
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SClass As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SSection As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Subject As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Teacher As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Periods As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV As VelroVex.MyDataGridView
    Friend WithEvents Period As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DClass As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DSection As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Monday As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tuesday As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wednesday As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Thursday As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Friday As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
