<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Student_Fees_Analysis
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.BTNRefresh = New System.Windows.Forms.Button()
        Me.Reportname = New DevExpress.XtraEditors.LabelControl()
        Me.BTNPreview = New System.Windows.Forms.Button()
        Me.PivotGridControl1 = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.StudentFeeAnalysisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Student_Fees_DataSet = New VelroVex.Student_Fees_DataSet()
        Me.fieldAdmno1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldName1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldClass1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldSection1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldFather1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldContact1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldReligion1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldCaste1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldGender1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldSubCaste1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldStudent1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldStartdate1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldFeestype1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldFeesterm1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldFeesCategory1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldBusStop1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPhoto1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldDescription1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldAcademicYear1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldFees1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPaid1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldAdjusted1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldReason1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldBalance1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldCounts1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.Student_Fee_AnalysisTableAdapter = New VelroVex.Student_Fees_DataSetTableAdapters.Student_Fee_AnalysisTableAdapter()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudentFeeAnalysisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Student_Fees_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.BTNRefresh)
        Me.PanelControl1.Controls.Add(Me.Reportname)
        Me.PanelControl1.Controls.Add(Me.BTNPreview)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(973, 26)
        Me.PanelControl1.TabIndex = 1
        '
        'BTNRefresh
        '
        Me.BTNRefresh.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNRefresh.Location = New System.Drawing.Point(793, 0)
        Me.BTNRefresh.Name = "BTNRefresh"
        Me.BTNRefresh.Size = New System.Drawing.Size(90, 26)
        Me.BTNRefresh.TabIndex = 2
        Me.BTNRefresh.Text = "Refresh"
        Me.BTNRefresh.UseVisualStyleBackColor = True
        '
        'Reportname
        '
        Me.Reportname.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reportname.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Reportname.Dock = System.Windows.Forms.DockStyle.Left
        Me.Reportname.Location = New System.Drawing.Point(0, 0)
        Me.Reportname.Name = "Reportname"
        Me.Reportname.Size = New System.Drawing.Size(277, 26)
        Me.Reportname.TabIndex = 1
        Me.Reportname.Text = "Stock Analysis"
        '
        'BTNPreview
        '
        Me.BTNPreview.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNPreview.Location = New System.Drawing.Point(883, 0)
        Me.BTNPreview.Name = "BTNPreview"
        Me.BTNPreview.Size = New System.Drawing.Size(90, 26)
        Me.BTNPreview.TabIndex = 0
        Me.BTNPreview.Text = "Preview"
        Me.BTNPreview.UseVisualStyleBackColor = True
        '
        'PivotGridControl1
        '
        Me.PivotGridControl1.DataSource = Me.StudentFeeAnalysisBindingSource
        Me.PivotGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PivotGridControl1.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldAdmno1, Me.fieldName1, Me.fieldClass1, Me.fieldSection1, Me.fieldFather1, Me.fieldContact1, Me.fieldReligion1, Me.fieldCaste1, Me.fieldGender1, Me.fieldSubCaste1, Me.fieldStudent1, Me.fieldStartdate1, Me.fieldFeestype1, Me.fieldFeesterm1, Me.fieldFeesCategory1, Me.fieldBusStop1, Me.fieldPhoto1, Me.fieldDescription1, Me.fieldAcademicYear1, Me.fieldFees1, Me.fieldPaid1, Me.fieldAdjusted1, Me.fieldReason1, Me.fieldBalance1, Me.fieldCounts1})
        Me.PivotGridControl1.Location = New System.Drawing.Point(0, 26)
        Me.PivotGridControl1.Name = "PivotGridControl1"
        Me.PivotGridControl1.Size = New System.Drawing.Size(973, 447)
        Me.PivotGridControl1.TabIndex = 2
        '
        'StudentFeeAnalysisBindingSource
        '
        Me.StudentFeeAnalysisBindingSource.DataMember = "Student_Fee_Analysis"
        Me.StudentFeeAnalysisBindingSource.DataSource = Me.Student_Fees_DataSet
        '
        'Student_Fees_DataSet
        '
        Me.Student_Fees_DataSet.DataSetName = "Student_Fees_DataSet"
        Me.Student_Fees_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fieldAdmno1
        '
        Me.fieldAdmno1.AreaIndex = 0
        Me.fieldAdmno1.FieldName = "Admno"
        Me.fieldAdmno1.Name = "fieldAdmno1"
        '
        'fieldName1
        '
        Me.fieldName1.AreaIndex = 1
        Me.fieldName1.FieldName = "Name"
        Me.fieldName1.Name = "fieldName1"
        Me.fieldName1.Width = 150
        '
        'fieldClass1
        '
        Me.fieldClass1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldClass1.AreaIndex = 0
        Me.fieldClass1.FieldName = "Class"
        Me.fieldClass1.Name = "fieldClass1"
        Me.fieldClass1.Width = 150
        '
        'fieldSection1
        '
        Me.fieldSection1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldSection1.AreaIndex = 1
        Me.fieldSection1.FieldName = "Section"
        Me.fieldSection1.Name = "fieldSection1"
        '
        'fieldFather1
        '
        Me.fieldFather1.AreaIndex = 2
        Me.fieldFather1.FieldName = "Father"
        Me.fieldFather1.Name = "fieldFather1"
        '
        'fieldContact1
        '
        Me.fieldContact1.AreaIndex = 3
        Me.fieldContact1.FieldName = "Contact"
        Me.fieldContact1.Name = "fieldContact1"
        '
        'fieldReligion1
        '
        Me.fieldReligion1.AreaIndex = 4
        Me.fieldReligion1.FieldName = "Religion"
        Me.fieldReligion1.Name = "fieldReligion1"
        '
        'fieldCaste1
        '
        Me.fieldCaste1.AreaIndex = 5
        Me.fieldCaste1.FieldName = "Caste"
        Me.fieldCaste1.Name = "fieldCaste1"
        '
        'fieldGender1
        '
        Me.fieldGender1.AreaIndex = 6
        Me.fieldGender1.FieldName = "Gender"
        Me.fieldGender1.Name = "fieldGender1"
        '
        'fieldSubCaste1
        '
        Me.fieldSubCaste1.AreaIndex = 7
        Me.fieldSubCaste1.FieldName = "SubCaste"
        Me.fieldSubCaste1.Name = "fieldSubCaste1"
        '
        'fieldStudent1
        '
        Me.fieldStudent1.AreaIndex = 8
        Me.fieldStudent1.FieldName = "Student"
        Me.fieldStudent1.Name = "fieldStudent1"
        '
        'fieldStartdate1
        '
        Me.fieldStartdate1.AreaIndex = 9
        Me.fieldStartdate1.FieldName = "Startdate"
        Me.fieldStartdate1.Name = "fieldStartdate1"
        '
        'fieldFeestype1
        '
        Me.fieldFeestype1.AreaIndex = 10
        Me.fieldFeestype1.FieldName = "Feestype"
        Me.fieldFeestype1.Name = "fieldFeestype1"
        '
        'fieldFeesterm1
        '
        Me.fieldFeesterm1.AreaIndex = 11
        Me.fieldFeesterm1.FieldName = "Feesterm"
        Me.fieldFeesterm1.Name = "fieldFeesterm1"
        '
        'fieldFeesCategory1
        '
        Me.fieldFeesCategory1.AreaIndex = 12
        Me.fieldFeesCategory1.FieldName = "FeesCategory"
        Me.fieldFeesCategory1.Name = "fieldFeesCategory1"
        '
        'fieldBusStop1
        '
        Me.fieldBusStop1.AreaIndex = 13
        Me.fieldBusStop1.FieldName = "BusStop"
        Me.fieldBusStop1.Name = "fieldBusStop1"
        '
        'fieldPhoto1
        '
        Me.fieldPhoto1.AreaIndex = 14
        Me.fieldPhoto1.FieldName = "Photo"
        Me.fieldPhoto1.Name = "fieldPhoto1"
        '
        'fieldDescription1
        '
        Me.fieldDescription1.AreaIndex = 15
        Me.fieldDescription1.FieldName = "Description"
        Me.fieldDescription1.Name = "fieldDescription1"
        '
        'fieldAcademicYear1
        '
        Me.fieldAcademicYear1.AreaIndex = 16
        Me.fieldAcademicYear1.FieldName = "AcademicYear"
        Me.fieldAcademicYear1.Name = "fieldAcademicYear1"
        '
        'fieldFees1
        '
        Me.fieldFees1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldFees1.AreaIndex = 0
        Me.fieldFees1.CellFormat.FormatString = """{""N2""}"""
        Me.fieldFees1.FieldName = "Fees"
        Me.fieldFees1.GrandTotalCellFormat.FormatString = """{""N2""}"""
        Me.fieldFees1.Name = "fieldFees1"
        Me.fieldFees1.TotalCellFormat.FormatString = """{""N2""}"""
        Me.fieldFees1.TotalValueFormat.FormatString = """{""N2""}"""
        '
        'fieldPaid1
        '
        Me.fieldPaid1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldPaid1.AreaIndex = 1
        Me.fieldPaid1.CellFormat.FormatString = """{""N2""}"""
        Me.fieldPaid1.FieldName = "Paid"
        Me.fieldPaid1.Name = "fieldPaid1"
        Me.fieldPaid1.TotalCellFormat.FormatString = """{""N2""}"""
        Me.fieldPaid1.TotalValueFormat.FormatString = """{""N2""}"""
        '
        'fieldAdjusted1
        '
        Me.fieldAdjusted1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldAdjusted1.AreaIndex = 2
        Me.fieldAdjusted1.CellFormat.FormatString = """{""N2""}"""
        Me.fieldAdjusted1.FieldName = "Adjusted"
        Me.fieldAdjusted1.Name = "fieldAdjusted1"
        Me.fieldAdjusted1.TotalCellFormat.FormatString = """{""N2""}"""
        Me.fieldAdjusted1.ValueFormat.FormatString = """{""N2""}"""
        '
        'fieldReason1
        '
        Me.fieldReason1.AreaIndex = 17
        Me.fieldReason1.FieldName = "Reason"
        Me.fieldReason1.Name = "fieldReason1"
        '
        'fieldBalance1
        '
        Me.fieldBalance1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldBalance1.AreaIndex = 3
        Me.fieldBalance1.CellFormat.FormatString = """{""N2""}"""
        Me.fieldBalance1.FieldName = "Balance"
        Me.fieldBalance1.Name = "fieldBalance1"
        Me.fieldBalance1.TotalCellFormat.FormatString = """{""N2""}"""
        Me.fieldBalance1.TotalValueFormat.FormatString = """{""N2""}"""
        '
        'fieldCounts1
        '
        Me.fieldCounts1.AreaIndex = 18
        Me.fieldCounts1.CellFormat.FormatString = """{""N2""}"""
        Me.fieldCounts1.FieldName = "Counts"
        Me.fieldCounts1.Name = "fieldCounts1"
        Me.fieldCounts1.TotalCellFormat.FormatString = """{""N2""}"""
        Me.fieldCounts1.TotalValueFormat.FormatString = """{""N2""}"""
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.Name = "SqlDataSource1"
        '
        'Student_Fee_AnalysisTableAdapter
        '
        Me.Student_Fee_AnalysisTableAdapter.ClearBeforeFill = True
        '
        'Student_Fees_Analysis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(973, 473)
        Me.Controls.Add(Me.PivotGridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "Student_Fees_Analysis"
        Me.Text = "Student_fee_Analysis"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudentFeeAnalysisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Student_Fees_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BTNRefresh As System.Windows.Forms.Button
    Friend WithEvents Reportname As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNPreview As System.Windows.Forms.Button
    Friend WithEvents PivotGridControl1 As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents Student_Fees_DataSet As VelroVex.Student_Fees_DataSet
    Friend WithEvents StudentFeeAnalysisBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Student_Fee_AnalysisTableAdapter As VelroVex.Student_Fees_DataSetTableAdapters.Student_Fee_AnalysisTableAdapter
    Friend WithEvents fieldAdmno1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldName1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldClass1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldSection1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFather1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldContact1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldReligion1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldCaste1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldGender1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldSubCaste1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldStudent1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldStartdate1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFeestype1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFeesterm1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFeesCategory1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldBusStop1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldPhoto1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDescription1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAcademicYear1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFees1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldPaid1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAdjusted1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldReason1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldBalance1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldCounts1 As DevExpress.XtraPivotGrid.PivotGridField
End Class
