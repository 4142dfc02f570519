Partial Class frmSTUDENT_Enquiry
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.PR13 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.Mediumtxt = New System.Windows.Forms.TextBox()
        Me.BTNOk = New System.Windows.Forms.LinkLabel()
        Me.BTNCancel = New System.Windows.Forms.LinkLabel()
        Me.Identity2Markstxt = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Othertransporttxt = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Citytxt = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Religiontxt = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Subcastetxt = New System.Windows.Forms.TextBox()
        Me.Castetxt = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Identity1Markstxt = New System.Windows.Forms.TextBox()
        Me.Physicalstatustxt = New System.Windows.Forms.TextBox()
        Me.MailIDTxt = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Permanentaddresstxt = New System.Windows.Forms.TextBox()
        Me.PerAddress = New System.Windows.Forms.Label()
        Me.Presentaddresstxt = New System.Windows.Forms.TextBox()
        Me.DOBTxt = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Motherdetailstxt = New System.Windows.Forms.TextBox()
        Me.Mothertxt = New System.Windows.Forms.TextBox()
        Me.Fatherdetailstxt = New System.Windows.Forms.TextBox()
        Me.Bloodtxt = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Phonetxt = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.hostelroomtxt = New System.Windows.Forms.TextBox()
        Me.hostelchk = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.AdmissionClass = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.busroutetxt = New System.Windows.Forms.TextBox()
        Me.buschk = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Gendertxt = New System.Windows.Forms.TextBox()
        Me.ADatetxt = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Nametxt = New System.Windows.Forms.TextBox()
        Me.Admissiontxt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PR1 = New System.Windows.Forms.Panel()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.LClass = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.LID = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.StudentTypetxt = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.LSection = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Accademicyeartxt = New System.Windows.Forms.Label()
        Me.SerialNO = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PR2 = New System.Windows.Forms.Panel()
        Me.Releavedatetxt = New System.Windows.Forms.TextBox()
        Me.EMIStxt = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.aadhartxt = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Tamilnametxt = New Tamiltxt()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PR3 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Whatsapptxt = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.TImage = New System.Windows.Forms.PictureBox()
        Me.PR4 = New System.Windows.Forms.Panel()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.PR6 = New System.Windows.Forms.Panel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.PR5 = New System.Windows.Forms.Panel()
        Me.Fathertxt = New System.Windows.Forms.TextBox()
        Me.Incometxt = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Studytxt = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Course1txt = New System.Windows.Forms.TextBox()
        Me.Coursedetails1txt = New System.Windows.Forms.TextBox()
        Me.PR10 = New System.Windows.Forms.Panel()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.PR = New System.Windows.Forms.Panel()
        Me.PR13.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.PR1.SuspendLayout()
        Me.PR2.SuspendLayout()
        Me.PR3.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.TImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PR4.SuspendLayout()
        Me.PR6.SuspendLayout()
        Me.PR5.SuspendLayout()
        Me.PR10.SuspendLayout()
        Me.PR.SuspendLayout()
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
        'PR13
        '
        Me.PR13.BackColor = System.Drawing.Color.White
        Me.PR13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PR13.Controls.Add(Me.Label46)
        Me.PR13.Controls.Add(Me.LinkLabel9)
        Me.PR13.Controls.Add(Me.Mediumtxt)
        Me.PR13.Controls.Add(Me.BTNOk)
        Me.PR13.Controls.Add(Me.BTNCancel)
        Me.PR13.Location = New System.Drawing.Point(324, 462)
        Me.PR13.Name = "PR13"
        Me.PR13.Size = New System.Drawing.Size(535, 24)
        Me.PR13.TabIndex = 7
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label46.Location = New System.Drawing.Point(4, 5)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(43, 13)
        Me.Label46.TabIndex = 60
        Me.Label46.Text = "Medium"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel9
        '
        Me.LinkLabel9.BackColor = System.Drawing.Color.Red
        Me.LinkLabel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkLabel9.Dock = System.Windows.Forms.DockStyle.Right
        Me.LinkLabel9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel9.ForeColor = System.Drawing.Color.DeepPink
        Me.LinkLabel9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkLabel9.LinkColor = System.Drawing.Color.White
        Me.LinkLabel9.Location = New System.Drawing.Point(235, 0)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(100, 24)
        Me.LinkLabel9.TabIndex = 4
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "Delete"
        Me.LinkLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mediumtxt
        '
        Me.Mediumtxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Mediumtxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mediumtxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Mediumtxt.Location = New System.Drawing.Point(65, 0)
        Me.Mediumtxt.Name = "Mediumtxt"
        Me.Mediumtxt.Size = New System.Drawing.Size(167, 23)
        Me.Mediumtxt.TabIndex = 0
        '
        'BTNOk
        '
        Me.BTNOk.BackColor = System.Drawing.Color.DarkGreen
        Me.BTNOk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BTNOk.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNOk.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNOk.ForeColor = System.Drawing.Color.DeepPink
        Me.BTNOk.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BTNOk.LinkColor = System.Drawing.Color.White
        Me.BTNOk.Location = New System.Drawing.Point(335, 0)
        Me.BTNOk.Name = "BTNOk"
        Me.BTNOk.Size = New System.Drawing.Size(100, 24)
        Me.BTNOk.TabIndex = 0
        Me.BTNOk.TabStop = True
        Me.BTNOk.Text = "Save"
        Me.BTNOk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTNCancel
        '
        Me.BTNCancel.BackColor = System.Drawing.Color.Brown
        Me.BTNCancel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BTNCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNCancel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNCancel.ForeColor = System.Drawing.Color.DeepPink
        Me.BTNCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BTNCancel.LinkColor = System.Drawing.Color.White
        Me.BTNCancel.Location = New System.Drawing.Point(435, 0)
        Me.BTNCancel.Name = "BTNCancel"
        Me.BTNCancel.Size = New System.Drawing.Size(100, 24)
        Me.BTNCancel.TabIndex = 2
        Me.BTNCancel.TabStop = True
        Me.BTNCancel.Text = "Cancel"
        Me.BTNCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Identity2Markstxt
        '
        Me.Identity2Markstxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Identity2Markstxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Identity2Markstxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Identity2Markstxt.Location = New System.Drawing.Point(62, 140)
        Me.Identity2Markstxt.Name = "Identity2Markstxt"
        Me.Identity2Markstxt.Size = New System.Drawing.Size(250, 23)
        Me.Identity2Markstxt.TabIndex = 5
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(2, 138)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(90, 23)
        Me.Label38.TabIndex = 80
        Me.Label38.Text = "Ide.Marks"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Othertransporttxt
        '
        Me.Othertransporttxt.AutoCompleteCustomSource.AddRange(New String() {"AUTO", "VAN", "CYCLE", "PARENTS"})
        Me.Othertransporttxt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Othertransporttxt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Othertransporttxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Othertransporttxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Othertransporttxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Othertransporttxt.Location = New System.Drawing.Point(71, 116)
        Me.Othertransporttxt.Name = "Othertransporttxt"
        Me.Othertransporttxt.Size = New System.Drawing.Size(239, 23)
        Me.Othertransporttxt.TabIndex = 4
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label28.Location = New System.Drawing.Point(0, 109)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(97, 35)
        Me.Label28.TabIndex = 78
        Me.Label28.Text = "Transport"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Citytxt
        '
        Me.Citytxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Citytxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Citytxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Citytxt.Location = New System.Drawing.Point(102, 19)
        Me.Citytxt.Name = "Citytxt"
        Me.Citytxt.Size = New System.Drawing.Size(200, 23)
        Me.Citytxt.TabIndex = 0
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label20.Location = New System.Drawing.Point(1, 22)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(26, 13)
        Me.Label20.TabIndex = 77
        Me.Label20.Text = "City"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Religiontxt.Location = New System.Drawing.Point(62, 68)
        Me.Religiontxt.Name = "Religiontxt"
        Me.Religiontxt.ReadOnly = True
        Me.Religiontxt.Size = New System.Drawing.Size(250, 23)
        Me.Religiontxt.TabIndex = 2
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label41.Location = New System.Drawing.Point(3, 44)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(58, 21)
        Me.Label41.TabIndex = 38
        Me.Label41.Text = "Sub "
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label25.Location = New System.Drawing.Point(2, 65)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(72, 23)
        Me.Label25.TabIndex = 14
        Me.Label25.Text = "Religion*"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Subcastetxt
        '
        Me.Subcastetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Subcastetxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Subcastetxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Subcastetxt.Location = New System.Drawing.Point(62, 44)
        Me.Subcastetxt.Name = "Subcastetxt"
        Me.Subcastetxt.Size = New System.Drawing.Size(250, 23)
        Me.Subcastetxt.TabIndex = 1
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
        Me.Castetxt.Location = New System.Drawing.Point(62, 20)
        Me.Castetxt.Name = "Castetxt"
        Me.Castetxt.ReadOnly = True
        Me.Castetxt.Size = New System.Drawing.Size(250, 23)
        Me.Castetxt.TabIndex = 0
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label26.Location = New System.Drawing.Point(4, 20)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(62, 21)
        Me.Label26.TabIndex = 36
        Me.Label26.Text = "Caste"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Identity1Markstxt
        '
        Me.Identity1Markstxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Identity1Markstxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Identity1Markstxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Identity1Markstxt.Location = New System.Drawing.Point(62, 116)
        Me.Identity1Markstxt.Name = "Identity1Markstxt"
        Me.Identity1Markstxt.Size = New System.Drawing.Size(250, 23)
        Me.Identity1Markstxt.TabIndex = 4
        '
        'Physicalstatustxt
        '
        Me.Physicalstatustxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Physicalstatustxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Physicalstatustxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Physicalstatustxt.Location = New System.Drawing.Point(62, 92)
        Me.Physicalstatustxt.Name = "Physicalstatustxt"
        Me.Physicalstatustxt.Size = New System.Drawing.Size(250, 23)
        Me.Physicalstatustxt.TabIndex = 3
        '
        'MailIDTxt
        '
        Me.MailIDTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MailIDTxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MailIDTxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.MailIDTxt.Location = New System.Drawing.Point(71, 188)
        Me.MailIDTxt.Name = "MailIDTxt"
        Me.MailIDTxt.Size = New System.Drawing.Size(239, 23)
        Me.MailIDTxt.TabIndex = 7
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(3, 90)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(70, 23)
        Me.Label21.TabIndex = 14
        Me.Label21.Text = "Phyically"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label23.Location = New System.Drawing.Point(0, 187)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(66, 23)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "Mail ID"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Permanentaddresstxt
        '
        Me.Permanentaddresstxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Permanentaddresstxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Permanentaddresstxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Permanentaddresstxt.Location = New System.Drawing.Point(102, 115)
        Me.Permanentaddresstxt.Name = "Permanentaddresstxt"
        Me.Permanentaddresstxt.Size = New System.Drawing.Size(431, 23)
        Me.Permanentaddresstxt.TabIndex = 7
        '
        'PerAddress
        '
        Me.PerAddress.AutoSize = True
        Me.PerAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.PerAddress.Location = New System.Drawing.Point(3, 119)
        Me.PerAddress.Name = "PerAddress"
        Me.PerAddress.Size = New System.Drawing.Size(76, 13)
        Me.PerAddress.TabIndex = 14
        Me.PerAddress.Text = "Perm'nt Addr's"
        Me.PerAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Presentaddresstxt
        '
        Me.Presentaddresstxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Presentaddresstxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Presentaddresstxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Presentaddresstxt.Location = New System.Drawing.Point(102, 91)
        Me.Presentaddresstxt.Name = "Presentaddresstxt"
        Me.Presentaddresstxt.Size = New System.Drawing.Size(431, 23)
        Me.Presentaddresstxt.TabIndex = 6
        '
        'DOBTxt
        '
        Me.DOBTxt.BackColor = System.Drawing.Color.White
        Me.DOBTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DOBTxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOBTxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.DOBTxt.Location = New System.Drawing.Point(62, 44)
        Me.DOBTxt.Name = "DOBTxt"
        Me.DOBTxt.ReadOnly = True
        Me.DOBTxt.Size = New System.Drawing.Size(250, 23)
        Me.DOBTxt.TabIndex = 1
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label24.Location = New System.Drawing.Point(4, 44)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(63, 23)
        Me.Label24.TabIndex = 14
        Me.Label24.Text = "DOB*"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Motherdetailstxt
        '
        Me.Motherdetailstxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Motherdetailstxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Motherdetailstxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Motherdetailstxt.Location = New System.Drawing.Point(376, 67)
        Me.Motherdetailstxt.Name = "Motherdetailstxt"
        Me.Motherdetailstxt.Size = New System.Drawing.Size(157, 23)
        Me.Motherdetailstxt.TabIndex = 5
        '
        'Mothertxt
        '
        Me.Mothertxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Mothertxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mothertxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Mothertxt.Location = New System.Drawing.Point(102, 67)
        Me.Mothertxt.Name = "Mothertxt"
        Me.Mothertxt.Size = New System.Drawing.Size(200, 23)
        Me.Mothertxt.TabIndex = 4
        '
        'Fatherdetailstxt
        '
        Me.Fatherdetailstxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fatherdetailstxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fatherdetailstxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Fatherdetailstxt.Location = New System.Drawing.Point(376, 43)
        Me.Fatherdetailstxt.Name = "Fatherdetailstxt"
        Me.Fatherdetailstxt.Size = New System.Drawing.Size(157, 23)
        Me.Fatherdetailstxt.TabIndex = 3
        '
        'Bloodtxt
        '
        Me.Bloodtxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bloodtxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bloodtxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Bloodtxt.Location = New System.Drawing.Point(62, 68)
        Me.Bloodtxt.Name = "Bloodtxt"
        Me.Bloodtxt.Size = New System.Drawing.Size(250, 23)
        Me.Bloodtxt.TabIndex = 2
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label29.Location = New System.Drawing.Point(300, 48)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(61, 13)
        Me.Label29.TabIndex = 14
        Me.Label29.Text = "Occupation"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(4, 66)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(55, 27)
        Me.Label22.TabIndex = 14
        Me.Label22.Text = "Blood"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Phonetxt
        '
        Me.Phonetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Phonetxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Phonetxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Phonetxt.Location = New System.Drawing.Point(71, 140)
        Me.Phonetxt.Name = "Phonetxt"
        Me.Phonetxt.Size = New System.Drawing.Size(239, 23)
        Me.Phonetxt.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label7.Location = New System.Drawing.Point(0, 140)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 23)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Phone"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'hostelroomtxt
        '
        Me.hostelroomtxt.BackColor = System.Drawing.Color.White
        Me.hostelroomtxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hostelroomtxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hostelroomtxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.hostelroomtxt.Location = New System.Drawing.Point(71, 90)
        Me.hostelroomtxt.Name = "hostelroomtxt"
        Me.hostelroomtxt.ReadOnly = True
        Me.hostelroomtxt.Size = New System.Drawing.Size(239, 23)
        Me.hostelroomtxt.TabIndex = 2
        '
        'hostelchk
        '
        Me.hostelchk.AutoSize = True
        Me.hostelchk.Location = New System.Drawing.Point(71, 70)
        Me.hostelchk.Name = "hostelchk"
        Me.hostelchk.Size = New System.Drawing.Size(15, 14)
        Me.hostelchk.TabIndex = 19
        Me.hostelchk.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label10.Location = New System.Drawing.Point(0, 66)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(97, 23)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Hostel"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label39.Location = New System.Drawing.Point(-1, 67)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(68, 23)
        Me.Label39.TabIndex = 23
        Me.Label39.Text = "Tamil"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AdmissionClass
        '
        Me.AdmissionClass.AutoCompleteCustomSource.AddRange(New String() {"MALE", "FEMALE", "TRANSGENDER"})
        Me.AdmissionClass.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.AdmissionClass.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.AdmissionClass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AdmissionClass.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdmissionClass.ForeColor = System.Drawing.Color.DarkGreen
        Me.AdmissionClass.Location = New System.Drawing.Point(62, 117)
        Me.AdmissionClass.Name = "AdmissionClass"
        Me.AdmissionClass.Size = New System.Drawing.Size(250, 23)
        Me.AdmissionClass.TabIndex = 4
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label37.Location = New System.Drawing.Point(-1, 113)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(68, 22)
        Me.Label37.TabIndex = 19
        Me.Label37.Text = "Enq.Class"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'busroutetxt
        '
        Me.busroutetxt.BackColor = System.Drawing.Color.White
        Me.busroutetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.busroutetxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.busroutetxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.busroutetxt.Location = New System.Drawing.Point(71, 41)
        Me.busroutetxt.Name = "busroutetxt"
        Me.busroutetxt.ReadOnly = True
        Me.busroutetxt.Size = New System.Drawing.Size(239, 23)
        Me.busroutetxt.TabIndex = 0
        '
        'buschk
        '
        Me.buschk.AutoSize = True
        Me.buschk.Location = New System.Drawing.Point(71, 22)
        Me.buschk.Name = "buschk"
        Me.buschk.Size = New System.Drawing.Size(15, 14)
        Me.buschk.TabIndex = 16
        Me.buschk.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label8.Location = New System.Drawing.Point(90, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(151, 20)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "I need bus facility?"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'ADatetxt
        '
        Me.ADatetxt.BackColor = System.Drawing.Color.White
        Me.ADatetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ADatetxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADatetxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.ADatetxt.Location = New System.Drawing.Point(62, 93)
        Me.ADatetxt.Name = "ADatetxt"
        Me.ADatetxt.ReadOnly = True
        Me.ADatetxt.Size = New System.Drawing.Size(250, 23)
        Me.ADatetxt.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(4, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 23)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Gender*"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label4.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label4.Location = New System.Drawing.Point(-1, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 24)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Enq.Date*"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Nametxt
        '
        Me.Nametxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nametxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nametxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Nametxt.Location = New System.Drawing.Point(62, 45)
        Me.Nametxt.Name = "Nametxt"
        Me.Nametxt.Size = New System.Drawing.Size(250, 23)
        Me.Nametxt.TabIndex = 1
        '
        'Admissiontxt
        '
        Me.Admissiontxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Admissiontxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Admissiontxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Admissiontxt.Location = New System.Drawing.Point(62, 21)
        Me.Admissiontxt.Name = "Admissiontxt"
        Me.Admissiontxt.Size = New System.Drawing.Size(250, 23)
        Me.Admissiontxt.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label1.Location = New System.Drawing.Point(0, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 23)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label2.Location = New System.Drawing.Point(0, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 23)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Enq.No"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label40.Location = New System.Drawing.Point(299, 71)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(61, 13)
        Me.Label40.TabIndex = 29
        Me.Label40.Text = "Occupation"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label35.Location = New System.Drawing.Point(1, 69)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(78, 13)
        Me.Label35.TabIndex = 14
        Me.Label35.Text = "Mother's Name"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label18.Location = New System.Drawing.Point(2, 94)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(77, 13)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = "Present Addr's"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(2, 117)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 23)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "Ide.Marks"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.TextBox11.Location = New System.Drawing.Point(59, 0)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(135, 23)
        Me.TextBox11.TabIndex = 15
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label11.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 14)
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
        Me.TextBox12.Location = New System.Drawing.Point(59, 0)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(135, 23)
        Me.TextBox12.TabIndex = 15
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label12.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(0, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 14)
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
        Me.TextBox13.Location = New System.Drawing.Point(59, 0)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(709, 23)
        Me.TextBox13.TabIndex = 15
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label13.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(0, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 17)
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
        Me.TextBox14.Location = New System.Drawing.Point(59, 0)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(135, 23)
        Me.TextBox14.TabIndex = 15
        '
        'Label14
        '
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label14.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(0, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 14)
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
        Me.TextBox15.Location = New System.Drawing.Point(59, 0)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(135, 23)
        Me.TextBox15.TabIndex = 15
        '
        'Label15
        '
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label15.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(0, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(59, 14)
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
        Me.TextBox16.Location = New System.Drawing.Point(59, 0)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(709, 23)
        Me.TextBox16.TabIndex = 15
        '
        'Label16
        '
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label16.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(0, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(59, 17)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "Roll.No"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PR1
        '
        Me.PR1.BackColor = System.Drawing.Color.LightGreen
        Me.PR1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PR1.Controls.Add(Me.Label74)
        Me.PR1.Controls.Add(Me.LClass)
        Me.PR1.Controls.Add(Me.Label75)
        Me.PR1.Controls.Add(Me.LID)
        Me.PR1.Controls.Add(Me.Label73)
        Me.PR1.Controls.Add(Me.Label71)
        Me.PR1.Controls.Add(Me.StudentTypetxt)
        Me.PR1.Controls.Add(Me.Label72)
        Me.PR1.Controls.Add(Me.LSection)
        Me.PR1.Controls.Add(Me.Label69)
        Me.PR1.Controls.Add(Me.Label54)
        Me.PR1.Controls.Add(Me.Accademicyeartxt)
        Me.PR1.Controls.Add(Me.SerialNO)
        Me.PR1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PR1.Location = New System.Drawing.Point(10, 5)
        Me.PR1.Name = "PR1"
        Me.PR1.Padding = New System.Windows.Forms.Padding(5)
        Me.PR1.Size = New System.Drawing.Size(871, 31)
        Me.PR1.TabIndex = 10
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.White
        Me.Label74.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(324, 5)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(2, 21)
        Me.Label74.TabIndex = 36
        Me.Label74.Text = "0"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LClass
        '
        Me.LClass.BackColor = System.Drawing.Color.Transparent
        Me.LClass.Dock = System.Windows.Forms.DockStyle.Left
        Me.LClass.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LClass.ForeColor = System.Drawing.Color.Black
        Me.LClass.Location = New System.Drawing.Point(144, 5)
        Me.LClass.Name = "LClass"
        Me.LClass.Size = New System.Drawing.Size(180, 21)
        Me.LClass.TabIndex = 35
        Me.LClass.Text = "Class"
        Me.LClass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.White
        Me.Label75.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label75.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(142, 5)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(2, 21)
        Me.Label75.TabIndex = 34
        Me.Label75.Text = "0"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LID
        '
        Me.LID.BackColor = System.Drawing.Color.Transparent
        Me.LID.Dock = System.Windows.Forms.DockStyle.Left
        Me.LID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LID.ForeColor = System.Drawing.Color.Black
        Me.LID.Location = New System.Drawing.Point(67, 5)
        Me.LID.Name = "LID"
        Me.LID.Size = New System.Drawing.Size(75, 21)
        Me.LID.TabIndex = 33
        Me.LID.Text = "0"
        Me.LID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.White
        Me.Label73.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(65, 5)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(2, 21)
        Me.Label73.TabIndex = 30
        Me.Label73.Text = "0"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.White
        Me.Label71.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(497, 5)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(2, 21)
        Me.Label71.TabIndex = 29
        Me.Label71.Text = "0"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StudentTypetxt
        '
        Me.StudentTypetxt.BackColor = System.Drawing.Color.Transparent
        Me.StudentTypetxt.Dock = System.Windows.Forms.DockStyle.Right
        Me.StudentTypetxt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.StudentTypetxt.ForeColor = System.Drawing.Color.Black
        Me.StudentTypetxt.Location = New System.Drawing.Point(499, 5)
        Me.StudentTypetxt.Name = "StudentTypetxt"
        Me.StudentTypetxt.Size = New System.Drawing.Size(74, 21)
        Me.StudentTypetxt.TabIndex = 28
        Me.StudentTypetxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.White
        Me.Label72.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(573, 5)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(2, 21)
        Me.Label72.TabIndex = 27
        Me.Label72.Text = "0"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LSection
        '
        Me.LSection.BackColor = System.Drawing.Color.Transparent
        Me.LSection.Dock = System.Windows.Forms.DockStyle.Right
        Me.LSection.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LSection.ForeColor = System.Drawing.Color.Black
        Me.LSection.Location = New System.Drawing.Point(575, 5)
        Me.LSection.Name = "LSection"
        Me.LSection.Size = New System.Drawing.Size(165, 21)
        Me.LSection.TabIndex = 26
        Me.LSection.Text = "Section"
        Me.LSection.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.White
        Me.Label69.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(740, 5)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(2, 21)
        Me.Label69.TabIndex = 23
        Me.Label69.Text = "0"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(65, 5)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(677, 21)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "Studentdata"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Accademicyeartxt
        '
        Me.Accademicyeartxt.BackColor = System.Drawing.Color.Transparent
        Me.Accademicyeartxt.Dock = System.Windows.Forms.DockStyle.Right
        Me.Accademicyeartxt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Accademicyeartxt.ForeColor = System.Drawing.Color.Black
        Me.Accademicyeartxt.Location = New System.Drawing.Point(742, 5)
        Me.Accademicyeartxt.Name = "Accademicyeartxt"
        Me.Accademicyeartxt.Size = New System.Drawing.Size(124, 21)
        Me.Accademicyeartxt.TabIndex = 19
        Me.Accademicyeartxt.Text = "Accademic"
        Me.Accademicyeartxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SerialNO
        '
        Me.SerialNO.BackColor = System.Drawing.Color.Transparent
        Me.SerialNO.Dock = System.Windows.Forms.DockStyle.Left
        Me.SerialNO.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SerialNO.ForeColor = System.Drawing.Color.Black
        Me.SerialNO.Location = New System.Drawing.Point(5, 5)
        Me.SerialNO.Name = "SerialNO"
        Me.SerialNO.Size = New System.Drawing.Size(60, 21)
        Me.SerialNO.TabIndex = 11
        Me.SerialNO.Text = "S.No"
        Me.SerialNO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'Panel4
        '
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(10, 36)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(871, 5)
        Me.Panel4.TabIndex = 11
        '
        'PR2
        '
        Me.PR2.BackColor = System.Drawing.Color.Transparent
        Me.PR2.Controls.Add(Me.Releavedatetxt)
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
        Me.PR2.Controls.Add(Me.ADatetxt)
        Me.PR2.Controls.Add(Me.Label4)
        Me.PR2.Controls.Add(Me.AdmissionClass)
        Me.PR2.Controls.Add(Me.Label37)
        Me.PR2.Controls.Add(Me.Label61)
        Me.PR2.Controls.Add(Me.Label27)
        Me.PR2.Location = New System.Drawing.Point(6, 3)
        Me.PR2.Name = "PR2"
        Me.PR2.Padding = New System.Windows.Forms.Padding(3)
        Me.PR2.Size = New System.Drawing.Size(315, 218)
        Me.PR2.TabIndex = 1
        '
        'Releavedatetxt
        '
        Me.Releavedatetxt.BackColor = System.Drawing.Color.White
        Me.Releavedatetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Releavedatetxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Releavedatetxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Releavedatetxt.Location = New System.Drawing.Point(62, 141)
        Me.Releavedatetxt.Name = "Releavedatetxt"
        Me.Releavedatetxt.ReadOnly = True
        Me.Releavedatetxt.Size = New System.Drawing.Size(250, 23)
        Me.Releavedatetxt.TabIndex = 5
        '
        'EMIStxt
        '
        Me.EMIStxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EMIStxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMIStxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.EMIStxt.Location = New System.Drawing.Point(62, 190)
        Me.EMIStxt.Name = "EMIStxt"
        Me.EMIStxt.Size = New System.Drawing.Size(250, 23)
        Me.EMIStxt.TabIndex = 7
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label53.Location = New System.Drawing.Point(1, 189)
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
        Me.aadhartxt.Location = New System.Drawing.Point(62, 165)
        Me.aadhartxt.Name = "aadhartxt"
        Me.aadhartxt.Size = New System.Drawing.Size(250, 23)
        Me.aadhartxt.TabIndex = 6
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.LightGreen
        Me.Label58.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(3, 3)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(309, 15)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "Admission Information"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tamilnametxt
        '
        Me.Tamilnametxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tamilnametxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tamilnametxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Tamilnametxt.Location = New System.Drawing.Point(62, 69)
        Me.Tamilnametxt.Name = "Tamilnametxt"
        Me.Tamilnametxt.Size = New System.Drawing.Size(250, 23)
        Me.Tamilnametxt.TabIndex = 2
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label61.Location = New System.Drawing.Point(0, 162)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(77, 22)
        Me.Label61.TabIndex = 24
        Me.Label61.Text = "Aadhar"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label27.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label27.Location = New System.Drawing.Point(-2, 135)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(79, 27)
        Me.Label27.TabIndex = 97
        Me.Label27.Text = "Next Follow-Up*"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PR3
        '
        Me.PR3.BackColor = System.Drawing.Color.Transparent
        Me.PR3.Controls.Add(Me.Label6)
        Me.PR3.Controls.Add(Me.Whatsapptxt)
        Me.PR3.Controls.Add(Me.Phonetxt)
        Me.PR3.Controls.Add(Me.hostelroomtxt)
        Me.PR3.Controls.Add(Me.Label60)
        Me.PR3.Controls.Add(Me.MailIDTxt)
        Me.PR3.Controls.Add(Me.buschk)
        Me.PR3.Controls.Add(Me.Label8)
        Me.PR3.Controls.Add(Me.busroutetxt)
        Me.PR3.Controls.Add(Me.hostelchk)
        Me.PR3.Controls.Add(Me.Othertransporttxt)
        Me.PR3.Controls.Add(Me.Label9)
        Me.PR3.Controls.Add(Me.Label3)
        Me.PR3.Controls.Add(Me.Label59)
        Me.PR3.Controls.Add(Me.Label23)
        Me.PR3.Controls.Add(Me.Label10)
        Me.PR3.Controls.Add(Me.Label28)
        Me.PR3.Controls.Add(Me.Label7)
        Me.PR3.Controls.Add(Me.Label30)
        Me.PR3.Location = New System.Drawing.Point(324, 3)
        Me.PR3.Name = "PR3"
        Me.PR3.Padding = New System.Windows.Forms.Padding(3)
        Me.PR3.Size = New System.Drawing.Size(315, 218)
        Me.PR3.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label6.Location = New System.Drawing.Point(90, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(151, 20)
        Me.Label6.TabIndex = 83
        Me.Label6.Text = "I need bus facility?"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Whatsapptxt
        '
        Me.Whatsapptxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Whatsapptxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Whatsapptxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Whatsapptxt.Location = New System.Drawing.Point(71, 164)
        Me.Whatsapptxt.Name = "Whatsapptxt"
        Me.Whatsapptxt.Size = New System.Drawing.Size(239, 23)
        Me.Whatsapptxt.TabIndex = 6
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.LightGreen
        Me.Label60.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(3, 3)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(309, 15)
        Me.Label60.TabIndex = 15
        Me.Label60.Text = "Transport Information"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label9.Location = New System.Drawing.Point(0, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 23)
        Me.Label9.TabIndex = 82
        Me.Label9.Text = "Bus"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label3.Location = New System.Drawing.Point(0, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 23)
        Me.Label3.TabIndex = 81
        Me.Label3.Text = "Bus Stage"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label59.Location = New System.Drawing.Point(0, 164)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(97, 23)
        Me.Label59.TabIndex = 80
        Me.Label59.Text = "Whatsapp"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label30.Location = New System.Drawing.Point(0, 94)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(64, 13)
        Me.Label30.TabIndex = 84
        Me.Label30.Text = "Hostel Type"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Controls.Add(Me.TImage)
        Me.Panel7.Location = New System.Drawing.Point(642, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel7.Size = New System.Drawing.Size(217, 218)
        Me.Panel7.TabIndex = 14
        '
        'TImage
        '
        Me.TImage.BackgroundImage = My.Resources.Resources.Login
        Me.TImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TImage.Location = New System.Drawing.Point(3, 3)
        Me.TImage.Name = "TImage"
        Me.TImage.Size = New System.Drawing.Size(211, 212)
        Me.TImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TImage.TabIndex = 1
        Me.TImage.TabStop = False
        '
        'PR4
        '
        Me.PR4.BackColor = System.Drawing.Color.Transparent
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
        Me.PR4.Location = New System.Drawing.Point(6, 224)
        Me.PR4.Name = "PR4"
        Me.PR4.Padding = New System.Windows.Forms.Padding(3)
        Me.PR4.Size = New System.Drawing.Size(315, 166)
        Me.PR4.TabIndex = 3
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.LightGreen
        Me.Label62.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(3, 3)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(309, 15)
        Me.Label62.TabIndex = 15
        Me.Label62.Text = "Personal Information"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PR6
        '
        Me.PR6.BackColor = System.Drawing.Color.Transparent
        Me.PR6.Controls.Add(Me.Religiontxt)
        Me.PR6.Controls.Add(Me.Castetxt)
        Me.PR6.Controls.Add(Me.Label26)
        Me.PR6.Controls.Add(Me.Label56)
        Me.PR6.Controls.Add(Me.Label41)
        Me.PR6.Controls.Add(Me.Subcastetxt)
        Me.PR6.Controls.Add(Me.Label25)
        Me.PR6.Location = New System.Drawing.Point(6, 393)
        Me.PR6.Name = "PR6"
        Me.PR6.Padding = New System.Windows.Forms.Padding(3)
        Me.PR6.Size = New System.Drawing.Size(315, 93)
        Me.PR6.TabIndex = 5
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.LightGreen
        Me.Label56.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(3, 3)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(309, 15)
        Me.Label56.TabIndex = 15
        Me.Label56.Text = "Community Information"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PR5
        '
        Me.PR5.BackColor = System.Drawing.Color.Transparent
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
        Me.PR5.Location = New System.Drawing.Point(324, 224)
        Me.PR5.Name = "PR5"
        Me.PR5.Padding = New System.Windows.Forms.Padding(3)
        Me.PR5.Size = New System.Drawing.Size(536, 142)
        Me.PR5.TabIndex = 4
        '
        'Fathertxt
        '
        Me.Fathertxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fathertxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fathertxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Fathertxt.Location = New System.Drawing.Point(102, 43)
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
        Me.Incometxt.Location = New System.Drawing.Point(376, 19)
        Me.Incometxt.Name = "Incometxt"
        Me.Incometxt.Size = New System.Drawing.Size(157, 23)
        Me.Incometxt.TabIndex = 1
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.LightGreen
        Me.Label64.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(3, 3)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(530, 15)
        Me.Label64.TabIndex = 15
        Me.Label64.Text = "Parents Information"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label63.Location = New System.Drawing.Point(302, 27)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(42, 13)
        Me.Label63.TabIndex = 79
        Me.Label63.Text = "Income"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label36.Location = New System.Drawing.Point(1, 45)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(76, 13)
        Me.Label36.TabIndex = 81
        Me.Label36.Text = "Father's Name"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Studytxt
        '
        Me.Studytxt.AutoCompleteCustomSource.AddRange(New String() {"ORDINARY", "BRILLIANT", "SLOW LEARNER", "SPORTS"})
        Me.Studytxt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Studytxt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Studytxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Studytxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Studytxt.Location = New System.Drawing.Point(65, 70)
        Me.Studytxt.Name = "Studytxt"
        Me.Studytxt.Size = New System.Drawing.Size(467, 23)
        Me.Studytxt.TabIndex = 2
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label17.Location = New System.Drawing.Point(1, 68)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(63, 24)
        Me.Label17.TabIndex = 92
        Me.Label17.Text = "Remarks"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label52.Location = New System.Drawing.Point(4, 20)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(65, 27)
        Me.Label52.TabIndex = 69
        Me.Label52.Text = "Course"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label51.Location = New System.Drawing.Point(4, 46)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(66, 23)
        Me.Label51.TabIndex = 71
        Me.Label51.Text = "Institute"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Course1txt
        '
        Me.Course1txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Course1txt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Course1txt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Course1txt.Location = New System.Drawing.Point(65, 22)
        Me.Course1txt.Name = "Course1txt"
        Me.Course1txt.Size = New System.Drawing.Size(467, 23)
        Me.Course1txt.TabIndex = 0
        '
        'Coursedetails1txt
        '
        Me.Coursedetails1txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Coursedetails1txt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Coursedetails1txt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Coursedetails1txt.Location = New System.Drawing.Point(65, 46)
        Me.Coursedetails1txt.Name = "Coursedetails1txt"
        Me.Coursedetails1txt.Size = New System.Drawing.Size(467, 23)
        Me.Coursedetails1txt.TabIndex = 1
        '
        'PR10
        '
        Me.PR10.BackColor = System.Drawing.Color.White
        Me.PR10.Controls.Add(Me.Label17)
        Me.PR10.Controls.Add(Me.Studytxt)
        Me.PR10.Controls.Add(Me.Coursedetails1txt)
        Me.PR10.Controls.Add(Me.Label68)
        Me.PR10.Controls.Add(Me.Course1txt)
        Me.PR10.Controls.Add(Me.Label52)
        Me.PR10.Controls.Add(Me.Label51)
        Me.PR10.Location = New System.Drawing.Point(324, 368)
        Me.PR10.Name = "PR10"
        Me.PR10.Padding = New System.Windows.Forms.Padding(3)
        Me.PR10.Size = New System.Drawing.Size(535, 95)
        Me.PR10.TabIndex = 7
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.LightGreen
        Me.Label68.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(3, 3)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(529, 15)
        Me.Label68.TabIndex = 15
        Me.Label68.Text = "Last Studied School Information"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PR
        '
        Me.PR.BackColor = System.Drawing.Color.Transparent
        Me.PR.Controls.Add(Me.PR2)
        Me.PR.Controls.Add(Me.PR3)
        Me.PR.Controls.Add(Me.PR13)
        Me.PR.Controls.Add(Me.PR10)
        Me.PR.Controls.Add(Me.Panel7)
        Me.PR.Controls.Add(Me.PR4)
        Me.PR.Controls.Add(Me.PR5)
        Me.PR.Controls.Add(Me.PR6)
        Me.PR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PR.Location = New System.Drawing.Point(10, 41)
        Me.PR.Name = "PR"
        Me.PR.Size = New System.Drawing.Size(871, 491)
        Me.PR.TabIndex = 97
        '
        'frmSTUDENT_Enquiry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(891, 542)
        Me.Controls.Add(Me.PR)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PR1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSTUDENT_Enquiry"
        Me.Padding = New System.Windows.Forms.Padding(10, 5, 10, 10)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PR13.ResumeLayout(False)
        Me.PR13.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.PR1.ResumeLayout(False)
        Me.PR2.ResumeLayout(False)
        Me.PR2.PerformLayout()
        Me.PR3.ResumeLayout(False)
        Me.PR3.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        CType(Me.TImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PR4.ResumeLayout(False)
        Me.PR4.PerformLayout()
        Me.PR6.ResumeLayout(False)
        Me.PR6.PerformLayout()
        Me.PR5.ResumeLayout(False)
        Me.PR5.PerformLayout()
        Me.PR10.ResumeLayout(False)
        Me.PR10.PerformLayout()
        Me.PR.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
