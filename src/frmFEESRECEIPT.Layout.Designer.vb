Partial Class frmFEESRECEIPT
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ColumnDefinition1 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition2 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition3 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition4 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition5 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition6 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition7 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition8 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim RowDefinition1 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel17 = New DevExpress.XtraEditors.PanelControl()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label16 = New DevExpress.XtraEditors.LabelControl()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.BTNBarcodePrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BTNSaveTemplate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.EditProduct = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditBatch = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMSDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BTNFill = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.Panel40 = New DevExpress.XtraEditors.PanelControl()
        Me.LMode = New DevExpress.XtraEditors.LabelControl()
        Me.Label59 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel29 = New DevExpress.XtraEditors.PanelControl()
        Me.TSType = New DevExpress.XtraEditors.LabelControl()
        Me.Label28 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel20 = New DevExpress.XtraEditors.PanelControl()
        Me.Label19 = New DevExpress.XtraEditors.LabelControl()
        Me.Label44 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel39 = New DevExpress.XtraEditors.PanelControl()
        Me.LTotalBalance = New DevExpress.XtraEditors.LabelControl()
        Me.Label51 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel38 = New DevExpress.XtraEditors.PanelControl()
        Me.Label35 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel18 = New DevExpress.XtraEditors.PanelControl()
        Me.AdmissionDatetxt = New DevExpress.XtraEditors.LabelControl()
        Me.Label23 = New DevExpress.XtraEditors.LabelControl()
        Me.Label24 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel34 = New DevExpress.XtraEditors.PanelControl()
        Me.Phonetxt = New DevExpress.XtraEditors.LabelControl()
        Me.Label42 = New DevExpress.XtraEditors.LabelControl()
        Me.Label43 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel33 = New DevExpress.XtraEditors.PanelControl()
        Me.DOBtxt = New DevExpress.XtraEditors.LabelControl()
        Me.Label39 = New DevExpress.XtraEditors.LabelControl()
        Me.Label40 = New DevExpress.XtraEditors.LabelControl()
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
        Me.Panel13 = New DevExpress.XtraEditors.PanelControl()
        Me.Label13 = New DevExpress.XtraEditors.LabelControl()
        Me.BTNAdmissionNO = New DevExpress.XtraEditors.LabelControl()
        Me.BTNStudent = New DevExpress.XtraEditors.LabelControl()
        Me.Panel9 = New DevExpress.XtraEditors.PanelControl()
        Me.LLastamount = New DevExpress.XtraEditors.LabelControl()
        Me.Label57 = New DevExpress.XtraEditors.LabelControl()
        Me.Label1 = New DevExpress.XtraEditors.LabelControl()
        Me.Label3 = New DevExpress.XtraEditors.LabelControl()
        Me.Label11 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel25 = New DevExpress.XtraEditors.PanelControl()
        Me.LLastInvoice = New DevExpress.XtraEditors.LabelControl()
        Me.LLastBill = New DevExpress.XtraEditors.LabelControl()
        Me.Label52 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel22 = New DevExpress.XtraEditors.PanelControl()
        Me.TDate = New DevExpress.XtraEditors.LabelControl()
        Me.Label81 = New DevExpress.XtraEditors.LabelControl()
        Me.Label45 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel21 = New DevExpress.XtraEditors.PanelControl()
        Me.LRefund = New DevExpress.XtraEditors.LabelControl()
        Me.Label21 = New DevExpress.XtraEditors.LabelControl()
        Me.LBalance = New DevExpress.XtraEditors.LabelControl()
        Me.Label14 = New DevExpress.XtraEditors.LabelControl()
        Me.Label18 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel11 = New DevExpress.XtraEditors.PanelControl()
        Me.Label8 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel19 = New DevExpress.XtraEditors.PanelControl()
        Me.TCashreceipt = New System.Windows.Forms.TextBox()
        Me.Label38 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel35 = New DevExpress.XtraEditors.PanelControl()
        Me.Label6 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel12 = New DevExpress.XtraEditors.PanelControl()
        Me.LAmount = New DevExpress.XtraEditors.LabelControl()
        Me.Label25 = New DevExpress.XtraEditors.LabelControl()
        Me.Label17 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel10 = New DevExpress.XtraEditors.PanelControl()
        Me.TVNo = New DevExpress.XtraEditors.LabelControl()
        Me.Label10 = New DevExpress.XtraEditors.LabelControl()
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
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoEnterColumn1 = New VelroVex.NoEnterColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.Panel17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.CenterPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CenterPanel.SuspendLayout()
        CType(Me.PGrid, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Panel40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel40.SuspendLayout()
        CType(Me.Panel29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel29.SuspendLayout()
        CType(Me.Panel20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        CType(Me.Panel39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel39.SuspendLayout()
        CType(Me.Panel38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel38.SuspendLayout()
        CType(Me.Panel18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel18.SuspendLayout()
        CType(Me.Panel34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel34.SuspendLayout()
        CType(Me.Panel33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel33.SuspendLayout()
        CType(Me.Panel32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel32.SuspendLayout()
        CType(Me.Panel26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel26.SuspendLayout()
        CType(Me.Panel14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.Panel15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        CType(Me.Panel23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel23.SuspendLayout()
        CType(Me.Panel24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel24.SuspendLayout()
        CType(Me.Panel36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel36.SuspendLayout()
        CType(Me.Panel13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        CType(Me.Panel9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.Panel25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel25.SuspendLayout()
        CType(Me.Panel22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel22.SuspendLayout()
        CType(Me.Panel21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel21.SuspendLayout()
        CType(Me.Panel11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.Panel19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel19.SuspendLayout()
        CType(Me.Panel35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel35.SuspendLayout()
        CType(Me.Panel12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        CType(Me.Panel10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.4!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.6!))
        Me.TableLayoutPanel5.Controls.Add(Me.TextBox1, 1, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(91, 3)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(106, 22)
        Me.TextBox1.TabIndex = 22
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(3, 3)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(107, 22)
        Me.TextBox2.TabIndex = 21
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 2
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.4!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel8.TabIndex = 0
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 2
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.4!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel9.TabIndex = 0
        '
        'Panel17
        '
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(200, 100)
        Me.Panel17.TabIndex = 0
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label16, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.Appearance.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Location = New System.Drawing.Point(3, 3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(42, 17)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "F_Qty"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(71, 3)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(121, 22)
        Me.TextBox3.TabIndex = 10
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BTNBarcodePrint
        '
        Me.BTNBarcodePrint.Name = "BTNBarcodePrint"
        Me.BTNBarcodePrint.Size = New System.Drawing.Size(145, 22)
        Me.BTNBarcodePrint.Text = "Barcode Print"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(142, 6)
        '
        'BTNSaveTemplate
        '
        Me.BTNSaveTemplate.Name = "BTNSaveTemplate"
        Me.BTNSaveTemplate.Size = New System.Drawing.Size(145, 22)
        Me.BTNSaveTemplate.Text = "Template"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(142, 6)
        '
        'EditProduct
        '
        Me.EditProduct.Name = "EditProduct"
        Me.EditProduct.Size = New System.Drawing.Size(145, 22)
        Me.EditProduct.Text = "Edit Product"
        '
        'EditBatch
        '
        Me.EditBatch.Name = "EditBatch"
        Me.EditBatch.Size = New System.Drawing.Size(145, 22)
        Me.EditBatch.Text = "Edit Batch"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(142, 6)
        '
        'CMSDelete
        '
        Me.CMSDelete.Name = "CMSDelete"
        Me.CMSDelete.Size = New System.Drawing.Size(145, 22)
        Me.CMSDelete.Text = "DELETE"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(142, 6)
        '
        'BTNFill
        '
        Me.BTNFill.Name = "BTNFill"
        Me.BTNFill.Size = New System.Drawing.Size(89, 22)
        Me.BTNFill.Text = "Fill"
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
        Me.CenterPanel.Controls.Add(Me.TopPanel)
        Me.CenterPanel.Controls.Add(Me.Panel1)
        Me.CenterPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CenterPanel.Location = New System.Drawing.Point(0, 0)
        Me.CenterPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.CenterPanel.Name = "CenterPanel"
        Me.CenterPanel.Size = New System.Drawing.Size(1103, 637)
        Me.CenterPanel.TabIndex = 6
        '
        'PGrid
        '
        Me.PGrid.AllowUserToAddRows = False
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.LightYellow
        Me.PGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle43
        Me.PGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.PGrid.BackgroundColor = System.Drawing.Color.Honeydew
        Me.PGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.Brown
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle33
        Me.PGrid.ColumnHeadersHeight = 33
        Me.PGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.PGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Particular, Me.Description, Me.Amount, Me.Paid, Me.Balance, Me.Receipt, Me.Currentbalance, Me.Chkselect})
        Me.PGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PGrid.GridColor = System.Drawing.Color.SteelBlue
        Me.PGrid.Location = New System.Drawing.Point(0, 0)
        Me.PGrid.Name = "PGrid"
        Me.PGrid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle34
        Me.PGrid.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PGrid.RowsDefaultCellStyle = DataGridViewCellStyle35
        Me.PGrid.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PGrid.RowTemplate.Height = 30
        Me.PGrid.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PGrid.Size = New System.Drawing.Size(809, 595)
        Me.PGrid.TabIndex = 141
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
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.Color.White
        Me.Receipt.DefaultCellStyle = DataGridViewCellStyle47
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
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle48.NullValue = False
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.Color.White
        Me.Chkselect.DefaultCellStyle = DataGridViewCellStyle48
        Me.Chkselect.FillWeight = 10.0!
        Me.Chkselect.HeaderText = "Chkselect"
        Me.Chkselect.Name = "Chkselect"
        Me.Chkselect.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Chkselect.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'TopPanel
        '
        Me.TopPanel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TopPanel.Appearance.Options.UseBackColor = True
        Me.TopPanel.Controls.Add(Me.LayoutControl3)
        Me.TopPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TopPanel.Location = New System.Drawing.Point(0, 595)
        Me.TopPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.TopPanel.Name = "TopPanel"
        Me.TopPanel.Size = New System.Drawing.Size(809, 42)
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
        Me.LayoutControl3.Size = New System.Drawing.Size(805, 38)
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
        Me.BTNSearch.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNSearch.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNSearch.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNSearch.LineLocation = DevExpress.XtraEditors.LineLocation.Left
        Me.BTNSearch.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNSearch.Location = New System.Drawing.Point(737, 2)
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
        Me.LStatus.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LStatus.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LStatus.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LStatus.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LStatus.Location = New System.Drawing.Point(392, 2)
        Me.LStatus.Name = "LStatus"
        Me.LStatus.Size = New System.Drawing.Size(341, 34)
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
        Me.BTNNew.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNNew.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNNew.AutoEllipsis = True
        Me.BTNNew.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.BTNPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNPrint.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNPrint.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.BTN_Refresh.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTN_Refresh.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTN_Refresh.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.BTNReprint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNReprint.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNReprint.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.BTNSave.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNSave.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNSave.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.BTNDELETE.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNDELETE.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNDELETE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.FLG.Size = New System.Drawing.Size(805, 38)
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
        Me.LayoutControlItem15.Size = New System.Drawing.Size(345, 38)
        Me.LayoutControlItem15.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.BTNSearch
        Me.LayoutControlItem16.Location = New System.Drawing.Point(735, 0)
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
        Me.Panel1.Controls.Add(Me.Panel40)
        Me.Panel1.Controls.Add(Me.Panel29)
        Me.Panel1.Controls.Add(Me.Panel20)
        Me.Panel1.Controls.Add(Me.Panel39)
        Me.Panel1.Controls.Add(Me.Panel38)
        Me.Panel1.Controls.Add(Me.Panel18)
        Me.Panel1.Controls.Add(Me.Panel34)
        Me.Panel1.Controls.Add(Me.Panel33)
        Me.Panel1.Controls.Add(Me.Panel32)
        Me.Panel1.Controls.Add(Me.Panel26)
        Me.Panel1.Controls.Add(Me.Panel14)
        Me.Panel1.Controls.Add(Me.Panel15)
        Me.Panel1.Controls.Add(Me.Panel23)
        Me.Panel1.Controls.Add(Me.Panel24)
        Me.Panel1.Controls.Add(Me.Panel36)
        Me.Panel1.Controls.Add(Me.Panel13)
        Me.Panel1.Controls.Add(Me.Panel9)
        Me.Panel1.Controls.Add(Me.Panel25)
        Me.Panel1.Controls.Add(Me.Panel22)
        Me.Panel1.Controls.Add(Me.Panel21)
        Me.Panel1.Controls.Add(Me.Panel11)
        Me.Panel1.Controls.Add(Me.Panel19)
        Me.Panel1.Controls.Add(Me.Panel35)
        Me.Panel1.Controls.Add(Me.Panel12)
        Me.Panel1.Controls.Add(Me.Panel10)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(809, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(294, 637)
        Me.Panel1.TabIndex = 40
        '
        'Panel40
        '
        Me.Panel40.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel40.Appearance.Options.UseBackColor = True
        Me.Panel40.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel40.Controls.Add(Me.LMode)
        Me.Panel40.Controls.Add(Me.Label59)
        Me.Panel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel40.Location = New System.Drawing.Point(2, 571)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(290, 44)
        Me.Panel40.TabIndex = 301
        '
        'LMode
        '
        Me.LMode.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LMode.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LMode.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LMode.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LMode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LMode.Location = New System.Drawing.Point(0, 0)
        Me.LMode.Name = "LMode"
        Me.LMode.Size = New System.Drawing.Size(290, 44)
        Me.LMode.TabIndex = 73
        Me.LMode.Text = "CASH IN HAND"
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
        'Panel29
        '
        Me.Panel29.Appearance.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel29.Appearance.Options.UseBackColor = True
        Me.Panel29.Controls.Add(Me.TSType)
        Me.Panel29.Controls.Add(Me.Label28)
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel29.Location = New System.Drawing.Point(2, 615)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(290, 20)
        Me.Panel29.TabIndex = 300
        '
        'TSType
        '
        Me.TSType.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSType.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.TSType.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TSType.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TSType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TSType.Location = New System.Drawing.Point(2, 2)
        Me.TSType.Name = "TSType"
        Me.TSType.Size = New System.Drawing.Size(286, 16)
        Me.TSType.TabIndex = 72
        Me.TSType.Text = "CASHRECEIPT"
        '
        'Label28
        '
        Me.Label28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label28.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label28.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Location = New System.Drawing.Point(2, 2)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(0, 16)
        Me.Label28.TabIndex = 56
        '
        'Panel20
        '
        Me.Panel20.Appearance.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel20.Appearance.Options.UseBackColor = True
        Me.Panel20.Controls.Add(Me.Label19)
        Me.Panel20.Controls.Add(Me.Label44)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel20.Location = New System.Drawing.Point(2, 557)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(290, 14)
        Me.Panel20.TabIndex = 298
        '
        'Label19
        '
        Me.Label19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Location = New System.Drawing.Point(2, 2)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(286, 10)
        Me.Label19.TabIndex = 72
        Me.Label19.Text = "F2:Account"
        '
        'Label44
        '
        Me.Label44.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label44.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label44.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label44.Location = New System.Drawing.Point(2, 2)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(0, 16)
        Me.Label44.TabIndex = 56
        '
        'Panel39
        '
        Me.Panel39.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel39.Appearance.Options.UseBackColor = True
        Me.Panel39.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel39.Controls.Add(Me.LTotalBalance)
        Me.Panel39.Controls.Add(Me.Label51)
        Me.Panel39.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel39.Location = New System.Drawing.Point(2, 521)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(290, 36)
        Me.Panel39.TabIndex = 297
        '
        'LTotalBalance
        '
        Me.LTotalBalance.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LTotalBalance.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LTotalBalance.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LTotalBalance.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LTotalBalance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LTotalBalance.Location = New System.Drawing.Point(0, 0)
        Me.LTotalBalance.Name = "LTotalBalance"
        Me.LTotalBalance.Size = New System.Drawing.Size(290, 36)
        Me.LTotalBalance.TabIndex = 76
        Me.LTotalBalance.Text = "0.00"
        '
        'Label51
        '
        Me.Label51.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label51.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label51.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label51.Location = New System.Drawing.Point(0, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(0, 16)
        Me.Label51.TabIndex = 56
        '
        'Panel38
        '
        Me.Panel38.Appearance.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel38.Appearance.Options.UseBackColor = True
        Me.Panel38.Controls.Add(Me.Label35)
        Me.Panel38.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel38.Location = New System.Drawing.Point(2, 500)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(290, 21)
        Me.Panel38.TabIndex = 295
        '
        'Label35
        '
        Me.Label35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label35.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Location = New System.Drawing.Point(2, 2)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(286, 17)
        Me.Label35.TabIndex = 70
        Me.Label35.Text = "TOTAL BALANCE"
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
        Me.Panel18.Location = New System.Drawing.Point(2, 480)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(290, 20)
        Me.Panel18.TabIndex = 293
        '
        'AdmissionDatetxt
        '
        Me.AdmissionDatetxt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.AdmissionDatetxt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.AdmissionDatetxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.AdmissionDatetxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.AdmissionDatetxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AdmissionDatetxt.Location = New System.Drawing.Point(95, 0)
        Me.AdmissionDatetxt.Name = "AdmissionDatetxt"
        Me.AdmissionDatetxt.Size = New System.Drawing.Size(195, 20)
        Me.AdmissionDatetxt.TabIndex = 73
        Me.AdmissionDatetxt.Text = "0.00"
        '
        'Label23
        '
        Me.Label23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label23.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.Label24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Location = New System.Drawing.Point(0, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(0, 16)
        Me.Label24.TabIndex = 56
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
        Me.Panel34.Location = New System.Drawing.Point(2, 460)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(290, 20)
        Me.Panel34.TabIndex = 292
        '
        'Phonetxt
        '
        Me.Phonetxt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Phonetxt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Phonetxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Phonetxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Phonetxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Phonetxt.Location = New System.Drawing.Point(43, 0)
        Me.Phonetxt.Name = "Phonetxt"
        Me.Phonetxt.Size = New System.Drawing.Size(247, 20)
        Me.Phonetxt.TabIndex = 73
        Me.Phonetxt.Text = "0.00"
        '
        'Label42
        '
        Me.Label42.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label42.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label42.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label42.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.Label43.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label43.Location = New System.Drawing.Point(0, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(0, 16)
        Me.Label43.TabIndex = 56
        '
        'Panel33
        '
        Me.Panel33.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel33.Controls.Add(Me.DOBtxt)
        Me.Panel33.Controls.Add(Me.Label39)
        Me.Panel33.Controls.Add(Me.Label40)
        Me.Panel33.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel33.Location = New System.Drawing.Point(2, 440)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(290, 20)
        Me.Panel33.TabIndex = 291
        '
        'DOBtxt
        '
        Me.DOBtxt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DOBtxt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DOBtxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DOBtxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.DOBtxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DOBtxt.Location = New System.Drawing.Point(77, 0)
        Me.DOBtxt.Name = "DOBtxt"
        Me.DOBtxt.Size = New System.Drawing.Size(213, 20)
        Me.DOBtxt.TabIndex = 73
        Me.DOBtxt.Text = "0.00"
        '
        'Label39
        '
        Me.Label39.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label39.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label39.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.Label40.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label40.Location = New System.Drawing.Point(0, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(0, 16)
        Me.Label40.TabIndex = 56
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
        Me.Panel32.Location = New System.Drawing.Point(2, 420)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(290, 20)
        Me.Panel32.TabIndex = 290
        '
        'Mothertxt
        '
        Me.Mothertxt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Mothertxt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Mothertxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Mothertxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Mothertxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Mothertxt.Location = New System.Drawing.Point(47, 0)
        Me.Mothertxt.Name = "Mothertxt"
        Me.Mothertxt.Size = New System.Drawing.Size(243, 20)
        Me.Mothertxt.TabIndex = 73
        Me.Mothertxt.Text = "0.00"
        '
        'Label34
        '
        Me.Label34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label34.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label34.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.Label36.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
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
        Me.Panel26.Location = New System.Drawing.Point(2, 400)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(290, 20)
        Me.Panel26.TabIndex = 289
        '
        'Fathertxt
        '
        Me.Fathertxt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Fathertxt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Fathertxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Fathertxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Fathertxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Fathertxt.Location = New System.Drawing.Point(44, 0)
        Me.Fathertxt.Name = "Fathertxt"
        Me.Fathertxt.Size = New System.Drawing.Size(246, 20)
        Me.Fathertxt.TabIndex = 73
        Me.Fathertxt.Text = "0.00"
        '
        'Label29
        '
        Me.Label29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label29.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.Label31.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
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
        Me.Panel14.Location = New System.Drawing.Point(2, 380)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(290, 20)
        Me.Panel14.TabIndex = 288
        '
        'SectionTXT
        '
        Me.SectionTXT.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SectionTXT.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.SectionTXT.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SectionTXT.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.SectionTXT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionTXT.Location = New System.Drawing.Point(49, 0)
        Me.SectionTXT.Name = "SectionTXT"
        Me.SectionTXT.Size = New System.Drawing.Size(241, 20)
        Me.SectionTXT.TabIndex = 73
        Me.SectionTXT.Text = "0.00"
        '
        'Label26
        '
        Me.Label26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label26.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.Label26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.Label27.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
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
        Me.Panel15.Location = New System.Drawing.Point(2, 360)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(290, 20)
        Me.Panel15.TabIndex = 287
        '
        'Classtxt
        '
        Me.Classtxt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Classtxt.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.Classtxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Classtxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Classtxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Classtxt.Location = New System.Drawing.Point(36, 0)
        Me.Classtxt.Name = "Classtxt"
        Me.Classtxt.Size = New System.Drawing.Size(254, 20)
        Me.Classtxt.TabIndex = 73
        Me.Classtxt.Text = "0.00"
        '
        'LMrpValue
        '
        Me.LMrpValue.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LMrpValue.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.LMrpValue.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LMrpValue.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.Label30.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Location = New System.Drawing.Point(0, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(0, 16)
        Me.Label30.TabIndex = 56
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
        Me.Panel23.Location = New System.Drawing.Point(2, 340)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(290, 20)
        Me.Panel23.TabIndex = 286
        '
        'RollNOtxt
        '
        Me.RollNOtxt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.RollNOtxt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.RollNOtxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RollNOtxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.RollNOtxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RollNOtxt.Location = New System.Drawing.Point(44, 0)
        Me.RollNOtxt.Name = "RollNOtxt"
        Me.RollNOtxt.Size = New System.Drawing.Size(246, 20)
        Me.RollNOtxt.TabIndex = 72
        Me.RollNOtxt.Text = "0.00"
        '
        'Label46
        '
        Me.Label46.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label46.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label46.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label46.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label46.Location = New System.Drawing.Point(0, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(44, 20)
        Me.Label46.TabIndex = 71
        Me.Label46.Text = "RollNo:"
        '
        'Label32
        '
        Me.Label32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label32.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label32.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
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
        Me.Panel24.Location = New System.Drawing.Point(2, 320)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(290, 20)
        Me.Panel24.TabIndex = 285
        '
        'Nametxt
        '
        Me.Nametxt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Nametxt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Nametxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Nametxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Nametxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Nametxt.Location = New System.Drawing.Point(40, 0)
        Me.Nametxt.Name = "Nametxt"
        Me.Nametxt.Size = New System.Drawing.Size(250, 20)
        Me.Nametxt.TabIndex = 74
        Me.Nametxt.Text = "0.00"
        '
        'BTNNetcharges
        '
        Me.BTNNetcharges.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.BTNNetcharges.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTNNetcharges.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNNetcharges.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNNetcharges.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNNetcharges.Location = New System.Drawing.Point(0, 0)
        Me.BTNNetcharges.Name = "BTNNetcharges"
        Me.BTNNetcharges.Size = New System.Drawing.Size(40, 20)
        Me.BTNNetcharges.TabIndex = 73
        Me.BTNNetcharges.Text = "Name:"
        '
        'Label47
        '
        Me.Label47.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label47.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label47.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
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
        Me.Panel36.Location = New System.Drawing.Point(2, 300)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(290, 20)
        Me.Panel36.TabIndex = 284
        '
        'Admissiontxt
        '
        Me.Admissiontxt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Admissiontxt.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.Admissiontxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Admissiontxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Admissiontxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Admissiontxt.Location = New System.Drawing.Point(85, 0)
        Me.Admissiontxt.Name = "Admissiontxt"
        Me.Admissiontxt.Size = New System.Drawing.Size(205, 20)
        Me.Admissiontxt.TabIndex = 72
        Me.Admissiontxt.Text = "0.00"
        '
        'Label48
        '
        Me.Label48.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label48.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label48.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label48.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label48.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label48.Location = New System.Drawing.Point(0, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(85, 20)
        Me.Label48.TabIndex = 71
        Me.Label48.Text = "Admission No:"
        '
        'Label49
        '
        Me.Label49.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label49.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label49.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label49.Location = New System.Drawing.Point(0, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(0, 16)
        Me.Label49.TabIndex = 56
        '
        'Panel13
        '
        Me.Panel13.Appearance.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel13.Appearance.Options.UseBackColor = True
        Me.Panel13.Controls.Add(Me.Label13)
        Me.Panel13.Controls.Add(Me.BTNAdmissionNO)
        Me.Panel13.Controls.Add(Me.BTNStudent)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel13.Location = New System.Drawing.Point(2, 279)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(290, 21)
        Me.Panel13.TabIndex = 280
        '
        'Label13
        '
        Me.Label13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Location = New System.Drawing.Point(28, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(234, 17)
        Me.Label13.TabIndex = 74
        Me.Label13.Text = "STUDENT DETAILS"
        '
        'BTNAdmissionNO
        '
        Me.BTNAdmissionNO.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNAdmissionNO.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.BTNAdmissionNO.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNAdmissionNO.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNAdmissionNO.Location = New System.Drawing.Point(262, 2)
        Me.BTNAdmissionNO.Name = "BTNAdmissionNO"
        Me.BTNAdmissionNO.Size = New System.Drawing.Size(26, 16)
        Me.BTNAdmissionNO.TabIndex = 73
        Me.BTNAdmissionNO.Text = "(F9)"
        '
        'BTNStudent
        '
        Me.BTNStudent.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNStudent.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.BTNStudent.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNStudent.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNStudent.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNStudent.Location = New System.Drawing.Point(2, 2)
        Me.BTNStudent.Name = "BTNStudent"
        Me.BTNStudent.Size = New System.Drawing.Size(26, 17)
        Me.BTNStudent.TabIndex = 72
        Me.BTNStudent.Text = "(F5)"
        '
        'Panel9
        '
        Me.Panel9.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Appearance.Options.UseBackColor = True
        Me.Panel9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel9.Controls.Add(Me.LLastamount)
        Me.Panel9.Controls.Add(Me.Label57)
        Me.Panel9.Controls.Add(Me.Label1)
        Me.Panel9.Controls.Add(Me.Label3)
        Me.Panel9.Controls.Add(Me.Label11)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(2, 259)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(290, 20)
        Me.Panel9.TabIndex = 278
        '
        'LLastamount
        '
        Me.LLastamount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LLastamount.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LLastamount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LLastamount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LLastamount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LLastamount.Location = New System.Drawing.Point(211, 0)
        Me.LLastamount.Name = "LLastamount"
        Me.LLastamount.Size = New System.Drawing.Size(79, 20)
        Me.LLastamount.TabIndex = 72
        Me.LLastamount.Text = "0.00"
        '
        'Label57
        '
        Me.Label57.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label57.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label57.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label57.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label57.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label57.Location = New System.Drawing.Point(138, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(73, 20)
        Me.Label57.TabIndex = 71
        Me.Label57.Text = "Last Amt:"
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Location = New System.Drawing.Point(64, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 20)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "0.00"
        '
        'Label3
        '
        Me.Label3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 20)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Last Time:"
        '
        'Label11
        '
        Me.Label11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label11.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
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
        Me.Panel25.Location = New System.Drawing.Point(2, 239)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(290, 20)
        Me.Panel25.TabIndex = 277
        '
        'LLastInvoice
        '
        Me.LLastInvoice.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LLastInvoice.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LLastInvoice.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LLastInvoice.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.LLastBill.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LLastBill.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LLastBill.Dock = System.Windows.Forms.DockStyle.Left
        Me.LLastBill.Location = New System.Drawing.Point(0, 0)
        Me.LLastBill.Name = "LLastBill"
        Me.LLastBill.Size = New System.Drawing.Size(99, 20)
        Me.LLastBill.TabIndex = 69
        Me.LLastBill.Text = "F12.Last Invocie:"
        '
        'Label52
        '
        Me.Label52.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label52.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label52.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label52.Location = New System.Drawing.Point(0, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(0, 16)
        Me.Label52.TabIndex = 56
        '
        'Panel22
        '
        Me.Panel22.Appearance.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel22.Appearance.Options.UseBackColor = True
        Me.Panel22.Controls.Add(Me.TDate)
        Me.Panel22.Controls.Add(Me.Label81)
        Me.Panel22.Controls.Add(Me.Label45)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel22.Location = New System.Drawing.Point(2, 219)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(290, 20)
        Me.Panel22.TabIndex = 261
        '
        'TDate
        '
        Me.TDate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TDate.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.TDate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.Label81.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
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
        Me.Label45.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label45.Location = New System.Drawing.Point(2, 2)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(0, 16)
        Me.Label45.TabIndex = 56
        '
        'Panel21
        '
        Me.Panel21.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel21.Appearance.Options.UseBackColor = True
        Me.Panel21.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel21.Controls.Add(Me.LRefund)
        Me.Panel21.Controls.Add(Me.Label21)
        Me.Panel21.Controls.Add(Me.LBalance)
        Me.Panel21.Controls.Add(Me.Label14)
        Me.Panel21.Controls.Add(Me.Label18)
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel21.Location = New System.Drawing.Point(2, 197)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(290, 22)
        Me.Panel21.TabIndex = 258
        '
        'LRefund
        '
        Me.LRefund.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LRefund.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LRefund.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LRefund.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LRefund.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LRefund.Location = New System.Drawing.Point(194, 0)
        Me.LRefund.Name = "LRefund"
        Me.LRefund.Size = New System.Drawing.Size(96, 22)
        Me.LRefund.TabIndex = 81
        Me.LRefund.Text = "0.00"
        '
        'Label21
        '
        Me.Label21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label21.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label21.Location = New System.Drawing.Point(145, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(49, 22)
        Me.Label21.TabIndex = 80
        Me.Label21.Text = "Refund:"
        '
        'LBalance
        '
        Me.LBalance.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBalance.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LBalance.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LBalance.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LBalance.Dock = System.Windows.Forms.DockStyle.Left
        Me.LBalance.Location = New System.Drawing.Point(52, 0)
        Me.LBalance.Name = "LBalance"
        Me.LBalance.Size = New System.Drawing.Size(93, 22)
        Me.LBalance.TabIndex = 79
        Me.LBalance.Text = "0.00"
        '
        'Label14
        '
        Me.Label14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label14.Location = New System.Drawing.Point(0, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 22)
        Me.Label14.TabIndex = 78
        Me.Label14.Text = "Balance:"
        '
        'Label18
        '
        Me.Label18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label18.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Location = New System.Drawing.Point(0, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(0, 16)
        Me.Label18.TabIndex = 56
        '
        'Panel11
        '
        Me.Panel11.Appearance.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel11.Appearance.Options.UseBackColor = True
        Me.Panel11.Controls.Add(Me.Label8)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(2, 176)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(290, 21)
        Me.Panel11.TabIndex = 257
        '
        'Label8
        '
        Me.Label8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Location = New System.Drawing.Point(2, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(286, 17)
        Me.Label8.TabIndex = 70
        Me.Label8.Text = "BALANCE"
        '
        'Panel19
        '
        Me.Panel19.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel19.Appearance.Options.UseBackColor = True
        Me.Panel19.Controls.Add(Me.TCashreceipt)
        Me.Panel19.Controls.Add(Me.Label38)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel19.Location = New System.Drawing.Point(2, 146)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(290, 30)
        Me.Panel19.TabIndex = 256
        '
        'TCashreceipt
        '
        Me.TCashreceipt.BackColor = System.Drawing.Color.Honeydew
        Me.TCashreceipt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TCashreceipt.Dock = System.Windows.Forms.DockStyle.Top
        Me.TCashreceipt.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCashreceipt.ForeColor = System.Drawing.Color.Black
        Me.TCashreceipt.Location = New System.Drawing.Point(2, 2)
        Me.TCashreceipt.Name = "TCashreceipt"
        Me.TCashreceipt.Size = New System.Drawing.Size(286, 26)
        Me.TCashreceipt.TabIndex = 70
        Me.TCashreceipt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label38.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label38.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label38.Location = New System.Drawing.Point(2, 2)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(0, 16)
        Me.Label38.TabIndex = 56
        '
        'Panel35
        '
        Me.Panel35.Appearance.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel35.Appearance.Options.UseBackColor = True
        Me.Panel35.Controls.Add(Me.Label6)
        Me.Panel35.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel35.Location = New System.Drawing.Point(2, 125)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(290, 21)
        Me.Panel35.TabIndex = 255
        '
        'Label6
        '
        Me.Label6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(2, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(286, 17)
        Me.Label6.TabIndex = 70
        Me.Label6.Text = "CASH RECEIPT"
        '
        'Panel12
        '
        Me.Panel12.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel12.Appearance.Options.UseBackColor = True
        Me.Panel12.Controls.Add(Me.LAmount)
        Me.Panel12.Controls.Add(Me.Label25)
        Me.Panel12.Controls.Add(Me.Label17)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Location = New System.Drawing.Point(2, 95)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(290, 30)
        Me.Panel12.TabIndex = 254
        '
        'LAmount
        '
        Me.LAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAmount.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.LAmount.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LAmount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LAmount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LAmount.Location = New System.Drawing.Point(55, 2)
        Me.LAmount.Name = "LAmount"
        Me.LAmount.Size = New System.Drawing.Size(233, 26)
        Me.LAmount.TabIndex = 80
        Me.LAmount.Text = "0.00"
        '
        'Label25
        '
        Me.Label25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label25.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label25.Location = New System.Drawing.Point(2, 2)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(53, 26)
        Me.Label25.TabIndex = 79
        Me.Label25.Text = "Amount:"
        '
        'Label17
        '
        Me.Label17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label17.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Location = New System.Drawing.Point(2, 2)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(0, 16)
        Me.Label17.TabIndex = 56
        '
        'Panel10
        '
        Me.Panel10.Appearance.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel10.Appearance.Options.UseBackColor = True
        Me.Panel10.Controls.Add(Me.TVNo)
        Me.Panel10.Controls.Add(Me.Label10)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(2, 59)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(290, 36)
        Me.Panel10.TabIndex = 249
        '
        'TVNo
        '
        Me.TVNo.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.TVNo.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TVNo.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.TVNo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TVNo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.Label10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Location = New System.Drawing.Point(2, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(0, 16)
        Me.Label10.TabIndex = 56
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
        Me.LOpeningbalance.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LOpeningbalance.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.LAccount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LAccount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 206
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.FillWeight = 20.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Com"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 70
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.FillWeight = 10.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Product"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 128
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.FillWeight = 10.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Package"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 55
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.FillWeight = 10.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Discount"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 53
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn6.FillWeight = 15.0!
        Me.DataGridViewTextBoxColumn6.HeaderText = "Batch"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 60
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.FillWeight = 10.0!
        Me.DataGridViewTextBoxColumn7.HeaderText = "Expiry"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 47
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "MRP"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 60
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn9.HeaderText = "Rate"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 60
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn10.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 50
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn11.HeaderText = "Free"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 40
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn12.HeaderText = "Tax"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 45
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn13.HeaderText = "NetAmount"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 75
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn14.HeaderText = "NetAmount"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 120
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn15.HeaderText = "NetAmount"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 120
        '
        'DataGridViewTextBoxColumn16
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn16.HeaderText = "NETAMOUNT"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 120
        '
        'NoEnterColumn1
        '
        Me.NoEnterColumn1.HeaderText = "Product"
        Me.NoEnterColumn1.Name = "NoEnterColumn1"
        Me.NoEnterColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.NoEnterColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.NoEnterColumn1.Width = 160
        '
        'DataGridViewTextBoxColumn17
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn17.HeaderText = "Received Amount"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 150
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 113
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "ChequeNo"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Width = 112
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "BankName"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 113
        '
        'DataGridViewTextBoxColumn21
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn21.HeaderText = "Pending Amount"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 150
        '
        'DataGridViewTextBoxColumn22
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn22.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 250
        '
        'DataGridViewTextBoxColumn23
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn23.HeaderText = "TowardVNO"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn23.Width = 150
        '
        'DataGridViewTextBoxColumn24
        '
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridViewTextBoxColumn24.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'DataGridViewTextBoxColumn25
        '
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridViewTextBoxColumn25.HeaderText = "CID"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn25.Visible = False
        Me.DataGridViewTextBoxColumn25.Width = 113
        '
        'DataGridViewTextBoxColumn26
        '
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle45
        Me.DataGridViewTextBoxColumn26.HeaderText = "PID"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Visible = False
        Me.DataGridViewTextBoxColumn26.Width = 112
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "CollectionDate"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn27.Width = 112
        '
        'frmFEESRECEIPT
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1103, 637)
        Me.Controls.Add(Me.CenterPanel)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFEESRECEIPT"
        Me.RightToLeftLayout = True
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        CType(Me.Panel17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.CenterPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CenterPanel.ResumeLayout(False)
        CType(Me.PGrid, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Panel40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        CType(Me.Panel29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        CType(Me.Panel20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        CType(Me.Panel39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        CType(Me.Panel38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel38.ResumeLayout(False)
        CType(Me.Panel18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        CType(Me.Panel34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        CType(Me.Panel33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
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
        CType(Me.Panel23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        CType(Me.Panel24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        CType(Me.Panel36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        CType(Me.Panel13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.Panel9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.Panel25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        CType(Me.Panel22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        CType(Me.Panel21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        CType(Me.Panel11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        CType(Me.Panel19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        CType(Me.Panel35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel35.ResumeLayout(False)
        CType(Me.Panel12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.Panel10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
