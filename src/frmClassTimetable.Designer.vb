<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClassTimetable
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LStatus = New System.Windows.Forms.Label()
        Me.BTN_Refresh = New System.Windows.Forms.Label()
        Me.LLClass = New System.Windows.Forms.Label()
        Me.LClass = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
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
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ChangeBataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.SDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Green
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.LStatus)
        Me.Panel1.Controls.Add(Me.BTN_Refresh)
        Me.Panel1.Controls.Add(Me.LLClass)
        Me.Panel1.Controls.Add(Me.LClass)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(899, 41)
        Me.Panel1.TabIndex = 2
        '
        'LStatus
        '
        Me.LStatus.BackColor = System.Drawing.Color.Transparent
        Me.LStatus.Dock = System.Windows.Forms.DockStyle.Left
        Me.LStatus.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LStatus.ForeColor = System.Drawing.Color.White
        Me.LStatus.Location = New System.Drawing.Point(101, 0)
        Me.LStatus.Name = "LStatus"
        Me.LStatus.Size = New System.Drawing.Size(435, 41)
        Me.LStatus.TabIndex = 9
        Me.LStatus.Text = "Class"
        Me.LStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_Refresh
        '
        Me.BTN_Refresh.BackColor = System.Drawing.Color.Brown
        Me.BTN_Refresh.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTN_Refresh.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Refresh.ForeColor = System.Drawing.Color.White
        Me.BTN_Refresh.Location = New System.Drawing.Point(0, 0)
        Me.BTN_Refresh.Name = "BTN_Refresh"
        Me.BTN_Refresh.Size = New System.Drawing.Size(101, 41)
        Me.BTN_Refresh.TabIndex = 8
        Me.BTN_Refresh.Text = "Refresh"
        Me.BTN_Refresh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LLClass
        '
        Me.LLClass.BackColor = System.Drawing.Color.Transparent
        Me.LLClass.Dock = System.Windows.Forms.DockStyle.Right
        Me.LLClass.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LLClass.ForeColor = System.Drawing.Color.White
        Me.LLClass.Location = New System.Drawing.Point(667, 0)
        Me.LLClass.Name = "LLClass"
        Me.LLClass.Size = New System.Drawing.Size(101, 41)
        Me.LLClass.TabIndex = 7
        Me.LLClass.Text = "Class"
        Me.LLClass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LClass
        '
        Me.LClass.BackColor = System.Drawing.Color.Brown
        Me.LClass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LClass.Dock = System.Windows.Forms.DockStyle.Right
        Me.LClass.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LClass.ForeColor = System.Drawing.Color.White
        Me.LClass.Location = New System.Drawing.Point(768, 0)
        Me.LClass.Name = "LClass"
        Me.LClass.Size = New System.Drawing.Size(131, 41)
        Me.LClass.TabIndex = 6
        Me.LClass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.Location = New System.Drawing.Point(0, 41)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(899, 438)
        Me.Panel3.TabIndex = 4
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(899, 438)
        Me.TableLayoutPanel1.TabIndex = 1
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
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SDGV.DefaultCellStyle = DataGridViewCellStyle2
        Me.SDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SDGV.Location = New System.Drawing.Point(542, 3)
        Me.SDGV.Name = "SDGV"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SDGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.SDGV.RowHeadersVisible = False
        Me.SDGV.RowTemplate.Height = 30
        Me.SDGV.Size = New System.Drawing.Size(354, 432)
        Me.SDGV.TabIndex = 2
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
        Me.DGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV.ColumnHeadersHeight = 30
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Period, Me.DClass, Me.DSection, Me.Monday, Me.Tuesday, Me.Wednesday, Me.Thursday, Me.Friday})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV.DefaultCellStyle = DataGridViewCellStyle5
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.Location = New System.Drawing.Point(3, 3)
        Me.DGV.Name = "DGV"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DGV.RowHeadersVisible = False
        Me.DGV.RowTemplate.Height = 30
        Me.DGV.Size = New System.Drawing.Size(533, 432)
        Me.DGV.TabIndex = 1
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
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeBataToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(138, 26)
        '
        'ChangeBataToolStripMenuItem
        '
        Me.ChangeBataToolStripMenuItem.Name = "ChangeBataToolStripMenuItem"
        Me.ChangeBataToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.ChangeBataToolStripMenuItem.Text = "Set Nothing"
        '
        'frmClassTimetable
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(899, 479)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmClassTimetable"
        Me.Text = "Attendance"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.SDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LClass As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ChangeBataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DGV As VelroVex.MyDataGridView
    Friend WithEvents LLClass As System.Windows.Forms.Label
    Friend WithEvents SDGV As VelroVex.MyDataGridView
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SClass As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SSection As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Subject As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Teacher As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Periods As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LStatus As System.Windows.Forms.Label
    Friend WithEvents Period As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DClass As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DSection As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Monday As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tuesday As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wednesday As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Thursday As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Friday As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents BTN_Refresh As System.Windows.Forms.Label
End Class
