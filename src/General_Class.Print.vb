Imports System.Drawing.Printing

Partial Module General_Class

    ''' <summary>
    ''' Prints a saved voucher: "BOOKISSUE" an issue slip (VNo is the slip number, a Lib_BookIssue
    ''' Id, or 0 for the slip saved last), any other type a fees receipt (VNo is the receipt number
    ''' or its Feesreceipt_Header ID, as the reprint search gives it). The voucher is laid out with
    ''' the Voucher_Layout row of its kind (frmVoucher_Settings, GUI_Voucher, CUI_Voucher) and shown
    ''' in MAINFORM.PreviewTABOBject to print from there; Flag True prints it without the preview.
    ''' </summary>
    Public Sub Set_PrintInfo(PType As String, VNo As Object, Flag As Boolean)
        ' Any failure while loading, laying out or printing the voucher is logged with
        ' Error_Update and shown to the user.
        Try
            ' Case and spaces are ignored, so "Book Issue" picks the issue slip; any other type,
            ' including an empty one, prints a fees receipt.
            Dim Kind As String = If(Convert.ToString(PType).ToUpper.Replace(" ", "").Contains("BOOKISSUE"), "BOOKISSUE", "FEESRECEIPT")
            ' The constructor has already read the layout and the company header before the body
            ' lines are added.
            Dim Doc As New VoucherDocument(Kind)
            Dim Found As Boolean
            If Kind = "BOOKISSUE" Then
                Found = BookIssueLines(Doc, Convert.ToString(VNo))
            Else
                Found = ReceiptLines(Doc, Convert.ToString(VNo))
            End If
            If Not Found Then
                MsgBox("Voucher " & Convert.ToString(VNo) & " not found", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            Dim Printer As String = ""
            ' Layout printer numbers 2 to 5 pick the matching saved printer name, and any other
            ' number falls back to PRINTER1, e.g. 7 prints on PRINTER1.
            Select Case Doc.Printer
                Case 2 : Printer = My.Settings.PRINTER2
                Case 3 : Printer = My.Settings.PRINTER3
                Case 4 : Printer = My.Settings.PRINTER4
                Case 5 : Printer = My.Settings.PRINTER5
                Case Else : Printer = My.Settings.PRINTER1
            End Select
            ' A saved name is used only when it is one of MAINFORM's listed printers; otherwise
            ' the document keeps its default printer.
            If Printer <> "" AndAlso MAINFORM.PrinterArrayList.Contains(Printer) Then Doc.PrinterSettings.PrinterName = Printer
            ' The constructor already keeps Copies at 1 or more; Max still stops a later 0 from
            ' reaching the printer settings.
            Doc.PrinterSettings.Copies = Math.Max(1, Doc.Copies)
            If Flag Then
                Doc.Print()
            Else
                MAINFORM.PreviewTABOBject.Document = Doc
                MAINFORM.PreviewTABOBject.PrintPreviewControl.InvalidatePreview() ' Mono keeps the pages of the last voucher
                MAINFORM.PreviewTABOBject.Text = Doc.DocumentName
                ' The preview dialog is shared between vouchers; JoinPreviewPrint wires its Print
                ' button only the first time, and that handler prints whatever Document the dialog
                ' holds when it is clicked.
                JoinPreviewPrint(MAINFORM.PreviewTABOBject)
                MAINFORM.PreviewTABOBject.ShowDialog()
            End If
        Catch ex As Exception
            Error_Update(ex.Message)
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>The page's margins to draw in. On a printer's page Mono places text in points whatever the page unit
    ''' (in any other unit the text lands off its lines or is clipped away), so a printed page is drawn in points and its
    ''' margins (in hundredths of an inch) are given in points; a preview (Doc Nothing: a page bitmap) keeps its unit.</summary>
    Public Function PageArea(e As PrintPageEventArgs, Doc As PrintDocument) As RectangleF
        ' A preview draws on a page bitmap in the default unit of hundredths of an inch, so the
        ' margins come back unchanged.
        If Doc Is Nothing OrElse (Doc.PrintController IsNot Nothing AndAlso Doc.PrintController.IsPreview) Then Return e.MarginBounds
        e.Graphics.PageUnit = GraphicsUnit.Point
        ' One hundredth of an inch is 0.72 point, so a one-inch margin of 100 becomes 72 points.
        Return New RectangleF(e.MarginBounds.X * 0.72F, e.MarginBounds.Y * 0.72F, e.MarginBounds.Width * 0.72F, e.MarginBounds.Height * 0.72F)
    End Function

    ''' <summary>Prints the document on its printer: after a preview Mono leaves the preview's controller on the
    ''' document, so Print alone would only preview it again.</summary>
    Public Sub PrintNow(Doc As PrintDocument)
        ' Replacing the controller both drops the preview controller left from a preview and
        ' prints without a status dialog.
        Doc.PrintController = New StandardPrintController
        Doc.Print()
    End Sub

    ''' <summary>Joins the preview's Print button (Mono's toolbar leaves it empty) to PrintNow, once a dialog.</summary>
    Public Sub JoinPreviewPrint(Dlg As PrintPreviewDialog)
        ' Tag marks a dialog already joined; without this check every preview would add another
        ' handler and one click would print several times.
        If Dlg.Tag IsNot Nothing Then Exit Sub
        Dlg.Tag = "PRINT"
        For Each Bar As ToolBar In Dlg.Controls.OfType(Of ToolBar)()
            ' Only the first toolbar button, taken as Print, is handled, and the document is read
            ' from the dialog at click time rather than when the handler is added.
            AddHandler Bar.ButtonClick, Sub(s, e) If Bar.Buttons.IndexOf(e.Button) = 0 Then PrintNow(Dlg.Document)
        Next
    End Sub

    Private Function ReceiptLines(Doc As VoucherDocument, VNo As String) As Boolean
        Const HeadSql As String = "Select H.VNo,H.Date,H.Amount,H.Mode,S.Name,S.AdmissionNo,C.Name As Class,SE.Name As Section From Feesreceipt_Header H" &
            " Left Join Master_Student S On S.ID=H.Student Left Join Master_Class C On C.ID=S.Class Left Join Master_Section SE On SE.ID=S.Section Where "
        ' Looks the voucher up by receipt number first; only when none matches and the text is
        ' numeric is it taken as a Feesreceipt_Header ID, so "125" prints receipt number 125 when
        ' one exists and otherwise the header with ID 125.
        Dim H As DataTable = Param_Datatable(HeadSql & "H.VNo=@p0", VNo)
        If H.Rows.Count = 0 AndAlso IsNumeric(VNo) Then H = Param_Datatable(HeadSql & "H.ID=@p0", CInt(Val(VNo)))
        If H.Rows.Count = 0 Then Return False
        Dim R As DataRow = H.Rows(0)
        ' The found row's own receipt number replaces what was passed in, so the body query and
        ' the document name use it even when the lookup was by ID.
        VNo = R("VNo").ToString
        Doc.DocumentName = "Receipt " & VNo
        ' Two-part lines put the second text right-aligned on the same line.
        Doc.Add("Receipt No: " & VNo, "Date: " & DateText(R("Date")))
        Doc.Add("Student: " & R("Name").ToString & " (" & R("AdmissionNo").ToString & ")")
        Doc.Add("Class: " & R("Class").ToString & If(R("Section").ToString <> "", " - " & R("Section").ToString, ""))
        Doc.Rule()
        Doc.Add("Particulars", "Amount")
        Doc.Rule()
        Dim B As DataTable = Param_Datatable("Select B.Amount,F.Description,F.Feestype,F.FeesTerm From Feesreceipt_Body B Left Join Master_StudentClassfees F On F.ID=B.Studentfees Where B.VNo=@p0 Order By B.ID", VNo)
        For Each L As DataRow In B.Rows
            Dim Particular As String = L("Description").ToString
            ' A particular falls back from Description to Feestype and FeesTerm joined, then to
            ' "Fees"; a blank Description with Feestype "Tuition" and an empty term prints
            ' "Tuition".
            If Particular = "" Then Particular = (L("Feestype").ToString & " " & L("FeesTerm").ToString).Trim
            If Particular = "" Then Particular = "Fees"
            Doc.Add(Particular, Format(Val(L("Amount").ToString), "0.00"))
        Next
        ' A receipt without body rows still shows one particular, carrying the header's amount.
        If B.Rows.Count = 0 Then Doc.Add("Fees", Format(Val(R("Amount").ToString), "0.00"))
        Doc.Rule()
        ' The total and the amount in words both come from the header's Amount.
        Dim Amount As Double = Val(R("Amount").ToString)
        Doc.Add("Total", Format(Amount, "0.00"))
        Doc.Add("Rupees " & NumToWord(Amount, "ENGLISH") & " Only")
        If R("Mode").ToString <> "" Then Doc.Add("Mode: " & R("Mode").ToString)
        Return True
    End Function

    Private Function BookIssueLines(Doc As VoucherDocument, VNo As String) As Boolean
        ' A VNo whose Val is 0 and that does not start with "BI-" (e.g. "0", an empty string or
        ' other text) falls back to the slip saved last, found by the highest Id.
        If Val(VNo) = 0 AndAlso Not VNo.ToUpper.StartsWith("BI-") Then
            VNo = SingleString("Select VNo From Lib_BookIssue Where Id=(Select Max(Id) From Lib_BookIssue)")
        ElseIf IsNumeric(VNo) AndAlso Param_Datatable("Select Id From Lib_BookIssue Where VNo=@p0", VNo).Rows.Count = 0 Then
            Dim T As DataTable = Param_Datatable("Select VNo From Lib_BookIssue Where Id=@p0", CInt(Val(VNo)))
            If T.Rows.Count > 0 Then VNo = T.Rows(0)(0).ToString
        End If
        ' A slip has one row per book; the date, student and return date are taken from its first
        ' row.
        Dim DT As DataTable = Param_Datatable("Select I.Date,I.Returndate,I.Qty,B.Name As Book,B.Authorname,S.Name,S.AdmissionNo From Lib_BookIssue I" &
            " Left Join Master_Book B On B.ID=I.BookName Left Join Master_Student S On S.ID=I.Student Where I.VNo=@p0 Order By I.Id", VNo)
        If DT.Rows.Count = 0 Then Return False
        Dim R As DataRow = DT.Rows(0)
        Doc.DocumentName = "Book Issue " & VNo
        Doc.Add("Slip No: " & VNo, "Date: " & DateText(R("Date")))
        Doc.Add("Student: " & R("Name").ToString & " (" & R("AdmissionNo").ToString & ")")
        Doc.Add("Return by: " & DateText(R("Returndate")))
        Doc.Rule()
        Doc.Add("Book", "Qty")
        Doc.Rule()
        Dim Total As Integer = 0
        For Each L As DataRow In DT.Rows
            Doc.Add(L("Book").ToString & If(L("Authorname").ToString <> "", " / " & L("Authorname").ToString, ""), Val(L("Qty").ToString).ToString)
            ' Val gives a Double, which is added to the Integer total, so a blank quantity counts
            ' as 0.
            Total += Val(L("Qty").ToString)
        Next
        Doc.Rule()
        Doc.Add("Total Books", Total.ToString)
        Return True
    End Function

    Private Function DateText(Value As Object) As String
        ' A missing date prints as empty text, e.g. "Return by: " with nothing after it.
        If Value Is Nothing OrElse IsDBNull(Value) Then Return ""
        Return Format(CDate(Value), "dd/MM/yyyy")
    End Function

