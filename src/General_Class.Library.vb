Partial Module General_Class

    ''' <summary>
    ''' Makes (ID 0) or renames (ID of an account) the Master_Account of a kind ("SUPPLIER",
    ''' "MANUFACTURER") with that account type, under the group of that type when there is one,
    ''' and puts its name and ID in the caller's box (Text, Tag).
    ''' </summary>
    Public Sub EDIT_ACCOUNT(Box As Object, ID As Integer, Kind As String, AccountType As Integer, Name As String)
        Name = Convert.ToString(Name).Trim
        If Name = "" Then Exit Sub
        If ID <> 0 Then
            Param_Execute("Update Master_Account Set Name=@p0 Where ID=@p1", Name, ID)
        Else
            ID = AccountID(Name)
            If ID = 0 Then
                Dim Parent As String = SingleString("Select Top(1) Name From Master_Account Where IsGroup=1 And Accounttype=" & AccountType & " Order By ID")
                If Parent = "" Then Parent = Kind
                Param_Execute("Insert Into Master_Account(Name,Parent,Root,Accounttype,IsGroup,Username) Values(@p0,@p1,@p2,@p3,0,0)", Name, Parent, Kind, AccountType)
                ID = AccountID(Name)
            End If
        End If
        Box.Text = Name
        Box.Tag = ID
    End Sub

    Private Function AccountID(Name As String) As Integer
        Dim DT As DataTable = Param_Datatable("Select Max(ID) From Master_Account Where Name=@p0", Name)
        If DT.Rows.Count = 0 OrElse IsDBNull(DT.Rows(0)(0)) Then Return 0
        Return CInt(DT.Rows(0)(0))
    End Function

End Module
