Partial Class frmFEESRECEIPT
    Inherits DevExpress.XtraEditors.XtraForm

    Public WithEvents PGrid As System.Windows.Forms.DataGridView
    Public WithEvents Label17 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label10 As DevExpress.XtraEditors.LabelControl
    Private WithEvents TVNo As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label38 As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label6 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label18 As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label8 As DevExpress.XtraEditors.LabelControl
End Class
