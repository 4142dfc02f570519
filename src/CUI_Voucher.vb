''' <summary>
''' "Text_Print": the text (dot-matrix) layout of a voucher kind in Voucher_Layout: title, header
''' and footer lines and the line width in characters, which Set_PrintInfo prints with in TEXT mode.
''' </summary>
Public Class CUI_Voucher
    Inherits VoucherLayoutForm

    Friend WithEvents TTextwidth As New NumericUpDown

    Public Sub New()
        TTextwidth.Minimum = 20
        TTextwidth.Maximum = 200
        AddField("Characters a line", TTextwidth)
    End Sub

    Protected Overrides Sub ShowLayout(R As DataRow)
        TTextwidth.Value = Math.Min(200, Math.Max(20, Val(R("Textwidth").ToString)))
    End Sub

    Protected Overrides Function SaveLayout(VType As String) As Boolean
        Return Param_Execute("Update Voucher_Layout Set Textwidth=@p0 Where Vouchertype=@p1", CInt(TTextwidth.Value), VType)
    End Function
End Class