End Module

''' <summary>
''' A voucher laid out as lines (a left text and a right-aligned text) under the school's name,
''' the layout's title and header and above its footer. Printmode TEXT prints it as fixed-width
''' text of Textwidth characters (Text gives those lines); GRAPHICS draws it in the layout's font.
''' </summary>
Public Class VoucherDocument
    Inherits PrintDocument

    ''' <summary>
    ''' These defaults stay in force when the kind has no layout row or a column in it is blank or
    ''' out of range.
    ''' </summary>
    Public ReadOnly Kind As String
    Public Printmode As String = "GRAPHICS"
    Public Printer As Integer = 1
    Public Copies As Integer = 1
    Public Title As String = ""
    Public Header As New List(Of String)
    Public Footer As New List(Of String)
    Public Fontname As String = "Arial"
    Public Fontsize As Single = 10
    Public Textwidth As Integer = 40
    ''' <summary>The body lines: {left, right}; Nothing is a rule.</summary>
    Public ReadOnly Lines As New List(Of String())
    ''' <summary>
    ''' The next output line to draw, carried across pages; in GRAPHICS mode it counts body lines
    ''' and then footer lines, and in TEXT mode it indexes the list Text returns.
    ''' </summary>
    Private NextLine As Integer

    Public Sub New(VoucherKind As String)
        Kind = VoucherKind
        Dim DT As DataTable = Param_Datatable("Select * From Voucher_Layout Where Vouchertype=@p0", VoucherKind)
        ' The first company row supplies the first header lines, ahead of the layout's own header
        ' lines; its name becomes Header(0), which GRAPHICS mode draws in bold.
        Dim Company As DataTable = Get_Datatable("Select Name,Address1,Address2,City,Mobile1 From Master_Company")
        If Company.Rows.Count > 0 Then
            Dim C As DataRow = Company.Rows(0)
            Header.Add(C("Name").ToString)
            ' Blank address parts are skipped, so "12 Road", "" and "Town" give "12 Road, Town".
            Dim Address As String = String.Join(", ", {C("Address1").ToString, C("Address2").ToString, C("City").ToString}.Where(Function(x) x <> ""))
            If Address <> "" Then Header.Add(Address)
            If C("Mobile1").ToString <> "" Then Header.Add("Phone: " & C("Mobile1").ToString)
        End If
        If DT.Rows.Count > 0 Then
            Dim L As DataRow = DT.Rows(0)
            ' Printmode is upper-cased so that any casing of TEXT selects text printing.
            If L("Printmode").ToString <> "" Then Printmode = L("Printmode").ToString.ToUpper
            Printer = Math.Max(1, Val(L("Printer").ToString))
            Copies = Math.Max(1, Val(L("Copies").ToString))
            Title = L("Title").ToString
            Header.AddRange(SplitLines(L("Header").ToString))
            Footer.AddRange(SplitLines(L("Footer").ToString))
            If L("Fontname").ToString <> "" Then Fontname = L("Fontname").ToString
            If Val(L("Fontsize").ToString) > 0 Then Fontsize = Val(L("Fontsize").ToString)
            ' A width below 20 keeps the default 40, e.g. a stored 10 prints 40 characters wide.
            If Val(L("Textwidth").ToString) >= 20 Then Textwidth = Val(L("Textwidth").ToString)
        End If
    End Sub

    Private Shared Function SplitLines(Value As String) As String()
        ' CR is dropped before splitting on LF, and empty lines are removed, so blank lines in a
        ' stored header or footer never print.
        Return Value.Replace(vbCr, "").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Public Sub Add(Left As String, Optional Right As String = "")
        Lines.Add({Left, Right})
    End Sub

    Public Sub Rule()
        Lines.Add(Nothing)
    End Sub

    ''' <summary>The voucher as fixed-width lines of Textwidth characters, as Printmode TEXT prints it.</summary>
    Public Function Text() As List(Of String)
        Dim Result As New List(Of String)
        For Each H As String In Header
            Result.Add(Centre(H))
        Next
        If Title <> "" Then Result.Add(Centre(Title))
        For Each L As String() In Lines
            If L Is Nothing Then
                ' A rule is a full line of Textwidth dashes.
                Result.Add(New String("-"c, Textwidth))
            ElseIf L(1) = "" Then
                ' A line without right text is word-wrapped instead of cut.
                Result.AddRange(Wrap(L(0)))
            Else
                ' Room leaves one space before the right text; with width 40, "Particulars" and
                ' "Amount" give Room 33, and the left text is padded to 34 characters with
                ' "Amount" after it, 40 characters in all.
                Dim Room As Integer = Math.Max(1, Textwidth - L(1).Length - 1)
                Dim Left As String = If(L(0).Length > Room, L(0).Substring(0, Room), L(0))
                Result.Add(Left.PadRight(Textwidth - L(1).Length) & L(1))
            End If
        Next
        For Each F As String In Footer
            Result.Add(Centre(F))
        Next
        Return Result
    End Function

    Private Function Centre(Value As String) As String
        If Value.Length >= Textwidth Then Return Value.Substring(0, Textwidth)
        ' Pads only on the left; with width 40, "ABC" is padded to (40 + 3) \ 2 = 21 characters,
        ' 18 spaces and then the text.
        Return Value.PadLeft((Textwidth + Value.Length) \ 2)
    End Function

    Private Function Wrap(Value As String) As List(Of String)
        Dim Result As New List(Of String)
        Dim Line As String = ""
        For Each W As String In Value.Split(" "c)
            ' A new line starts only when the current one holds text, so a word longer than
            ' Textwidth still gets its own line, uncut.
            If Line <> "" AndAlso Line.Length + 1 + W.Length > Textwidth Then Result.Add(Line) : Line = ""
            Line = If(Line = "", W, Line & " " & W)
        Next
        If Line <> "" Then Result.Add(Line)
        Return Result
    End Function

    Protected Overrides Sub OnBeginPrint(e As PrintEventArgs)
        MyBase.OnBeginPrint(e)
        ' Each print or preview run starts again from the first line.
        NextLine = 0
    End Sub

    Protected Overrides Sub OnPrintPage(e As PrintPageEventArgs)
        MyBase.OnPrintPage(e)
        Dim G As Graphics = e.Graphics
        ' On a printer page this also sets the page unit to points, so every position below is in
        ' the unit of the area returned.
        Dim Area As RectangleF = PageArea(e, Me)
        Dim Y As Single = Area.Top
        If Printmode = "TEXT" Then
            ' A monospace font keeps the padded columns lined up; Text is rebuilt on every page
            ' while NextLine carries on from the last page.
            Using F As New Font(FontFamily.GenericMonospace, Fontsize)
                Dim All As List(Of String) = Text()
                Dim H As Single = F.GetHeight(G)
                While NextLine < All.Count
                    ' Breaks the page when the next line would not fit, but only after at least
                    ' one line is on it, so a line taller than the area cannot keep starting new
                    ' pages forever.
                    If Y + H > Area.Bottom AndAlso Y > Area.Top Then e.HasMorePages = True : Return
                    G.DrawString(All(NextLine), F, Brushes.Black, Area.Left, Y)
                    Y += H : NextLine += 1
                End While
            End Using
            Return
        End If
        ' Bold is 4 points larger and is used for the company name and the title.
        Using F As New Font(Fontname, Fontsize), Bold As New Font(Fontname, Fontsize + 4, FontStyle.Bold)
            Dim Centre As New StringFormat With {.Alignment = StringAlignment.Center}
            Dim Right As New StringFormat With {.Alignment = StringAlignment.Far}
            Dim H As Single = F.GetHeight(G)
            ' The header and title are drawn only while no line has been drawn yet, i.e. on the
            ' first page.
            If NextLine = 0 Then
                For i As Integer = 0 To Header.Count - 1
                    Dim HF As Font = If(i = 0, Bold, F)
                    G.DrawString(Header(i), HF, Brushes.Black, New RectangleF(Area.Left, Y, Area.Width, HF.GetHeight(G)), Centre)
                    Y += HF.GetHeight(G)
                Next
                If Title <> "" Then
                    ' The title gets half a line of space above and below it.
                    Y += H / 2
                    G.DrawString(Title, Bold, Brushes.Black, New RectangleF(Area.Left, Y, Area.Width, Bold.GetHeight(G)), Centre)
                    Y += Bold.GetHeight(G) + H / 2
                End If
            End If
            ' Runs through the body lines and then the footer lines; an index past Lines.Count
            ' selects a footer line.
            While NextLine < Lines.Count + Footer.Count
                If Y + H > Area.Bottom AndAlso Y > Area.Top Then e.HasMorePages = True : Return
                If NextLine >= Lines.Count Then
                    G.DrawString(Footer(NextLine - Lines.Count), F, Brushes.Black, New RectangleF(Area.Left, Y, Area.Width, H), Centre)
                ElseIf Lines(NextLine) Is Nothing Then
                    ' A rule is drawn through the middle of its line's height.
                    G.DrawLine(Pens.Black, Area.Left, Y + H / 2, Area.Right, Y + H / 2)
                Else
                    ' The left text may wrap inside a box up to three lines high, while the right
                    ' text stays on the first line, right-aligned.
                    G.DrawString(Lines(NextLine)(0), F, Brushes.Black, New RectangleF(Area.Left, Y, Area.Width, H * 3))
                    G.DrawString(Lines(NextLine)(1), F, Brushes.Black, New RectangleF(Area.Left, Y, Area.Width, H), Right)
                    ' Adds the wrapped height beyond one line, so with the H added below, a left
                    ' text that wraps to two lines moves Y down by about 2H.
                    Y += G.MeasureString(Lines(NextLine)(0), F, CInt(Area.Width)).Height - H
                End If
                Y += H : NextLine += 1
            End While
        End Using
    End Sub
End Class
