<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSTUDENT_FEES_SETTINGS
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
        Me.CMS_LOADSERVER = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BTNRepair = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateTCInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UploadPhotosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RollNoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdmissionNoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackstageViewControl1 = New DevExpress.XtraBars.Ribbon.BackstageViewControl()
        Me.BackstageViewClientControl1 = New DevExpress.XtraBars.Ribbon.BackstageViewClientControl()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LFinancialYear = New System.Windows.Forms.Label()
        Me.LStatus = New System.Windows.Forms.Label()
        Me.LName = New System.Windows.Forms.Label()
        Me.TITLELabel = New System.Windows.Forms.Label()
        Me.BackstageViewTabItem1 = New DevExpress.XtraBars.Ribbon.BackstageViewTabItem()
        Me.BackstageViewItemSeparator1 = New DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator()
        Me.LGeneralsettings = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.LBussettings = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.BackstageViewItemSeparator2 = New DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator()
        Me.LHostelfees = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.BackstageViewItemSeparator3 = New DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator()
        Me.LBusfees = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.BackstageViewItemSeparator4 = New DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator()
        Me.LUniformfees = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.BackstageViewItemSeparator5 = New DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator()
        Me.LExtracurricularfees = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.LExamfees = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.LSmartfees = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.LAdmissionfees = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.BackstageViewItemSeparator6 = New DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator()
        Me.LSchoolfees = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.BackstageViewItemSeparator7 = New DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator()
        Me.BTN_NEW_Admisson = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.LBookFees = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.BackstageViewControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BackstageViewControl1.SuspendLayout()
        Me.BackstageViewClientControl1.SuspendLayout()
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
        Me.BackstageViewControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.[Default]
        Me.BackstageViewControl1.Controls.Add(Me.BackstageViewClientControl1)
        Me.BackstageViewControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewTabItem1)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewItemSeparator1)
        Me.BackstageViewControl1.Items.Add(Me.LGeneralsettings)
        Me.BackstageViewControl1.Items.Add(Me.LBussettings)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewItemSeparator2)
        Me.BackstageViewControl1.Items.Add(Me.LHostelfees)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewItemSeparator3)
        Me.BackstageViewControl1.Items.Add(Me.LBusfees)
        Me.BackstageViewControl1.Items.Add(Me.LBookFees)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewItemSeparator4)
        Me.BackstageViewControl1.Items.Add(Me.LUniformfees)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewItemSeparator5)
        Me.BackstageViewControl1.Items.Add(Me.LExtracurricularfees)
        Me.BackstageViewControl1.Items.Add(Me.LExamfees)
        Me.BackstageViewControl1.Items.Add(Me.LSmartfees)
        Me.BackstageViewControl1.Items.Add(Me.LAdmissionfees)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewItemSeparator6)
        Me.BackstageViewControl1.Items.Add(Me.LSchoolfees)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewItemSeparator7)
        Me.BackstageViewControl1.Location = New System.Drawing.Point(0, 0)
        Me.BackstageViewControl1.Name = "BackstageViewControl1"
        Me.BackstageViewControl1.SelectedTab = Me.BackstageViewTabItem1
        Me.BackstageViewControl1.SelectedTabIndex = 0
        Me.BackstageViewControl1.Size = New System.Drawing.Size(955, 540)
        Me.BackstageViewControl1.TabIndex = 19
        '
        'BackstageViewClientControl1
        '
        Me.BackstageViewClientControl1.Controls.Add(Me.DGV)
        Me.BackstageViewClientControl1.Controls.Add(Me.PanelControl1)
        Me.BackstageViewClientControl1.Location = New System.Drawing.Point(144, 0)
        Me.BackstageViewClientControl1.Name = "BackstageViewClientControl1"
        Me.BackstageViewClientControl1.Size = New System.Drawing.Size(811, 540)
        Me.BackstageViewClientControl1.TabIndex = 1
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PapayaWhip
        Me.DGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightSeaGreen
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.Location = New System.Drawing.Point(0, 25)
        Me.DGV.Name = "DGV"
        Me.DGV.RowHeadersVisible = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.PaleGreen
        Me.DGV.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV.Size = New System.Drawing.Size(811, 515)
        Me.DGV.TabIndex = 28
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.LFinancialYear)
        Me.PanelControl1.Controls.Add(Me.LStatus)
        Me.PanelControl1.Controls.Add(Me.LName)
        Me.PanelControl1.Controls.Add(Me.TITLELabel)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(811, 25)
        Me.PanelControl1.TabIndex = 23
        '
        'LFinancialYear
        '
        Me.LFinancialYear.BackColor = System.Drawing.Color.OrangeRed
        Me.LFinancialYear.Dock = System.Windows.Forms.DockStyle.Left
        Me.LFinancialYear.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LFinancialYear.ForeColor = System.Drawing.Color.White
        Me.LFinancialYear.Location = New System.Drawing.Point(133, 0)
        Me.LFinancialYear.Name = "LFinancialYear"
        Me.LFinancialYear.Size = New System.Drawing.Size(133, 25)
        Me.LFinancialYear.TabIndex = 24
        Me.LFinancialYear.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LStatus
        '
        Me.LStatus.BackColor = System.Drawing.Color.Orange
        Me.LStatus.Dock = System.Windows.Forms.DockStyle.Left
        Me.LStatus.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LStatus.ForeColor = System.Drawing.Color.White
        Me.LStatus.Location = New System.Drawing.Point(0, 0)
        Me.LStatus.Name = "LStatus"
        Me.LStatus.Size = New System.Drawing.Size(133, 25)
        Me.LStatus.TabIndex = 23
        Me.LStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LName
        '
        Me.LName.BackColor = System.Drawing.Color.Transparent
        Me.LName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LName.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LName.ForeColor = System.Drawing.Color.Black
        Me.LName.Location = New System.Drawing.Point(0, 0)
        Me.LName.Name = "LName"
        Me.LName.Size = New System.Drawing.Size(811, 25)
        Me.LName.TabIndex = 22
        Me.LName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'BackstageViewTabItem1
        '
        Me.BackstageViewTabItem1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.BackstageViewTabItem1.Appearance.Options.UseFont = True
        Me.BackstageViewTabItem1.Caption = "Student" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fees Settings"
        Me.BackstageViewTabItem1.ContentControl = Me.BackstageViewClientControl1
        Me.BackstageViewTabItem1.Name = "BackstageViewTabItem1"
        Me.BackstageViewTabItem1.Selected = True
        '
        'BackstageViewItemSeparator1
        '
        Me.BackstageViewItemSeparator1.Name = "BackstageViewItemSeparator1"
        '
        'LGeneralsettings
        '
        Me.LGeneralsettings.Caption = "General Settings "
        Me.LGeneralsettings.Name = "LGeneralsettings"
        '
        'LBussettings
        '
        Me.LBussettings.Caption = "Bus Settings"
        Me.LBussettings.Name = "LBussettings"
        '
        'BackstageViewItemSeparator2
        '
        Me.BackstageViewItemSeparator2.Name = "BackstageViewItemSeparator2"
        '
        'LHostelfees
        '
        Me.LHostelfees.Caption = "Hostel Fees"
        Me.LHostelfees.Name = "LHostelfees"
        '
        'BackstageViewItemSeparator3
        '
        Me.BackstageViewItemSeparator3.Name = "BackstageViewItemSeparator3"
        Me.BackstageViewItemSeparator3.Visible = False
        '
        'LBusfees
        '
        Me.LBusfees.Caption = "Bus Fees"
        Me.LBusfees.Name = "LBusfees"
        '
        'BackstageViewItemSeparator4
        '
        Me.BackstageViewItemSeparator4.Name = "BackstageViewItemSeparator4"
        '
        'LUniformfees
        '
        Me.LUniformfees.Caption = "Uniform Fees"
        Me.LUniformfees.Name = "LUniformfees"
        '
        'BackstageViewItemSeparator5
        '
        Me.BackstageViewItemSeparator5.Name = "BackstageViewItemSeparator5"
        '
        'LExtracurricularfees
        '
        Me.LExtracurricularfees.Caption = "Extracurricular Fees"
        Me.LExtracurricularfees.Name = "LExtracurricularfees"
        '
        'LExamfees
        '
        Me.LExamfees.Caption = "Exam Fees"
        Me.LExamfees.Name = "LExamfees"
        '
        'LSmartfees
        '
        Me.LSmartfees.Caption = "Smart Fees"
        Me.LSmartfees.Name = "LSmartfees"
        '
        'LAdmissionfees
        '
        Me.LAdmissionfees.Caption = "Admission Fees"
        Me.LAdmissionfees.Name = "LAdmissionfees"
        '
        'BackstageViewItemSeparator6
        '
        Me.BackstageViewItemSeparator6.Name = "BackstageViewItemSeparator6"
        '
        'LSchoolfees
        '
        Me.LSchoolfees.Caption = "School Fees"
        Me.LSchoolfees.Name = "LSchoolfees"
        '
        'BackstageViewItemSeparator7
        '
        Me.BackstageViewItemSeparator7.Name = "BackstageViewItemSeparator7"
        '
        'BTN_NEW_Admisson
        '
        Me.BTN_NEW_Admisson.Caption = "Bus Settings"
        Me.BTN_NEW_Admisson.Name = "BTN_NEW_Admisson"
        '
        'LBookFees
        '
        Me.LBookFees.Caption = "Book Fees"
        Me.LBookFees.Name = "LBookFees"
        '
        'frmSTUDENT_FEES_SETTINGS
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(955, 540)
        Me.Controls.Add(Me.BackstageViewControl1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmSTUDENT_FEES_SETTINGS"
        Me.Text = "STUDENT"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.BackstageViewControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BackstageViewControl1.ResumeLayout(False)
        Me.BackstageViewClientControl1.ResumeLayout(False)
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
    Friend WithEvents LGeneralsettings As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
    Friend WithEvents BackstageViewItemSeparator2 As DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator
    Friend WithEvents LHostelfees As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
    Friend WithEvents BackstageViewItemSeparator3 As DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator
    Friend WithEvents LBusfees As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
    Friend WithEvents BackstageViewItemSeparator4 As DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator
    Friend WithEvents LBussettings As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TITLELabel As System.Windows.Forms.Label
    Friend WithEvents LName As System.Windows.Forms.Label
    Friend WithEvents LUniformfees As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
    Friend WithEvents BackstageViewItemSeparator5 As DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator
    Friend WithEvents LExtracurricularfees As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
    Friend WithEvents LExamfees As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
    Friend WithEvents LSmartfees As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
    Friend WithEvents LAdmissionfees As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
    Friend WithEvents BackstageViewItemSeparator6 As DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator
    Friend WithEvents LFinancialYear As System.Windows.Forms.Label
    Friend WithEvents LStatus As System.Windows.Forms.Label
    Friend WithEvents BTN_NEW_Admisson As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
    Friend WithEvents LSchoolfees As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
    Friend WithEvents BackstageViewItemSeparator7 As DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator
    Friend WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents LBookFees As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
End Class
