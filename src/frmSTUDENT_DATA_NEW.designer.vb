Partial Class frmSTUDENT_DATA_NEW
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle8 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle9 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle10 = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel16 = New DevExpress.XtraEditors.PanelControl()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel17 = New DevExpress.XtraEditors.PanelControl()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel18 = New DevExpress.XtraEditors.PanelControl()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel19 = New DevExpress.XtraEditors.PanelControl()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel20 = New DevExpress.XtraEditors.PanelControl()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel21 = New DevExpress.XtraEditors.PanelControl()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel3 = New DevExpress.XtraEditors.PanelControl()
        Me.T_TAB = New DevExpress.XtraBars.Navigation.TabPane()
        Me.ST_TAB = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Studytxt = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel1 = New DevExpress.XtraEditors.PanelControl()
        Me.BankIFSCTxt = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.BankBranchtxt = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.BankTxt = New System.Windows.Forms.TextBox()
        Me.BankAccNoTxt = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.BankAccHolderTxt = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.PR4 = New DevExpress.XtraEditors.PanelControl()
        Me.Identity1Markstxt = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DOBTxt = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Bloodtxt = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Identity2Markstxt = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Physicalstatustxt = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PR9 = New DevExpress.XtraEditors.PanelControl()
        Me.ParentsMeettxt = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Materialissuedchk = New System.Windows.Forms.CheckBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.CCertificatechk = New System.Windows.Forms.CheckBox()
        Me.Marksheetchk = New System.Windows.Forms.CheckBox()
        Me.BCertificatechk = New System.Windows.Forms.CheckBox()
        Me.TCChk = New System.Windows.Forms.CheckBox()
        Me.PR6 = New DevExpress.XtraEditors.PanelControl()
        Me.Religiontxt = New System.Windows.Forms.TextBox()
        Me.Castetxt = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Subcastetxt = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PR5 = New DevExpress.XtraEditors.PanelControl()
        Me.Presentaddresstxt = New System.Windows.Forms.TextBox()
        Me.Motherdetailstxt = New System.Windows.Forms.TextBox()
        Me.Mothertxt = New System.Windows.Forms.TextBox()
        Me.Fathertxt = New System.Windows.Forms.TextBox()
        Me.Incometxt = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Citytxt = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Fatherdetailstxt = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Permanentaddresstxt = New System.Windows.Forms.TextBox()
        Me.PerAddress = New System.Windows.Forms.Label()
        Me.Panel7 = New DevExpress.XtraEditors.PanelControl()
        Me.TImage = New System.Windows.Forms.PictureBox()
        Me.PR3 = New DevExpress.XtraEditors.PanelControl()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Whatsapptxt = New System.Windows.Forms.TextBox()
        Me.StudentTypetxt = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Phonetxt = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.MailIDTxt = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Othertransporttxt = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PR2 = New DevExpress.XtraEditors.PanelControl()
        Me.EMIStxt = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.aadhartxt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Admissiontxt = New System.Windows.Forms.TextBox()
        Me.Nametxt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tamilnametxt = New Tamiltxt()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Rollnotxt = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ADatetxt = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AdmissionClass = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.FE_TAB = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.PANEL_GRID = New DevExpress.XtraEditors.PanelControl()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.Classfees = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Openingbalance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReasonofDiscount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Penaltyamount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Paid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Balance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cms = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BTNDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.AddIndividualFeesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TR_TAB = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.PR10 = New DevExpress.XtraEditors.PanelControl()
        Me.Marksinfotxt = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Coursedetails1txt = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Course1txt = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.PR11 = New DevExpress.XtraEditors.PanelControl()
        Me.Generaltxt = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Vocationaltxt = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.PR12 = New DevExpress.XtraEditors.PanelControl()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Registernotxt = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.CertificateNotxt = New System.Windows.Forms.TextBox()
        Me.TMRCodeNotxt = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.PR8 = New DevExpress.XtraEditors.PanelControl()
        Me.Releavedatetxt = New System.Windows.Forms.TextBox()
        Me.TCAppliedtxt = New System.Windows.Forms.TextBox()
        Me.TCIssuedtxt = New System.Windows.Forms.TextBox()
        Me.Releaveclasstxt = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Promotetxt = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.PR7 = New DevExpress.XtraEditors.PanelControl()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Conducttxt = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Mediumtxt = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Medicalinspectiontxt = New System.Windows.Forms.TextBox()
        Me.Firstlanguagetxt = New System.Windows.Forms.TextBox()
        Me.Scholarshiptxt = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.SerialNO = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.LID = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.LClass = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.LSection = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.BTNOk = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.Accademicyeartxt = New System.Windows.Forms.Label()
        Me.PR1 = New DevExpress.XtraEditors.PanelControl()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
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
        Me.Gendertxt = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.Panel16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        CType(Me.Panel17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        CType(Me.Panel18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel18.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        CType(Me.Panel19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel19.SuspendLayout()
        CType(Me.Panel20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        CType(Me.Panel21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel21.SuspendLayout()
        CType(Me.Panel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T_TAB.SuspendLayout()
        Me.ST_TAB.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PR4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PR4.SuspendLayout()
        CType(Me.PR9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PR9.SuspendLayout()
        CType(Me.PR6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PR6.SuspendLayout()
        CType(Me.PR5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PR5.SuspendLayout()
        CType(Me.Panel7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.TImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PR3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PR3.SuspendLayout()
        CType(Me.PR2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PR2.SuspendLayout()
        Me.FE_TAB.SuspendLayout()
        CType(Me.PANEL_GRID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PANEL_GRID.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cms.SuspendLayout()
        Me.TR_TAB.SuspendLayout()
        CType(Me.PR10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PR10.SuspendLayout()
        CType(Me.PR11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PR11.SuspendLayout()
        CType(Me.PR12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PR12.SuspendLayout()
        CType(Me.PR8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PR8.SuspendLayout()
        CType(Me.PR7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PR7.SuspendLayout()
        CType(Me.PR1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PR1.SuspendLayout()
        Me.SuspendLayout()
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
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.Panel16, 0, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel17, 0, 3)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 5
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel6.TabIndex = 0
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.TextBox11)
        Me.Panel16.Controls.Add(Me.Label11)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(3, 83)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(194, 14)
        Me.Panel16.TabIndex = 19
        '
        'TextBox11
        '
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox11.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(61, 2)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(131, 23)
        Me.TextBox11.TabIndex = 15
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label11.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(2, 2)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 10)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Gender"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.TextBox12)
        Me.Panel17.Controls.Add(Me.Label12)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel17.Location = New System.Drawing.Point(3, 63)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(194, 14)
        Me.Panel17.TabIndex = 18
        '
        'TextBox12
        '
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox12.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(61, 2)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(131, 23)
        Me.TextBox12.TabIndex = 15
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label12.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(2, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 10)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "Ad.Date"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.TextBox13)
        Me.Panel18.Controls.Add(Me.Label13)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel18.Location = New System.Drawing.Point(3, 49)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(768, 17)
        Me.Panel18.TabIndex = 17
        '
        'TextBox13
        '
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox13.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(61, 2)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(705, 23)
        Me.TextBox13.TabIndex = 15
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label13.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(2, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 13)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "Roll.No"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.Panel19, 0, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.Panel20, 0, 3)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 5
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel7.TabIndex = 0
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.TextBox14)
        Me.Panel19.Controls.Add(Me.Label14)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel19.Location = New System.Drawing.Point(3, 83)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(194, 14)
        Me.Panel19.TabIndex = 19
        '
        'TextBox14
        '
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox14.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(61, 2)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(131, 23)
        Me.TextBox14.TabIndex = 15
        '
        'Label14
        '
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label14.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(2, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 10)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "Gender"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.TextBox15)
        Me.Panel20.Controls.Add(Me.Label15)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel20.Location = New System.Drawing.Point(3, 63)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(194, 14)
        Me.Panel20.TabIndex = 18
        '
        'TextBox15
        '
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox15.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(61, 2)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(131, 23)
        Me.TextBox15.TabIndex = 15
        '
        'Label15
        '
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label15.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(2, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(59, 10)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Ad.Date"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.TextBox16)
        Me.Panel21.Controls.Add(Me.Label16)
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel21.Location = New System.Drawing.Point(3, 49)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(768, 17)
        Me.Panel21.TabIndex = 17
        '
        'TextBox16
        '
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox16.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(61, 2)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(705, 23)
        Me.TextBox16.TabIndex = 15
        '
        'Label16
        '
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label16.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(2, 2)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(59, 13)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "Roll.No"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel3.Appearance.Options.UseBackColor = True
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(200, 100)
        Me.Panel3.TabIndex = 0
        '
        'T_TAB
        '
        Me.T_TAB.Controls.Add(Me.ST_TAB)
        Me.T_TAB.Controls.Add(Me.FE_TAB)
        Me.T_TAB.Controls.Add(Me.TR_TAB)
        Me.T_TAB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_TAB.Location = New System.Drawing.Point(10, 36)
        Me.T_TAB.Name = "T_TAB"
        Me.T_TAB.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.ST_TAB, Me.TR_TAB, Me.FE_TAB})
        Me.T_TAB.RegularSize = New System.Drawing.Size(913, 633)
        Me.T_TAB.SelectedPage = Me.ST_TAB
        Me.T_TAB.SelectedPageIndex = 0
        Me.T_TAB.Size = New System.Drawing.Size(913, 633)
        Me.T_TAB.TabIndex = 0
        Me.T_TAB.Text = "TabPane1"
        '
        'ST_TAB
        '
        Me.ST_TAB.Caption = "Student"
        Me.ST_TAB.Controls.Add(Me.PanelControl1)
        Me.ST_TAB.Name = "ST_TAB"
        Me.ST_TAB.Size = New System.Drawing.Size(895, 588)
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Studytxt)
        Me.PanelControl1.Controls.Add(Me.Label17)
        Me.PanelControl1.Controls.Add(Me.Panel1)
        Me.PanelControl1.Controls.Add(Me.PR4)
        Me.PanelControl1.Controls.Add(Me.PR9)
        Me.PanelControl1.Controls.Add(Me.PR6)
        Me.PanelControl1.Controls.Add(Me.PR5)
        Me.PanelControl1.Controls.Add(Me.Panel7)
        Me.PanelControl1.Controls.Add(Me.PR3)
        Me.PanelControl1.Controls.Add(Me.PR2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(895, 588)
        Me.PanelControl1.TabIndex = 0
        '
        'Studytxt
        '
        Me.Studytxt.AutoCompleteCustomSource.AddRange(New String() {"ORDINARY", "BRILLIANT", "SLOW LEARNER", "SPORTS"})
        Me.Studytxt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Studytxt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Studytxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Studytxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Studytxt.Location = New System.Drawing.Point(70, 557)
        Me.Studytxt.Name = "Studytxt"
        Me.Studytxt.Size = New System.Drawing.Size(813, 26)
        Me.Studytxt.TabIndex = 93
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label17.Location = New System.Drawing.Point(17, 557)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(70, 23)
        Me.Label17.TabIndex = 94
        Me.Label17.Text = "Remarks"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Appearance.BackColor = System.Drawing.Color.White
        Me.Panel1.Appearance.Options.UseBackColor = True
        Me.Panel1.Controls.Add(Me.BankIFSCTxt)
        Me.Panel1.Controls.Add(Me.Label82)
        Me.Panel1.Controls.Add(Me.BankBranchtxt)
        Me.Panel1.Controls.Add(Me.Label81)
        Me.Panel1.Controls.Add(Me.BankTxt)
        Me.Panel1.Controls.Add(Me.BankAccNoTxt)
        Me.Panel1.Controls.Add(Me.Label76)
        Me.Panel1.Controls.Add(Me.Label78)
        Me.Panel1.Controls.Add(Me.Label79)
        Me.Panel1.Controls.Add(Me.BankAccHolderTxt)
        Me.Panel1.Controls.Add(Me.Label80)
        Me.Panel1.Location = New System.Drawing.Point(617, 400)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel1.Size = New System.Drawing.Size(271, 146)
        Me.Panel1.TabIndex = 6
        '
        'BankIFSCTxt
        '
        Me.BankIFSCTxt.AutoCompleteCustomSource.AddRange(New String() {"HINDU", "MUSLIM", "CHRISTIAN", "JAIN"})
        Me.BankIFSCTxt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BankIFSCTxt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BankIFSCTxt.BackColor = System.Drawing.Color.White
        Me.BankIFSCTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BankIFSCTxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankIFSCTxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.BankIFSCTxt.Location = New System.Drawing.Point(72, 119)
        Me.BankIFSCTxt.Name = "BankIFSCTxt"
        Me.BankIFSCTxt.Size = New System.Drawing.Size(194, 23)
        Me.BankIFSCTxt.TabIndex = 4
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label82.Location = New System.Drawing.Point(2, 117)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(65, 23)
        Me.Label82.TabIndex = 42
        Me.Label82.Text = "IFSC"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BankBranchtxt
        '
        Me.BankBranchtxt.AutoCompleteCustomSource.AddRange(New String() {"HINDU", "MUSLIM", "CHRISTIAN", "JAIN"})
        Me.BankBranchtxt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BankBranchtxt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BankBranchtxt.BackColor = System.Drawing.Color.White
        Me.BankBranchtxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BankBranchtxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankBranchtxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.BankBranchtxt.Location = New System.Drawing.Point(72, 94)
        Me.BankBranchtxt.Name = "BankBranchtxt"
        Me.BankBranchtxt.Size = New System.Drawing.Size(194, 23)
        Me.BankBranchtxt.TabIndex = 3
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label81.Location = New System.Drawing.Point(1, 90)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(66, 23)
        Me.Label81.TabIndex = 40
        Me.Label81.Text = "Branch"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BankTxt
        '
        Me.BankTxt.AutoCompleteCustomSource.AddRange(New String() {"HINDU", "MUSLIM", "CHRISTIAN", "JAIN"})
        Me.BankTxt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BankTxt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BankTxt.BackColor = System.Drawing.Color.White
        Me.BankTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BankTxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankTxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.BankTxt.Location = New System.Drawing.Point(72, 69)
        Me.BankTxt.Name = "BankTxt"
        Me.BankTxt.Size = New System.Drawing.Size(194, 23)
        Me.BankTxt.TabIndex = 2
        '
        'BankAccNoTxt
        '
        Me.BankAccNoTxt.AutoCompleteCustomSource.AddRange(New String() {"OC", "BC", "MBC", "SC", "ST"})
        Me.BankAccNoTxt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BankAccNoTxt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BankAccNoTxt.BackColor = System.Drawing.Color.White
        Me.BankAccNoTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BankAccNoTxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankAccNoTxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.BankAccNoTxt.Location = New System.Drawing.Point(72, 20)
        Me.BankAccNoTxt.Name = "BankAccNoTxt"
        Me.BankAccNoTxt.Size = New System.Drawing.Size(194, 23)
        Me.BankAccNoTxt.TabIndex = 0
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label76.Location = New System.Drawing.Point(1, 20)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(75, 21)
        Me.Label76.TabIndex = 36
        Me.Label76.Text = "Acc. No"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.LightGreen
        Me.Label78.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(5, 5)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(261, 15)
        Me.Label78.TabIndex = 15
        Me.Label78.Text = "Bank Account"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label79.Location = New System.Drawing.Point(1, 44)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(68, 21)
        Me.Label79.TabIndex = 38
        Me.Label79.Text = "Acc.Holder"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BankAccHolderTxt
        '
        Me.BankAccHolderTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BankAccHolderTxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankAccHolderTxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.BankAccHolderTxt.Location = New System.Drawing.Point(72, 44)
        Me.BankAccHolderTxt.Name = "BankAccHolderTxt"
        Me.BankAccHolderTxt.Size = New System.Drawing.Size(194, 23)
        Me.BankAccHolderTxt.TabIndex = 1
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label80.Location = New System.Drawing.Point(1, 65)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(54, 23)
        Me.Label80.TabIndex = 14
        Me.Label80.Text = "Bank"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PR4
        '
        Me.PR4.Appearance.BackColor = System.Drawing.Color.White
        Me.PR4.Appearance.Options.UseBackColor = True
        Me.PR4.Controls.Add(Me.Identity1Markstxt)
        Me.PR4.Controls.Add(Me.Label62)
        Me.PR4.Controls.Add(Me.Gendertxt)
        Me.PR4.Controls.Add(Me.Label5)
        Me.PR4.Controls.Add(Me.DOBTxt)
        Me.PR4.Controls.Add(Me.Label24)
        Me.PR4.Controls.Add(Me.Bloodtxt)
        Me.PR4.Controls.Add(Me.Label22)
        Me.PR4.Controls.Add(Me.Identity2Markstxt)
        Me.PR4.Controls.Add(Me.Label38)
        Me.PR4.Controls.Add(Me.Physicalstatustxt)
        Me.PR4.Controls.Add(Me.Label21)
        Me.PR4.Controls.Add(Me.Label19)
        Me.PR4.Location = New System.Drawing.Point(8, 249)
        Me.PR4.Name = "PR4"
        Me.PR4.Padding = New System.Windows.Forms.Padding(3)
        Me.PR4.Size = New System.Drawing.Size(315, 180)
        Me.PR4.TabIndex = 2
        '
        'Identity1Markstxt
        '
        Me.Identity1Markstxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Identity1Markstxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Identity1Markstxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Identity1Markstxt.Location = New System.Drawing.Point(62, 125)
        Me.Identity1Markstxt.Name = "Identity1Markstxt"
        Me.Identity1Markstxt.Size = New System.Drawing.Size(250, 23)
        Me.Identity1Markstxt.TabIndex = 4
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.LightGreen
        Me.Label62.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(5, 5)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(305, 15)
        Me.Label62.TabIndex = 15
        Me.Label62.Text = "Personal Information"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(4, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 23)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Gender*"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DOBTxt
        '
        Me.DOBTxt.BackColor = System.Drawing.Color.White
        Me.DOBTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DOBTxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOBTxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.DOBTxt.Location = New System.Drawing.Point(62, 45)
        Me.DOBTxt.Name = "DOBTxt"
        Me.DOBTxt.ReadOnly = True
        Me.DOBTxt.Size = New System.Drawing.Size(250, 23)
        Me.DOBTxt.TabIndex = 1
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label24.Location = New System.Drawing.Point(4, 45)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(63, 23)
        Me.Label24.TabIndex = 14
        Me.Label24.Text = "DOB*"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bloodtxt
        '
        Me.Bloodtxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bloodtxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bloodtxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Bloodtxt.Location = New System.Drawing.Point(62, 71)
        Me.Bloodtxt.Name = "Bloodtxt"
        Me.Bloodtxt.Size = New System.Drawing.Size(250, 23)
        Me.Bloodtxt.TabIndex = 2
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(4, 69)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(55, 27)
        Me.Label22.TabIndex = 14
        Me.Label22.Text = "Blood"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Identity2Markstxt
        '
        Me.Identity2Markstxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Identity2Markstxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Identity2Markstxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Identity2Markstxt.Location = New System.Drawing.Point(62, 152)
        Me.Identity2Markstxt.Name = "Identity2Markstxt"
        Me.Identity2Markstxt.Size = New System.Drawing.Size(250, 23)
        Me.Identity2Markstxt.TabIndex = 5
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(2, 150)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(90, 23)
        Me.Label38.TabIndex = 80
        Me.Label38.Text = "Ide.Marks"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Physicalstatustxt
        '
        Me.Physicalstatustxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Physicalstatustxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Physicalstatustxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Physicalstatustxt.Location = New System.Drawing.Point(62, 98)
        Me.Physicalstatustxt.Name = "Physicalstatustxt"
        Me.Physicalstatustxt.Size = New System.Drawing.Size(250, 23)
        Me.Physicalstatustxt.TabIndex = 3
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(3, 96)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(70, 23)
        Me.Label21.TabIndex = 14
        Me.Label21.Text = "Phyically"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(2, 126)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 23)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "Ide.Marks"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PR9
        '
        Me.PR9.Appearance.BackColor = System.Drawing.Color.White
        Me.PR9.Appearance.Options.UseBackColor = True
        Me.PR9.Controls.Add(Me.ParentsMeettxt)
        Me.PR9.Controls.Add(Me.Label77)
        Me.PR9.Controls.Add(Me.Materialissuedchk)
        Me.PR9.Controls.Add(Me.Label67)
        Me.PR9.Controls.Add(Me.CCertificatechk)
        Me.PR9.Controls.Add(Me.Marksheetchk)
        Me.PR9.Controls.Add(Me.BCertificatechk)
        Me.PR9.Controls.Add(Me.TCChk)
        Me.PR9.Location = New System.Drawing.Point(328, 400)
        Me.PR9.Name = "PR9"
        Me.PR9.Padding = New System.Windows.Forms.Padding(3)
        Me.PR9.Size = New System.Drawing.Size(285, 145)
        Me.PR9.TabIndex = 5
        '
        'ParentsMeettxt
        '
        Me.ParentsMeettxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ParentsMeettxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParentsMeettxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.ParentsMeettxt.Location = New System.Drawing.Point(55, 113)
        Me.ParentsMeettxt.Name = "ParentsMeettxt"
        Me.ParentsMeettxt.Size = New System.Drawing.Size(224, 23)
        Me.ParentsMeettxt.TabIndex = 5
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label77.Location = New System.Drawing.Point(3, 107)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(54, 30)
        Me.Label77.TabIndex = 93
        Me.Label77.Text = "Parents " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Meet at"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Materialissuedchk
        '
        Me.Materialissuedchk.AutoSize = True
        Me.Materialissuedchk.BackColor = System.Drawing.Color.Transparent
        Me.Materialissuedchk.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Materialissuedchk.Location = New System.Drawing.Point(164, 29)
        Me.Materialissuedchk.Name = "Materialissuedchk"
        Me.Materialissuedchk.Size = New System.Drawing.Size(99, 17)
        Me.Materialissuedchk.TabIndex = 1
        Me.Materialissuedchk.Text = "Material Issued"
        Me.Materialissuedchk.UseVisualStyleBackColor = False
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.LightGreen
        Me.Label67.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(5, 5)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(275, 15)
        Me.Label67.TabIndex = 15
        Me.Label67.Text = "Submitted Certificate Information"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CCertificatechk
        '
        Me.CCertificatechk.BackColor = System.Drawing.Color.Transparent
        Me.CCertificatechk.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.CCertificatechk.Location = New System.Drawing.Point(51, 77)
        Me.CCertificatechk.Name = "CCertificatechk"
        Me.CCertificatechk.Size = New System.Drawing.Size(224, 31)
        Me.CCertificatechk.TabIndex = 4
        Me.CCertificatechk.Text = "Community certificate"
        Me.CCertificatechk.UseVisualStyleBackColor = False
        '
        'Marksheetchk
        '
        Me.Marksheetchk.AutoSize = True
        Me.Marksheetchk.BackColor = System.Drawing.Color.Transparent
        Me.Marksheetchk.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Marksheetchk.Location = New System.Drawing.Point(51, 54)
        Me.Marksheetchk.Name = "Marksheetchk"
        Me.Marksheetchk.Size = New System.Drawing.Size(76, 17)
        Me.Marksheetchk.TabIndex = 2
        Me.Marksheetchk.Text = "Marksheet"
        Me.Marksheetchk.UseVisualStyleBackColor = False
        '
        'BCertificatechk
        '
        Me.BCertificatechk.AutoSize = True
        Me.BCertificatechk.BackColor = System.Drawing.Color.Transparent
        Me.BCertificatechk.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.BCertificatechk.Location = New System.Drawing.Point(51, 28)
        Me.BCertificatechk.Name = "BCertificatechk"
        Me.BCertificatechk.Size = New System.Drawing.Size(96, 17)
        Me.BCertificatechk.TabIndex = 0
        Me.BCertificatechk.Text = "Birthcertificate"
        Me.BCertificatechk.UseVisualStyleBackColor = False
        '
        'TCChk
        '
        Me.TCChk.AutoSize = True
        Me.TCChk.BackColor = System.Drawing.Color.Transparent
        Me.TCChk.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.TCChk.Location = New System.Drawing.Point(163, 54)
        Me.TCChk.Name = "TCChk"
        Me.TCChk.Size = New System.Drawing.Size(39, 17)
        Me.TCChk.TabIndex = 3
        Me.TCChk.Text = "TC"
        Me.TCChk.UseVisualStyleBackColor = False
        '
        'PR6
        '
        Me.PR6.Appearance.BackColor = System.Drawing.Color.White
        Me.PR6.Appearance.Options.UseBackColor = True
        Me.PR6.Controls.Add(Me.Religiontxt)
        Me.PR6.Controls.Add(Me.Castetxt)
        Me.PR6.Controls.Add(Me.Label26)
        Me.PR6.Controls.Add(Me.Label56)
        Me.PR6.Controls.Add(Me.Label41)
        Me.PR6.Controls.Add(Me.Subcastetxt)
        Me.PR6.Controls.Add(Me.Label25)
        Me.PR6.Location = New System.Drawing.Point(9, 432)
        Me.PR6.Name = "PR6"
        Me.PR6.Padding = New System.Windows.Forms.Padding(3)
        Me.PR6.Size = New System.Drawing.Size(315, 113)
        Me.PR6.TabIndex = 4
        '
        'Religiontxt
        '
        Me.Religiontxt.AutoCompleteCustomSource.AddRange(New String() {"HINDU", "MUSLIM", "CHRISTIAN", "JAIN"})
        Me.Religiontxt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Religiontxt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Religiontxt.BackColor = System.Drawing.Color.White
        Me.Religiontxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Religiontxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Religiontxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Religiontxt.Location = New System.Drawing.Point(62, 77)
        Me.Religiontxt.Name = "Religiontxt"
        Me.Religiontxt.ReadOnly = True
        Me.Religiontxt.Size = New System.Drawing.Size(250, 23)
        Me.Religiontxt.TabIndex = 2
        '
        'Castetxt
        '
        Me.Castetxt.AutoCompleteCustomSource.AddRange(New String() {"OC", "BC", "MBC", "SC", "ST"})
        Me.Castetxt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Castetxt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Castetxt.BackColor = System.Drawing.Color.White
        Me.Castetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Castetxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Castetxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Castetxt.Location = New System.Drawing.Point(62, 21)
        Me.Castetxt.Name = "Castetxt"
        Me.Castetxt.ReadOnly = True
        Me.Castetxt.Size = New System.Drawing.Size(250, 23)
        Me.Castetxt.TabIndex = 0
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label26.Location = New System.Drawing.Point(4, 21)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(62, 21)
        Me.Label26.TabIndex = 36
        Me.Label26.Text = "Caste"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.LightGreen
        Me.Label56.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(5, 5)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(305, 15)
        Me.Label56.TabIndex = 15
        Me.Label56.Text = "Community Information"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label41.Location = New System.Drawing.Point(3, 49)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(58, 21)
        Me.Label41.TabIndex = 38
        Me.Label41.Text = "Sub "
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Subcastetxt
        '
        Me.Subcastetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Subcastetxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Subcastetxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Subcastetxt.Location = New System.Drawing.Point(62, 49)
        Me.Subcastetxt.Name = "Subcastetxt"
        Me.Subcastetxt.Size = New System.Drawing.Size(250, 23)
        Me.Subcastetxt.TabIndex = 1
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label25.Location = New System.Drawing.Point(2, 74)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(72, 23)
        Me.Label25.TabIndex = 14
        Me.Label25.Text = "Religion*"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PR5
        '
        Me.PR5.Appearance.BackColor = System.Drawing.Color.White
        Me.PR5.Appearance.Options.UseBackColor = True
        Me.PR5.Controls.Add(Me.Presentaddresstxt)
        Me.PR5.Controls.Add(Me.Motherdetailstxt)
        Me.PR5.Controls.Add(Me.Mothertxt)
        Me.PR5.Controls.Add(Me.Fathertxt)
        Me.PR5.Controls.Add(Me.Incometxt)
        Me.PR5.Controls.Add(Me.Label64)
        Me.PR5.Controls.Add(Me.Citytxt)
        Me.PR5.Controls.Add(Me.Label20)
        Me.PR5.Controls.Add(Me.Label63)
        Me.PR5.Controls.Add(Me.Label36)
        Me.PR5.Controls.Add(Me.Label35)
        Me.PR5.Controls.Add(Me.Fatherdetailstxt)
        Me.PR5.Controls.Add(Me.Label40)
        Me.PR5.Controls.Add(Me.Label29)
        Me.PR5.Controls.Add(Me.Label18)
        Me.PR5.Controls.Add(Me.Permanentaddresstxt)
        Me.PR5.Controls.Add(Me.PerAddress)
        Me.PR5.Location = New System.Drawing.Point(328, 248)
        Me.PR5.Name = "PR5"
        Me.PR5.Padding = New System.Windows.Forms.Padding(3)
        Me.PR5.Size = New System.Drawing.Size(562, 149)
        Me.PR5.TabIndex = 3
        '
        'Presentaddresstxt
        '
        Me.Presentaddresstxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Presentaddresstxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Presentaddresstxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Presentaddresstxt.Location = New System.Drawing.Point(102, 96)
        Me.Presentaddresstxt.Name = "Presentaddresstxt"
        Me.Presentaddresstxt.Size = New System.Drawing.Size(454, 23)
        Me.Presentaddresstxt.TabIndex = 6
        '
        'Motherdetailstxt
        '
        Me.Motherdetailstxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Motherdetailstxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Motherdetailstxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Motherdetailstxt.Location = New System.Drawing.Point(376, 71)
        Me.Motherdetailstxt.Name = "Motherdetailstxt"
        Me.Motherdetailstxt.Size = New System.Drawing.Size(180, 23)
        Me.Motherdetailstxt.TabIndex = 5
        '
        'Mothertxt
        '
        Me.Mothertxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Mothertxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mothertxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Mothertxt.Location = New System.Drawing.Point(102, 71)
        Me.Mothertxt.Name = "Mothertxt"
        Me.Mothertxt.Size = New System.Drawing.Size(200, 23)
        Me.Mothertxt.TabIndex = 4
        '
        'Fathertxt
        '
        Me.Fathertxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fathertxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fathertxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Fathertxt.Location = New System.Drawing.Point(102, 46)
        Me.Fathertxt.Name = "Fathertxt"
        Me.Fathertxt.Size = New System.Drawing.Size(200, 23)
        Me.Fathertxt.TabIndex = 2
        '
        'Incometxt
        '
        Me.Incometxt.AutoCompleteCustomSource.AddRange(New String() {"ORDINARY", "BRILLIANT", "SLOW LEARNER", "SPORTS"})
        Me.Incometxt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Incometxt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.Incometxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Incometxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Incometxt.Location = New System.Drawing.Point(376, 21)
        Me.Incometxt.Name = "Incometxt"
        Me.Incometxt.Size = New System.Drawing.Size(180, 23)
        Me.Incometxt.TabIndex = 1
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.LightGreen
        Me.Label64.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(5, 5)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(552, 15)
        Me.Label64.TabIndex = 15
        Me.Label64.Text = "Parents Information"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Citytxt
        '
        Me.Citytxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Citytxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Citytxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Citytxt.Location = New System.Drawing.Point(102, 21)
        Me.Citytxt.Name = "Citytxt"
        Me.Citytxt.Size = New System.Drawing.Size(200, 23)
        Me.Citytxt.TabIndex = 0
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label20.Location = New System.Drawing.Point(6, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(26, 13)
        Me.Label20.TabIndex = 77
        Me.Label20.Text = "City"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label63.Location = New System.Drawing.Point(302, 29)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(42, 13)
        Me.Label63.TabIndex = 79
        Me.Label63.Text = "Income"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label36.Location = New System.Drawing.Point(6, 48)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(76, 13)
        Me.Label36.TabIndex = 81
        Me.Label36.Text = "Father's Name"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label35.Location = New System.Drawing.Point(6, 73)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(78, 13)
        Me.Label35.TabIndex = 14
        Me.Label35.Text = "Mother's Name"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fatherdetailstxt
        '
        Me.Fatherdetailstxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fatherdetailstxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fatherdetailstxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Fatherdetailstxt.Location = New System.Drawing.Point(376, 46)
        Me.Fatherdetailstxt.Name = "Fatherdetailstxt"
        Me.Fatherdetailstxt.Size = New System.Drawing.Size(180, 23)
        Me.Fatherdetailstxt.TabIndex = 3
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label40.Location = New System.Drawing.Point(299, 74)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(61, 13)
        Me.Label40.TabIndex = 29
        Me.Label40.Text = "Occupation"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label29.Location = New System.Drawing.Point(300, 51)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(61, 13)
        Me.Label29.TabIndex = 14
        Me.Label29.Text = "Occupation"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label18.Location = New System.Drawing.Point(4, 99)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(77, 13)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = "Present Addr's"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Permanentaddresstxt
        '
        Me.Permanentaddresstxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Permanentaddresstxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Permanentaddresstxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Permanentaddresstxt.Location = New System.Drawing.Point(102, 121)
        Me.Permanentaddresstxt.Name = "Permanentaddresstxt"
        Me.Permanentaddresstxt.Size = New System.Drawing.Size(454, 23)
        Me.Permanentaddresstxt.TabIndex = 7
        '
        'PerAddress
        '
        Me.PerAddress.AutoSize = True
        Me.PerAddress.BackColor = System.Drawing.Color.Transparent
        Me.PerAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.PerAddress.Location = New System.Drawing.Point(5, 125)
        Me.PerAddress.Name = "PerAddress"
        Me.PerAddress.Size = New System.Drawing.Size(76, 13)
        Me.PerAddress.TabIndex = 14
        Me.PerAddress.Text = "Perm'nt Addr's"
        Me.PerAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.Appearance.BackColor = System.Drawing.Color.White
        Me.Panel7.Appearance.Options.UseBackColor = True
        Me.Panel7.Controls.Add(Me.TImage)
        Me.Panel7.Location = New System.Drawing.Point(674, 8)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel7.Size = New System.Drawing.Size(217, 234)
        Me.Panel7.TabIndex = 17
        '
        'TImage
        '
        Me.TImage.BackgroundImage = My.Resources.Resources.Login
        Me.TImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TImage.Location = New System.Drawing.Point(5, 5)
        Me.TImage.Name = "TImage"
        Me.TImage.Size = New System.Drawing.Size(207, 224)
        Me.TImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TImage.TabIndex = 1
        Me.TImage.TabStop = False
        '
        'PR3
        '
        Me.PR3.Appearance.BackColor = System.Drawing.Color.White
        Me.PR3.Appearance.Options.UseBackColor = True
        Me.PR3.Controls.Add(Me.Label6)
        Me.PR3.Controls.Add(Me.Whatsapptxt)
        Me.PR3.Controls.Add(Me.StudentTypetxt)
        Me.PR3.Controls.Add(Me.Label59)
        Me.PR3.Controls.Add(Me.Phonetxt)
        Me.PR3.Controls.Add(Me.Label60)
        Me.PR3.Controls.Add(Me.MailIDTxt)
        Me.PR3.Controls.Add(Me.Label23)
        Me.PR3.Controls.Add(Me.Othertransporttxt)
        Me.PR3.Controls.Add(Me.Label28)
        Me.PR3.Controls.Add(Me.Label7)
        Me.PR3.Location = New System.Drawing.Point(325, 0)
        Me.PR3.Name = "PR3"
        Me.PR3.Padding = New System.Windows.Forms.Padding(3)
        Me.PR3.Size = New System.Drawing.Size(343, 242)
        Me.PR3.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightGreen
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(5, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(333, 15)
        Me.Label6.TabIndex = 81
        Me.Label6.Text = "Student Type"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Whatsapptxt
        '
        Me.Whatsapptxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Whatsapptxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Whatsapptxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Whatsapptxt.Location = New System.Drawing.Point(71, 180)
        Me.Whatsapptxt.Name = "Whatsapptxt"
        Me.Whatsapptxt.Size = New System.Drawing.Size(265, 23)
        Me.Whatsapptxt.TabIndex = 6
        '
        'StudentTypetxt
        '
        Me.StudentTypetxt.BackColor = System.Drawing.Color.Transparent
        Me.StudentTypetxt.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StudentTypetxt.ForeColor = System.Drawing.Color.Black
        Me.StudentTypetxt.Location = New System.Drawing.Point(7, 20)
        Me.StudentTypetxt.Name = "StudentTypetxt"
        Me.StudentTypetxt.Size = New System.Drawing.Size(330, 82)
        Me.StudentTypetxt.TabIndex = 44
        Me.StudentTypetxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label59.Location = New System.Drawing.Point(3, 180)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(97, 23)
        Me.Label59.TabIndex = 80
        Me.Label59.Text = "Whatsapp"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Phonetxt
        '
        Me.Phonetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Phonetxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Phonetxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Phonetxt.Location = New System.Drawing.Point(71, 153)
        Me.Phonetxt.Name = "Phonetxt"
        Me.Phonetxt.Size = New System.Drawing.Size(265, 23)
        Me.Phonetxt.TabIndex = 5
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.LightGreen
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(3, 107)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(333, 15)
        Me.Label60.TabIndex = 15
        Me.Label60.Text = "Contact Information"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MailIDTxt
        '
        Me.MailIDTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MailIDTxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MailIDTxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.MailIDTxt.Location = New System.Drawing.Point(71, 207)
        Me.MailIDTxt.Name = "MailIDTxt"
        Me.MailIDTxt.Size = New System.Drawing.Size(265, 23)
        Me.MailIDTxt.TabIndex = 7
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label23.Location = New System.Drawing.Point(3, 206)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(66, 23)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "Mail ID"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Othertransporttxt
        '
        Me.Othertransporttxt.AutoCompleteCustomSource.AddRange(New String() {"AUTO", "VAN", "CYCLE", "PARENTS"})
        Me.Othertransporttxt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Othertransporttxt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Othertransporttxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Othertransporttxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Othertransporttxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Othertransporttxt.Location = New System.Drawing.Point(71, 127)
        Me.Othertransporttxt.Name = "Othertransporttxt"
        Me.Othertransporttxt.Size = New System.Drawing.Size(265, 23)
        Me.Othertransporttxt.TabIndex = 4
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label28.Location = New System.Drawing.Point(3, 120)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(97, 35)
        Me.Label28.TabIndex = 78
        Me.Label28.Text = "Transport"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label7.Location = New System.Drawing.Point(3, 153)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 23)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Phone"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PR2
        '
        Me.PR2.Appearance.BackColor = System.Drawing.Color.White
        Me.PR2.Appearance.Options.UseBackColor = True
        Me.PR2.Controls.Add(Me.EMIStxt)
        Me.PR2.Controls.Add(Me.Label53)
        Me.PR2.Controls.Add(Me.aadhartxt)
        Me.PR2.Controls.Add(Me.Label2)
        Me.PR2.Controls.Add(Me.Label58)
        Me.PR2.Controls.Add(Me.Admissiontxt)
        Me.PR2.Controls.Add(Me.Nametxt)
        Me.PR2.Controls.Add(Me.Label1)
        Me.PR2.Controls.Add(Me.Tamilnametxt)
        Me.PR2.Controls.Add(Me.Label39)
        Me.PR2.Controls.Add(Me.Rollnotxt)
        Me.PR2.Controls.Add(Me.Label3)
        Me.PR2.Controls.Add(Me.ADatetxt)
        Me.PR2.Controls.Add(Me.Label4)
        Me.PR2.Controls.Add(Me.AdmissionClass)
        Me.PR2.Controls.Add(Me.Label37)
        Me.PR2.Controls.Add(Me.Label61)
        Me.PR2.Location = New System.Drawing.Point(5, 7)
        Me.PR2.Name = "PR2"
        Me.PR2.Padding = New System.Windows.Forms.Padding(3)
        Me.PR2.Size = New System.Drawing.Size(315, 236)
        Me.PR2.TabIndex = 0
        '
        'EMIStxt
        '
        Me.EMIStxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EMIStxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMIStxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.EMIStxt.Location = New System.Drawing.Point(57, 207)
        Me.EMIStxt.Name = "EMIStxt"
        Me.EMIStxt.Size = New System.Drawing.Size(250, 23)
        Me.EMIStxt.TabIndex = 7
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label53.Location = New System.Drawing.Point(1, 206)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(93, 23)
        Me.Label53.TabIndex = 95
        Me.Label53.Text = "Emis"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'aadhartxt
        '
        Me.aadhartxt.AutoCompleteCustomSource.AddRange(New String() {"ORDINARY", "BRILLIANT", "SLOW LEARNER", "SPORTS"})
        Me.aadhartxt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.aadhartxt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.aadhartxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aadhartxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aadhartxt.Location = New System.Drawing.Point(57, 181)
        Me.aadhartxt.Name = "aadhartxt"
        Me.aadhartxt.Size = New System.Drawing.Size(250, 23)
        Me.aadhartxt.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label2.Location = New System.Drawing.Point(0, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 23)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Adm.No"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.LightGreen
        Me.Label58.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(5, 5)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(305, 15)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "Admission Information"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Admissiontxt
        '
        Me.Admissiontxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Admissiontxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Admissiontxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Admissiontxt.Location = New System.Drawing.Point(57, 21)
        Me.Admissiontxt.Name = "Admissiontxt"
        Me.Admissiontxt.Size = New System.Drawing.Size(250, 23)
        Me.Admissiontxt.TabIndex = 0
        '
        'Nametxt
        '
        Me.Nametxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nametxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nametxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Nametxt.Location = New System.Drawing.Point(57, 48)
        Me.Nametxt.Name = "Nametxt"
        Me.Nametxt.Size = New System.Drawing.Size(250, 26)
        Me.Nametxt.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label1.Location = New System.Drawing.Point(0, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 23)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tamilnametxt
        '
        Me.Tamilnametxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tamilnametxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tamilnametxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Tamilnametxt.Location = New System.Drawing.Point(57, 76)
        Me.Tamilnametxt.Name = "Tamilnametxt"
        Me.Tamilnametxt.Size = New System.Drawing.Size(250, 23)
        Me.Tamilnametxt.TabIndex = 2
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label39.Location = New System.Drawing.Point(-1, 75)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(68, 23)
        Me.Label39.TabIndex = 23
        Me.Label39.Text = "Tamil"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Rollnotxt
        '
        Me.Rollnotxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Rollnotxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rollnotxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Rollnotxt.Location = New System.Drawing.Point(57, 101)
        Me.Rollnotxt.Name = "Rollnotxt"
        Me.Rollnotxt.Size = New System.Drawing.Size(250, 23)
        Me.Rollnotxt.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label3.Location = New System.Drawing.Point(0, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 23)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Roll.No"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ADatetxt
        '
        Me.ADatetxt.BackColor = System.Drawing.Color.White
        Me.ADatetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ADatetxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADatetxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.ADatetxt.Location = New System.Drawing.Point(57, 127)
        Me.ADatetxt.Name = "ADatetxt"
        Me.ADatetxt.ReadOnly = True
        Me.ADatetxt.Size = New System.Drawing.Size(250, 23)
        Me.ADatetxt.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label4.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label4.Location = New System.Drawing.Point(-1, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 23)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Ad.Date*"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AdmissionClass
        '
        Me.AdmissionClass.AutoCompleteCustomSource.AddRange(New String() {"MALE", "FEMALE", "TRANSGENDER"})
        Me.AdmissionClass.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.AdmissionClass.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.AdmissionClass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AdmissionClass.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdmissionClass.ForeColor = System.Drawing.Color.DarkGreen
        Me.AdmissionClass.Location = New System.Drawing.Point(57, 154)
        Me.AdmissionClass.Name = "AdmissionClass"
        Me.AdmissionClass.Size = New System.Drawing.Size(250, 23)
        Me.AdmissionClass.TabIndex = 5
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label37.Location = New System.Drawing.Point(-1, 150)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(68, 22)
        Me.Label37.TabIndex = 19
        Me.Label37.Text = "Ad.Class"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label61.Location = New System.Drawing.Point(0, 178)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(77, 22)
        Me.Label61.TabIndex = 24
        Me.Label61.Text = "Aadhar"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FE_TAB
        '
        Me.FE_TAB.Caption = "Fees"
        Me.FE_TAB.Controls.Add(Me.PANEL_GRID)
        Me.FE_TAB.Name = "FE_TAB"
        Me.FE_TAB.Size = New System.Drawing.Size(895, 588)
        '
        'PANEL_GRID
        '
        Me.PANEL_GRID.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PANEL_GRID.Appearance.Options.UseBackColor = True
        Me.PANEL_GRID.Controls.Add(Me.DGV)
        Me.PANEL_GRID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PANEL_GRID.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_GRID.Name = "PANEL_GRID"
        Me.PANEL_GRID.Size = New System.Drawing.Size(895, 588)
        Me.PANEL_GRID.TabIndex = 42
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightYellow
        Me.DGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.LightYellow
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Brown
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV.ColumnHeadersHeight = 35
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Classfees, Me.Description, Me.Openingbalance, Me.Amount, Me.Discount, Me.ReasonofDiscount, Me.Penaltyamount, Me.Paid, Me.Balance, Me.StartDate, Me.LastDate})
        Me.DGV.ContextMenuStrip = Me.cms
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV.DefaultCellStyle = DataGridViewCellStyle11
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.GridColor = System.Drawing.Color.SteelBlue
        Me.DGV.Location = New System.Drawing.Point(2, 2)
        Me.DGV.Name = "DGV"
        Me.DGV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DGV.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.LightYellow
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DGV.RowHeadersWidth = 45
        Me.DGV.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.Azure
        Me.DGV.RowsDefaultCellStyle = DataGridViewCellStyle14
        Me.DGV.RowTemplate.Height = 30
        Me.DGV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV.Size = New System.Drawing.Size(891, 584)
        Me.DGV.TabIndex = 0
        '
        'Classfees
        '
        Me.Classfees.FillWeight = 300.0!
        Me.Classfees.HeaderText = "Classfees"
        Me.Classfees.Name = "Classfees"
        Me.Classfees.ReadOnly = True
        Me.Classfees.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Description
        '
        Me.Description.FillWeight = 200.0!
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        Me.Description.ReadOnly = True
        Me.Description.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Openingbalance
        '
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Goldenrod
        Me.Openingbalance.DefaultCellStyle = DataGridViewCellStyle8
        Me.Openingbalance.FillWeight = 150.0!
        Me.Openingbalance.HeaderText = "Op.Balance"
        Me.Openingbalance.Name = "Openingbalance"
        '
        'Amount
        '
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        Me.Amount.ReadOnly = True
        Me.Amount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Discount
        '
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.Goldenrod
        Me.Discount.DefaultCellStyle = DataGridViewCellStyle9
        Me.Discount.HeaderText = "Disc"
        Me.Discount.Name = "Discount"
        Me.Discount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ReasonofDiscount
        '
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Goldenrod
        Me.ReasonofDiscount.DefaultCellStyle = DataGridViewCellStyle10
        Me.ReasonofDiscount.FillWeight = 200.0!
        Me.ReasonofDiscount.HeaderText = "Reasondisc."
        Me.ReasonofDiscount.Name = "ReasonofDiscount"
        Me.ReasonofDiscount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Penaltyamount
        '
        Me.Penaltyamount.HeaderText = "Penalty"
        Me.Penaltyamount.Name = "Penaltyamount"
        Me.Penaltyamount.ReadOnly = True
        Me.Penaltyamount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Paid
        '
        Me.Paid.HeaderText = "Paid"
        Me.Paid.Name = "Paid"
        Me.Paid.ReadOnly = True
        Me.Paid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Balance
        '
        Me.Balance.HeaderText = "Balance"
        Me.Balance.Name = "Balance"
        Me.Balance.ReadOnly = True
        Me.Balance.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StartDate
        '
        Me.StartDate.HeaderText = "StartDate"
        Me.StartDate.Name = "StartDate"
        Me.StartDate.ReadOnly = True
        Me.StartDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'LastDate
        '
        Me.LastDate.HeaderText = "LastDate"
        Me.LastDate.Name = "LastDate"
        Me.LastDate.ReadOnly = True
        Me.LastDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'cms
        '
        Me.cms.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator4, Me.BTNDelete, Me.ToolStripSeparator2, Me.AddIndividualFeesToolStripMenuItem})
        Me.cms.Name = "ContextMenuStrip1"
        Me.cms.Size = New System.Drawing.Size(178, 60)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(174, 6)
        '
        'BTNDelete
        '
        Me.BTNDelete.Name = "BTNDelete"
        Me.BTNDelete.Size = New System.Drawing.Size(177, 22)
        Me.BTNDelete.Text = "Delete"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(174, 6)
        '
        'AddIndividualFeesToolStripMenuItem
        '
        Me.AddIndividualFeesToolStripMenuItem.Name = "AddIndividualFeesToolStripMenuItem"
        Me.AddIndividualFeesToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.AddIndividualFeesToolStripMenuItem.Text = "Add Individual Fees"
        '
        'TR_TAB
        '
        Me.TR_TAB.Caption = "Transfer"
        Me.TR_TAB.Controls.Add(Me.PR10)
        Me.TR_TAB.Controls.Add(Me.PR11)
        Me.TR_TAB.Controls.Add(Me.PR12)
        Me.TR_TAB.Controls.Add(Me.PR8)
        Me.TR_TAB.Controls.Add(Me.PR7)
        Me.TR_TAB.Name = "TR_TAB"
        Me.TR_TAB.Size = New System.Drawing.Size(895, 588)
        '
        'PR10
        '
        Me.PR10.Appearance.BackColor = System.Drawing.Color.White
        Me.PR10.Appearance.Options.UseBackColor = True
        Me.PR10.Controls.Add(Me.Marksinfotxt)
        Me.PR10.Controls.Add(Me.Label47)
        Me.PR10.Controls.Add(Me.Coursedetails1txt)
        Me.PR10.Controls.Add(Me.Label68)
        Me.PR10.Controls.Add(Me.Course1txt)
        Me.PR10.Controls.Add(Me.Label52)
        Me.PR10.Controls.Add(Me.Label51)
        Me.PR10.Location = New System.Drawing.Point(13, 305)
        Me.PR10.Name = "PR10"
        Me.PR10.Padding = New System.Windows.Forms.Padding(3)
        Me.PR10.Size = New System.Drawing.Size(424, 109)
        Me.PR10.TabIndex = 4
        '
        'Marksinfotxt
        '
        Me.Marksinfotxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Marksinfotxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Marksinfotxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Marksinfotxt.Location = New System.Drawing.Point(83, 81)
        Me.Marksinfotxt.Name = "Marksinfotxt"
        Me.Marksinfotxt.Size = New System.Drawing.Size(328, 23)
        Me.Marksinfotxt.TabIndex = 72
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(5, 77)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(72, 27)
        Me.Label47.TabIndex = 73
        Me.Label47.Text = "Marks"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Coursedetails1txt
        '
        Me.Coursedetails1txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Coursedetails1txt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Coursedetails1txt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Coursedetails1txt.Location = New System.Drawing.Point(84, 51)
        Me.Coursedetails1txt.Name = "Coursedetails1txt"
        Me.Coursedetails1txt.Size = New System.Drawing.Size(327, 23)
        Me.Coursedetails1txt.TabIndex = 1
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.LightGreen
        Me.Label68.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(5, 5)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(414, 15)
        Me.Label68.TabIndex = 15
        Me.Label68.Text = "Last Studied School Information"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Course1txt
        '
        Me.Course1txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Course1txt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Course1txt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Course1txt.Location = New System.Drawing.Point(84, 23)
        Me.Course1txt.Name = "Course1txt"
        Me.Course1txt.Size = New System.Drawing.Size(327, 23)
        Me.Course1txt.TabIndex = 0
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label52.Location = New System.Drawing.Point(4, 21)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(65, 27)
        Me.Label52.TabIndex = 69
        Me.Label52.Text = "Course"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label51.Location = New System.Drawing.Point(4, 49)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(66, 23)
        Me.Label51.TabIndex = 71
        Me.Label51.Text = "Institute"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PR11
        '
        Me.PR11.Appearance.BackColor = System.Drawing.Color.White
        Me.PR11.Appearance.Options.UseBackColor = True
        Me.PR11.Controls.Add(Me.Generaltxt)
        Me.PR11.Controls.Add(Me.Label66)
        Me.PR11.Controls.Add(Me.Label42)
        Me.PR11.Controls.Add(Me.Vocationaltxt)
        Me.PR11.Controls.Add(Me.Label48)
        Me.PR11.Location = New System.Drawing.Point(13, 184)
        Me.PR11.Name = "PR11"
        Me.PR11.Padding = New System.Windows.Forms.Padding(3)
        Me.PR11.Size = New System.Drawing.Size(424, 116)
        Me.PR11.TabIndex = 2
        '
        'Generaltxt
        '
        Me.Generaltxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Generaltxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Generaltxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Generaltxt.Location = New System.Drawing.Point(82, 26)
        Me.Generaltxt.Name = "Generaltxt"
        Me.Generaltxt.Size = New System.Drawing.Size(328, 23)
        Me.Generaltxt.TabIndex = 0
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.LightGreen
        Me.Label66.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(5, 5)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(414, 15)
        Me.Label66.TabIndex = 15
        Me.Label66.Text = "Higher Secondary Information"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label42.Location = New System.Drawing.Point(-1, 25)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(75, 23)
        Me.Label42.TabIndex = 82
        Me.Label42.Text = "If General"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Vocationaltxt
        '
        Me.Vocationaltxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Vocationaltxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vocationaltxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Vocationaltxt.Location = New System.Drawing.Point(82, 56)
        Me.Vocationaltxt.Name = "Vocationaltxt"
        Me.Vocationaltxt.Size = New System.Drawing.Size(328, 23)
        Me.Vocationaltxt.TabIndex = 1
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label48.Location = New System.Drawing.Point(-1, 52)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(93, 23)
        Me.Label48.TabIndex = 85
        Me.Label48.Text = "If Vocational"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PR12
        '
        Me.PR12.Appearance.BackColor = System.Drawing.Color.White
        Me.PR12.Appearance.Options.UseBackColor = True
        Me.PR12.Controls.Add(Me.Label70)
        Me.PR12.Controls.Add(Me.Registernotxt)
        Me.PR12.Controls.Add(Me.Label49)
        Me.PR12.Controls.Add(Me.CertificateNotxt)
        Me.PR12.Controls.Add(Me.TMRCodeNotxt)
        Me.PR12.Controls.Add(Me.Label55)
        Me.PR12.Controls.Add(Me.Label50)
        Me.PR12.Location = New System.Drawing.Point(443, 186)
        Me.PR12.Name = "PR12"
        Me.PR12.Padding = New System.Windows.Forms.Padding(3)
        Me.PR12.Size = New System.Drawing.Size(444, 113)
        Me.PR12.TabIndex = 3
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.LightGreen
        Me.Label70.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(5, 5)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(434, 15)
        Me.Label70.TabIndex = 15
        Me.Label70.Text = "Marksheet Information"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Registernotxt
        '
        Me.Registernotxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Registernotxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Registernotxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Registernotxt.Location = New System.Drawing.Point(85, 22)
        Me.Registernotxt.Name = "Registernotxt"
        Me.Registernotxt.Size = New System.Drawing.Size(346, 23)
        Me.Registernotxt.TabIndex = 0
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label49.Location = New System.Drawing.Point(3, 21)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(47, 13)
        Me.Label49.TabIndex = 87
        Me.Label49.Text = "Register"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CertificateNotxt
        '
        Me.CertificateNotxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CertificateNotxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CertificateNotxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.CertificateNotxt.Location = New System.Drawing.Point(85, 51)
        Me.CertificateNotxt.Name = "CertificateNotxt"
        Me.CertificateNotxt.Size = New System.Drawing.Size(346, 23)
        Me.CertificateNotxt.TabIndex = 1
        '
        'TMRCodeNotxt
        '
        Me.TMRCodeNotxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TMRCodeNotxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TMRCodeNotxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.TMRCodeNotxt.Location = New System.Drawing.Point(85, 80)
        Me.TMRCodeNotxt.Name = "TMRCodeNotxt"
        Me.TMRCodeNotxt.Size = New System.Drawing.Size(346, 23)
        Me.TMRCodeNotxt.TabIndex = 2
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label55.Location = New System.Drawing.Point(3, 50)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(45, 13)
        Me.Label55.TabIndex = 91
        Me.Label55.Text = "Cert.No"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label50.Location = New System.Drawing.Point(3, 79)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(36, 13)
        Me.Label50.TabIndex = 89
        Me.Label50.Text = "T.M.R"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PR8
        '
        Me.PR8.Appearance.BackColor = System.Drawing.Color.White
        Me.PR8.Appearance.Options.UseBackColor = True
        Me.PR8.Controls.Add(Me.Releavedatetxt)
        Me.PR8.Controls.Add(Me.TCAppliedtxt)
        Me.PR8.Controls.Add(Me.TCIssuedtxt)
        Me.PR8.Controls.Add(Me.Releaveclasstxt)
        Me.PR8.Controls.Add(Me.Label32)
        Me.PR8.Controls.Add(Me.Promotetxt)
        Me.PR8.Controls.Add(Me.Label57)
        Me.PR8.Controls.Add(Me.Label27)
        Me.PR8.Controls.Add(Me.Label33)
        Me.PR8.Controls.Add(Me.Label34)
        Me.PR8.Controls.Add(Me.Label31)
        Me.PR8.Location = New System.Drawing.Point(443, 7)
        Me.PR8.Name = "PR8"
        Me.PR8.Padding = New System.Windows.Forms.Padding(3)
        Me.PR8.Size = New System.Drawing.Size(441, 173)
        Me.PR8.TabIndex = 1
        '
        'Releavedatetxt
        '
        Me.Releavedatetxt.BackColor = System.Drawing.Color.White
        Me.Releavedatetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Releavedatetxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Releavedatetxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Releavedatetxt.Location = New System.Drawing.Point(89, 54)
        Me.Releavedatetxt.Name = "Releavedatetxt"
        Me.Releavedatetxt.ReadOnly = True
        Me.Releavedatetxt.Size = New System.Drawing.Size(341, 23)
        Me.Releavedatetxt.TabIndex = 1
        '
        'TCAppliedtxt
        '
        Me.TCAppliedtxt.BackColor = System.Drawing.Color.White
        Me.TCAppliedtxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TCAppliedtxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCAppliedtxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.TCAppliedtxt.Location = New System.Drawing.Point(89, 85)
        Me.TCAppliedtxt.Name = "TCAppliedtxt"
        Me.TCAppliedtxt.ReadOnly = True
        Me.TCAppliedtxt.Size = New System.Drawing.Size(341, 23)
        Me.TCAppliedtxt.TabIndex = 2
        '
        'TCIssuedtxt
        '
        Me.TCIssuedtxt.BackColor = System.Drawing.Color.White
        Me.TCIssuedtxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TCIssuedtxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCIssuedtxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.TCIssuedtxt.Location = New System.Drawing.Point(89, 141)
        Me.TCIssuedtxt.Name = "TCIssuedtxt"
        Me.TCIssuedtxt.ReadOnly = True
        Me.TCIssuedtxt.Size = New System.Drawing.Size(341, 23)
        Me.TCIssuedtxt.TabIndex = 4
        '
        'Releaveclasstxt
        '
        Me.Releaveclasstxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Releaveclasstxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Releaveclasstxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Releaveclasstxt.Location = New System.Drawing.Point(89, 25)
        Me.Releaveclasstxt.Name = "Releaveclasstxt"
        Me.Releaveclasstxt.Size = New System.Drawing.Size(341, 23)
        Me.Releaveclasstxt.TabIndex = 0
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label32.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label32.Location = New System.Drawing.Point(3, 90)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(58, 13)
        Me.Label32.TabIndex = 46
        Me.Label32.Text = "TC Applied"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Promotetxt
        '
        Me.Promotetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Promotetxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Promotetxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Promotetxt.Location = New System.Drawing.Point(89, 114)
        Me.Promotetxt.Name = "Promotetxt"
        Me.Promotetxt.Size = New System.Drawing.Size(341, 23)
        Me.Promotetxt.TabIndex = 3
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.LightGreen
        Me.Label57.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(5, 5)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(431, 15)
        Me.Label57.TabIndex = 15
        Me.Label57.Text = "Transfer Information"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label27.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label27.Location = New System.Drawing.Point(3, 59)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(58, 13)
        Me.Label27.TabIndex = 45
        Me.Label27.Text = "Rel. Date*"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label33.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label33.Location = New System.Drawing.Point(3, 146)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(55, 13)
        Me.Label33.TabIndex = 48
        Me.Label33.Text = "TC Issued"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label34.Location = New System.Drawing.Point(3, 118)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(47, 13)
        Me.Label34.TabIndex = 50
        Me.Label34.Text = "Promote"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(1, 30)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(74, 13)
        Me.Label31.TabIndex = 43
        Me.Label31.Text = "Releave Class"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PR7
        '
        Me.PR7.Appearance.BackColor = System.Drawing.Color.White
        Me.PR7.Appearance.Options.UseBackColor = True
        Me.PR7.Controls.Add(Me.Label65)
        Me.PR7.Controls.Add(Me.Conducttxt)
        Me.PR7.Controls.Add(Me.Label46)
        Me.PR7.Controls.Add(Me.Label30)
        Me.PR7.Controls.Add(Me.Label43)
        Me.PR7.Controls.Add(Me.Mediumtxt)
        Me.PR7.Controls.Add(Me.Label44)
        Me.PR7.Controls.Add(Me.Medicalinspectiontxt)
        Me.PR7.Controls.Add(Me.Firstlanguagetxt)
        Me.PR7.Controls.Add(Me.Scholarshiptxt)
        Me.PR7.Controls.Add(Me.Label45)
        Me.PR7.Location = New System.Drawing.Point(12, 7)
        Me.PR7.Name = "PR7"
        Me.PR7.Padding = New System.Windows.Forms.Padding(3)
        Me.PR7.Size = New System.Drawing.Size(423, 170)
        Me.PR7.TabIndex = 0
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.LightGreen
        Me.Label65.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(5, 5)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(413, 15)
        Me.Label65.TabIndex = 15
        Me.Label65.Text = "Conduct Information"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Conducttxt
        '
        Me.Conducttxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Conducttxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Conducttxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Conducttxt.Location = New System.Drawing.Point(85, 21)
        Me.Conducttxt.Name = "Conducttxt"
        Me.Conducttxt.Size = New System.Drawing.Size(324, 23)
        Me.Conducttxt.TabIndex = 0
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label46.Location = New System.Drawing.Point(0, 112)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(43, 13)
        Me.Label46.TabIndex = 58
        Me.Label46.Text = "Medium"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label30.Location = New System.Drawing.Point(0, 25)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(47, 13)
        Me.Label30.TabIndex = 39
        Me.Label30.Text = "Conduct"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label43.Location = New System.Drawing.Point(0, 80)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(61, 13)
        Me.Label43.TabIndex = 52
        Me.Label43.Text = "Scholarship"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Mediumtxt
        '
        Me.Mediumtxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Mediumtxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mediumtxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Mediumtxt.Location = New System.Drawing.Point(85, 109)
        Me.Mediumtxt.Name = "Mediumtxt"
        Me.Mediumtxt.Size = New System.Drawing.Size(325, 23)
        Me.Mediumtxt.TabIndex = 3
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label44.Location = New System.Drawing.Point(0, 142)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(50, 13)
        Me.Label44.TabIndex = 54
        Me.Label44.Text = "Medical.."
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Medicalinspectiontxt
        '
        Me.Medicalinspectiontxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Medicalinspectiontxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Medicalinspectiontxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Medicalinspectiontxt.Location = New System.Drawing.Point(85, 139)
        Me.Medicalinspectiontxt.Name = "Medicalinspectiontxt"
        Me.Medicalinspectiontxt.Size = New System.Drawing.Size(325, 23)
        Me.Medicalinspectiontxt.TabIndex = 4
        '
        'Firstlanguagetxt
        '
        Me.Firstlanguagetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Firstlanguagetxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Firstlanguagetxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Firstlanguagetxt.Location = New System.Drawing.Point(85, 50)
        Me.Firstlanguagetxt.Name = "Firstlanguagetxt"
        Me.Firstlanguagetxt.Size = New System.Drawing.Size(325, 23)
        Me.Firstlanguagetxt.TabIndex = 1
        '
        'Scholarshiptxt
        '
        Me.Scholarshiptxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Scholarshiptxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Scholarshiptxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Scholarshiptxt.Location = New System.Drawing.Point(85, 79)
        Me.Scholarshiptxt.Name = "Scholarshiptxt"
        Me.Scholarshiptxt.Size = New System.Drawing.Size(325, 23)
        Me.Scholarshiptxt.TabIndex = 2
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label45.Location = New System.Drawing.Point(0, 53)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(72, 13)
        Me.Label45.TabIndex = 56
        Me.Label45.Text = "1st Language"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SerialNO
        '
        Me.SerialNO.BackColor = System.Drawing.Color.Transparent
        Me.SerialNO.Dock = System.Windows.Forms.DockStyle.Left
        Me.SerialNO.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SerialNO.ForeColor = System.Drawing.Color.Black
        Me.SerialNO.Location = New System.Drawing.Point(2, 2)
        Me.SerialNO.Name = "SerialNO"
        Me.SerialNO.Size = New System.Drawing.Size(60, 27)
        Me.SerialNO.TabIndex = 11
        Me.SerialNO.Text = "S.No"
        Me.SerialNO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.LightGreen
        Me.Label73.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(62, 2)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(2, 27)
        Me.Label73.TabIndex = 30
        Me.Label73.Text = "0"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LID
        '
        Me.LID.BackColor = System.Drawing.Color.Transparent
        Me.LID.Dock = System.Windows.Forms.DockStyle.Left
        Me.LID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LID.ForeColor = System.Drawing.Color.Black
        Me.LID.Location = New System.Drawing.Point(64, 2)
        Me.LID.Name = "LID"
        Me.LID.Size = New System.Drawing.Size(75, 27)
        Me.LID.TabIndex = 33
        Me.LID.Text = "0"
        Me.LID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.LightGreen
        Me.Label75.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label75.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(139, 2)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(2, 27)
        Me.Label75.TabIndex = 34
        Me.Label75.Text = "0"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LClass
        '
        Me.LClass.BackColor = System.Drawing.Color.Transparent
        Me.LClass.Dock = System.Windows.Forms.DockStyle.Left
        Me.LClass.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LClass.ForeColor = System.Drawing.Color.Black
        Me.LClass.Location = New System.Drawing.Point(141, 2)
        Me.LClass.Name = "LClass"
        Me.LClass.Size = New System.Drawing.Size(116, 27)
        Me.LClass.TabIndex = 35
        Me.LClass.Text = "Class"
        Me.LClass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.LightGreen
        Me.Label74.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(257, 2)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(2, 27)
        Me.Label74.TabIndex = 36
        Me.Label74.Text = "0"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LSection
        '
        Me.LSection.BackColor = System.Drawing.Color.Transparent
        Me.LSection.Dock = System.Windows.Forms.DockStyle.Left
        Me.LSection.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LSection.ForeColor = System.Drawing.Color.Black
        Me.LSection.Location = New System.Drawing.Point(259, 2)
        Me.LSection.Name = "LSection"
        Me.LSection.Size = New System.Drawing.Size(96, 27)
        Me.LSection.TabIndex = 37
        Me.LSection.Text = "Section"
        Me.LSection.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.LightGreen
        Me.Label54.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(355, 2)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(2, 27)
        Me.Label54.TabIndex = 38
        Me.Label54.Text = "0"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTNOk
        '
        Me.BTNOk.BackColor = System.Drawing.Color.DarkGreen
        Me.BTNOk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BTNOk.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNOk.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTNOk.ForeColor = System.Drawing.Color.DeepPink
        Me.BTNOk.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BTNOk.LinkColor = System.Drawing.Color.White
        Me.BTNOk.Location = New System.Drawing.Point(811, 2)
        Me.BTNOk.Name = "BTNOk"
        Me.BTNOk.Size = New System.Drawing.Size(100, 27)
        Me.BTNOk.TabIndex = 39
        Me.BTNOk.TabStop = True
        Me.BTNOk.Text = "Save"
        Me.BTNOk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel9
        '
        Me.LinkLabel9.BackColor = System.Drawing.Color.Red
        Me.LinkLabel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkLabel9.Dock = System.Windows.Forms.DockStyle.Right
        Me.LinkLabel9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LinkLabel9.ForeColor = System.Drawing.Color.DeepPink
        Me.LinkLabel9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkLabel9.LinkColor = System.Drawing.Color.White
        Me.LinkLabel9.Location = New System.Drawing.Point(711, 2)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(100, 27)
        Me.LinkLabel9.TabIndex = 41
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "Delete"
        Me.LinkLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Accademicyeartxt
        '
        Me.Accademicyeartxt.BackColor = System.Drawing.Color.Transparent
        Me.Accademicyeartxt.Dock = System.Windows.Forms.DockStyle.Right
        Me.Accademicyeartxt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Accademicyeartxt.ForeColor = System.Drawing.Color.Black
        Me.Accademicyeartxt.Location = New System.Drawing.Point(610, 2)
        Me.Accademicyeartxt.Name = "Accademicyeartxt"
        Me.Accademicyeartxt.Size = New System.Drawing.Size(101, 27)
        Me.Accademicyeartxt.TabIndex = 42
        Me.Accademicyeartxt.Text = "Accademic"
        Me.Accademicyeartxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PR1
        '
        Me.PR1.Controls.Add(Me.Label71)
        Me.PR1.Controls.Add(Me.Label72)
        Me.PR1.Controls.Add(Me.Accademicyeartxt)
        Me.PR1.Controls.Add(Me.LinkLabel9)
        Me.PR1.Controls.Add(Me.BTNOk)
        Me.PR1.Controls.Add(Me.Label54)
        Me.PR1.Controls.Add(Me.LSection)
        Me.PR1.Controls.Add(Me.Label74)
        Me.PR1.Controls.Add(Me.LClass)
        Me.PR1.Controls.Add(Me.Label75)
        Me.PR1.Controls.Add(Me.LID)
        Me.PR1.Controls.Add(Me.Label73)
        Me.PR1.Controls.Add(Me.SerialNO)
        Me.PR1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PR1.Location = New System.Drawing.Point(10, 5)
        Me.PR1.Name = "PR1"
        Me.PR1.Size = New System.Drawing.Size(913, 31)
        Me.PR1.TabIndex = 10
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.LightGreen
        Me.Label71.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(606, 2)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(2, 27)
        Me.Label71.TabIndex = 45
        Me.Label71.Text = "0"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.LightGreen
        Me.Label72.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(608, 2)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(2, 27)
        Me.Label72.TabIndex = 43
        Me.Label72.Text = "0"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.FillWeight = 300.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Classfees"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 178
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 121
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 61
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Goldenrod
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn4.HeaderText = "Disc"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 61
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Goldenrod
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn5.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Reasondisc."
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 120
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Penalty"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn6.Width = 60
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Paid"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Width = 61
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Width = 61
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "StartDate"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Width = 61
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "LastDate"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn10.Width = 62
        '
        'Gendertxt
        '
        Me.Gendertxt.AutoCompleteCustomSource.AddRange(New String() {"MALE", "FEMALE", "TRANSGENDER"})
        Me.Gendertxt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Gendertxt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Gendertxt.BackColor = System.Drawing.Color.White
        Me.Gendertxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Gendertxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gendertxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Gendertxt.Location = New System.Drawing.Point(62, 20)
        Me.Gendertxt.Name = "Gendertxt"
        Me.Gendertxt.ReadOnly = True
        Me.Gendertxt.Size = New System.Drawing.Size(250, 23)
        Me.Gendertxt.TabIndex = 0
        '
        'frmSTUDENT_DATA_NEW
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(933, 679)
        Me.Controls.Add(Me.T_TAB)
        Me.Controls.Add(Me.PR1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSTUDENT_DATA_NEW"
        Me.Padding = New System.Windows.Forms.Padding(10, 5, 10, 10)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Student Data"
        Me.TableLayoutPanel6.ResumeLayout(False)
        CType(Me.Panel16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.Panel17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.Panel18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        CType(Me.Panel19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        CType(Me.Panel20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        CType(Me.Panel21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        CType(Me.Panel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T_TAB.ResumeLayout(False)
        Me.ST_TAB.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PR4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PR4.ResumeLayout(False)
        Me.PR4.PerformLayout()
        CType(Me.PR9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PR9.ResumeLayout(False)
        Me.PR9.PerformLayout()
        CType(Me.PR6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PR6.ResumeLayout(False)
        Me.PR6.PerformLayout()
        CType(Me.PR5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PR5.ResumeLayout(False)
        Me.PR5.PerformLayout()
        CType(Me.Panel7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        CType(Me.TImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PR3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PR3.ResumeLayout(False)
        Me.PR3.PerformLayout()
        CType(Me.PR2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PR2.ResumeLayout(False)
        Me.PR2.PerformLayout()
        Me.FE_TAB.ResumeLayout(False)
        CType(Me.PANEL_GRID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PANEL_GRID.ResumeLayout(False)
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cms.ResumeLayout(False)
        Me.TR_TAB.ResumeLayout(False)
        CType(Me.PR10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PR10.ResumeLayout(False)
        Me.PR10.PerformLayout()
        CType(Me.PR11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PR11.ResumeLayout(False)
        Me.PR11.PerformLayout()
        CType(Me.PR12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PR12.ResumeLayout(False)
        Me.PR12.PerformLayout()
        CType(Me.PR8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PR8.ResumeLayout(False)
        Me.PR8.PerformLayout()
        CType(Me.PR7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PR7.ResumeLayout(False)
        Me.PR7.PerformLayout()
        CType(Me.PR1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PR1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
