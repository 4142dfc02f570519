<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmfeesbalancereport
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LStatus = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_Feesbalance = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_Feesbalance_Detailed = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_addSection = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_Custom = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TermToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RTEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RTEFeesTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TermFees = New System.Windows.Forms.ToolStripMenuItem()
        Me.BusStatementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.LStatus)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.LabelControl1)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(927, 31)
        Me.Panel1.TabIndex = 3
        '
        'LStatus
        '
        Me.LStatus.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LStatus.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LStatus.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LStatus.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LStatus.Location = New System.Drawing.Point(274, 0)
        Me.LStatus.Name = "LStatus"
        Me.LStatus.Size = New System.Drawing.Size(530, 31)
        Me.LStatus.TabIndex = 8
        Me.LStatus.Text = "Status"
        '
        'ComboBox1
        '
        Me.ComboBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Current Student", "Current Student With No Dues", "TC Student", "All TC Class Student", "All Student"})
        Me.ComboBox1.Location = New System.Drawing.Point(52, 0)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(222, 27)
        Me.ComboBox1.TabIndex = 7
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(52, 31)
        Me.LabelControl1.TabIndex = 6
        Me.LabelControl1.Text = "Type:"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.MenuStrip1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(804, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(123, 31)
        Me.Panel2.TabIndex = 1
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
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
        Me.TMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTN_Feesbalance, Me.BTN_Feesbalance_Detailed, Me.ToolStripMenuItem4, Me.ToolStripMenuItem3, Me.ToolStripMenuItem2, Me.ToolStripMenuItem5, Me.ToolStripMenuItem1, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.BTN_addSection, Me.ToolStripMenuItem8, Me.BTN_Custom, Me.ToolStripMenuItem9, Me.TermFees, Me.BusStatementToolStripMenuItem})
        Me.TMenu.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TMenu.ForeColor = System.Drawing.Color.Orange
        Me.TMenu.ImageTransparentColor = System.Drawing.Color.Green
        Me.TMenu.Name = "TMenu"
        Me.TMenu.Size = New System.Drawing.Size(98, 27)
        Me.TMenu.Text = "Fees Balane"
        '
        'BTN_Feesbalance
        '
        Me.BTN_Feesbalance.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_Feesbalance.ForeColor = System.Drawing.Color.Green
        Me.BTN_Feesbalance.Name = "BTN_Feesbalance"
        Me.BTN_Feesbalance.Size = New System.Drawing.Size(215, 22)
        Me.BTN_Feesbalance.Text = "Total Feesbalance"
        '
        'BTN_Feesbalance_Detailed
        '
        Me.BTN_Feesbalance_Detailed.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_Feesbalance_Detailed.ForeColor = System.Drawing.Color.Green
        Me.BTN_Feesbalance_Detailed.Name = "BTN_Feesbalance_Detailed"
        Me.BTN_Feesbalance_Detailed.Size = New System.Drawing.Size(215, 22)
        Me.BTN_Feesbalance_Detailed.Text = "Feesbalance Detailed"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStripMenuItem4.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(215, 22)
        Me.ToolStripMenuItem4.Text = "School Fees"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStripMenuItem3.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(215, 22)
        Me.ToolStripMenuItem3.Text = "Hostel Fees"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStripMenuItem2.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(215, 22)
        Me.ToolStripMenuItem2.Text = "Bus Fees"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStripMenuItem5.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(215, 22)
        Me.ToolStripMenuItem5.Text = "Book Fees"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(215, 22)
        Me.ToolStripMenuItem1.Text = "Uniform Fees"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStripMenuItem6.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(215, 22)
        Me.ToolStripMenuItem6.Text = "Extracurricular Fees"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStripMenuItem7.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(215, 22)
        Me.ToolStripMenuItem7.Text = "Exam Fees"
        '
        'BTN_addSection
        '
        Me.BTN_addSection.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_addSection.ForeColor = System.Drawing.Color.Green
        Me.BTN_addSection.Name = "BTN_addSection"
        Me.BTN_addSection.Size = New System.Drawing.Size(215, 22)
        Me.BTN_addSection.Text = "Admission Fees"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(215, 22)
        Me.ToolStripMenuItem8.Text = "Smart Fees"
        '
        'BTN_Custom
        '
        Me.BTN_Custom.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_Custom.ForeColor = System.Drawing.Color.Green
        Me.BTN_Custom.Name = "BTN_Custom"
        Me.BTN_Custom.Size = New System.Drawing.Size(215, 22)
        Me.BTN_Custom.Text = "Customized Fees"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TermToolStripMenuItem, Me.TypeToolStripMenuItem, Me.AllToolStripMenuItem, Me.RTEToolStripMenuItem, Me.RTEFeesTypeToolStripMenuItem})
        Me.ToolStripMenuItem9.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(215, 22)
        Me.ToolStripMenuItem9.Text = "FeesSummary"
        '
        'TermToolStripMenuItem
        '
        Me.TermToolStripMenuItem.Name = "TermToolStripMenuItem"
        Me.TermToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.TermToolStripMenuItem.Text = "FeesTerm"
        '
        'TypeToolStripMenuItem
        '
        Me.TypeToolStripMenuItem.Name = "TypeToolStripMenuItem"
        Me.TypeToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.TypeToolStripMenuItem.Text = "FeesType"
        '
        'AllToolStripMenuItem
        '
        Me.AllToolStripMenuItem.Name = "AllToolStripMenuItem"
        Me.AllToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.AllToolStripMenuItem.Text = "All"
        '
        'RTEToolStripMenuItem
        '
        Me.RTEToolStripMenuItem.Name = "RTEToolStripMenuItem"
        Me.RTEToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.RTEToolStripMenuItem.Text = "RTE FeesTerm"
        '
        'RTEFeesTypeToolStripMenuItem
        '
        Me.RTEFeesTypeToolStripMenuItem.Name = "RTEFeesTypeToolStripMenuItem"
        Me.RTEFeesTypeToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.RTEFeesTypeToolStripMenuItem.Text = "RTE FeesType"
        '
        'TermFees
        '
        Me.TermFees.BackColor = System.Drawing.Color.Cornsilk
        Me.TermFees.ForeColor = System.Drawing.Color.Green
        Me.TermFees.Name = "TermFees"
        Me.TermFees.Size = New System.Drawing.Size(215, 22)
        Me.TermFees.Text = "Term (W) Fees"
        '
        'BusStatementToolStripMenuItem
        '
        Me.BusStatementToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.BusStatementToolStripMenuItem.Name = "BusStatementToolStripMenuItem"
        Me.BusStatementToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.BusStatementToolStripMenuItem.Text = "Bus Statement"
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 31)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(927, 371)
        Me.CrystalReportViewer1.TabIndex = 4
        '
        'frmfeesbalancereport
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(927, 402)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Controls.Add(Me.Panel1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmfeesbalancereport"
        Me.Text = "Feesreport"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents TMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Feesbalance As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_addSection As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Custom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TermFees As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TermToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RTEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RTEFeesTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BusStatementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Feesbalance_Detailed As System.Windows.Forms.ToolStripMenuItem
End Class
