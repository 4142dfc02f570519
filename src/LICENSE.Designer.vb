<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LICENSE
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
        Me.components = New System.ComponentModel.Container
        Me.CMS_Server = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMS_LOADSERVER = New System.Windows.Forms.ToolStripMenuItem
        Me.CMS_Company = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMS_LOADCOMPANY = New System.Windows.Forms.ToolStripMenuItem
        Me.BTN_EXPORT_LicenceKEY = New System.Windows.Forms.Label
        Me.BTN_Import_LicenceKey = New System.Windows.Forms.Label
        Me.BW1 = New System.ComponentModel.BackgroundWorker
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BodyPNL = New DevExpress.XtraEditors.PanelControl
        Me.BTNActivate = New System.Windows.Forms.Label
        Me.Server2 = New System.Windows.Forms.RadioButton
        Me.Server1 = New System.Windows.Forms.RadioButton
        Me.LPhone = New System.Windows.Forms.Label
        Me.LCity = New System.Windows.Forms.Label
        Me.LCompany = New System.Windows.Forms.Label
        Me.LabelName = New System.Windows.Forms.Label
        Me.BTN_Impoty_AMC = New System.Windows.Forms.Label
        Me.BTN_send_license_via_internet = New System.Windows.Forms.Label
        Me.BTN_AMC_Send = New System.Windows.Forms.Label
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.Button2 = New System.Windows.Forms.Label
        Me.CMS_Server.SuspendLayout()
        Me.CMS_Company.SuspendLayout()
        CType(Me.BodyPNL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BodyPNL.SuspendLayout()
        Me.SuspendLayout()
        '
        'CMS_Server
        '
        Me.CMS_Server.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMS_LOADSERVER})
        Me.CMS_Server.Name = "CMS"
        Me.CMS_Server.Size = New System.Drawing.Size(136, 26)
        '
        'CMS_LOADSERVER
        '
        Me.CMS_LOADSERVER.Name = "CMS_LOADSERVER"
        Me.CMS_LOADSERVER.Size = New System.Drawing.Size(135, 22)
        Me.CMS_LOADSERVER.Text = "Load Server"
        '
        'CMS_Company
        '
        Me.CMS_Company.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMS_LOADCOMPANY})
        Me.CMS_Company.Name = "CMS"
        Me.CMS_Company.Size = New System.Drawing.Size(156, 26)
        '
        'CMS_LOADCOMPANY
        '
        Me.CMS_LOADCOMPANY.Name = "CMS_LOADCOMPANY"
        Me.CMS_LOADCOMPANY.Size = New System.Drawing.Size(155, 22)
        Me.CMS_LOADCOMPANY.Text = "Load Company"
        '
        'BTN_EXPORT_LicenceKEY
        '
        Me.BTN_EXPORT_LicenceKEY.BackColor = System.Drawing.Color.Transparent
        Me.BTN_EXPORT_LicenceKEY.Enabled = False
        Me.BTN_EXPORT_LicenceKEY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_EXPORT_LicenceKEY.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_EXPORT_LicenceKEY.ForeColor = System.Drawing.Color.Black
        Me.BTN_EXPORT_LicenceKEY.Location = New System.Drawing.Point(17, 77)
        Me.BTN_EXPORT_LicenceKEY.Name = "BTN_EXPORT_LicenceKEY"
        Me.BTN_EXPORT_LicenceKEY.Size = New System.Drawing.Size(464, 33)
        Me.BTN_EXPORT_LicenceKEY.TabIndex = 0
        Me.BTN_EXPORT_LicenceKEY.Text = "Export_Licence"
        '
        'BTN_Import_LicenceKey
        '
        Me.BTN_Import_LicenceKey.BackColor = System.Drawing.Color.Transparent
        Me.BTN_Import_LicenceKey.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Import_LicenceKey.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_Import_LicenceKey.ForeColor = System.Drawing.Color.Black
        Me.BTN_Import_LicenceKey.Location = New System.Drawing.Point(17, 132)
        Me.BTN_Import_LicenceKey.Name = "BTN_Import_LicenceKey"
        Me.BTN_Import_LicenceKey.Size = New System.Drawing.Size(464, 33)
        Me.BTN_Import_LicenceKey.TabIndex = 0
        Me.BTN_Import_LicenceKey.Text = "Import Licence"
        '
        'BW1
        '
        '
        'Timer1
        '
        '
        'BodyPNL
        '
        Me.BodyPNL.Appearance.BackColor = System.Drawing.Color.White
        Me.BodyPNL.Appearance.Options.UseBackColor = True
        Me.BodyPNL.Controls.Add(Me.BTNActivate)
        Me.BodyPNL.Controls.Add(Me.Server2)
        Me.BodyPNL.Controls.Add(Me.Server1)
        Me.BodyPNL.Controls.Add(Me.LPhone)
        Me.BodyPNL.Controls.Add(Me.LCity)
        Me.BodyPNL.Controls.Add(Me.LCompany)
        Me.BodyPNL.Controls.Add(Me.LabelName)
        Me.BodyPNL.Controls.Add(Me.BTN_Import_LicenceKey)
        Me.BodyPNL.Controls.Add(Me.BTN_Impoty_AMC)
        Me.BodyPNL.Controls.Add(Me.BTN_send_license_via_internet)
        Me.BodyPNL.Controls.Add(Me.BTN_AMC_Send)
        Me.BodyPNL.Controls.Add(Me.BTN_EXPORT_LicenceKEY)
        Me.BodyPNL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BodyPNL.Location = New System.Drawing.Point(0, 0)
        Me.BodyPNL.Name = "BodyPNL"
        Me.BodyPNL.Size = New System.Drawing.Size(574, 549)
        Me.BodyPNL.TabIndex = 8
        '
        'BTNActivate
        '
        Me.BTNActivate.BackColor = System.Drawing.Color.Transparent
        Me.BTNActivate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTNActivate.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNActivate.ForeColor = System.Drawing.Color.White
        Me.BTNActivate.Location = New System.Drawing.Point(324, 9)
        Me.BTNActivate.Name = "BTNActivate"
        Me.BTNActivate.Size = New System.Drawing.Size(186, 33)
        Me.BTNActivate.TabIndex = 7
        '
        'Server2
        '
        Me.Server2.AutoSize = True
        Me.Server2.BackColor = System.Drawing.Color.Transparent
        Me.Server2.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Server2.Location = New System.Drawing.Point(101, 11)
        Me.Server2.Name = "Server2"
        Me.Server2.Size = New System.Drawing.Size(81, 23)
        Me.Server2.TabIndex = 6
        Me.Server2.Text = "Server 2"
        Me.Server2.UseVisualStyleBackColor = False
        '
        'Server1
        '
        Me.Server1.AutoSize = True
        Me.Server1.BackColor = System.Drawing.Color.Transparent
        Me.Server1.Checked = True
        Me.Server1.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Server1.Location = New System.Drawing.Point(14, 11)
        Me.Server1.Name = "Server1"
        Me.Server1.Size = New System.Drawing.Size(81, 23)
        Me.Server1.TabIndex = 5
        Me.Server1.TabStop = True
        Me.Server1.Text = "Server 1"
        Me.Server1.UseVisualStyleBackColor = False
        '
        'LPhone
        '
        Me.LPhone.BackColor = System.Drawing.Color.Transparent
        Me.LPhone.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPhone.ForeColor = System.Drawing.Color.Black
        Me.LPhone.Location = New System.Drawing.Point(13, 467)
        Me.LPhone.Name = "LPhone"
        Me.LPhone.Size = New System.Drawing.Size(550, 30)
        Me.LPhone.TabIndex = 4
        Me.LPhone.Text = "Phone"
        Me.LPhone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LCity
        '
        Me.LCity.BackColor = System.Drawing.Color.Transparent
        Me.LCity.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCity.ForeColor = System.Drawing.Color.Black
        Me.LCity.Location = New System.Drawing.Point(45, 430)
        Me.LCity.Name = "LCity"
        Me.LCity.Size = New System.Drawing.Size(550, 30)
        Me.LCity.TabIndex = 3
        Me.LCity.Text = "City"
        Me.LCity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LCompany
        '
        Me.LCompany.BackColor = System.Drawing.Color.Transparent
        Me.LCompany.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCompany.ForeColor = System.Drawing.Color.Black
        Me.LCompany.Location = New System.Drawing.Point(68, 391)
        Me.LCompany.Name = "LCompany"
        Me.LCompany.Size = New System.Drawing.Size(501, 30)
        Me.LCompany.TabIndex = 2
        Me.LCompany.Text = "Companyname"
        Me.LCompany.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelName
        '
        Me.LabelName.BackColor = System.Drawing.Color.Transparent
        Me.LabelName.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelName.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelName.Location = New System.Drawing.Point(3, 354)
        Me.LabelName.Name = "LabelName"
        Me.LabelName.Size = New System.Drawing.Size(568, 24)
        Me.LabelName.TabIndex = 1
        Me.LabelName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_Impoty_AMC
        '
        Me.BTN_Impoty_AMC.BackColor = System.Drawing.Color.Transparent
        Me.BTN_Impoty_AMC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Impoty_AMC.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_Impoty_AMC.ForeColor = System.Drawing.Color.Black
        Me.BTN_Impoty_AMC.Location = New System.Drawing.Point(17, 186)
        Me.BTN_Impoty_AMC.Name = "BTN_Impoty_AMC"
        Me.BTN_Impoty_AMC.Size = New System.Drawing.Size(464, 33)
        Me.BTN_Impoty_AMC.TabIndex = 0
        Me.BTN_Impoty_AMC.Text = "Import AMC"
        '
        'BTN_send_license_via_internet
        '
        Me.BTN_send_license_via_internet.BackColor = System.Drawing.Color.Transparent
        Me.BTN_send_license_via_internet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_send_license_via_internet.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_send_license_via_internet.ForeColor = System.Drawing.Color.Black
        Me.BTN_send_license_via_internet.Location = New System.Drawing.Point(17, 243)
        Me.BTN_send_license_via_internet.Name = "BTN_send_license_via_internet"
        Me.BTN_send_license_via_internet.Size = New System.Drawing.Size(464, 33)
        Me.BTN_send_license_via_internet.TabIndex = 0
        Me.BTN_send_license_via_internet.Text = "Send Licence Via Internet"
        '
        'BTN_AMC_Send
        '
        Me.BTN_AMC_Send.BackColor = System.Drawing.Color.Transparent
        Me.BTN_AMC_Send.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_AMC_Send.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_AMC_Send.ForeColor = System.Drawing.Color.Black
        Me.BTN_AMC_Send.Location = New System.Drawing.Point(17, 299)
        Me.BTN_AMC_Send.Name = "BTN_AMC_Send"
        Me.BTN_AMC_Send.Size = New System.Drawing.Size(464, 33)
        Me.BTN_AMC_Send.TabIndex = 0
        Me.BTN_AMC_Send.Text = "AMC Send"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.28758!))
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.AutoSize = True
        Me.Button2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(5, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(162, 18)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "IMPORT"
        '
        'LICENSE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(574, 549)
        Me.Controls.Add(Me.BodyPNL)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LICENSE"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.CMS_Server.ResumeLayout(False)
        Me.CMS_Company.ResumeLayout(False)
        CType(Me.BodyPNL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BodyPNL.ResumeLayout(False)
        Me.BodyPNL.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CMS_Company As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_LOADCOMPANY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS_Server As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_LOADSERVER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BW1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BodyPNL As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BTN_Import_LicenceKey As System.Windows.Forms.Label
    Friend WithEvents BTN_EXPORT_LicenceKEY As System.Windows.Forms.Label
    Friend WithEvents BTN_send_license_via_internet As System.Windows.Forms.Label
    Friend WithEvents BTN_AMC_Send As System.Windows.Forms.Label
    Friend WithEvents BTN_Impoty_AMC As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button2 As System.Windows.Forms.Label
    Friend WithEvents LabelName As System.Windows.Forms.Label
    Friend WithEvents LCompany As System.Windows.Forms.Label
    Friend WithEvents LPhone As System.Windows.Forms.Label
    Friend WithEvents LCity As System.Windows.Forms.Label
    Friend WithEvents Server1 As System.Windows.Forms.RadioButton
    Friend WithEvents Server2 As System.Windows.Forms.RadioButton
    Friend WithEvents BTNActivate As System.Windows.Forms.Label
End Class
