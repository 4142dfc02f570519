''' <summary>
''' A selection dialog that fills the checklist from a query picked by the Types string, then, on
''' confirmation, turns the checked entries into a comma-separated list of single-quoted SQL
''' literals stored in SectionStr. Callers set Types, and Query or ClassQry, before the form loads,
''' and read SectionStr after it returns OK.
''' </summary>
Public Class frmClasssearch
    ''' <summary>
    ''' The starting value is a quoted placeholder, so SectionStr is never empty even if no
    ''' selection is made.
    ''' </summary>
    Public SectionStr As String = "'NO SECTION'"
    Public Types As String = ""
    Public Query As String = ""
    Public ClassQry As String = ""
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try


            SectionStr = ""
            For i As Integer = 0 To Classeschk.CheckedItems.Count - 1
                ' Each item has its apostrophes doubled and is wrapped in quotes behind a comma;
                ' for example, checking O'Neil and 5A builds ",'O''Neil','5A'".
                SectionStr = SectionStr & (",'" & CStr(Classeschk.CheckedItems(i)).Replace("'", "''") & "'")
            Next
            If Classeschk.CheckedItems.Count <> 0 Then
                ' Dropping the first character removes the leading comma, giving "'O''Neil','5A'".
                SectionStr = SectionStr.Substring(1)
            Else
                SectionStr = "'NO SECTION'"
            End If
        Catch ex As Exception

        End Try
        ' This is set after the Try block, so the dialog closes with OK whether or not building
        ' the list threw.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub frmClasssearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The Fees and Discount cases both list the first column of the caller-supplied Query.
            If Types = "Fees" Then


                Classeschk.Items.Clear()
                Dim DsSearchClass As Object = General_Class.Get_Datatable(Query)
                For i As Integer = 0 To CInt(DsSearchClass.Rows.Count - 1)
                    Classeschk.Items.Add(DsSearchClass.Rows(i).item(0))
                Next
            ElseIf Types = "Discount" Then

                Classeschk.Items.Clear()
                Dim DsSearchClass As Object = General_Class.Get_Datatable(Query)
                For i As Integer = 0 To CInt(DsSearchClass.Rows.Count - 1)
                    Classeschk.Items.Add(DsSearchClass.Rows(i).item(0))
                Next
            ElseIf Types = "TC" Then
                Classeschk.Items.Clear()
                Classeschk.Items.Add("By Student")
                Classeschk.Items.Add("By Student")

            ElseIf Types = "Class" Then
                Classeschk.Items.Clear()
                ' In the default query, class names containing TC get a '999'-prefixed ID, so they
                ' sort after the other classes.
                If ClassQry = "" Then
                    ClassQry = "Select * from (Select Name as Class,ControllerName as ID from Master_Class M  Where replace(Name,'','') Not Like '%TC%'  " _
                             & "Union All select Name,'999'+Controllername as ID from Master_Class M  Where replace(Name,'','') Like '%TC%')T Where id <>''Order By ID"
                End If

                Dim DtClass As Object = General_Class.Get_Datatable(ClassQry)
                For i As Integer = 0 To CInt(DtClass.Rows.Count - 1)
                    Classeschk.Items.Add(DtClass.Rows(i).item(0))
                Next
            Else
                Classeschk.Items.Clear()
                If ClassQry = "" Then
                    ' In the default query, sections containing TC get ID 1, so they come after
                    ' the others and are then ordered by class and name.
                    ClassQry = "Select * from (select Name ,(Select Dbo.RemoveChar(Name) From Master_Class Where M.Class=ID) as Class,0 as ID from Master_Section M  Where replace(Name,'','') Not Like '%TC%'  " _
                           & "Union All select Name ,dbo.RemoveChar (Name),1 as ID from Master_Section M  Where replace(Name,'','') Like '%TC%')T Order By ID,Class,Name"
                End If
                Dim DtClass As Object = General_Class.Get_Datatable(ClassQry)
                For i As Integer = 0 To CInt(DtClass.Rows.Count - 1)
                    Classeschk.Items.Add(DtClass.Rows(i).item(0))
                Next

            End If

        Catch ex As Exception
            ' A load error is shown to the user, and the list keeps whatever items were added
            ' before the failure.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
