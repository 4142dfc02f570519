<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Product_info
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Product_info))
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.IDTxt = New DevExpress.XtraEditors.LabelControl()
        Me.GroupNameTxt = New DevExpress.XtraEditors.LabelControl()
        Me.BTNDELETE = New DevExpress.XtraEditors.LabelControl()
        Me.BTNEDIT = New DevExpress.XtraEditors.LabelControl()
        Me.BTNSave = New DevExpress.XtraEditors.LabelControl()
        Me.BTNNEW = New DevExpress.XtraEditors.LabelControl()
        Me.BTNCANCEL = New DevExpress.XtraEditors.LabelControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ChangeUnitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridAdjustToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TImage = New System.Windows.Forms.PictureBox()
        Me.Stopsales = New System.Windows.Forms.CheckBox()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Authorname = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Stock = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PresentedBy = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LocationTxt = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Edition = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.NameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Barcode = New DevExpress.XtraEditors.TextEdit()
        Me.ShortName = New DevExpress.XtraEditors.TextEdit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MRP = New DevExpress.XtraEditors.TextEdit()
        Me.PurchaseDate = New DevExpress.XtraEditors.TextEdit()
        Me.ISBN = New DevExpress.XtraEditors.TextEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Cost = New DevExpress.XtraEditors.TextEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Pages = New DevExpress.XtraEditors.TextEdit()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PublishDate = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PublisherName = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Description = New VelroVex.Tamiltxt()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.TImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.Authorname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stock.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PresentedBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocationTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Barcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShortName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MRP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ISBN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pages.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PublishDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PublisherName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.IDTxt)
        Me.PanelControl2.Controls.Add(Me.GroupNameTxt)
        Me.PanelControl2.Controls.Add(Me.BTNDELETE)
        Me.PanelControl2.Controls.Add(Me.BTNEDIT)
        Me.PanelControl2.Controls.Add(Me.BTNSave)
        Me.PanelControl2.Controls.Add(Me.BTNNEW)
        Me.PanelControl2.Controls.Add(Me.BTNCANCEL)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(816, 51)
        Me.PanelControl2.TabIndex = 41
        '
        'IDTxt
        '
        Me.IDTxt.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.IDTxt.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDTxt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.IDTxt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.IDTxt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.IDTxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.IDTxt.Dock = System.Windows.Forms.DockStyle.Left
        Me.IDTxt.Location = New System.Drawing.Point(82, 2)
        Me.IDTxt.Name = "IDTxt"
        Me.IDTxt.Size = New System.Drawing.Size(13, 13)
        Me.IDTxt.TabIndex = 69
        Me.IDTxt.Text = "ID"
        '
        'GroupNameTxt
        '
        Me.GroupNameTxt.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupNameTxt.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupNameTxt.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.GroupNameTxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupNameTxt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupNameTxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GroupNameTxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupNameTxt.Location = New System.Drawing.Point(82, 2)
        Me.GroupNameTxt.Name = "GroupNameTxt"
        Me.GroupNameTxt.Size = New System.Drawing.Size(612, 47)
        Me.GroupNameTxt.TabIndex = 68
        Me.GroupNameTxt.Text = "Group"
        '
        'BTNDELETE
        '
        Me.BTNDELETE.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTNDELETE.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNDELETE.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTNDELETE.Appearance.Image = CType(resources.GetObject("BTNDELETE.Appearance.Image"), System.Drawing.Image)
        Me.BTNDELETE.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTNDELETE.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNDELETE.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTNDELETE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.BTNDELETE.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNDELETE.Location = New System.Drawing.Point(694, 2)
        Me.BTNDELETE.Name = "BTNDELETE"
        Me.BTNDELETE.Size = New System.Drawing.Size(40, 47)
        Me.BTNDELETE.TabIndex = 67
        Me.BTNDELETE.Text = "Delete"
        '
        'BTNEDIT
        '
        Me.BTNEDIT.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTNEDIT.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNEDIT.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTNEDIT.Appearance.Image = CType(resources.GetObject("BTNEDIT.Appearance.Image"), System.Drawing.Image)
        Me.BTNEDIT.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTNEDIT.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNEDIT.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTNEDIT.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.BTNEDIT.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNEDIT.Location = New System.Drawing.Point(42, 2)
        Me.BTNEDIT.Name = "BTNEDIT"
        Me.BTNEDIT.Size = New System.Drawing.Size(40, 47)
        Me.BTNEDIT.TabIndex = 66
        Me.BTNEDIT.Text = "Edit"
        '
        'BTNSave
        '
        Me.BTNSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTNSave.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNSave.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTNSave.Appearance.Image = CType(resources.GetObject("BTNSave.Appearance.Image"), System.Drawing.Image)
        Me.BTNSave.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTNSave.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNSave.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTNSave.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.BTNSave.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNSave.Location = New System.Drawing.Point(2, 2)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(40, 47)
        Me.BTNSave.TabIndex = 65
        Me.BTNSave.Text = "Save"
        '
        'BTNNEW
        '
        Me.BTNNEW.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTNNEW.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNNEW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTNNEW.Appearance.Image = CType(resources.GetObject("BTNNEW.Appearance.Image"), System.Drawing.Image)
        Me.BTNNEW.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTNNEW.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNNEW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTNNEW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.BTNNEW.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNNEW.Location = New System.Drawing.Point(734, 2)
        Me.BTNNEW.Name = "BTNNEW"
        Me.BTNNEW.Size = New System.Drawing.Size(40, 47)
        Me.BTNNEW.TabIndex = 64
        Me.BTNNEW.Text = "New"
        '
        'BTNCANCEL
        '
        Me.BTNCANCEL.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTNCANCEL.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNCANCEL.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTNCANCEL.Appearance.Image = CType(resources.GetObject("BTNCANCEL.Appearance.Image"), System.Drawing.Image)
        Me.BTNCANCEL.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTNCANCEL.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNCANCEL.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTNCANCEL.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.BTNCANCEL.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNCANCEL.Location = New System.Drawing.Point(774, 2)
        Me.BTNCANCEL.Name = "BTNCANCEL"
        Me.BTNCANCEL.Size = New System.Drawing.Size(40, 47)
        Me.BTNCANCEL.TabIndex = 63
        Me.BTNCANCEL.Text = "Cancel"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeUnitToolStripMenuItem, Me.TemplateToolStripMenuItem, Me.GridAdjustToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(138, 70)
        Me.ContextMenuStrip1.Text = "Change Unit"
        '
        'ChangeUnitToolStripMenuItem
        '
        Me.ChangeUnitToolStripMenuItem.Name = "ChangeUnitToolStripMenuItem"
        Me.ChangeUnitToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.ChangeUnitToolStripMenuItem.Text = "ChangeUnit"
        '
        'TemplateToolStripMenuItem
        '
        Me.TemplateToolStripMenuItem.Name = "TemplateToolStripMenuItem"
        Me.TemplateToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.TemplateToolStripMenuItem.Text = "Grid Update"
        '
        'GridAdjustToolStripMenuItem
        '
        Me.GridAdjustToolStripMenuItem.Name = "GridAdjustToolStripMenuItem"
        Me.GridAdjustToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.GridAdjustToolStripMenuItem.Text = "Grid Adjust"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(5, 294)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(97, 27)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Location"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TImage
        '
        Me.TImage.BackColor = System.Drawing.Color.Transparent
        Me.TImage.BackgroundImage = CType(resources.GetObject("TImage.BackgroundImage"), System.Drawing.Image)
        Me.TImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.TImage.Location = New System.Drawing.Point(434, 5)
        Me.TImage.Name = "TImage"
        Me.TImage.Size = New System.Drawing.Size(368, 183)
        Me.TImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TImage.TabIndex = 24
        Me.TImage.TabStop = False
        '
        'Stopsales
        '
        Me.Stopsales.AutoSize = True
        Me.Stopsales.BackColor = System.Drawing.Color.Transparent
        Me.Stopsales.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stopsales.ForeColor = System.Drawing.Color.Black
        Me.Stopsales.Location = New System.Drawing.Point(447, 5)
        Me.Stopsales.Name = "Stopsales"
        Me.Stopsales.Size = New System.Drawing.Size(56, 22)
        Me.Stopsales.TabIndex = 17
        Me.Stopsales.Text = "Stop"
        Me.Stopsales.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Stopsales.UseVisualStyleBackColor = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Authorname)
        Me.PanelControl1.Controls.Add(Me.Stock)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.PresentedBy)
        Me.PanelControl1.Controls.Add(Me.LocationTxt)
        Me.PanelControl1.Controls.Add(Me.Edition)
        Me.PanelControl1.Controls.Add(Me.Stopsales)
        Me.PanelControl1.Controls.Add(Me.NameTxt)
        Me.PanelControl1.Controls.Add(Me.TImage)
        Me.PanelControl1.Controls.Add(Me.Label10)
        Me.PanelControl1.Controls.Add(Me.Barcode)
        Me.PanelControl1.Controls.Add(Me.ShortName)
        Me.PanelControl1.Controls.Add(Me.Label19)
        Me.PanelControl1.Controls.Add(Me.Label7)
        Me.PanelControl1.Controls.Add(Me.Label4)
        Me.PanelControl1.Controls.Add(Me.Label25)
        Me.PanelControl1.Controls.Add(Me.Label20)
        Me.PanelControl1.Controls.Add(Me.Label8)
        Me.PanelControl1.Controls.Add(Me.Description)
        Me.PanelControl1.Controls.Add(Me.Label3)
        Me.PanelControl1.Controls.Add(Me.MRP)
        Me.PanelControl1.Controls.Add(Me.PurchaseDate)
        Me.PanelControl1.Controls.Add(Me.ISBN)
        Me.PanelControl1.Controls.Add(Me.Label12)
        Me.PanelControl1.Controls.Add(Me.Label18)
        Me.PanelControl1.Controls.Add(Me.Cost)
        Me.PanelControl1.Controls.Add(Me.Label11)
        Me.PanelControl1.Controls.Add(Me.Label13)
        Me.PanelControl1.Controls.Add(Me.Pages)
        Me.PanelControl1.Controls.Add(Me.Label14)
        Me.PanelControl1.Controls.Add(Me.PublishDate)
        Me.PanelControl1.Controls.Add(Me.Label5)
        Me.PanelControl1.Controls.Add(Me.Label6)
        Me.PanelControl1.Controls.Add(Me.PublisherName)
        Me.PanelControl1.Location = New System.Drawing.Point(2, 57)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(804, 335)
        Me.PanelControl1.TabIndex = 0
        '
        'Authorname
        '
        Me.Authorname.Location = New System.Drawing.Point(108, 167)
        Me.Authorname.Name = "Authorname"
        Me.Authorname.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.Authorname.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Authorname.Properties.Appearance.Options.UseBackColor = True
        Me.Authorname.Properties.Appearance.Options.UseFont = True
        Me.Authorname.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.Authorname.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Authorname.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Authorname.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Authorname.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Authorname.Size = New System.Drawing.Size(308, 24)
        Me.Authorname.TabIndex = 5
        '
        'Stock
        '
        Me.Stock.Location = New System.Drawing.Point(686, 262)
        Me.Stock.Name = "Stock"
        Me.Stock.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Stock.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Stock.Properties.Appearance.Options.UseBackColor = True
        Me.Stock.Properties.Appearance.Options.UseFont = True
        Me.Stock.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.Stock.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Stock.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Stock.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Stock.Size = New System.Drawing.Size(113, 24)
        Me.Stock.TabIndex = 13
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(640, 262)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 24)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Stock"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PresentedBy
        '
        Me.PresentedBy.Location = New System.Drawing.Point(108, 232)
        Me.PresentedBy.Name = "PresentedBy"
        Me.PresentedBy.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.PresentedBy.Properties.Appearance.Options.UseFont = True
        Me.PresentedBy.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.PresentedBy.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.PresentedBy.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.PresentedBy.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.PresentedBy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PresentedBy.Size = New System.Drawing.Size(308, 24)
        Me.PresentedBy.TabIndex = 7
        '
        'LocationTxt
        '
        Me.LocationTxt.Location = New System.Drawing.Point(108, 295)
        Me.LocationTxt.Name = "LocationTxt"
        Me.LocationTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.LocationTxt.Properties.Appearance.Options.UseFont = True
        Me.LocationTxt.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.LocationTxt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.LocationTxt.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LocationTxt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.LocationTxt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LocationTxt.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.LocationTxt.Size = New System.Drawing.Size(308, 24)
        Me.LocationTxt.TabIndex = 9
        '
        'Edition
        '
        Me.Edition.Location = New System.Drawing.Point(108, 263)
        Me.Edition.Name = "Edition"
        Me.Edition.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Edition.Properties.Appearance.Options.UseFont = True
        Me.Edition.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.Edition.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Edition.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Edition.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Edition.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Edition.Properties.Items.AddRange(New Object() {"1st", "2nd", "3rd", "4th", "5th", "6th", "7th", "8th", "9th", "10th", "11th", "12th"})
        Me.Edition.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.Edition.Size = New System.Drawing.Size(308, 24)
        Me.Edition.TabIndex = 8
        '
        'NameTxt
        '
        Me.NameTxt.Location = New System.Drawing.Point(108, 12)
        Me.NameTxt.Name = "NameTxt"
        Me.NameTxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.NameTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameTxt.Properties.Appearance.Options.UseBackColor = True
        Me.NameTxt.Properties.Appearance.Options.UseFont = True
        Me.NameTxt.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.NameTxt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.NameTxt.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.NameTxt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.NameTxt.Size = New System.Drawing.Size(308, 24)
        Me.NameTxt.TabIndex = 0
        '
        'Barcode
        '
        Me.Barcode.Location = New System.Drawing.Point(108, 42)
        Me.Barcode.Name = "Barcode"
        Me.Barcode.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.Barcode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barcode.Properties.Appearance.Options.UseBackColor = True
        Me.Barcode.Properties.Appearance.Options.UseFont = True
        Me.Barcode.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.Barcode.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Barcode.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Barcode.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Barcode.Size = New System.Drawing.Size(308, 24)
        Me.Barcode.TabIndex = 1
        '
        'ShortName
        '
        Me.ShortName.Location = New System.Drawing.Point(108, 72)
        Me.ShortName.Name = "ShortName"
        Me.ShortName.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.ShortName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortName.Properties.Appearance.Options.UseBackColor = True
        Me.ShortName.Properties.Appearance.Options.UseFont = True
        Me.ShortName.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.ShortName.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.ShortName.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ShortName.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.ShortName.Size = New System.Drawing.Size(308, 24)
        Me.ShortName.TabIndex = 2
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(5, 71)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(97, 27)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "Shortname"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(5, 262)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 27)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "Edition"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(5, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 27)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Barcode No"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(5, 100)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(97, 27)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "Description"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(5, 12)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(97, 27)
        Me.Label20.TabIndex = 8
        Me.Label20.Text = "Book Name"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(643, 296)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 27)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "MRP"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(5, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(97, 27)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "ISBN"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MRP
        '
        Me.MRP.Location = New System.Drawing.Point(689, 294)
        Me.MRP.Name = "MRP"
        Me.MRP.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.MRP.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.MRP.Properties.Appearance.Options.UseBackColor = True
        Me.MRP.Properties.Appearance.Options.UseFont = True
        Me.MRP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.MRP.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.MRP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MRP.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.MRP.Size = New System.Drawing.Size(108, 24)
        Me.MRP.TabIndex = 15
        '
        'PurchaseDate
        '
        Me.PurchaseDate.Location = New System.Drawing.Point(516, 233)
        Me.PurchaseDate.Name = "PurchaseDate"
        Me.PurchaseDate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.PurchaseDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.PurchaseDate.Properties.Appearance.Options.UseBackColor = True
        Me.PurchaseDate.Properties.Appearance.Options.UseFont = True
        Me.PurchaseDate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.PurchaseDate.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.PurchaseDate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.PurchaseDate.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.PurchaseDate.Size = New System.Drawing.Size(281, 24)
        Me.PurchaseDate.TabIndex = 11
        '
        'ISBN
        '
        Me.ISBN.Location = New System.Drawing.Point(108, 133)
        Me.ISBN.Name = "ISBN"
        Me.ISBN.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.ISBN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ISBN.Properties.Appearance.Options.UseBackColor = True
        Me.ISBN.Properties.Appearance.Options.UseFont = True
        Me.ISBN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.ISBN.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.ISBN.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ISBN.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.ISBN.Size = New System.Drawing.Size(308, 24)
        Me.ISBN.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(5, 166)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(97, 27)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Author Name"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(427, 197)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(87, 31)
        Me.Label18.TabIndex = 23
        Me.Label18.Text = "Publish Date"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cost
        '
        Me.Cost.Location = New System.Drawing.Point(516, 264)
        Me.Cost.Name = "Cost"
        Me.Cost.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Cost.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Cost.Properties.Appearance.Options.UseBackColor = True
        Me.Cost.Properties.Appearance.Options.UseFont = True
        Me.Cost.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.Cost.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Cost.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Cost.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Cost.Size = New System.Drawing.Size(113, 24)
        Me.Cost.TabIndex = 12
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(414, 233)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(113, 25)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Purchase Date"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(446, 265)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 24)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "Cost"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pages
        '
        Me.Pages.Location = New System.Drawing.Point(516, 297)
        Me.Pages.Name = "Pages"
        Me.Pages.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Pages.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Pages.Properties.Appearance.Options.UseBackColor = True
        Me.Pages.Properties.Appearance.Options.UseFont = True
        Me.Pages.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.Pages.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Pages.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Pages.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Pages.Size = New System.Drawing.Size(115, 24)
        Me.Pages.TabIndex = 14
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(5, 196)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(97, 27)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "Publisher"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PublishDate
        '
        Me.PublishDate.Location = New System.Drawing.Point(516, 202)
        Me.PublishDate.Name = "PublishDate"
        Me.PublishDate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.PublishDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.PublishDate.Properties.Appearance.Options.UseBackColor = True
        Me.PublishDate.Properties.Appearance.Options.UseFont = True
        Me.PublishDate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.PublishDate.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.PublishDate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.PublishDate.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.PublishDate.Size = New System.Drawing.Size(281, 24)
        Me.PublishDate.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(446, 294)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 25)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Pages"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(5, 230)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 27)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "Present By"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PublisherName
        '
        Me.PublisherName.Location = New System.Drawing.Point(108, 197)
        Me.PublisherName.Name = "PublisherName"
        Me.PublisherName.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.PublisherName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PublisherName.Properties.Appearance.Options.UseBackColor = True
        Me.PublisherName.Properties.Appearance.Options.UseFont = True
        Me.PublisherName.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.PublisherName.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.PublisherName.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.PublisherName.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.PublisherName.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PublisherName.Size = New System.Drawing.Size(308, 24)
        Me.PublisherName.TabIndex = 6
        '
        'Description
        '
        Me.Description.BackColor = System.Drawing.Color.White
        Me.Description.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Description.ForeColor = System.Drawing.Color.Black
        Me.Description.Location = New System.Drawing.Point(108, 102)
        Me.Description.Name = "Description"
        Me.Description.Size = New System.Drawing.Size(308, 26)
        Me.Description.TabIndex = 3
        '
        'frm_Product_info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(816, 414)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Product_info"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_Product_info"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.TImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.Authorname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stock.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PresentedBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocationTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Edition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Barcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShortName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MRP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ISBN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pages.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PublishDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PublisherName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents IDTxt As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupNameTxt As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNDELETE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNEDIT As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNSave As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNNEW As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNCANCEL As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ChangeUnitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TemplateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TImage As System.Windows.Forms.PictureBox
    Friend WithEvents Stopsales As System.Windows.Forms.CheckBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents NameTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Barcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ShortName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Description As VelroVex.Tamiltxt
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MRP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PurchaseDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ISBN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Cost As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Pages As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PublishDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PresentedBy As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LocationTxt As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Edition As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GridAdjustToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PublisherName As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Stock As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Authorname As DevExpress.XtraEditors.ComboBoxEdit
End Class
