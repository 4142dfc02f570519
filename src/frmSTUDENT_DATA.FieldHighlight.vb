' Gives each listed data-entry control a bisque background when it gains focus, using one shared
' Enter handler.
Partial Public Class frmSTUDENT_DATA
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' WithEvents lets methods of this form subscribe to the grid's events through Handles clauses.
    ''' </summary>
    Public WithEvents DGV As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' A new field gets the same highlight only once its Enter event is added to this Handles list.
    ''' </summary>
    Private Sub Text_ENTER(sender As Object, e As EventArgs) Handles Admissiontxt.Enter, Rollnotxt.Enter, Tamilnametxt.Enter, Nametxt.Enter, ADatetxt.Enter, AdmissionClass.Enter, Registernotxt.Enter, CertificateNotxt.Enter, TMRCodeNotxt.Enter, Phonetxt.Enter, Whatsapptxt.Enter, Presentaddresstxt.Enter, hosteljoindatetxt.Enter, hostelroomtxt.Enter, Othertransporttxt.Enter, busroutetxt.Enter, Busjoindatetxt.Enter, MailIDTxt.Enter, aadhartxt.Enter, EMIStxt.Enter, Studytxt.Enter, Vocationaltxt.Enter, Generaltxt.Enter, Coursedetails1txt.Enter, Course1txt.Enter, Identity1Markstxt.Enter, Gendertxt.Enter, DOBTxt.Enter, Bloodtxt.Enter, Identity2Markstxt.Enter, Physicalstatustxt.Enter, Marksinfotxt.Enter, Fatherdetailstxt.Enter, Fathertxt.Enter, Incometxt.Enter, Citytxt.Enter, Motherdetailstxt.Enter, Mothertxt.Enter, Permanentaddresstxt.Enter, Releavedatetxt.Enter, TCAppliedtxt.Enter, TCIssuedtxt.Enter, Releaveclasstxt.Enter, Promotetxt.Enter, Religiontxt.Enter, Castetxt.Enter, Subcastetxt.Enter, Conducttxt.Enter, Mediumtxt.Enter, Medicalinspectiontxt.Enter, Firstlanguagetxt.Enter, Scholarshiptxt.Enter
        ' Because sender is an Object, BACKCOLOR is resolved late-bound at run time, which
        ' compiles only with Option Strict Off and fails if a control lacks that property.
        sender.BACKCOLOR = Color.Bisque
    End Sub

End Class
