''' <summary>The Store page's bills: "Sales Invoice" and "Purchase Invoice" open a Master_StoreBill of their kind.</summary>
Partial Public Class MAINFORM

    ''' <summary>Opens a sales bill (Kind "SALES", voucher type VType 101) titled Caption.</summary>
    Public Sub SalesGroup(Kind As String, VType As Integer, Filter As String, Extra As String, Caption As String)
        OpenStoreBill(Kind, VType, Caption)
    End Sub

    ''' <summary>Opens a purchase bill (Kind "PURCHASE", voucher type VType 201) titled Caption.</summary>
    Public Sub PurchaseGroup(Kind As String, VType As Integer, Filter As String, Extra As String, Caption As String)
        OpenStoreBill(Kind, VType, Caption)
    End Sub

    Private Sub OpenStoreBill(Kind As String, VType As Integer, Caption As String)
        Dim bill As New Master_StoreBill
        bill.Kind = Kind
        bill.Tag = VType
        bill.Text = Caption
        bill.MdiParent = Me
        bill.Show()
    End Sub

End Class
