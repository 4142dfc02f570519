''' <summary>
''' Look-up of a kind named by Tag (or Table_Name): "Fees Student" (students not gone with a TC
''' nor in the class TC), "All Fees Student", "Books", "STAFF", "ACCOUNT", "INVOICE_PURCHASE" and
''' "RECEIPT" (fees receipts), or any table with ID and Name columns. AccessibleDescription is an
''' SQL fragment the caller adds to the Where (" and isgroup=0 and accounttype=4 "). The pick
''' comes back in SEARCHTXT: Text = the name and Tag = the ID; for "RECEIPT" Text = the receipt's
''' ID and Tag = its VNo. With NameDATA set (a new account of that kind may be made), a typed
''' name that matches nothing comes back with Tag 0.
''' </summary>
Public Class FRMSEARCHDIALOG
    Inherits frmSEARCH

    Public Table_Name As String = ""
    Public NameDATA As String = ""

    Private Function Kind() As String
        Dim k As String = Convert.ToString(Tag)
        If k = "" Then k = Table_Name
        Return k.ToUpper
    End Function

    Protected Overrides Function GetRows(Typed As String) As DataTable
        Dim extra As String = " " & Convert.ToString(AccessibleDescription) & " "
        Dim sql As String
        Select Case Kind()
            Case "FEES STUDENT", "ALL FEES STUDENT"
                sql = "Select Top(50) ID,Name,AdmissionNo As AdmNo,RollNo,(Select Name From Master_Section Where ID=S.Section) As Section From Master_Student S" &
                      " Where (Name Like @p0 Or AdmissionNo Like @p0 Or RollNo Like @p0)" &
                      If(Kind() = "FEES STUDENT", " And IsNull(TCAdmitted,0)=0 And IsNull(Class,0) Not In (Select ID From Master_Class Where Upper(Name)='TC')", "") & extra & "Order By Name"
            Case "BOOKS"
                sql = "Select Top(50) ID,Name,Authorname,Barcode From Master_Book Where (Name Like @p0 Or Barcode Like @p0)" & extra & "Order By Name"
            Case "STAFF"
                sql = "Select ID,Name From Master_Account Where IsNull(IsGroup,0)=0 And Accounttype=6 And Name Like @p0" & extra & "Order By Name"
            Case "ACCOUNT"
                sql = "Select ID,Name,Parent From Master_Account Where Name Like @p0" & extra & "Order By Name"
            Case "INVOICE_PURCHASE", "RECEIPT"
                sql = "Select Top(50) ID,VNo,Convert(NVarchar(20),Date,103) As [Date],(Select Name From Master_Student Where ID=H.Student) As Student,Amount From Feesreceipt_Header H" &
                      " Where (VNo Like @p0 Or Student In (Select ID From Master_Student Where Name Like @p0 Or AdmissionNo Like @p0))" & extra & "Order By ID Desc"
            Case Else
                If Table_Name = "" Then Return New DataTable
                sql = "Select Top(50) ID,Name From [" & Table_Name.Replace("]", "]]") & "] Where Name Like @p0" & extra & "Order By Name"
        End Select
        Return Param_Datatable(sql, Typed & "%")
    End Function

    Protected Overrides Function FreeText() As Boolean
        Return NameDATA <> ""
    End Function

    Protected Overrides Sub Picked()
        If Kind() = "RECEIPT" Then
            SEARCHTXT.Text = QuotaID
            SEARCHTXT.Tag = Quota
        Else
            SEARCHTXT.Text = Quota
            SEARCHTXT.Tag = QuotaID
        End If
    End Sub

End Class
