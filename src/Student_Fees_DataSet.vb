Partial Class Student_Fees_DataSet
End Class
