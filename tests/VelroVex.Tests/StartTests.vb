Imports VelroVex

''' <summary>The start: the default instance MAINFORM, which My.Application makes the main window, shows its ribbon.</summary>
Public Class StartTests
    <Fact>
    Public Sub MainWindowShowsItsRibbonPagesAndItems()
        ' The default instance is created on first access to this property, and Show displays it
        ' as the program's start would.
        Dim main As MAINFORM = VelroVex.My.MyProject.Forms.MAINFORM
        main.Show()
        ' DoEvents runs pending messages so the form finishes loading before its ribbon is read.
        Application.DoEvents()
        Dim pages = main.Ribbon.Pages.Select(Function(p) p.Text).ToList()
        ' The pages must appear in exactly this order.
        Assert.Equal({"School", "Student", "Account", "Store", "Fees", "Library", "Exams", "Payroll", "Backup", "Skins", "Help"}, pages)
        Dim student = main.Ribbon.Pages.First(Function(p) p.Text = "Student")
        Dim captions = student.Groups.SelectMany(Function(g) g.ItemLinks.Select(Function(l) l.Item.Caption)).ToList()
        Assert.Contains("Student Master", captions)
        ' The default-instance property returns the same form object while that form is open.
        Assert.Same(main, VelroVex.My.MyProject.Forms.MAINFORM)
    End Sub
End Class
