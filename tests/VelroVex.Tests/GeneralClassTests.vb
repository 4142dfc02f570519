Imports System.IO
Imports VelroVex

''' <summary>The shared helpers of General_Class, called as the forms call them, on a logged-in school database.</summary>
Public Class GeneralClassTests
    Private Shared ReadOnly Con As String = Session.LogIn("GEN2627")

    <Fact>
    Public Sub StudentsearchReturnsThePickedStudentsAdmissionNo()
        Session.LogIn("GEN2627")
        ' A student with no class is enough, because the search answer is given directly.
        Db.Exec(Con, "Insert Into Master_Student (AdmissionNo, Name) Values ('G7', 'Geetha')")
        Ui.OnDialog("FRMSEARCHDIALOG", Sub(f)
                                           Dim s = CType(f, FRMSEARCHDIALOG)
                                           s.SEARCHTXT.Text = "Geetha"
                                           ' The Tag holds the student's ID, and Studentsearch
                                           ' turns that ID into the admission number "G7".
                                           s.SEARCHTXT.Tag = Db.Table(Con, "Select ID From Master_Student Where AdmissionNo='G7'").Rows(0)(0)
                                           s.DialogResult = DialogResult.OK
                                       End Sub)
        Assert.Equal("G7", General_Class.Studentsearch(False, "Class Student"))
        ' A cancelled search gives an empty string.
        Ui.OnDialog("FRMSEARCHDIALOG", Sub(f) f.DialogResult = DialogResult.Cancel)
        Assert.Equal("", General_Class.Studentsearch(False, "Class Student"))
    End Sub

    <Fact>
    Public Sub NumToWordWritesAmountsInIndianEnglish()
        ' Trim removes any spaces around the words. In Indian grouping 150000 is 1,50,000, which
        ' reads as one lakh and fifty thousand.
        Assert.Equal("Two Thousand Fifteen", General_Class.NumToWord(2015, "ENGLISH").Trim())
        Assert.Equal("One Lakh Fifty Thousand", General_Class.NumToWord(150000, "ENGLISH").Trim())
    End Sub

    <Fact>
    Public Sub InvoiceIDCountsReceiptsPerDay()
        Session.LogIn("GEN2627")
        ' The number is the given date, "-A" and a four-digit count. Storing the first number
        ' makes the next one on the same date 0002, while a new date starts again at 0001.
        Dim first = General_Class.InvoiceID("FEESRECEIPT", "FEESRECEIPT_HEADER", "", "", 0, "15/06/26")
        Assert.Equal("15/06/26-A0001", first)
        Db.Exec(Con, "Insert Into Feesreceipt_Header (VNo) Values (@v)", "@v", first)
        Assert.Equal("15/06/26-A0002", General_Class.InvoiceID("FEESRECEIPT", "FEESRECEIPT_HEADER", "", "", 0, "15/06/26"))
        Assert.Equal("16/06/26-A0001", General_Class.InvoiceID("FEESRECEIPT", "FEESRECEIPT_HEADER", "", "", 0, "16/06/26"))
    End Sub

    <Fact>
    Public Sub ClassFeesGoToOneStudentOnceWithTheirBalance()
        Session.LogIn("GEN2627")
        Dim year = VelroVex.My.MyProject.Forms.MAINFORM.FinancialYear
        Db.Exec(Con, "Insert Into Master_Class (Name) Values ('7')")
        Dim cls = Db.Table(Con, "Select ID From Master_Class Where Name='7'").Rows(0)(0)
        Db.Exec(Con, "Insert Into Master_Classfees (Class, Amount, Financialyear, Feestype, FeesTerm) Values (@c, 1500, @y, 'TUITION', 'TERM1')", "@c", cls, "@y", year)
        Db.Exec(Con, "Insert Into Master_Student (AdmissionNo, Name, Class) Values ('F1', 'Fathima', @c), ('F2', 'Farook', @c)", "@c", cls)
        Dim one = CInt(Db.Table(Con, "Select ID From Master_Student Where AdmissionNo='F1'").Rows(0)(0))
        ' F1 is given its fees twice, yet only one row exists, and F2 has none because it was
        ' never passed in.
        General_Class.CMD_CLASSFEES_INSERT(one)
        General_Class.CMD_CLASSFEES_INSERT(one)
        Dim rows = Db.Table(Con, "Select S.AdmissionNo, F.Amount, F.Balance From Master_StudentClassfees F, Master_Student S Where S.ID=F.Student And S.Class=@c", "@c", cls)
        Assert.Equal(1, rows.Rows.Count)
        Assert.Equal("F1", rows.Rows(0)("AdmissionNo"))
        Assert.Equal(1500D, CDec(rows.Rows(0)("Balance")))
    End Sub

    <Fact>
    Public Sub ImagesAreWrittenAndReadBack()
        Session.LogIn("GEN2627")
        Dim file = Path.Combine(Path.GetTempPath(), "velrovex-logo.png")
        Using bmp As New Bitmap(40, 30)
            bmp.SetPixel(3, 4, Color.Red)
            bmp.Save(file, Imaging.ImageFormat.Png)
        End Using
        ' Stores the file in the Image column of the Master_Company row with ID=1; PNG is
        ' lossless, so the red pixel at (3,4) must come back unchanged.
        General_Class.WriteImage(file, "Image", "ID=1", "Master_Company", False, 1048576)
        Dim img = General_Class.Get_Image(Db.Table(Con, "Select Image From Master_Company Where ID=1").Rows(0)(0))
        Assert.Equal(New Size(40, 30), img.Size)
        Assert.Equal(Color.Red.ToArgb(), CType(img, Bitmap).GetPixel(3, 4).ToArgb())
    End Sub
End Class
