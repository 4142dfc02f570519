' Records a library book issue: one slip numbered "BI-n" listing books and quantities for the
' student whose id sits in LAccount.Tag. On load, Loadvno either proposes the next slip number or,
' when ID is nonzero, reloads the slip named by I_VNo, and LoadPaid lists that student's
' unreturned books in PGv. Books chosen through the search dialog go into DGV, with the book id on
' the name cell's Tag and, for reloaded lines, the record Id on the row Tag. Summary recounts
' quantities after each edit, and saving writes one Lib_BookIssue row per grid line.
Imports System.Data.OleDb
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports DevExpress.XtraTab

Public Class frmBookIssue
    ''' <summary>
    ''' A nonzero ID puts the form in edit mode: Loadvno reloads I_VNo's lines, and saving updates
    ''' rows by their Id instead of inserting.
    ''' </summary>
    Public ID As Integer = 0
    Public ChitNo As Integer = 0
    Public I_VNo As String = ""
    Dim JWELLCHIT_RECEIPT_SHOW_ALL_MONTH As Integer = 0
    Private LDates As Date
    Dim Chit_Receipt_Single_For_A_Month As Integer = 0
    Dim TopL As Integer = 1000

    ''' <summary>
    ''' Ctrl+S saves; Ctrl+P saves and also asks for the slip to be printed.
    ''' </summary>
    Private Sub frmOrderform_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If (e.KeyCode = Keys.S And My.Computer.Keyboard.CtrlKeyDown) Then
            BTNSave_Click(sender, e)
        End If
        If (e.KeyCode = Keys.P And My.Computer.Keyboard.CtrlKeyDown) Then
            BTNSave_Click(sender, e, True)
        End If

    End Sub
    Sub Loadvno()
        If ID = 0 Then
            DGV.Rows.Clear()
            ' The prefix is stripped from every matching VNo and the rest converted to a number
            ' before taking the maximum, so BI-9 and BI-10 give 10 and the next slip is BI-11.
            ' With no slips yet, Max is NULL, IsNull turns it into 0, and the first slip is BI-1.
            LVNo.Text = "BI-" & General_Class.SingleInteger("Select IsNull(ID,0)+1 from (Select Max(CONVERT(Decimal(15,0),Replace(VNo,'BI-',''))) as ID from Lib_BookIssue Where VNo Like 'BI-%')T", False)
        Else
            Load_Data(I_VNo)
        End If
    End Sub
    Sub Summary()
        ' The slip's total: the number of books on it.
        Dim Total As Double = 0
        For i As Integer = 0 To DGV.Rows.Count - 1
            ' Val turns an empty or non-numeric quantity into 0, so such a line adds nothing.
            Total += Val(DGV.Rows(i).Cells(Qty.Name).Value)
        Next
        LAmount.Text = Total
    End Sub
    Sub LoadData()
        If ID = 0 Then
            If LAccount.Tag <> 0 Then
            End If
        End If
    End Sub
    Sub Load_Data(ByVal VNo As String)
        Try
            Dim DataTable_Renamed As New DataTable
            Dim i As Integer = 0

            DGV.Rows.Clear()
            ' The book's name and author come from Master_Book through subqueries on the stored
            ' book id; quotes in VNo are doubled before being placed in the SQL.
            DataTable_Renamed = General_Class.Get_Datatable("Select Id, M.Bookname as BookID, (Select Name   from Master_Book Where M.Bookname=ID) as Name,(Select Authorname   from Master_Book Where M.Bookname=ID) as Authorname,Qty    from Lib_BookIssue M Where VNo='" & Replace(VNo, "'", "''") & "'  ")
            For o As Integer = 0 To DataTable_Renamed.Rows.Count - 1
                DGV.Rows.Add()
                ' An error on one row leaves that row partly filled and moves on to the next.
                Try
                    ' The row Tag keeps the record's Id, which the update in BTNSave_Click uses to
                    ' find this line again.
                    DGV.Rows(i).Tag = DataTable_Renamed.Rows(i).Item("ID")
                    DGV.Rows(i).Cells(BookName.Name).Value = DataTable_Renamed.Rows(i).Item("Name")
                    DGV.Rows(i).Cells(BookName.Name).Tag = DataTable_Renamed.Rows(i).Item("BookID")
                    DGV.Rows(i).Cells(Authorname.Name).Value = DataTable_Renamed.Rows(i).Item("Authorname")
                    DGV.Rows(i).Cells(Qty.Name).Value = DataTable_Renamed.Rows(i).Item("Qty")

                Catch ex As Exception

                End Try
                i = i + 1
            Next
            Summary()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Loadvno runs first so that an edit loads the grid before anything else reads it.
    ''' </summary>
    Private Sub frmOrderform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Loadvno()
        LoadData()
        LoadPaid()
    End Sub

    Private Sub frmOrderform_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        DGV.Focus()
    End Sub

    Private Sub DGV_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellEndEdit
        Summary()
    End Sub

    Sub LoadPaid()
        ' The student's books not yet returned, from every slip.
        PGv.Rows.Clear()
        ' With no student chosen, the grid stays empty.
        If Val(LAccount.Tag) = 0 Then Exit Sub
        ' Oldest issues come first, ordered by date and then Id. The left join keeps a line whose
        ' book is missing from Master_Book, showing it with an empty name.
        Dim DT As DataTable = General_Class.Param_Datatable("Select I.Date,I.VNo,B.Name,I.Qty From Lib_BookIssue I Left Join Master_Book B On B.ID=I.BookName Where I.Student=@p0 And I.Returnedon Is Null Order By I.Date,I.Id", CInt(Val(LAccount.Tag)))
        For Each R As DataRow In DT.Rows
            PGv.Rows.Add(If(IsDBNull(R("Date")), "", Format(R("Date"), "dd/MM/yyyy")), R("VNo"), R("Name"), R("Qty"))
        Next
    End Sub

    Private Sub BTNSave_Click(ByVal sender As Object, ByVal e As System.EventArgs, Optional ByVal PRINT As Boolean = False) Handles BTNSave.Click
        If Val(LAccount.Tag) = 0 Then
            Exit Sub
        End If
        Dim R1 As Boolean = False
        Dim DATEE As String = LDate.AccessibleName
        ' The slip number is worked out again at save time instead of reusing the one shown on
        ' load.
        If LVNo.Tag = "" And ID = 0 Then
            LVNo.Text = "BI-" & General_Class.SingleInteger("Select IsNull(ID,0)+1 from (Select Max(CONVERT(Decimal(15,0),Replace(VNo,'BI-',''))) as ID from Lib_BookIssue Where VNo Like 'BI-%')T", False)
        End If
        Dim LoanID As String = ""
        If ID <> 0 Then
            For i As Integer = 0 To DGV.Rows.Count - 1
                ' Each line writes LDate.Tag to both Date and Billingtime, and ReturnDate.Tag to
                ' Returndate.
                R1 = General_Class.Cmd_Execute("Update Lib_BookIssue Set Date='" & LDate.Tag & "' ,Billingtime='" & LDate.Tag & "',Student='" & Val(LAccount.Tag) & "',BookName='" & _
                                     Val(DGV.Rows(i).Cells(BookName.Name).Tag) & "',Qty='" & Val(DGV.Rows(i).Cells(Qty.Name).Value) & "' ,Returndate='" & ReturnDate.Tag & "',Comments='' Where Id='" & Val(DGV.Rows(i).Tag) & "'")
                If R1 = True Then
                    ' Printing is requested once, and only after the last line's write succeeded.
                    If PRINT = True And i = DGV.Rows.Count - 1 Then
                        General_Class.Set_PrintInfo("BOOKISSUE", ID, False)
                    End If
                End If
            Next

        Else
            For i As Integer = 0 To DGV.Rows.Count - 1
                ' Every inserted line shares the same VNo, student and dates, which is how
                ' Load_Data later gathers them back as one slip.
                R1 = General_Class.Cmd_Execute("Insert Into Lib_BookIssue(Date ,Billingtime,VNo,Student,BookName,Qty ,Comments,Returndate)Values('" & LDate.Tag & "' ,'" & LDate.Tag & "','" & LVNo.Text & "','" & _
                                         Val(LAccount.Tag) & "','" & Val(DGV.Rows(i).Cells(BookName.Name).Tag) & "','" & Val(DGV.Rows(i).Cells(Qty.Name).Value) & "', '','" & ReturnDate.Tag & "')")
                If R1 = True Then
                    If PRINT = True And i = DGV.Rows.Count - 1 Then
                        General_Class.Set_PrintInfo("BOOKISSUE", ID, False)
                    End If

                Else
                    ' A failed insert removes every line under this VNo, including lines this loop
                    ' already inserted, and stops, so the issue is saved whole or not at all.
                    General_Class.Cmd_Execute("delete from Lib_BookIssue where vno='" & LVNo.Text & "'")
                    Exit For
                End If
            Next
        End If
        ' R1 holds the last write's result, and a failed insert stops the loop with R1 False, so
        ' the dialog closes only if the last write worked.
        ' With an empty grid, R1 stays False and the form stays open.
        If R1 = True Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub BTNPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNPrint.Click
        ' This does the same as Ctrl+P.
        BTNSave_Click(sender, e, True)
    End Sub

    Private Sub LVNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LVNo.Click

    End Sub

    Private Sub BTNBooks_Click(sender As Object, e As EventArgs) Handles BTNBooks.Click
        Dim FRM As New FRMSEARCHDIALOG
        FRM.Table_Name = "Books"
        FRM.Tag = "Books"
        ' The chosen book's id comes back in the dialog's SEARCHTXT.Tag.
        If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
            AddBooks(FRM.SEARCHTXT.Tag)
        End If
    End Sub
    ''' <summary>
    ''' Each call appends a new line with quantity 1, so picking the same book twice gives two lines
    ''' rather than a larger quantity. An id with no matching book adds nothing.
    ''' </summary>
    Public Sub AddBooks(ByVal id As Integer)
        Try
            Dim DataTable_Renamed As New DataTable
            DataTable_Renamed = General_Class.Get_Datatable("Select Id,Name,Authorname from Master_Book Where ID='" & id & "'")
            Dim I As Integer = 0
            If DataTable_Renamed.Rows.Count <> 0 Then
                Dim R As Integer = DGV.Rows.Add()
                DGV.Rows(R).Cells(BookName.Name).Value = DataTable_Renamed.Rows(I).Item("Name")
                DGV.Rows(R).Cells(BookName.Name).Tag = DataTable_Renamed.Rows(I).Item("Id")
                DGV.Rows(R).Cells(Authorname.Name).Value = DataTable_Renamed.Rows(I).Item("Authorname")
                DGV.Rows(R).Cells(Qty.Name).Value = 1
            End If
        Catch ex As Exception
        End Try

    End Sub

End Class
