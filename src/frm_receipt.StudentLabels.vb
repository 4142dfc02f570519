' Declares part of a DevExpress XtraForm as a set of LabelControl fields, each held WithEvents so
' that handlers in the class can attach to them with Handles clauses. Public fields can be read or
' changed by code outside the form.
Partial Class frm_receipt
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub Label1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Declared as LabelControl despite the BTN prefix, so clicks reach code only through the
    ''' label's own events.
    ''' </summary>
    Private WithEvents BTNPrint As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Public, unlike BTNPrint, so code outside the form can reach this label directly.
    ''' </summary>
    Public WithEvents BTNReprint As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label59 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Private labels such as this one can be set only from within frm_receipt.
    ''' </summary>
    Private WithEvents LOpeningbalance As DevExpress.XtraEditors.LabelControl
    Private WithEvents LAccount As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label42 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label43 As DevExpress.XtraEditors.LabelControl
    Private WithEvents Mothertxt As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label34 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label36 As DevExpress.XtraEditors.LabelControl
    Private WithEvents Fathertxt As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label29 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label31 As DevExpress.XtraEditors.LabelControl
    Private WithEvents SectionTXT As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label26 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label27 As DevExpress.XtraEditors.LabelControl
    Private WithEvents LMrpValue As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label30 As DevExpress.XtraEditors.LabelControl
    Private WithEvents DOBtxt As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label39 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label40 As DevExpress.XtraEditors.LabelControl
End Class
