Imports System.Reflection
Imports DevExpress.XtraBars

''' <summary>The whole ribbon, as a user meets it after log-in: every item of every page and of the App menu opens its job.</summary>
Public Class RibbonTests
    <Fact>
    Public Sub EveryItemOpensItsFormOrReport()
        Session.LogIn("RIB2627")
        Dim main = VelroVex.My.MyProject.Forms.MAINFORM
        ' This reads the private field behind BarItem's ItemClick event. A non-null value means a
        ' handler is attached, and items without one are skipped.
        Dim handled = GetType(BarItem).GetField("ItemClickEvent", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' Items come from the visible pages and the App menu, with sub-items unfolded and
        ' duplicates dropped. Login and Logout are left out because they would end the session.
        Dim items = main.Ribbon.Pages.Where(Function(p) p.Visible).SelectMany(Function(p) p.Groups).SelectMany(Function(g) g.ItemLinks).Select(Function(l) l.Item) _
            .Concat(main.Ribbon.ApplicationButtonDropDownControl.ItemLinks.Select(Function(l) l.Item)) _
            .SelectMany(Function(i) If(TypeOf i Is BarSubItem, CType(i, BarSubItem).LinksPersistInfo.Select(Function(l) l.Item), {i})).Distinct() _
            .Where(Function(i) handled.GetValue(i) IsNot Nothing AndAlso i IsNot main.Menu_Logout AndAlso i IsNot main.Menu_Login).ToList()
        Dim silent As New List(Of String)
        For Each item In items
            Ui.Reset()
            Ui.CloseOthers = True
            Dim before = main.MdiChildren.Length
            item.PerformClick()
            Ui.Pump(300)
            Assert.True(Ui.Errors.Count = 0, item.Caption & ": " & String.Join("; ", Ui.Errors.Select(Function(x) x.Message)))
            ' An item counts as silent when it opened no window, closed none through Ui and left
            ' the main panel hidden.
            If main.MdiChildren.Length = before AndAlso Ui.Closed.Count = 0 AndAlso Not main.MainPanel.Visible Then silent.Add(item.Caption)
            ' Closing every child lets each item start from the same window count.
            For Each f In main.MdiChildren
                f.Close()
            Next
        Next
        ' This guards against the gathering above finding almost nothing and passing trivially.
        Assert.True(items.Count > 60, "items: " & items.Count)
        Assert.Empty(silent)
    End Sub
End Class
