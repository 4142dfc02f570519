Imports DevExpress.XtraBars

''' <summary>
''' User rights: the ribbon and App-menu items a user type may use, stored in User_Rights (UserType,
''' ItemName = the item's Name, Allowed 1/0; no row means allowed) by USERRIGHTS and applied at log-in.
''' ADMIN always has every right.
''' </summary>
Partial Public Class MAINFORM

    ''' <summary>The items rights govern, each with where it shows: the items of the session's ribbon pages and the App menu's items (Logout excepted).</summary>
    Friend Function Rights_Items() As List(Of Tuple(Of String, BarItem))
        Dim list As New List(Of Tuple(Of String, BarItem))
        Dim add = Sub(place As String, item As BarItem)
                      If item IsNot Nothing AndAlso item.Name <> "" AndAlso Not list.Any(Function(t) t.Item2.Name = item.Name) Then list.Add(Tuple.Create(place, item))
                  End Sub
        For Each page As DevExpress.XtraBars.Ribbon.RibbonPage In Session_Pages()
            For Each link As BarItemLink In page.Groups.SelectMany(Function(g) g.ItemLinks)
                add(page.Text, link.Item)
            Next
        Next
        For Each item As BarItem In Session_Items()
            If item Is Menu_Logout Then Continue For
            If TypeOf item Is BarSubItem Then
                For Each info As LinkPersistInfo In CType(item, BarSubItem).LinksPersistInfo
                    add(item.Caption, info.Item)
                Next
            Else
                add("Menu", item)
            End If
        Next
        Return list
    End Function

    ''' <summary>
    ''' Shows the items the user type may use and hides the ones its stored rights deny; a page or
    ''' sub-menu whose every item is denied is hidden too. Called at the end of ShowRights.
    ''' </summary>
    Public Sub Apply_UserRights(userType As String)
        Dim denied As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        If Not String.Equals(userType, "ADMIN", StringComparison.OrdinalIgnoreCase) Then
            For Each row As DataRow In Param_Datatable("Select ItemName From User_Rights Where UserType=@p0 And Allowed=0", userType).Rows
                denied.Add(Convert.ToString(row(0)))
            Next
        End If
        For Each t In Rights_Items()
            t.Item2.Visibility = If(denied.Contains(t.Item2.Name), BarItemVisibility.Never, BarItemVisibility.Always)
        Next
        For Each page As DevExpress.XtraBars.Ribbon.RibbonPage In Session_Pages()
            Dim names = page.Groups.SelectMany(Function(g) g.ItemLinks).Select(Function(l) l.Item.Name).ToList()
            If names.Count > 0 AndAlso names.All(Function(n) denied.Contains(n)) Then page.Visible = False
        Next
        For Each item As BarItem In Session_Items()
            If TypeOf item Is BarSubItem AndAlso CType(item, BarSubItem).LinksPersistInfo.All(Function(i) denied.Contains(i.Item.Name)) Then item.Visibility = BarItemVisibility.Never
        Next
        If ribbonControl.SelectedPage IsNot Nothing AndAlso Not ribbonControl.SelectedPage.Visible Then
            ribbonControl.SelectedPage = Session_Pages().FirstOrDefault(Function(p) p.Visible)
        End If
    End Sub

End Class
