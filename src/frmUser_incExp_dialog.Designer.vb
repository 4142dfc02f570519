<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUser_incExp_dialog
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
        Me.CMS_Server = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMS_LOADSERVER = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMS_Company = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMS_LOADCOMPANY = New System.Windows.Forms.ToolStripMenuItem()
        Me.BW1 = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BTNOk = New System.Windows.Forms.Label()
        Me.BTNCancel = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.TCDate = New System.Windows.Forms.Panel()
        Me.PUsername = New DevExpress.XtraEditors.PanelControl()
        Me.BTN_Username = New System.Windows.Forms.Button()
        Me.Username = New DevExpress.XtraEditors.TextEdit()
        Me.LUsername = New DevExpress.XtraEditors.LabelControl()
        Me.Ptextname1 = New DevExpress.XtraEditors.PanelControl()
        Me.Reporttype = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Ltextname1 = New DevExpress.XtraEditors.LabelControl()
        Me.Ptodate = New DevExpress.XtraEditors.PanelControl()
        Me.Ttodate = New System.Windows.Forms.DateTimePicker()
        Me.Ltodate = New DevExpress.XtraEditors.LabelControl()
        Me.Pfromdate = New DevExpress.XtraEditors.PanelControl()
        Me.Tfromdate = New System.Windows.Forms.DateTimePicker()
        Me.Lfromdate = New DevExpress.XtraEditors.LabelControl()
        Me.PQuick = New DevExpress.XtraEditors.PanelControl()
        Me.TQuick = New System.Windows.Forms.ComboBox()
        Me.LQuick = New DevExpress.XtraEditors.LabelControl()
        Me.CMS_Server.SuspendLayout()
        Me.CMS_Company.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TCDate.SuspendLayout()
        CType(Me.PUsername, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PUsername.SuspendLayout()
        CType(Me.Username.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ptextname1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ptextname1.SuspendLayout()
        CType(Me.Reporttype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ptodate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ptodate.SuspendLayout()
        CType(Me.Pfromdate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pfromdate.SuspendLayout()
        CType(Me.PQuick, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PQuick.SuspendLayout()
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
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel3.BackgroundImage = My.Resources.Resources.mnuback
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(200, 100)
        Me.Panel3.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(3, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(194, 94)
        Me.Button1.TabIndex = 1
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Brown
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.BTNOk)
        Me.Panel1.Controls.Add(Me.BTNCancel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(2, 262)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(380, 29)
        Me.Panel1.TabIndex = 7
        '
        'BTNOk
        '
        Me.BTNOk.BackColor = System.Drawing.Color.Red
        Me.BTNOk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BTNOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTNOk.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNOk.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNOk.ForeColor = System.Drawing.Color.White
        Me.BTNOk.Location = New System.Drawing.Point(180, 0)
        Me.BTNOk.Name = "BTNOk"
        Me.BTNOk.Size = New System.Drawing.Size(100, 29)
        Me.BTNOk.TabIndex = 4
        Me.BTNOk.Text = "Ok"
        Me.BTNOk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTNCancel
        '
        Me.BTNCancel.BackColor = System.Drawing.Color.Green
        Me.BTNCancel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BTNCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTNCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNCancel.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNCancel.ForeColor = System.Drawing.Color.White
        Me.BTNCancel.Location = New System.Drawing.Point(280, 0)
        Me.BTNCancel.Name = "BTNCancel"
        Me.BTNCancel.Size = New System.Drawing.Size(100, 29)
        Me.BTNCancel.TabIndex = 3
        Me.BTNCancel.Text = "Cancel"
        Me.BTNCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel10, 0, 3)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(3, 83)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(194, 14)
        Me.Panel4.TabIndex = 0
        '
        'Panel10
        '
        Me.Panel10.Location = New System.Drawing.Point(3, 63)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(194, 14)
        Me.Panel10.TabIndex = 1
        '
        'Panel11
        '
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(200, 100)
        Me.Panel11.TabIndex = 0
        '
        'TCDate
        '
        Me.TCDate.BackColor = System.Drawing.Color.White
        Me.TCDate.Controls.Add(Me.PUsername)
        Me.TCDate.Controls.Add(Me.Ptextname1)
        Me.TCDate.Controls.Add(Me.Ptodate)
        Me.TCDate.Controls.Add(Me.Pfromdate)
        Me.TCDate.Controls.Add(Me.PQuick)
        Me.TCDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCDate.Location = New System.Drawing.Point(2, 1)
        Me.TCDate.Name = "TCDate"
        Me.TCDate.Size = New System.Drawing.Size(380, 261)
        Me.TCDate.TabIndex = 11
        '
        'PUsername
        '
        Me.PUsername.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PUsername.Controls.Add(Me.BTN_Username)
        Me.PUsername.Controls.Add(Me.Username)
        Me.PUsername.Controls.Add(Me.LUsername)
        Me.PUsername.Dock = System.Windows.Forms.DockStyle.Top
        Me.PUsername.Location = New System.Drawing.Point(0, 112)
        Me.PUsername.Name = "PUsername"
        Me.PUsername.Size = New System.Drawing.Size(380, 28)
        Me.PUsername.TabIndex = 76
        '
        'BTN_Username
        '
        Me.BTN_Username.BackgroundImage = My.Resources.Resources._next
        Me.BTN_Username.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BTN_Username.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_Username.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Username.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Username.ForeColor = System.Drawing.Color.SteelBlue
        Me.BTN_Username.Location = New System.Drawing.Point(349, 0)
        Me.BTN_Username.Name = "BTN_Username"
        Me.BTN_Username.Size = New System.Drawing.Size(31, 28)
        Me.BTN_Username.TabIndex = 6
        '
        'Username
        '
        Me.Username.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Username.Location = New System.Drawing.Point(109, 0)
        Me.Username.Name = "Username"
        Me.Username.Properties.AccessibleName = "1,3,4"
        Me.Username.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Username.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Username.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Username.Properties.Appearance.Options.UseBackColor = True
        Me.Username.Properties.Appearance.Options.UseFont = True
        Me.Username.Properties.Appearance.Options.UseForeColor = True
        Me.Username.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Username.Properties.ReadOnly = True
        Me.Username.Size = New System.Drawing.Size(271, 26)
        Me.Username.TabIndex = 3
        '
        'LUsername
        '
        Me.LUsername.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LUsername.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LUsername.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LUsername.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LUsername.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LUsername.Dock = System.Windows.Forms.DockStyle.Left
        Me.LUsername.LineVisible = True
        Me.LUsername.Location = New System.Drawing.Point(0, 0)
        Me.LUsername.Name = "LUsername"
        Me.LUsername.Size = New System.Drawing.Size(109, 28)
        Me.LUsername.TabIndex = 4
        Me.LUsername.Text = "Username"
        '
        'Ptextname1
        '
        Me.Ptextname1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Ptextname1.Controls.Add(Me.Reporttype)
        Me.Ptextname1.Controls.Add(Me.Ltextname1)
        Me.Ptextname1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Ptextname1.Location = New System.Drawing.Point(0, 84)
        Me.Ptextname1.Name = "Ptextname1"
        Me.Ptextname1.Size = New System.Drawing.Size(380, 28)
        Me.Ptextname1.TabIndex = 75
        '
        'Reporttype
        '
        Me.Reporttype.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Reporttype.Location = New System.Drawing.Point(109, 0)
        Me.Reporttype.Name = "Reporttype"
        Me.Reporttype.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reporttype.Properties.Appearance.Options.UseFont = True
        Me.Reporttype.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Reporttype.Properties.Items.AddRange(New Object() {"Income_Summary", "Income_Detail", "Expense_Summary", "Expense_Detail", "Income/Expense Summary", "Statement"})
        Me.Reporttype.Size = New System.Drawing.Size(271, 26)
        Me.Reporttype.TabIndex = 5
        '
        'Ltextname1
        '
        Me.Ltextname1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Ltextname1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ltextname1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Ltextname1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Ltextname1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Ltextname1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Ltextname1.LineVisible = True
        Me.Ltextname1.Location = New System.Drawing.Point(0, 0)
        Me.Ltextname1.Name = "Ltextname1"
        Me.Ltextname1.Size = New System.Drawing.Size(109, 28)
        Me.Ltextname1.TabIndex = 4
        Me.Ltextname1.Text = "Reporttype"
        '
        'Ptodate
        '
        Me.Ptodate.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Ptodate.Controls.Add(Me.Ttodate)
        Me.Ptodate.Controls.Add(Me.Ltodate)
        Me.Ptodate.Dock = System.Windows.Forms.DockStyle.Top
        Me.Ptodate.Location = New System.Drawing.Point(0, 56)
        Me.Ptodate.Name = "Ptodate"
        Me.Ptodate.Size = New System.Drawing.Size(380, 28)
        Me.Ptodate.TabIndex = 74
        '
        'Ttodate
        '
        Me.Ttodate.CalendarForeColor = System.Drawing.Color.SteelBlue
        Me.Ttodate.CustomFormat = "dd/MM/yyyy"
        Me.Ttodate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ttodate.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Ttodate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Ttodate.Location = New System.Drawing.Point(109, 0)
        Me.Ttodate.Name = "Ttodate"
        Me.Ttodate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Ttodate.Size = New System.Drawing.Size(271, 25)
        Me.Ttodate.TabIndex = 2
        '
        'Ltodate
        '
        Me.Ltodate.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ltodate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Ltodate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Ltodate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Ltodate.Dock = System.Windows.Forms.DockStyle.Left
        Me.Ltodate.LineVisible = True
        Me.Ltodate.Location = New System.Drawing.Point(0, 0)
        Me.Ltodate.Name = "Ltodate"
        Me.Ltodate.Size = New System.Drawing.Size(109, 28)
        Me.Ltodate.TabIndex = 1
        Me.Ltodate.Text = "To Date"
        '
        'Pfromdate
        '
        Me.Pfromdate.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Pfromdate.Controls.Add(Me.Tfromdate)
        Me.Pfromdate.Controls.Add(Me.Lfromdate)
        Me.Pfromdate.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pfromdate.Location = New System.Drawing.Point(0, 29)
        Me.Pfromdate.Name = "Pfromdate"
        Me.Pfromdate.Size = New System.Drawing.Size(380, 27)
        Me.Pfromdate.TabIndex = 73
        '
        'Tfromdate
        '
        Me.Tfromdate.CalendarForeColor = System.Drawing.Color.SteelBlue
        Me.Tfromdate.CustomFormat = "dd/MM/yyyy"
        Me.Tfromdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tfromdate.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tfromdate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Tfromdate.Location = New System.Drawing.Point(109, 0)
        Me.Tfromdate.Name = "Tfromdate"
        Me.Tfromdate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tfromdate.Size = New System.Drawing.Size(271, 25)
        Me.Tfromdate.TabIndex = 2
        '
        'Lfromdate
        '
        Me.Lfromdate.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lfromdate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Lfromdate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Lfromdate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Lfromdate.Dock = System.Windows.Forms.DockStyle.Left
        Me.Lfromdate.LineVisible = True
        Me.Lfromdate.Location = New System.Drawing.Point(0, 0)
        Me.Lfromdate.Name = "Lfromdate"
        Me.Lfromdate.Size = New System.Drawing.Size(109, 27)
        Me.Lfromdate.TabIndex = 1
        Me.Lfromdate.Text = "From Date"
        '
        'PQuick
        '
        Me.PQuick.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PQuick.Controls.Add(Me.TQuick)
        Me.PQuick.Controls.Add(Me.LQuick)
        Me.PQuick.Dock = System.Windows.Forms.DockStyle.Top
        Me.PQuick.Location = New System.Drawing.Point(0, 0)
        Me.PQuick.Name = "PQuick"
        Me.PQuick.Size = New System.Drawing.Size(380, 29)
        Me.PQuick.TabIndex = 72
        '
        'TQuick
        '
        Me.TQuick.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TQuick.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TQuick.FormattingEnabled = True
        Me.TQuick.Items.AddRange(New Object() {"1.Today", "2.This Week", "3.This Month", "4.Last Day", "5.Last Week", "6.Last Month", "7.Financial Year"})
        Me.TQuick.Location = New System.Drawing.Point(109, 0)
        Me.TQuick.Name = "TQuick"
        Me.TQuick.Size = New System.Drawing.Size(271, 27)
        Me.TQuick.TabIndex = 2
        Me.TQuick.Text = "Select Quick Date"
        '
        'LQuick
        '
        Me.LQuick.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LQuick.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LQuick.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LQuick.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LQuick.Dock = System.Windows.Forms.DockStyle.Left
        Me.LQuick.LineVisible = True
        Me.LQuick.Location = New System.Drawing.Point(0, 0)
        Me.LQuick.Name = "LQuick"
        Me.LQuick.Size = New System.Drawing.Size(109, 29)
        Me.LQuick.TabIndex = 1
        Me.LQuick.Text = "Quick"
        '
        'frmUser_incExp_dialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(384, 293)
        Me.Controls.Add(Me.TCDate)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUser_incExp_dialog"
        Me.Padding = New System.Windows.Forms.Padding(2, 1, 2, 2)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.CMS_Server.ResumeLayout(False)
        Me.CMS_Company.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TCDate.ResumeLayout(False)
        CType(Me.PUsername, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PUsername.ResumeLayout(False)
        CType(Me.Username.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ptextname1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ptextname1.ResumeLayout(False)
        CType(Me.Reporttype.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ptodate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ptodate.ResumeLayout(False)
        CType(Me.Pfromdate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pfromdate.ResumeLayout(False)
        CType(Me.PQuick, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PQuick.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CMS_Company As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_LOADCOMPANY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS_Server As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_LOADSERVER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BW1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents BTNOk As System.Windows.Forms.Label
    Friend WithEvents BTNCancel As System.Windows.Forms.Label
    Friend WithEvents TCDate As System.Windows.Forms.Panel
    Friend WithEvents PQuick As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TQuick As System.Windows.Forms.ComboBox
    Friend WithEvents LQuick As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Pfromdate As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Tfromdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lfromdate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Ptodate As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Ttodate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Ltodate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Ptextname1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Ltextname1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PUsername As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BTN_Username As System.Windows.Forms.Button
    Friend WithEvents Username As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LUsername As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Reporttype As DevExpress.XtraEditors.ComboBoxEdit
End Class
