Partial Class frmFeessettings
    ''' <summary>
    ''' The fee heads added here are this company year's: "add Fees" leaves their AccademicYear empty, while the
    ''' fee setting grid (frmSTUDENT_FEES_SETTINGS) builds class fees only from the heads of MAINFORM.FinancialYear.
    ''' </summary>
    Private Sub frmFeessettings_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        General_Class.Param_Execute("Update Generalfees_Settings Set AccademicYear=@p0 Where IsNull(AccademicYear,'')=''", MAINFORM.FinancialYear)
    End Sub
End Class
