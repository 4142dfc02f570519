<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmstuAttendance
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BTNSearch = New System.Windows.Forms.Label()
        Me.LTotal = New System.Windows.Forms.Label()
        Me.LAbsents = New System.Windows.Forms.Label()
        Me.LPresents = New System.Windows.Forms.Label()
        Me.TDate = New System.Windows.Forms.Label()
        Me.LSection = New System.Windows.Forms.Label()
        Me.BTNSave = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PGRID = New VelroVex.MyDataGridView()
        Me.Status = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.RollNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdmissionNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fathername = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Narrations = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PGRID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.BTNSearch)
        Me.Panel1.Controls.Add(Me.LTotal)
        Me.Panel1.Controls.Add(Me.LAbsents)
        Me.Panel1.Controls.Add(Me.LPresents)
        Me.Panel1.Controls.Add(Me.TDate)
        Me.Panel1.Controls.Add(Me.LSection)
        Me.Panel1.Controls.Add(Me.BTNSave)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(873, 41)
        Me.Panel1.TabIndex = 2
        '
        'BTNSearch
        '
        Me.BTNSearch.BackColor = System.Drawing.Color.Transparent
        Me.BTNSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNSearch.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNSearch.Location = New System.Drawing.Point(0, 0)
        Me.BTNSearch.Name = "BTNSearch"
        Me.BTNSearch.Size = New System.Drawing.Size(264, 41)
        Me.BTNSearch.TabIndex = 16
        Me.BTNSearch.Text = "Search"
        Me.BTNSearch.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LTotal
        '
        Me.LTotal.BackColor = System.Drawing.Color.Transparent
        Me.LTotal.Dock = System.Windows.Forms.DockStyle.Right
        Me.LTotal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTotal.Location = New System.Drawing.Point(264, 0)
        Me.LTotal.Name = "LTotal"
        Me.LTotal.Size = New System.Drawing.Size(101, 41)
        Me.LTotal.TabIndex = 15
        Me.LTotal.Text = "Total"
        Me.LTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LAbsents
        '
        Me.LAbsents.BackColor = System.Drawing.Color.Transparent
        Me.LAbsents.Dock = System.Windows.Forms.DockStyle.Right
        Me.LAbsents.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAbsents.Location = New System.Drawing.Point(365, 0)
        Me.LAbsents.Name = "LAbsents"
        Me.LAbsents.Size = New System.Drawing.Size(101, 41)
        Me.LAbsents.TabIndex = 14
        Me.LAbsents.Text = "Absents"
        Me.LAbsents.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LPresents
        '
        Me.LPresents.BackColor = System.Drawing.Color.Transparent
        Me.LPresents.Dock = System.Windows.Forms.DockStyle.Right
        Me.LPresents.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPresents.Location = New System.Drawing.Point(466, 0)
        Me.LPresents.Name = "LPresents"
        Me.LPresents.Size = New System.Drawing.Size(104, 41)
        Me.LPresents.TabIndex = 9
        Me.LPresents.Text = "Presents"
        Me.LPresents.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TDate
        '
        Me.TDate.BackColor = System.Drawing.Color.Transparent
        Me.TDate.Dock = System.Windows.Forms.DockStyle.Right
        Me.TDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TDate.Location = New System.Drawing.Point(570, 0)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(101, 41)
        Me.TDate.TabIndex = 7
        Me.TDate.Text = "Date"
        Me.TDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LSection
        '
        Me.LSection.BackColor = System.Drawing.Color.Transparent
        Me.LSection.Dock = System.Windows.Forms.DockStyle.Right
        Me.LSection.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LSection.Location = New System.Drawing.Point(671, 0)
        Me.LSection.Name = "LSection"
        Me.LSection.Size = New System.Drawing.Size(101, 41)
        Me.LSection.TabIndex = 6
        Me.LSection.Text = "Section"
        Me.LSection.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTNSave
        '
        Me.BTNSave.BackColor = System.Drawing.Color.Transparent
        Me.BTNSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNSave.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNSave.ForeColor = System.Drawing.Color.Maroon
        Me.BTNSave.Image = Global.VelroVex.My.Resources.Resources._save
        Me.BTNSave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTNSave.Location = New System.Drawing.Point(772, 0)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(101, 41)
        Me.BTNSave.TabIndex = 2
        Me.BTNSave.Text = "Save"
        Me.BTNSave.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.PGRID)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.Location = New System.Drawing.Point(0, 41)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(873, 438)
        Me.Panel3.TabIndex = 4
        '
        'PGRID
        '
        Me.PGRID.AllowUserToAddRows = False
        Me.PGRID.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.PGRID.BackgroundColor = System.Drawing.Color.AntiqueWhite
        Me.PGRID.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PGRID.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.PGRID.ColumnHeadersHeight = 30
        Me.PGRID.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Status, Me.RollNo, Me.AdmissionNo, Me.SName, Me.Fathername, Me.Narrations})
        Me.PGRID.ContextMenuStrip = Me.ContextMenuStrip1
        Me.PGRID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PGRID.Location = New System.Drawing.Point(0, 0)
        Me.PGRID.Name = "PGRID"
        Me.PGRID.RowTemplate.Height = 30
        Me.PGRID.Size = New System.Drawing.Size(873, 438)
        Me.PGRID.TabIndex = 0
        '
        'Status
        '
        Me.Status.CellTemplate = New VelroVex.MyCheckBoxCell()
        Me.Status.FalseValue = 0
        Me.Status.FillWeight = 10.0!
        Me.Status.HeaderText = "Status"
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        Me.Status.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Status.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Status.TrueValue = 1
        '
        'RollNo
        '
        Me.RollNo.FillWeight = 10.0!
        Me.RollNo.HeaderText = "RollNo"
        Me.RollNo.Name = "RollNo"
        Me.RollNo.ReadOnly = True
        '
        'AdmissionNo
        '
        Me.AdmissionNo.FillWeight = 10.0!
        Me.AdmissionNo.HeaderText = "AdmissionNo"
        Me.AdmissionNo.Name = "AdmissionNo"
        Me.AdmissionNo.ReadOnly = True
        '
        'SName
        '
        Me.SName.FillWeight = 30.0!
        Me.SName.HeaderText = "SName"
        Me.SName.Name = "SName"
        '
        'Fathername
        '
        Me.Fathername.FillWeight = 15.0!
        Me.Fathername.HeaderText = "Fathername"
        Me.Fathername.Name = "Fathername"
        '
        'Narrations
        '
        Me.Narrations.FillWeight = 25.0!
        Me.Narrations.HeaderText = "Narrations"
        Me.Narrations.Name = "Narrations"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectAllToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(123, 26)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select All"
        '
        'frmstuAttendance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(873, 479)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmstuAttendance"
        Me.Text = "frmOpeningreceipt"
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.PGRID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BTNSave As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PGRID As MyDataGridView
    Friend WithEvents TDate As System.Windows.Forms.Label
    Friend WithEvents LSection As System.Windows.Forms.Label
    Friend WithEvents LPresents As System.Windows.Forms.Label
    Friend WithEvents BTNSearch As System.Windows.Forms.Label
    Friend WithEvents LTotal As System.Windows.Forms.Label
    Friend WithEvents LAbsents As System.Windows.Forms.Label
    Friend WithEvents Status As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents RollNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdmissionNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fathername As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Narrations As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
