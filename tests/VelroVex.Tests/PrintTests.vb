Imports System.IO
Imports VelroVex

''' <summary>Voucher printing (issues 10 and 14): the layouts set in "Graphics_Print", "Text_Print" and "Voucher Settings",
''' Set_PrintInfo laying out a saved receipt or issue slip in MAINFORM's print preview, and the status bar's printers.</summary>
Public Class PrintTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test logs in again on this database and
    ''' gets its connection string. Every helper and query in the class uses it.
    ''' </summary>
    Private ReadOnly Con As String = Session.LogIn("PRN2627")

    ''' <summary>A receipt of two fee lines as frm_receipt saves it; returns the header's ID.</summary>
    Private Function Receipt(vno As String) As Integer
        ' The voucher number doubles as the admission number, so each receipt gets its own
        ' student. That student's ID is then read back by that number.
        Db.Exec(Con, "Insert Into Master_Student (AdmissionNo, Name) Values (@a, 'Meena')", "@a", vno)
        Dim sid = CInt(Db.Table(Con, "Select ID From Master_Student Where AdmissionNo=@a", "@a", vno).Rows(0)(0))
        ' Two fee lines are added. The first has a description and the second an empty one. The
        ' text-layout test expects the empty one printed as its type and term ("BUS TERM1") and
        ' the described one by its description.
        Db.Exec(Con, "Insert Into Master_StudentClassfees (Student, Description, Feestype, FeesTerm, Amount) Values (@s, 'Tuition Fee', 'TUITION', 'TERM1', 1000), (@s, '', 'BUS', 'TERM1', 250)", "@s", sid)
        ' Ordering by ID makes the body rows follow the fee lines in the order they were inserted.
        Dim fees = Db.Table(Con, "Select ID From Master_StudentClassfees Where Student=@s Order By ID", "@s", sid)
        ' The header amount 1250 is the sum of the two lines (1000 + 250), and the print tests
        ' look for it as the total. Parameters go in as name/value pairs, so their order need not
        ' match the SQL.
        Db.Exec(Con, "Insert Into Feesreceipt_Header (VNo, Date, Student, Amount, Username, Type, Mode) Values (@v, @d, @s, 1250, 1, 'FEES RECEIPT', 'CASH')", "@d", Session.YearStart(), "@v", vno, "@s", sid)
        For Each r As DataRow In fees.Rows
            ' Each body line copies its amount from its fee line through a subquery, so body and
            ' fee amounts cannot drift apart.
            Db.Exec(Con, "Insert Into Feesreceipt_Body (VNo, Date, Studentfees, Amount, Student) Values (@v, @d, @f, (Select Amount From Master_StudentClassfees Where ID=@f), @s)", "@d", Session.YearStart(), "@v", vno, "@f", r(0), "@s", sid)
        Next
        ' This returns the header's database ID, not the voucher number; the reprint test hands it
        ' to Set_PrintInfo.
        Return CInt(Db.Table(Con, "Select ID From Feesreceipt_Header Where VNo=@v", "@v", vno).Rows(0)(0))
    End Function

    ''' <summary>The voucher a preview dialog shows once it has drawn its pages, or Nothing when its pages were not
    ''' drawn from its document (a preview left from another voucher). Cancels the dialog as its window's close does.</summary>
    Private Shared Function Drawn(f As Form) As VoucherDocument
        ' The cast assumes the preview's document is a VoucherDocument. A document of any other
        ' type throws here instead of giving Nothing.
        Dim doc = CType(CType(f, PrintPreviewDialog).Document, VoucherDocument)
        ' The preview gives the document a preview print controller when it draws pages from it.
        ' An unset controller or a non-preview one means this document was not drawn.
        Dim drew = Function() doc.PrintController IsNot Nothing AndAlso doc.PrintController.IsPreview
        ' The loop polls for at most five seconds, pumping messages between checks so the dialog
        ' can lay out and draw on this thread.
        Dim stopAt = Date.Now.AddSeconds(5)
        Do Until drew() OrElse Date.Now > stopAt
            Ui.Pump(20)
        Loop
        ' Setting DialogResult on a modal form closes it, so the call that opened the preview
        ' returns.
        f.DialogResult = DialogResult.Cancel
        ' drew() is checked once more instead of trusting the loop's exit, so a timeout gives
        ' Nothing.
        Return If(drew(), doc, Nothing)
    End Function

    ''' <summary>Calls Set_PrintInfo as its callers do and returns the voucher the preview was showing.</summary>
    Private Shared Function Preview(type As String, vno As Object) As VoucherDocument
        ' doc stays Nothing when no preview dialog opens, as happens for an unknown voucher.
        Dim doc As VoucherDocument = Nothing
        ' The handler must be in place before the call, because the dialog opens while
        ' Set_PrintInfo is still running.
        Ui.OnDialog("PrintPreviewDialog", Sub(f) doc = Drawn(f))
        ' Passing False takes the preview path; True prints straight away, as the PDF test does.
        General_Class.Set_PrintInfo(type, vno, False)
        Return doc
    End Function

    <Fact>
    Public Sub TheSavedTextLayoutIsUsedByAReceiptPrint()
        Receipt("R-1")
        ' This is the default form instance, the one the menu item shows, so its controls can be
        ' filled directly after the click.
        Dim cui = VelroVex.My.MyProject.Forms.CUI_Voucher
        Main().Menu_Text_Print.PerformClick()
        Ui.Pump(50)
        Assert.True(cui.Visible)
        ' Layouts are keyed as "FEESRECEIPT" without a space, while the preview below is asked for
        ' "FEES RECEIPT"; the test expects the two to meet.
        cui.TType.SelectedItem = "FEESRECEIPT"
        cui.TTitle.Text = "FEE RECEIPT 2026"
        cui.TFooter.Text = "Office copy"
        ' A width of 32 characters bounds every printed line, as the assertion at Assert.All
        ' checks.
        cui.TTextwidth.Value = 32
        cui.BTNSave.PerformClick()
        ' The settings form is driven inside its handler; mode TEXT and two copies are what the
        ' preview is later expected to carry.
        Ui.OnDialog("frmVoucher_Settings", Sub(f)
                                               Dim v = CType(f, frmVoucher_Settings)
                                               v.TType.SelectedItem = "FEESRECEIPT"
                                               v.TPrintmode.SelectedItem = "TEXT"
                                               v.TCopies.Value = 2
                                               v.BTNSave.PerformClick()
                                           End Sub)
        Main().Menu_Voucher_Settings.PerformClick()

        ' Mode and copies come from Voucher Settings, while title, footer and width come from the
        ' text layout saved above.
        Dim doc = Preview("FEES RECEIPT", "R-1")
        Assert.Equal("TEXT", doc.Printmode)
        Assert.Equal(2, doc.PrinterSettings.Copies)
        Dim lines = doc.Text()
        ' Each line is passed as the failure message, so an overlong line shows itself.
        Assert.All(lines, Sub(l) Assert.True(l.Length <= 32, l))
        ' Single demands exactly one line holding the title words; a repeated heading would fail
        ' the test.
        Assert.Equal("FEE RECEIPT 2026", lines.Single(Function(l) l.Contains("FEE RECEIPT")).Trim())
        Assert.Equal("Office copy", lines.Last().Trim())
        ' Lines start with the fee's description and end with its amount to two decimals. For
        ' example, 1000 prints as "1000.00" at the line's end.
        Assert.Contains(lines, Function(l) l.StartsWith("Tuition Fee") AndAlso l.EndsWith("1000.00"))
        Assert.Contains(lines, Function(l) l.StartsWith("BUS TERM1") AndAlso l.EndsWith("250.00"))
        Assert.Contains(lines, Function(l) l.StartsWith("Total") AndAlso l.EndsWith("1250.00"))
        ' The amount in words may wrap over several lines, so the lines are joined with spaces
        ' before searching for the whole phrase.
        Assert.Contains("Rupees One Thousand Two Hundred Fifty Only", String.Join(" ", lines))
    End Sub

    <Fact>
    Public Sub AReceiptPrintsToThePrinterAsAPdf()
        Receipt("R-3")
        Dim folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF") ' where cups-pdf puts the pages
        ' An array literal with no elements stands in when the folder does not exist yet. Any PDF
        ' already there is excluded below, so only a new file counts.
        Dim before = If(Directory.Exists(folder), Directory.GetFiles(folder, "*.pdf"), {})
        General_Class.Set_PrintInfo("FEES RECEIPT", "R-3", True) ' its Flag True path: printed without the preview
        Dim printed As String = Nothing
        ' The loop waits up to 60 seconds for a PDF that was not present before the print started.
        Dim stopAt = Date.Now.AddSeconds(60)
        Do While printed Is Nothing AndAlso Date.Now < stopAt
            Ui.Pump(200)
            If Directory.Exists(folder) Then printed = Directory.GetFiles(folder, "*.pdf").Except(before).FirstOrDefault()
        Loop
        Assert.NotNull(printed)
        Ui.Pump(500) ' cups-pdf may still be writing it
        ' The -layout option with "-" writes the PDF's text to standard output. That text is
        ' searched for the voucher number, the student's name and the total.
        Using p = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & printed & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim text = p.StandardOutput.ReadToEnd()
            Assert.Contains("R-3", text)
            Assert.Contains("Meena", text)
            Assert.Contains("1250.00", text)
        End Using
    End Sub

    <Fact>
    Public Sub TheGraphicLayoutAndAReprintByReceiptID()
        ' id is the header's database ID, which differs from the voucher number "R-2".
        Dim id = Receipt("R-2")
        Dim gui = VelroVex.My.MyProject.Forms.GUI_Voucher
        Main().Menu_Graphics_Print.PerformClick()
        Ui.Pump(50)
        gui.TType.SelectedItem = "FEESRECEIPT"
        gui.TTitle.Text = "SCHOOL FEES"
        gui.TFontsize.Value = 12
        gui.BTNSave.PerformClick()
        ' The print mode is set directly in the table rather than through Voucher Settings. The
        ' preview is then expected in GRAPHICS mode with the graphic layout's title and font size.
        Db.Exec(Con, "Update Voucher_Layout Set Printmode='GRAPHICS' Where Vouchertype='FEESRECEIPT'")

        ' frm_receipt's reprint hands over the receipt's Feesreceipt_Header ID.
        Dim doc = Preview("Feesreceipt_1", CStr(id))
        Assert.Equal("GRAPHICS", doc.Printmode)
        Assert.Equal("SCHOOL FEES", doc.Title)
        ' The font size saved as 12 comes back as the Single 12.0.
        Assert.Equal(12.0F, doc.Fontsize)
        ' The first cell of the first laid-out line carries the receipt number.
        Assert.Equal("Receipt No: R-2", doc.Lines(0)(0))
        Assert.Equal("Receipt R-2", doc.DocumentName)
        ' An unknown receipt shows no preview.
        Ui.Messages.Clear()
        ' An unknown voucher opens no preview, so Preview returns Nothing. The message is
        ' collected in Ui.Messages, which was cleared just before.
        Assert.Null(Preview("FEES RECEIPT", "R-404"))
        Assert.Contains("Voucher R-404 not found", Ui.Messages)
    End Sub

    <Fact>
    Public Sub ANewIssueSlipPrintsOnceWithItsBooks()
        Db.Exec(Con, "Insert Into Master_Student (AdmissionNo, Name) Values ('P9', 'Nila')")
        ' The second book has an empty author. Only its name is asserted, while the first is
        ' expected as "name / author".
        Db.Exec(Con, "Insert Into Master_Book (Name, Authorname) Values ('Kurunthokai', 'Various'), ('Naladiyar', '')")
        Dim sid = CInt(Db.Table(Con, "Select ID From Master_Student Where AdmissionNo='P9'").Rows(0)(0))
        Dim books = Db.Table(Con, "Select ID From Master_Book Where Name In ('Kurunthokai','Naladiyar') Order By ID")
        Dim shown As New List(Of VoucherDocument)
        ' Two preview handlers are registered, but one print is expected. A second print would be
        ' caught and make the count assertion fail.
        For i = 1 To 2
            Ui.OnDialog("PrintPreviewDialog", Sub(f) shown.Add(Drawn(f)))
        Next
        ' BeginInvoke delays the filling until the form's handler has returned, so the form is
        ' fully shown and the print's own dialogs reach their handlers.
        Ui.OnDialog("frmBookIssue", Sub(f) f.BeginInvoke(Sub()
                                                             Dim s = CType(f, frmBookIssue)
                                                             s.SetStudent(sid)
                                                             ' The return date is a week after the year start,
                                                             ' and the slip is expected to show it as dd/MM/yyyy.
                                                             s.SetDate(s.ReturnDate, Session.YearStart().AddDays(7))
                                                             For Each b As DataRow In books.Rows
                                                                 s.AddBooks(CInt(b(0)))
                                                             Next
                                                             ' The print button is found by name anywhere in the
                                                             ' control tree. Single fails if there is none, or
                                                             ' more than one.
                                                             Dim print = s.Controls.Find("BTNPrint", True).Single()
                                                             Click(print)
                                                         End Sub))
        Main().LI_BOOKISSUE.PerformClick()
        Ui.Pump(50)
        ' The new-issue click on the most recently opened issue page is what is expected to open
        ' frmBookIssue.
        Main().MdiChildren.OfType(Of Master_Book_Issue)().Last().BTNNEW.PerformClick()
        ' Exactly one preview shown means the slip printed once.
        Assert.Equal(1, shown.Count)
        Dim doc = shown(0)
        Assert.Equal("BOOK ISSUE SLIP", doc.Title)
        ' Joining with "|" keeps a match from spanning two slip lines.
        Dim text = String.Join("|", doc.Text())
        Assert.Contains("Slip No: BI-1", text)
        Assert.Contains("Nila (P9)", text)
        Assert.Contains("Return by: " & Session.YearStart().AddDays(7).ToString("dd/MM/yyyy"), text)
        Assert.Contains("Kurunthokai / Various", text)
        Assert.Contains("Naladiyar", text)
    End Sub

    <Fact>
    Public Sub PrintersAreSavedAndReloaded()
        ' The five saved printer names are kept here and put back in Finally, so the test leaves
        ' the settings as it found them.
        Dim S = VelroVex.My.MySettings.Default
        Dim before = {S.PRINTER1, S.PRINTER2, S.PRINTER3, S.PRINTER4, S.PRINTER5}
        Dim file = Path.Combine(Application.StartupPath, "PRINTER_NAME.TXT")
        Try
            Ui.OnDialog("PrinterChoice", Sub(f)
                                             Dim c = CType(f, MAINFORM.PrinterChoice)
                                             c.Printers(0).Text = "Office Laser"
                                             c.Printers(1).Text = "Counter Dot Matrix"
                                             c.BTNOk.PerformClick()
                                         End Sub)
            Main().BTNPrinters.PerformClick()
            Assert.Equal("Office Laser", S.PRINTER1)
            ' Blanking the settings before PRINTERNAME_INFO shows that the names are reloaded by
            ' it, not merely left in place.
            S.PRINTER1 = "" : S.PRINTER2 = ""
            Main().PRINTERNAME_INFO()
            Assert.Equal("Office Laser", S.PRINTER1)
            Assert.Equal("Counter Dot Matrix", S.PRINTER2)
            Dim offered = ""
            ' The second chooser only reads what it offers for the second printer and then
            ' cancels, so nothing is saved again.
            Ui.OnDialog("PrinterChoice", Sub(f)
                                             offered = CType(f, MAINFORM.PrinterChoice).Printers(1).Text
                                             f.DialogResult = DialogResult.Cancel
                                         End Sub)
            Main().BTNPrinters.PerformClick()
            Assert.Equal("Counter Dot Matrix", offered)
        Finally
            ' The printers file in the startup folder is removed so later runs do not read these
            ' names.
            If IO.File.Exists(file) Then IO.File.Delete(file)
            S.PRINTER1 = before(0) : S.PRINTER2 = before(1) : S.PRINTER3 = before(2)
            S.PRINTER4 = before(3) : S.PRINTER5 = before(4)
        End Try
    End Sub
End Class
