Partial Class frm_receipt
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ColumnDefinition1 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ColumnDefinition2 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition3 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition4 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition5 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition6 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition7 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition8 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim RowDefinition1 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CenterPanel = New DevExpress.XtraEditors.PanelControl()
        Me.PGrid = New System.Windows.Forms.DataGridView()
        Me.Particular = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Paid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Balance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Receipt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Currentbalance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Chkselect = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.Panel34 = New DevExpress.XtraEditors.PanelControl()
        Me.Phonetxt = New DevExpress.XtraEditors.LabelControl()
        Me.Label42 = New DevExpress.XtraEditors.LabelControl()
        Me.Label43 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel32 = New DevExpress.XtraEditors.PanelControl()
        Me.Mothertxt = New DevExpress.XtraEditors.LabelControl()
        Me.Label34 = New DevExpress.XtraEditors.LabelControl()
        Me.Label36 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel26 = New DevExpress.XtraEditors.PanelControl()
        Me.Fathertxt = New DevExpress.XtraEditors.LabelControl()
        Me.Label29 = New DevExpress.XtraEditors.LabelControl()
        Me.Label31 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel14 = New DevExpress.XtraEditors.PanelControl()
        Me.SectionTXT = New DevExpress.XtraEditors.LabelControl()
        Me.Label26 = New DevExpress.XtraEditors.LabelControl()
        Me.Label27 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel15 = New DevExpress.XtraEditors.PanelControl()
        Me.Classtxt = New DevExpress.XtraEditors.LabelControl()
        Me.LMrpValue = New DevExpress.XtraEditors.LabelControl()
        Me.Label30 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.Panel33 = New DevExpress.XtraEditors.PanelControl()
        Me.DOBtxt = New DevExpress.XtraEditors.LabelControl()
        Me.Label39 = New DevExpress.XtraEditors.LabelControl()
        Me.Label40 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel18 = New DevExpress.XtraEditors.PanelControl()
        Me.AdmissionDatetxt = New DevExpress.XtraEditors.LabelControl()
        Me.Label23 = New DevExpress.XtraEditors.LabelControl()
        Me.Label24 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel23 = New DevExpress.XtraEditors.PanelControl()
        Me.RollNOtxt = New DevExpress.XtraEditors.LabelControl()
        Me.Label46 = New DevExpress.XtraEditors.LabelControl()
        Me.Label32 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel24 = New DevExpress.XtraEditors.PanelControl()
        Me.Nametxt = New DevExpress.XtraEditors.LabelControl()
        Me.BTNNetcharges = New DevExpress.XtraEditors.LabelControl()
        Me.Label47 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel36 = New DevExpress.XtraEditors.PanelControl()
        Me.Admissiontxt = New DevExpress.XtraEditors.LabelControl()
        Me.Label48 = New DevExpress.XtraEditors.LabelControl()
        Me.Label49 = New DevExpress.XtraEditors.LabelControl()
        Me.TopPanel = New DevExpress.XtraEditors.PanelControl()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.BTNSearch = New DevExpress.XtraEditors.LabelControl()
        Me.LStatus = New DevExpress.XtraEditors.LabelControl()
        Me.BTNNew = New DevExpress.XtraEditors.LabelControl()
        Me.BTNPrint = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_Refresh = New DevExpress.XtraEditors.LabelControl()
        Me.BTNReprint = New DevExpress.XtraEditors.LabelControl()
        Me.BTNSave = New DevExpress.XtraEditors.LabelControl()
        Me.BTNDELETE = New DevExpress.XtraEditors.LabelControl()
        Me.FLG = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.Panel1 = New DevExpress.XtraEditors.PanelControl()
        Me.TSType = New DevExpress.XtraEditors.LabelControl()
        Me.Panel22 = New DevExpress.XtraEditors.PanelControl()
        Me.TDate = New DevExpress.XtraEditors.LabelControl()
        Me.Label81 = New DevExpress.XtraEditors.LabelControl()
        Me.Label45 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.LLastamount = New DevExpress.XtraEditors.LabelControl()
        Me.Label57 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel9 = New DevExpress.XtraEditors.PanelControl()
        Me.Label1 = New DevExpress.XtraEditors.LabelControl()
        Me.Label3 = New DevExpress.XtraEditors.LabelControl()
        Me.Label11 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel25 = New DevExpress.XtraEditors.PanelControl()
        Me.LLastInvoice = New DevExpress.XtraEditors.LabelControl()
        Me.LLastBill = New DevExpress.XtraEditors.LabelControl()
        Me.Label52 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel10 = New DevExpress.XtraEditors.PanelControl()
        Me.TVNo = New DevExpress.XtraEditors.LabelControl()
        Me.Label10 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl21 = New DevExpress.XtraEditors.PanelControl()
        Me.LAmount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl22 = New DevExpress.XtraEditors.PanelControl()
        Me.LTender = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_Tender_F9 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl23 = New DevExpress.XtraEditors.PanelControl()
        Me.LRefund = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel40 = New DevExpress.XtraEditors.PanelControl()
        Me.LMode = New DevExpress.XtraEditors.LabelControl()
        Me.Label59 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel38 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.LTotalBalance = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel2 = New DevExpress.XtraEditors.PanelControl()
        Me.LOpeningbalance = New DevExpress.XtraEditors.LabelControl()
        Me.LAccount = New DevExpress.XtraEditors.LabelControl()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.CenterPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CenterPanel.SuspendLayout()
        CType(Me.PGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.Panel34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel34.SuspendLayout()
        CType(Me.Panel32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel32.SuspendLayout()
        CType(Me.Panel26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel26.SuspendLayout()
        CType(Me.Panel14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.Panel15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.Panel33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel33.SuspendLayout()
        CType(Me.Panel18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel18.SuspendLayout()
        CType(Me.Panel23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel23.SuspendLayout()
        CType(Me.Panel24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel24.SuspendLayout()
        CType(Me.Panel36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel36.SuspendLayout()
        CType(Me.TopPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopPanel.SuspendLayout()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.FLG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Panel22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel22.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.Panel9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.Panel25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel25.SuspendLayout()
        CType(Me.Panel10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.PanelControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl21.SuspendLayout()
        CType(Me.PanelControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl22.SuspendLayout()
        CType(Me.PanelControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl23.SuspendLayout()
        CType(Me.Panel40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel40.SuspendLayout()
        CType(Me.Panel38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel38.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'CenterPanel
        '
        Me.CenterPanel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CenterPanel.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.CenterPanel.Appearance.Options.UseFont = True
        Me.CenterPanel.Appearance.Options.UseForeColor = True
        Me.CenterPanel.AutoSize = True
        Me.CenterPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CenterPanel.Controls.Add(Me.PGrid)
        Me.CenterPanel.Controls.Add(Me.PanelControl1)
        Me.CenterPanel.Controls.Add(Me.TopPanel)
        Me.CenterPanel.Controls.Add(Me.Panel1)
        Me.CenterPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CenterPanel.Location = New System.Drawing.Point(5, 5)
        Me.CenterPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.CenterPanel.Name = "CenterPanel"
        Me.CenterPanel.Size = New System.Drawing.Size(1082, 590)
        Me.CenterPanel.TabIndex = 48
        '
        'PGrid
        '
        Me.PGrid.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightYellow
        Me.PGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.PGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.PGrid.BackgroundColor = System.Drawing.Color.Honeydew
        Me.PGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Brown
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.PGrid.ColumnHeadersHeight = 33
        Me.PGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.PGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Particular, Me.Description, Me.Amount, Me.Paid, Me.Balance, Me.Receipt, Me.Currentbalance, Me.Chkselect})
        Me.PGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PGrid.GridColor = System.Drawing.Color.SteelBlue
        Me.PGrid.Location = New System.Drawing.Point(0, 101)
        Me.PGrid.Name = "PGrid"
        Me.PGrid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.PGrid.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PGrid.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.PGrid.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PGrid.RowTemplate.Height = 30
        Me.PGrid.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PGrid.Size = New System.Drawing.Size(788, 447)
        Me.PGrid.TabIndex = 259
        '
        'Particular
        '
        Me.Particular.FillWeight = 25.0!
        Me.Particular.HeaderText = "Particular"
        Me.Particular.Name = "Particular"
        Me.Particular.ReadOnly = True
        '
        'Description
        '
        Me.Description.FillWeight = 20.0!
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        Me.Description.ReadOnly = True
        '
        'Amount
        '
        Me.Amount.FillWeight = 10.0!
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        Me.Amount.ReadOnly = True
        '
        'Paid
        '
        Me.Paid.FillWeight = 10.0!
        Me.Paid.HeaderText = "Paid"
        Me.Paid.Name = "Paid"
        Me.Paid.ReadOnly = True
        '
        'Balance
        '
        Me.Balance.FillWeight = 10.0!
        Me.Balance.HeaderText = "Balance"
        Me.Balance.Name = "Balance"
        Me.Balance.ReadOnly = True
        '
        'Receipt
        '
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        Me.Receipt.DefaultCellStyle = DataGridViewCellStyle5
        Me.Receipt.FillWeight = 15.0!
        Me.Receipt.HeaderText = "Receipt"
        Me.Receipt.Name = "Receipt"
        '
        'Currentbalance
        '
        Me.Currentbalance.FillWeight = 10.0!
        Me.Currentbalance.HeaderText = "Balance"
        Me.Currentbalance.Name = "Currentbalance"
        Me.Currentbalance.ReadOnly = True
        '
        'Chkselect
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.NullValue = False
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.White
        Me.Chkselect.DefaultCellStyle = DataGridViewCellStyle6
        Me.Chkselect.FillWeight = 10.0!
        Me.Chkselect.HeaderText = "Chkselect"
        Me.Chkselect.Name = "Chkselect"
        Me.Chkselect.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Chkselect.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(788, 101)
        Me.PanelControl1.TabIndex = 258
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.Panel34)
        Me.PanelControl3.Controls.Add(Me.Panel32)
        Me.PanelControl3.Controls.Add(Me.Panel26)
        Me.PanelControl3.Controls.Add(Me.Panel14)
        Me.PanelControl3.Controls.Add(Me.Panel15)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(402, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.PanelControl3.Size = New System.Drawing.Size(386, 101)
        Me.PanelControl3.TabIndex = 260
        '
        'Panel34
        '
        Me.Panel34.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel34.Appearance.Options.UseBackColor = True
        Me.Panel34.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel34.Controls.Add(Me.Phonetxt)
        Me.Panel34.Controls.Add(Me.Label42)
        Me.Panel34.Controls.Add(Me.Label43)
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel34.Location = New System.Drawing.Point(10, 80)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(366, 20)
        Me.Panel34.TabIndex = 293
        '
        'Phonetxt
        '
        Me.Phonetxt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Phonetxt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Phonetxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Phonetxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Phonetxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Phonetxt.Location = New System.Drawing.Point(43, 0)
        Me.Phonetxt.Name = "Phonetxt"
        Me.Phonetxt.Size = New System.Drawing.Size(323, 20)
        Me.Phonetxt.TabIndex = 73
        Me.Phonetxt.Text = "0.00"
        '
        'Label42
        '
        Me.Label42.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label42.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label42.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label42.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label42.Location = New System.Drawing.Point(0, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(43, 20)
        Me.Label42.TabIndex = 72
        Me.Label42.Text = "Phone:"
        '
        'Label43
        '
        Me.Label43.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label43.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label43.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label43.Location = New System.Drawing.Point(0, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(0, 16)
        Me.Label43.TabIndex = 56
        '
        'Panel32
        '
        Me.Panel32.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel32.Appearance.Options.UseBackColor = True
        Me.Panel32.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel32.Controls.Add(Me.Mothertxt)
        Me.Panel32.Controls.Add(Me.Label34)
        Me.Panel32.Controls.Add(Me.Label36)
        Me.Panel32.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel32.Location = New System.Drawing.Point(10, 60)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(366, 20)
        Me.Panel32.TabIndex = 291
        '
        'Mothertxt
        '
        Me.Mothertxt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Mothertxt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Mothertxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Mothertxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Mothertxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Mothertxt.Location = New System.Drawing.Point(47, 0)
        Me.Mothertxt.Name = "Mothertxt"
        Me.Mothertxt.Size = New System.Drawing.Size(319, 20)
        Me.Mothertxt.TabIndex = 73
        Me.Mothertxt.Text = "0.00"
        '
        'Label34
        '
        Me.Label34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label34.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label34.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label34.Location = New System.Drawing.Point(0, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(47, 20)
        Me.Label34.TabIndex = 72
        Me.Label34.Text = "Mother:"
        '
        'Label36
        '
        Me.Label36.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label36.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label36.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Location = New System.Drawing.Point(0, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(0, 16)
        Me.Label36.TabIndex = 56
        '
        'Panel26
        '
        Me.Panel26.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel26.Appearance.Options.UseBackColor = True
        Me.Panel26.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel26.Controls.Add(Me.Fathertxt)
        Me.Panel26.Controls.Add(Me.Label29)
        Me.Panel26.Controls.Add(Me.Label31)
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel26.Location = New System.Drawing.Point(10, 40)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(366, 20)
        Me.Panel26.TabIndex = 290
        '
        'Fathertxt
        '
        Me.Fathertxt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Fathertxt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Fathertxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Fathertxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Fathertxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Fathertxt.Location = New System.Drawing.Point(44, 0)
        Me.Fathertxt.Name = "Fathertxt"
        Me.Fathertxt.Size = New System.Drawing.Size(322, 20)
        Me.Fathertxt.TabIndex = 73
        Me.Fathertxt.Text = "0.00"
        '
        'Label29
        '
        Me.Label29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label29.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label29.Location = New System.Drawing.Point(0, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(44, 20)
        Me.Label29.TabIndex = 72
        Me.Label29.Text = "Father:"
        '
        'Label31
        '
        Me.Label31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label31.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label31.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Location = New System.Drawing.Point(0, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(0, 16)
        Me.Label31.TabIndex = 56
        '
        'Panel14
        '
        Me.Panel14.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel14.Appearance.Options.UseBackColor = True
        Me.Panel14.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel14.Controls.Add(Me.SectionTXT)
        Me.Panel14.Controls.Add(Me.Label26)
        Me.Panel14.Controls.Add(Me.Label27)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel14.Location = New System.Drawing.Point(10, 20)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(366, 20)
        Me.Panel14.TabIndex = 289
        '
        'SectionTXT
        '
        Me.SectionTXT.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SectionTXT.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.SectionTXT.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SectionTXT.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.SectionTXT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionTXT.Location = New System.Drawing.Point(49, 0)
        Me.SectionTXT.Name = "SectionTXT"
        Me.SectionTXT.Size = New System.Drawing.Size(317, 20)
        Me.SectionTXT.TabIndex = 73
        Me.SectionTXT.Text = "0.00"
        '
        'Label26
        '
        Me.Label26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label26.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.Label26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label26.Location = New System.Drawing.Point(0, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(49, 20)
        Me.Label26.TabIndex = 72
        Me.Label26.Text = "Section:"
        '
        'Label27
        '
        Me.Label27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label27.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label27.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Location = New System.Drawing.Point(0, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(0, 16)
        Me.Label27.TabIndex = 56
        '
        'Panel15
        '
        Me.Panel15.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel15.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.Panel15.Appearance.Options.UseBackColor = True
        Me.Panel15.Appearance.Options.UseForeColor = True
        Me.Panel15.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel15.Controls.Add(Me.Classtxt)
        Me.Panel15.Controls.Add(Me.LMrpValue)
        Me.Panel15.Controls.Add(Me.Label30)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel15.Location = New System.Drawing.Point(10, 0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(366, 20)
        Me.Panel15.TabIndex = 288
        '
        'Classtxt
        '
        Me.Classtxt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Classtxt.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.Classtxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Classtxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Classtxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Classtxt.Location = New System.Drawing.Point(36, 0)
        Me.Classtxt.Name = "Classtxt"
        Me.Classtxt.Size = New System.Drawing.Size(330, 20)
        Me.Classtxt.TabIndex = 73
        Me.Classtxt.Text = "0.00"
        '
        'LMrpValue
        '
        Me.LMrpValue.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LMrpValue.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.LMrpValue.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LMrpValue.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LMrpValue.Dock = System.Windows.Forms.DockStyle.Left
        Me.LMrpValue.Location = New System.Drawing.Point(0, 0)
        Me.LMrpValue.Name = "LMrpValue"
        Me.LMrpValue.Size = New System.Drawing.Size(36, 20)
        Me.LMrpValue.TabIndex = 72
        Me.LMrpValue.Text = "Class:"
        '
        'Label30
        '
        Me.Label30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label30.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label30.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Location = New System.Drawing.Point(0, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(0, 16)
        Me.Label30.TabIndex = 56
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.Panel33)
        Me.PanelControl2.Controls.Add(Me.Panel18)
        Me.PanelControl2.Controls.Add(Me.Panel23)
        Me.PanelControl2.Controls.Add(Me.Panel24)
        Me.PanelControl2.Controls.Add(Me.Panel36)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.PanelControl2.Size = New System.Drawing.Size(402, 101)
        Me.PanelControl2.TabIndex = 259
        '
        'Panel33
        '
        Me.Panel33.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel33.Controls.Add(Me.DOBtxt)
        Me.Panel33.Controls.Add(Me.Label39)
        Me.Panel33.Controls.Add(Me.Label40)
        Me.Panel33.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel33.Location = New System.Drawing.Point(10, 80)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(382, 20)
        Me.Panel33.TabIndex = 295
        '
        'DOBtxt
        '
        Me.DOBtxt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DOBtxt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DOBtxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.DOBtxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.DOBtxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DOBtxt.Location = New System.Drawing.Point(77, 0)
        Me.DOBtxt.Name = "DOBtxt"
        Me.DOBtxt.Size = New System.Drawing.Size(305, 20)
        Me.DOBtxt.TabIndex = 73
        Me.DOBtxt.Text = "0.00"
        '
        'Label39
        '
        Me.Label39.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label39.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label39.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label39.Location = New System.Drawing.Point(0, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(77, 20)
        Me.Label39.TabIndex = 72
        Me.Label39.Text = "Date of Birth:"
        '
        'Label40
        '
        Me.Label40.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label40.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label40.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label40.Location = New System.Drawing.Point(0, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(0, 16)
        Me.Label40.TabIndex = 56
        '
        'Panel18
        '
        Me.Panel18.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel18.Appearance.Options.UseBackColor = True
        Me.Panel18.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel18.Controls.Add(Me.AdmissionDatetxt)
        Me.Panel18.Controls.Add(Me.Label23)
        Me.Panel18.Controls.Add(Me.Label24)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel18.Location = New System.Drawing.Point(10, 60)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(382, 20)
        Me.Panel18.TabIndex = 294
        '
        'AdmissionDatetxt
        '
        Me.AdmissionDatetxt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.AdmissionDatetxt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.AdmissionDatetxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.AdmissionDatetxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.AdmissionDatetxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AdmissionDatetxt.Location = New System.Drawing.Point(95, 0)
        Me.AdmissionDatetxt.Name = "AdmissionDatetxt"
        Me.AdmissionDatetxt.Size = New System.Drawing.Size(287, 20)
        Me.AdmissionDatetxt.TabIndex = 73
        Me.AdmissionDatetxt.Text = "0.00"
        '
        'Label23
        '
        Me.Label23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label23.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label23.Location = New System.Drawing.Point(0, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(95, 20)
        Me.Label23.TabIndex = 72
        Me.Label23.Text = "Admission Date:"
        '
        'Label24
        '
        Me.Label24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label24.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Location = New System.Drawing.Point(0, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(0, 16)
        Me.Label24.TabIndex = 56
        '
        'Panel23
        '
        Me.Panel23.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel23.Appearance.Options.UseBackColor = True
        Me.Panel23.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel23.Controls.Add(Me.RollNOtxt)
        Me.Panel23.Controls.Add(Me.Label46)
        Me.Panel23.Controls.Add(Me.Label32)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel23.Location = New System.Drawing.Point(10, 40)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(382, 20)
        Me.Panel23.TabIndex = 287
        '
        'RollNOtxt
        '
        Me.RollNOtxt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.RollNOtxt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.RollNOtxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RollNOtxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.RollNOtxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RollNOtxt.Location = New System.Drawing.Point(95, 0)
        Me.RollNOtxt.Name = "RollNOtxt"
        Me.RollNOtxt.Size = New System.Drawing.Size(287, 20)
        Me.RollNOtxt.TabIndex = 72
        Me.RollNOtxt.Text = "0.00"
        '
        'Label46
        '
        Me.Label46.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label46.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label46.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label46.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label46.Location = New System.Drawing.Point(0, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(95, 20)
        Me.Label46.TabIndex = 71
        Me.Label46.Text = "RollNo:"
        '
        'Label32
        '
        Me.Label32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label32.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label32.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Location = New System.Drawing.Point(0, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(0, 16)
        Me.Label32.TabIndex = 56
        '
        'Panel24
        '
        Me.Panel24.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel24.Appearance.Options.UseBackColor = True
        Me.Panel24.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel24.Controls.Add(Me.Nametxt)
        Me.Panel24.Controls.Add(Me.BTNNetcharges)
        Me.Panel24.Controls.Add(Me.Label47)
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel24.Location = New System.Drawing.Point(10, 20)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(382, 20)
        Me.Panel24.TabIndex = 286
        '
        'Nametxt
        '
        Me.Nametxt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Nametxt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Nametxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Nametxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Nametxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Nametxt.Location = New System.Drawing.Point(95, 0)
        Me.Nametxt.Name = "Nametxt"
        Me.Nametxt.Size = New System.Drawing.Size(287, 20)
        Me.Nametxt.TabIndex = 74
        Me.Nametxt.Text = "0.00"
        '
        'BTNNetcharges
        '
        Me.BTNNetcharges.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.BTNNetcharges.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTNNetcharges.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNNetcharges.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.BTNNetcharges.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNNetcharges.Location = New System.Drawing.Point(0, 0)
        Me.BTNNetcharges.Name = "BTNNetcharges"
        Me.BTNNetcharges.Size = New System.Drawing.Size(95, 20)
        Me.BTNNetcharges.TabIndex = 73
        Me.BTNNetcharges.Text = "Name:"
        '
        'Label47
        '
        Me.Label47.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label47.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label47.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label47.Location = New System.Drawing.Point(0, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(0, 16)
        Me.Label47.TabIndex = 56
        '
        'Panel36
        '
        Me.Panel36.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel36.Appearance.Options.UseBackColor = True
        Me.Panel36.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel36.Controls.Add(Me.Admissiontxt)
        Me.Panel36.Controls.Add(Me.Label48)
        Me.Panel36.Controls.Add(Me.Label49)
        Me.Panel36.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel36.Location = New System.Drawing.Point(10, 0)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(382, 20)
        Me.Panel36.TabIndex = 285
        '
        'Admissiontxt
        '
        Me.Admissiontxt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Admissiontxt.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.Admissiontxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Admissiontxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Admissiontxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Admissiontxt.Location = New System.Drawing.Point(95, 0)
        Me.Admissiontxt.Name = "Admissiontxt"
        Me.Admissiontxt.Size = New System.Drawing.Size(287, 20)
        Me.Admissiontxt.TabIndex = 72
        Me.Admissiontxt.Text = "0.00"
        '
        'Label48
        '
        Me.Label48.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label48.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label48.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label48.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label48.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label48.Location = New System.Drawing.Point(0, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(95, 20)
        Me.Label48.TabIndex = 71
        Me.Label48.Text = "Admission No:"
        '
        'Label49
        '
        Me.Label49.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label49.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label49.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label49.Location = New System.Drawing.Point(0, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(0, 16)
        Me.Label49.TabIndex = 56
        '
        'TopPanel
        '
        Me.TopPanel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TopPanel.Appearance.Options.UseBackColor = True
        Me.TopPanel.Controls.Add(Me.LayoutControl3)
        Me.TopPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TopPanel.Location = New System.Drawing.Point(0, 548)
        Me.TopPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.TopPanel.Name = "TopPanel"
        Me.TopPanel.Size = New System.Drawing.Size(788, 42)
        Me.TopPanel.TabIndex = 138
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.BTNSearch)
        Me.LayoutControl3.Controls.Add(Me.LStatus)
        Me.LayoutControl3.Controls.Add(Me.BTNNew)
        Me.LayoutControl3.Controls.Add(Me.BTNPrint)
        Me.LayoutControl3.Controls.Add(Me.BTN_Refresh)
        Me.LayoutControl3.Controls.Add(Me.BTNReprint)
        Me.LayoutControl3.Controls.Add(Me.BTNSave)
        Me.LayoutControl3.Controls.Add(Me.BTNDELETE)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(2, 2)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.Root = Me.FLG
        Me.LayoutControl3.Size = New System.Drawing.Size(784, 38)
        Me.LayoutControl3.TabIndex = 12
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'BTNSearch
        '
        Me.BTNSearch.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTNSearch.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.BTNSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNSearch.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNSearch.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNSearch.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNSearch.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNSearch.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNSearch.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.BTNSearch.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.BTNSearch.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNSearch.Location = New System.Drawing.Point(716, 2)
        Me.BTNSearch.Name = "BTNSearch"
        Me.BTNSearch.Size = New System.Drawing.Size(66, 34)
        Me.BTNSearch.StyleController = Me.LayoutControl3
        Me.BTNSearch.TabIndex = 173
        Me.BTNSearch.Tag = "m10*"
        Me.BTNSearch.Text = "C+H" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Search"
        '
        'LStatus
        '
        Me.LStatus.Appearance.BackColor = System.Drawing.Color.Green
        Me.LStatus.Appearance.BackColor2 = System.Drawing.Color.Lime
        Me.LStatus.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LStatus.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LStatus.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LStatus.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LStatus.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LStatus.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LStatus.Location = New System.Drawing.Point(392, 2)
        Me.LStatus.Name = "LStatus"
        Me.LStatus.Size = New System.Drawing.Size(320, 34)
        Me.LStatus.StyleController = Me.LayoutControl3
        Me.LStatus.TabIndex = 174
        '
        'BTNNew
        '
        Me.BTNNew.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTNNew.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNNew.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNNew.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNNew.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNNew.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNNew.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNNew.AutoEllipsis = True
        Me.BTNNew.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.BTNNew.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.BTNNew.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNNew.LineVisible = True
        Me.BTNNew.Location = New System.Drawing.Point(2, 2)
        Me.BTNNew.Name = "BTNNew"
        Me.BTNNew.Size = New System.Drawing.Size(46, 34)
        Me.BTNNew.StyleController = Me.LayoutControl3
        Me.BTNNew.TabIndex = 167
        Me.BTNNew.Text = "C+N" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "New"
        '
        'BTNPrint
        '
        Me.BTNPrint.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTNPrint.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNPrint.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNPrint.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNPrint.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNPrint.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNPrint.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.BTNPrint.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.BTNPrint.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNPrint.LineVisible = True
        Me.BTNPrint.Location = New System.Drawing.Point(252, 2)
        Me.BTNPrint.Name = "BTNPrint"
        Me.BTNPrint.Size = New System.Drawing.Size(66, 34)
        Me.BTNPrint.StyleController = Me.LayoutControl3
        Me.BTNPrint.TabIndex = 170
        Me.BTNPrint.Tag = "m3*"
        Me.BTNPrint.Text = "C+P" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Print "
        '
        'BTN_Refresh
        '
        Me.BTN_Refresh.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTN_Refresh.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Refresh.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTN_Refresh.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTN_Refresh.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_Refresh.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTN_Refresh.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTN_Refresh.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.BTN_Refresh.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.BTN_Refresh.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTN_Refresh.LineVisible = True
        Me.BTN_Refresh.Location = New System.Drawing.Point(322, 2)
        Me.BTN_Refresh.Name = "BTN_Refresh"
        Me.BTN_Refresh.Size = New System.Drawing.Size(66, 34)
        Me.BTN_Refresh.StyleController = Me.LayoutControl3
        Me.BTN_Refresh.TabIndex = 172
        Me.BTN_Refresh.Text = "Refresh"
        '
        'BTNReprint
        '
        Me.BTNReprint.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTNReprint.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNReprint.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNReprint.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNReprint.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNReprint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNReprint.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNReprint.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.BTNReprint.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.BTNReprint.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNReprint.LineVisible = True
        Me.BTNReprint.Location = New System.Drawing.Point(182, 2)
        Me.BTNReprint.Name = "BTNReprint"
        Me.BTNReprint.Size = New System.Drawing.Size(66, 34)
        Me.BTNReprint.StyleController = Me.LayoutControl3
        Me.BTNReprint.TabIndex = 169
        Me.BTNReprint.Tag = "m3*"
        Me.BTNReprint.Text = "C+R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RePrint"
        Me.BTNReprint.Visible = False
        '
        'BTNSave
        '
        Me.BTNSave.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTNSave.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNSave.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNSave.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNSave.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNSave.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNSave.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNSave.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.BTNSave.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.BTNSave.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNSave.LineVisible = True
        Me.BTNSave.Location = New System.Drawing.Point(52, 2)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(56, 34)
        Me.BTNSave.StyleController = Me.LayoutControl3
        Me.BTNSave.TabIndex = 167
        Me.BTNSave.Tag = "m1*"
        Me.BTNSave.Text = "C+S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Save    "
        '
        'BTNDELETE
        '
        Me.BTNDELETE.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTNDELETE.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNDELETE.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNDELETE.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNDELETE.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNDELETE.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNDELETE.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNDELETE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.BTNDELETE.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.BTNDELETE.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNDELETE.LineVisible = True
        Me.BTNDELETE.Location = New System.Drawing.Point(112, 2)
        Me.BTNDELETE.Name = "BTNDELETE"
        Me.BTNDELETE.Size = New System.Drawing.Size(66, 34)
        Me.BTNDELETE.StyleController = Me.LayoutControl3
        Me.BTNDELETE.TabIndex = 168
        Me.BTNDELETE.Tag = "m2*"
        Me.BTNDELETE.Text = "C+D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delete"
        Me.BTNDELETE.Visible = False
        '
        'FLG
        '
        Me.FLG.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.FLG.GroupBordersVisible = False
        Me.FLG.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem9, Me.LayoutControlItem10, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.LayoutControlItem14, Me.LayoutControlItem15, Me.LayoutControlItem16})
        Me.FLG.LayoutMode = DevExpress.XtraLayout.Utils.LayoutMode.Table
        Me.FLG.Location = New System.Drawing.Point(0, 0)
        Me.FLG.Name = "FLG"
        ColumnDefinition1.SizeType = System.Windows.Forms.SizeType.Absolute
        ColumnDefinition1.Width = 50.0R
        ColumnDefinition2.SizeType = System.Windows.Forms.SizeType.Absolute
        ColumnDefinition2.Width = 60.0R
        ColumnDefinition3.SizeType = System.Windows.Forms.SizeType.Absolute
        ColumnDefinition3.Width = 70.0R
        ColumnDefinition4.SizeType = System.Windows.Forms.SizeType.Absolute
        ColumnDefinition4.Width = 70.0R
        ColumnDefinition5.SizeType = System.Windows.Forms.SizeType.Absolute
        ColumnDefinition5.Width = 70.0R
        ColumnDefinition6.SizeType = System.Windows.Forms.SizeType.Absolute
        ColumnDefinition6.Width = 70.0R
        ColumnDefinition7.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition7.Width = 100.0R
        ColumnDefinition8.SizeType = System.Windows.Forms.SizeType.Absolute
        ColumnDefinition8.Width = 70.0R
        Me.FLG.OptionsTableLayoutGroup.ColumnDefinitions.AddRange(New DevExpress.XtraLayout.ColumnDefinition() {ColumnDefinition1, ColumnDefinition2, ColumnDefinition3, ColumnDefinition4, ColumnDefinition5, ColumnDefinition6, ColumnDefinition7, ColumnDefinition8})
        RowDefinition1.Height = 100.0R
        RowDefinition1.SizeType = System.Windows.Forms.SizeType.Percent
        Me.FLG.OptionsTableLayoutGroup.RowDefinitions.AddRange(New DevExpress.XtraLayout.RowDefinition() {RowDefinition1})
        Me.FLG.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.FLG.Size = New System.Drawing.Size(784, 38)
        Me.FLG.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.BTNNew
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem9.MinSize = New System.Drawing.Size(24, 20)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(50, 38)
        Me.LayoutControlItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.BTNSave
        Me.LayoutControlItem10.Location = New System.Drawing.Point(50, 0)
        Me.LayoutControlItem10.MinSize = New System.Drawing.Size(24, 20)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.OptionsTableLayoutItem.ColumnIndex = 1
        Me.LayoutControlItem10.Size = New System.Drawing.Size(60, 38)
        Me.LayoutControlItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.BTNDELETE
        Me.LayoutControlItem11.Location = New System.Drawing.Point(110, 0)
        Me.LayoutControlItem11.MinSize = New System.Drawing.Size(24, 20)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.OptionsTableLayoutItem.ColumnIndex = 2
        Me.LayoutControlItem11.Size = New System.Drawing.Size(70, 38)
        Me.LayoutControlItem11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.BTNReprint
        Me.LayoutControlItem12.Location = New System.Drawing.Point(180, 0)
        Me.LayoutControlItem12.MinSize = New System.Drawing.Size(24, 20)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.OptionsTableLayoutItem.ColumnIndex = 3
        Me.LayoutControlItem12.Size = New System.Drawing.Size(70, 38)
        Me.LayoutControlItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.BTNPrint
        Me.LayoutControlItem13.Location = New System.Drawing.Point(250, 0)
        Me.LayoutControlItem13.MinSize = New System.Drawing.Size(24, 20)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.OptionsTableLayoutItem.ColumnIndex = 4
        Me.LayoutControlItem13.Size = New System.Drawing.Size(70, 38)
        Me.LayoutControlItem13.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.BTN_Refresh
        Me.LayoutControlItem14.Location = New System.Drawing.Point(320, 0)
        Me.LayoutControlItem14.MinSize = New System.Drawing.Size(24, 20)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.OptionsTableLayoutItem.ColumnIndex = 5
        Me.LayoutControlItem14.Size = New System.Drawing.Size(70, 38)
        Me.LayoutControlItem14.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.LStatus
        Me.LayoutControlItem15.Location = New System.Drawing.Point(390, 0)
        Me.LayoutControlItem15.MinSize = New System.Drawing.Size(17, 16)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.OptionsTableLayoutItem.ColumnIndex = 6
        Me.LayoutControlItem15.Size = New System.Drawing.Size(324, 38)
        Me.LayoutControlItem15.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.BTNSearch
        Me.LayoutControlItem16.Location = New System.Drawing.Point(714, 0)
        Me.LayoutControlItem16.MinSize = New System.Drawing.Size(24, 20)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.OptionsTableLayoutItem.ColumnIndex = 7
        Me.LayoutControlItem16.Size = New System.Drawing.Size(70, 38)
        Me.LayoutControlItem16.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'Panel1
        '
        Me.Panel1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Appearance.Options.UseBackColor = True
        Me.Panel1.Controls.Add(Me.TSType)
        Me.Panel1.Controls.Add(Me.Panel22)
        Me.Panel1.Controls.Add(Me.PanelControl4)
        Me.Panel1.Controls.Add(Me.Panel9)
        Me.Panel1.Controls.Add(Me.Panel25)
        Me.Panel1.Controls.Add(Me.Panel10)
        Me.Panel1.Controls.Add(Me.PanelControl21)
        Me.Panel1.Controls.Add(Me.PanelControl22)
        Me.Panel1.Controls.Add(Me.PanelControl23)
        Me.Panel1.Controls.Add(Me.Panel40)
        Me.Panel1.Controls.Add(Me.Panel38)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(788, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(294, 590)
        Me.Panel1.TabIndex = 40
        '
        'TSType
        '
        Me.TSType.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TSType.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TSType.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TSType.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.TSType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TSType.Location = New System.Drawing.Point(2, 303)
        Me.TSType.Name = "TSType"
        Me.TSType.Size = New System.Drawing.Size(290, 191)
        Me.TSType.TabIndex = 319
        Me.TSType.Text = "FEES RECEIPT"
        '
        'Panel22
        '
        Me.Panel22.Appearance.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel22.Appearance.Options.UseBackColor = True
        Me.Panel22.Controls.Add(Me.TDate)
        Me.Panel22.Controls.Add(Me.Label81)
        Me.Panel22.Controls.Add(Me.Label45)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel22.Location = New System.Drawing.Point(2, 283)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(290, 20)
        Me.Panel22.TabIndex = 318
        '
        'TDate
        '
        Me.TDate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TDate.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.TDate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.TDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDate.Location = New System.Drawing.Point(28, 2)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(260, 16)
        Me.TDate.TabIndex = 72
        Me.TDate.Text = "Sunday , 17 , May , 2015"
        '
        'Label81
        '
        Me.Label81.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label81.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label81.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label81.Location = New System.Drawing.Point(2, 2)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(26, 16)
        Me.Label81.TabIndex = 71
        Me.Label81.Text = "(F1)"
        '
        'Label45
        '
        Me.Label45.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label45.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label45.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label45.Location = New System.Drawing.Point(2, 2)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(0, 16)
        Me.Label45.TabIndex = 56
        '
        'PanelControl4
        '
        Me.PanelControl4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl4.Appearance.Options.UseBackColor = True
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.LLastamount)
        Me.PanelControl4.Controls.Add(Me.Label57)
        Me.PanelControl4.Controls.Add(Me.LabelControl7)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 263)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(290, 20)
        Me.PanelControl4.TabIndex = 317
        '
        'LLastamount
        '
        Me.LLastamount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LLastamount.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LLastamount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LLastamount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LLastamount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LLastamount.Location = New System.Drawing.Point(99, 0)
        Me.LLastamount.Name = "LLastamount"
        Me.LLastamount.Size = New System.Drawing.Size(191, 20)
        Me.LLastamount.TabIndex = 74
        Me.LLastamount.Text = "0.00"
        '
        'Label57
        '
        Me.Label57.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label57.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label57.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label57.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label57.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label57.Location = New System.Drawing.Point(0, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(99, 20)
        Me.Label57.TabIndex = 73
        Me.Label57.Text = "Last Amt:"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl7.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(0, 16)
        Me.LabelControl7.TabIndex = 56
        '
        'Panel9
        '
        Me.Panel9.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Appearance.Options.UseBackColor = True
        Me.Panel9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel9.Controls.Add(Me.Label1)
        Me.Panel9.Controls.Add(Me.Label3)
        Me.Panel9.Controls.Add(Me.Label11)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(2, 243)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(290, 20)
        Me.Panel9.TabIndex = 316
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(99, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(191, 20)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "0.00"
        '
        'Label3
        '
        Me.Label3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 20)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Last Time:"
        '
        'Label11
        '
        Me.Label11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label11.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(0, 16)
        Me.Label11.TabIndex = 56
        '
        'Panel25
        '
        Me.Panel25.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel25.Appearance.Options.UseBackColor = True
        Me.Panel25.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel25.Controls.Add(Me.LLastInvoice)
        Me.Panel25.Controls.Add(Me.LLastBill)
        Me.Panel25.Controls.Add(Me.Label52)
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel25.Location = New System.Drawing.Point(2, 223)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(290, 20)
        Me.Panel25.TabIndex = 315
        '
        'LLastInvoice
        '
        Me.LLastInvoice.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LLastInvoice.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LLastInvoice.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LLastInvoice.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LLastInvoice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LLastInvoice.Location = New System.Drawing.Point(99, 0)
        Me.LLastInvoice.Name = "LLastInvoice"
        Me.LLastInvoice.Size = New System.Drawing.Size(191, 20)
        Me.LLastInvoice.TabIndex = 70
        Me.LLastInvoice.Text = "0.00"
        '
        'LLastBill
        '
        Me.LLastBill.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LLastBill.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LLastBill.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LLastBill.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LLastBill.Dock = System.Windows.Forms.DockStyle.Left
        Me.LLastBill.Location = New System.Drawing.Point(0, 0)
        Me.LLastBill.Name = "LLastBill"
        Me.LLastBill.Size = New System.Drawing.Size(99, 20)
        Me.LLastBill.TabIndex = 69
        Me.LLastBill.Text = "Last Invocie:"
        '
        'Label52
        '
        Me.Label52.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label52.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label52.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label52.Location = New System.Drawing.Point(0, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(0, 16)
        Me.Label52.TabIndex = 56
        '
        'Panel10
        '
        Me.Panel10.Appearance.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel10.Appearance.Options.UseBackColor = True
        Me.Panel10.Controls.Add(Me.TVNo)
        Me.Panel10.Controls.Add(Me.Label10)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(2, 187)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(290, 36)
        Me.Panel10.TabIndex = 313
        '
        'TVNo
        '
        Me.TVNo.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.TVNo.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TVNo.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.TVNo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TVNo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.TVNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TVNo.Location = New System.Drawing.Point(2, 2)
        Me.TVNo.Name = "TVNo"
        Me.TVNo.Size = New System.Drawing.Size(286, 32)
        Me.TVNo.TabIndex = 71
        Me.TVNo.Text = "14/10/15-A0001"
        '
        'Label10
        '
        Me.Label10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label10.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Location = New System.Drawing.Point(2, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(0, 16)
        Me.Label10.TabIndex = 56
        '
        'PanelControl21
        '
        Me.PanelControl21.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PanelControl21.Appearance.Options.UseBackColor = True
        Me.PanelControl21.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl21.Controls.Add(Me.LAmount)
        Me.PanelControl21.Controls.Add(Me.LabelControl1)
        Me.PanelControl21.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl21.Location = New System.Drawing.Point(2, 494)
        Me.PanelControl21.Name = "PanelControl21"
        Me.PanelControl21.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.PanelControl21.Size = New System.Drawing.Size(290, 33)
        Me.PanelControl21.TabIndex = 309
        '
        'LAmount
        '
        Me.LAmount.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAmount.Appearance.ForeColor = System.Drawing.Color.White
        Me.LAmount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LAmount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LAmount.Location = New System.Drawing.Point(74, 0)
        Me.LAmount.Name = "LAmount"
        Me.LAmount.Size = New System.Drawing.Size(216, 32)
        Me.LAmount.TabIndex = 89
        Me.LAmount.Text = "0.00"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(74, 32)
        Me.LabelControl1.TabIndex = 87
        Me.LabelControl1.Text = "NETVALUE:"
        '
        'PanelControl22
        '
        Me.PanelControl22.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PanelControl22.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl22.Controls.Add(Me.LTender)
        Me.PanelControl22.Controls.Add(Me.BTN_Tender_F9)
        Me.PanelControl22.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl22.Location = New System.Drawing.Point(2, 527)
        Me.PanelControl22.Name = "PanelControl22"
        Me.PanelControl22.Padding = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.PanelControl22.Size = New System.Drawing.Size(290, 28)
        Me.PanelControl22.TabIndex = 308
        '
        'LTender
        '
        Me.LTender.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LTender.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTender.Appearance.ForeColor = System.Drawing.Color.White
        Me.LTender.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LTender.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LTender.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LTender.Location = New System.Drawing.Point(74, 1)
        Me.LTender.Name = "LTender"
        Me.LTender.Size = New System.Drawing.Size(216, 26)
        Me.LTender.TabIndex = 91
        Me.LTender.Text = "0.00"
        '
        'BTN_Tender_F9
        '
        Me.BTN_Tender_F9.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BTN_Tender_F9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Tender_F9.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTN_Tender_F9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTN_Tender_F9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.BTN_Tender_F9.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTN_Tender_F9.Location = New System.Drawing.Point(0, 1)
        Me.BTN_Tender_F9.Name = "BTN_Tender_F9"
        Me.BTN_Tender_F9.Size = New System.Drawing.Size(74, 26)
        Me.BTN_Tender_F9.TabIndex = 87
        Me.BTN_Tender_F9.Text = "F9-TENDER:"
        '
        'PanelControl23
        '
        Me.PanelControl23.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PanelControl23.Appearance.Options.UseBackColor = True
        Me.PanelControl23.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl23.Controls.Add(Me.LRefund)
        Me.PanelControl23.Controls.Add(Me.LabelControl3)
        Me.PanelControl23.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl23.Location = New System.Drawing.Point(2, 555)
        Me.PanelControl23.Name = "PanelControl23"
        Me.PanelControl23.Padding = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.PanelControl23.Size = New System.Drawing.Size(290, 33)
        Me.PanelControl23.TabIndex = 307
        '
        'LRefund
        '
        Me.LRefund.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LRefund.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LRefund.Appearance.ForeColor = System.Drawing.Color.White
        Me.LRefund.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LRefund.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LRefund.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LRefund.Location = New System.Drawing.Point(74, 1)
        Me.LRefund.Name = "LRefund"
        Me.LRefund.Size = New System.Drawing.Size(216, 31)
        Me.LRefund.TabIndex = 88
        Me.LRefund.Text = "0.00"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl3.Location = New System.Drawing.Point(0, 1)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(74, 31)
        Me.LabelControl3.TabIndex = 87
        Me.LabelControl3.Text = "RETURN:"
        '
        'Panel40
        '
        Me.Panel40.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel40.Appearance.Options.UseBackColor = True
        Me.Panel40.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel40.Controls.Add(Me.LMode)
        Me.Panel40.Controls.Add(Me.Label59)
        Me.Panel40.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel40.Location = New System.Drawing.Point(2, 116)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(290, 71)
        Me.Panel40.TabIndex = 301
        '
        'LMode
        '
        Me.LMode.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LMode.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LMode.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LMode.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LMode.Dock = System.Windows.Forms.DockStyle.Top
        Me.LMode.Location = New System.Drawing.Point(0, 0)
        Me.LMode.Name = "LMode"
        Me.LMode.Size = New System.Drawing.Size(290, 71)
        Me.LMode.TabIndex = 73
        Me.LMode.Text = "CASH"
        '
        'Label59
        '
        Me.Label59.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label59.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label59.Location = New System.Drawing.Point(0, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(0, 16)
        Me.Label59.TabIndex = 56
        '
        'Panel38
        '
        Me.Panel38.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel38.Appearance.Options.UseBackColor = True
        Me.Panel38.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel38.Controls.Add(Me.PanelControl5)
        Me.Panel38.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel38.Location = New System.Drawing.Point(2, 59)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(290, 57)
        Me.Panel38.TabIndex = 295
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.LTotalBalance)
        Me.PanelControl5.Controls.Add(Me.LabelControl4)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(290, 57)
        Me.PanelControl5.TabIndex = 249
        '
        'LTotalBalance
        '
        Me.LTotalBalance.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LTotalBalance.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTotalBalance.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.LTotalBalance.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LTotalBalance.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LTotalBalance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LTotalBalance.Location = New System.Drawing.Point(56, 2)
        Me.LTotalBalance.Name = "LTotalBalance"
        Me.LTotalBalance.Size = New System.Drawing.Size(232, 53)
        Me.LTotalBalance.TabIndex = 251
        Me.LTotalBalance.Text = "0.00"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl4.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(54, 53)
        Me.LabelControl4.TabIndex = 250
        Me.LabelControl4.Text = "Closing " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Balance:"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LOpeningbalance)
        Me.Panel2.Controls.Add(Me.LAccount)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(2, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(290, 57)
        Me.Panel2.TabIndex = 248
        '
        'LOpeningbalance
        '
        Me.LOpeningbalance.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LOpeningbalance.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOpeningbalance.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.LOpeningbalance.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LOpeningbalance.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LOpeningbalance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LOpeningbalance.Location = New System.Drawing.Point(56, 2)
        Me.LOpeningbalance.Name = "LOpeningbalance"
        Me.LOpeningbalance.Size = New System.Drawing.Size(232, 53)
        Me.LOpeningbalance.TabIndex = 251
        Me.LOpeningbalance.Text = "0.00"
        '
        'LAccount
        '
        Me.LAccount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LAccount.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LAccount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LAccount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LAccount.Dock = System.Windows.Forms.DockStyle.Left
        Me.LAccount.Location = New System.Drawing.Point(2, 2)
        Me.LAccount.Name = "LAccount"
        Me.LAccount.Size = New System.Drawing.Size(54, 53)
        Me.LAccount.TabIndex = 250
        Me.LAccount.Text = "Opening " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Balance:"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.FillWeight = 25.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Particular"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 174
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.FillWeight = 20.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 140
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.FillWeight = 10.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 70
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.FillWeight = 10.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Paid"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 70
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.FillWeight = 10.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 69
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn6.FillWeight = 15.0!
        Me.DataGridViewTextBoxColumn6.HeaderText = "Receipt"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 105
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.FillWeight = 10.0!
        Me.DataGridViewTextBoxColumn7.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 70
        '
        'frm_receipt
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1092, 600)
        Me.Controls.Add(Me.CenterPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_receipt"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Account Details"
        CType(Me.CenterPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CenterPanel.ResumeLayout(False)
        CType(Me.PGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.Panel34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        CType(Me.Panel32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        CType(Me.Panel26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        CType(Me.Panel14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.Panel15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.Panel33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        CType(Me.Panel18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        CType(Me.Panel23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        CType(Me.Panel24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        CType(Me.Panel36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        CType(Me.TopPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopPanel.ResumeLayout(False)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.FLG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.Panel22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.Panel9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.Panel25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        CType(Me.Panel10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.PanelControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl21.ResumeLayout(False)
        CType(Me.PanelControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl22.ResumeLayout(False)
        CType(Me.PanelControl23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl23.ResumeLayout(False)
        CType(Me.Panel40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        CType(Me.Panel38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel38.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
