Partial Public Class frmSTUDENT_DATA_NEW

    ''' <summary>Save: inserts (Mode NEW) or updates the student with every field of the dialog, its photo and, when new, its fee rows.</summary>
    Sub Storeinfo()
        id = SaveStudent(Me, Mode, id)
        LID.Text = id
    End Sub
End Class
