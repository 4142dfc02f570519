' Gives each listed student-data input a bisque background at the moment it receives focus, so the
' field being edited stands out on the form.
Partial Class frmSTUDENT_DATA_NEW
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' One handler serves the Enter event of every listed control, and sender is whichever of them
    ''' just gained focus.
    ''' </summary>
    Private Sub Text_ENTER(sender As Object, e As EventArgs) Handles EMIStxt.Enter, aadhartxt.Enter, Admissiontxt.Enter, Nametxt.Enter, Tamilnametxt.Enter, Rollnotxt.Enter, ADatetxt.Enter, AdmissionClass.Enter, Studytxt.Enter, Gendertxt.Enter, Generaltxt.Enter, Vocationaltxt.Enter, Registernotxt.Enter, CertificateNotxt.Enter, TMRCodeNotxt.Enter, Releavedatetxt.Enter, TCAppliedtxt.Enter, TCIssuedtxt.Enter, Releaveclasstxt.Enter, Promotetxt.Enter, Conducttxt.Enter, Mediumtxt.Enter, Medicalinspectiontxt.Enter, Firstlanguagetxt.Enter, Scholarshiptxt.Enter, Coursedetails1txt.Enter, Course1txt.Enter, Marksinfotxt.Enter, BankIFSCTxt.Enter, BankBranchtxt.Enter, BankTxt.Enter, BankAccNoTxt.Enter, BankAccHolderTxt.Enter, Identity1Markstxt.Enter, DOBTxt.Enter, Bloodtxt.Enter, Identity2Markstxt.Enter, Physicalstatustxt.Enter, Religiontxt.Enter, Castetxt.Enter, Subcastetxt.Enter, Presentaddresstxt.Enter, Motherdetailstxt.Enter, Mothertxt.Enter, Fathertxt.Enter, Incometxt.Enter, Citytxt.Enter, Fatherdetailstxt.Enter, Permanentaddresstxt.Enter, Whatsapptxt.Enter, Phonetxt.Enter, MailIDTxt.Enter, Othertransporttxt.Enter
        ' Because sender is typed Object, BACKCOLOR is resolved by late binding at run time, and
        ' Visual Basic matches the property name case-insensitively.
        sender.BACKCOLOR = System.Drawing.Color.Bisque

    End Sub
End Class
