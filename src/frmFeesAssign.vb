' Shows a grid of fee amounts, one column per fee term and one row per class or per bus route, for
' the fee type named by the clicked button or menu item. Columns come from Generalfees_Settings
' and rows from Master_Class or master_busroute. Each cell's Tag holds the matching
' Master_Classfees ID for the current financial year, and its Value holds the amount. Editing a
' cell either updates that record and its linked Master_StudentClassfees rows, or inserts a record
' built from the settings row and reads its new ID back into the Tag. Category, set when a grid is
' loaded, tells the edit handler which kind of row it is working on.
Imports MySql.Data.MySqlClient
Imports System.Data
Imports System.Windows.Forms
Public Class frmFeesAssign
    Public Const WM_LBLKeyDown = &HA1
    Public Const HTCaption = &H2
    ''' <summary>
    ''' Fee type of the grid last loaded. CellEndEdit compares it with "Bus Fees" to choose between
    ''' route and class records. While it is still empty, edits take the class branch.
    ''' </summary>
    Private Category As String = ""
    ''' <summary>
    ''' Set to 1 on load when the general option is on; it is not reset on reload. Only bus-fee
    ''' inserts read it, to add the financial year to Name and Description.
    ''' </summary>
    Private Set_FinancialYear As Integer = 0

    ''' <summary>
    ''' Converts any value to text with Convert.ToString, so Nothing becomes an empty string, then
    ''' escapes it with MySqlHelper.EscapeString so it can sit inside a single-quoted SQL literal.
    ''' Numeric IDs are passed through Val instead.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As Object) As String
        Return MySqlHelper.EscapeString(Convert.ToString(value))
    End Function

    ''' <summary>
    ''' Opens the fee settings dialog modally and ignores its result. The grid is not reloaded, so
    ''' new fee terms show up only after a fee type is chosen again.
    ''' </summary>
    Private Sub BTN_AddClass_Click(sender As System.Object, e As System.EventArgs) Handles BTN_AddClass.Click
        Using F As New frmFeessettings
            If F.ShowDialog = Windows.Forms.DialogResult.OK Then

            End If
        End Using
    End Sub
    ''' <summary>
    ''' One handler serves all these controls. The late-bound sender.Text supplies the fee type, so
    ''' the caption of the clicked control decides which settings and records are loaded.
    ''' </summary>
    Private Sub FeesClick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_addSection.Click, ToolStripMenuItem1.Click, ToolStripMenuItem2.Click, ToolStripMenuItem3.Click, ToolStripMenuItem4.Click, ToolStripMenuItem5.Click, ToolStripMenuItem6.Click, ToolStripMenuItem7.Click, ToolStripMenuItem8.Click, ToolStripMenuItem9.Click
        Try
            Dim DT As New DataTable
            Dim FEESTYPE As String = sender.Text
            Category = FEESTYPE
            ' For "Bus Fees" each row is a bus route; for every other fee type each row is a
            ' class.
            If FEESTYPE = "Bus Fees" Then
                LStatus.Tag = FEESTYPE
                LStatus.Text = FEESTYPE
                ' Column order follows SNO. Each column's Name and HeaderText are the FeesName,
                ' which later serves as Feesterm in lookups and as the settings key for inserts.
                DT = Get_Datatable("select FeesName from Generalfees_Settings Where Feestype='" & SqlText(FEESTYPE) & "' Order By SNO")
                Me.DGV.Columns.Clear()
                Me.DGV.Rows.Clear()
                Me.DGV.Columns.Add("Route", "ROUTE")
                Me.DGV.Columns(0).ReadOnly = True
                For ROW As Integer = 0 To DT.Rows.Count - 1
                    Dim DGT As New DataGridViewTextBoxColumn

                    DGT.Name = DT.Rows(ROW).Item(0)
                    DGT.HeaderText = DT.Rows(ROW).Item(0)
                    DGT.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    Me.DGV.Columns.Add(DGT)
                Next
                ' Row Tag keeps the route ID. Cells(0).Tag is Val of the route name, which keeps
                ' only leading digits: "7 North" gives 7, and a name starting with a letter gives
                ' 0.
                DT = Get_Datatable("select ID,Name,BusNo from master_busroute Where Name<>'' Order By Name")
                For ROW As Integer = 0 To DT.Rows.Count - 1
                    Me.DGV.Rows.Add()
                    Me.DGV.Rows(ROW).Cells(0).Value = DT.Rows(ROW).Item(1)
                    Me.DGV.Rows(ROW).Tag = Val(DT.Rows(ROW).Item(0))
                    Me.DGV.Rows(ROW).Cells(0).Tag = Val(DT.Rows(ROW).Item(1))
                Next

                ' Each fee cell costs two queries: the record ID matching route, fee type, term
                ' and financial year, then the amount by that ID. For example, 20 routes and 3
                ' terms run 120 queries. CellEndEdit treats a Tag whose Val is 0 as having no
                ' record yet.
                For ROW As Integer = 0 To Me.DGV.Rows.Count - 1
                    For COLINDX As Integer = 1 To Me.DGV.Columns.Count - 1
                        Me.DGV.Rows(ROW).Cells(COLINDX).Tag = SingleInteger("Select ID from Master_Classfees Where RouteID='" & Val(Me.DGV.Rows(ROW).Tag) & "' And Feestype='" & SqlText(FEESTYPE) & "' And Feesterm='" & SqlText(Me.DGV.Columns(COLINDX).HeaderText) & "' And Financialyear='" & SqlText(LFinancialYear.Text) & "'", False)
                        Me.DGV.Rows(ROW).Cells(COLINDX).Value = SingleInteger("Select Amount from Master_Classfees Where ID='" & Val(Me.DGV.Rows(ROW).Cells(COLINDX).Tag) & "'", False)
                    Next
                Next
            Else
                LStatus.Tag = FEESTYPE
                LStatus.Text = FEESTYPE
                DT = Get_Datatable("select FeesName from Generalfees_Settings Where Feestype='" & SqlText(FEESTYPE) & "' Order By SNO")
                Me.DGV.Columns.Clear()
                Me.DGV.Rows.Clear()
                Me.DGV.Columns.Add("SClass", "SClass")
                Me.DGV.Columns(0).ReadOnly = True
                For ROW As Integer = 0 To DT.Rows.Count - 1
                    Dim DGT As New DataGridViewTextBoxColumn

                    DGT.Name = DT.Rows(ROW).Item(0)
                    DGT.HeaderText = DT.Rows(ROW).Item(0)
                    DGT.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    Me.DGV.Columns.Add(DGT)
                Next

                ' Empty names and the class named 'TC' are left out, and rows are ordered by
                ' ControllerName rather than by name.
                DT = Get_Datatable("Select ID,Name  from Master_Class Where Name<>'' And Name<>'TC' Order By ControllerName")
                For ROW As Integer = 0 To DT.Rows.Count - 1
                    Me.DGV.Rows.Add()
                    Me.DGV.Rows(ROW).Cells(0).Value = DT.Rows(ROW).Item(1)
                    Me.DGV.Rows(ROW).Tag = Val(DT.Rows(ROW).Item(0))
                Next

                For ROW As Integer = 0 To Me.DGV.Rows.Count - 1
                    For COLINDX As Integer = 1 To Me.DGV.Columns.Count - 1
                        ' Same two-query fill as the bus branch, except records are matched on the
                        ' Class column with the class ID.
                        Me.DGV.Rows(ROW).Cells(COLINDX).Tag = SingleInteger("Select ID from Master_Classfees Where Class='" & Val(Me.DGV.Rows(ROW).Tag) & "' And Feestype='" & SqlText(FEESTYPE) & "' And Feesterm='" & SqlText(Me.DGV.Columns(COLINDX).HeaderText) & "'  And Financialyear='" & SqlText(LFinancialYear.Text) & "'", False)
                        Me.DGV.Rows(ROW).Cells(COLINDX).Value = SingleInteger("Select Amount from Master_Classfees Where ID='" & Val(Me.DGV.Rows(ROW).Cells(COLINDX).Tag) & "'", False)

                    Next
                Next
            End If

        Catch ex As Exception
            ' Any failure clears the rows but keeps the columns already added, then shows the
            ' message.
            Me.DGV.Rows.Clear()
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs when a cell edit ends. Column 0 holds the row caption and is skipped in both branches.
    ''' </summary>
    Private Sub DGV_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellEndEdit
        Try
            Dim FEESAMO As Decimal = 0
            If Category <> "Bus Fees" Then
                If e.ColumnIndex <> 0 Then
                    FEESAMO = Val(Me.DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
                    If FEESAMO <= 0 Then
                        MsgBox("Invalid Fees")
                    End If
                    ' If the user answers No, the cell keeps the typed value while the database is
                    ' unchanged until the grid is reloaded.
                    If MsgBox("Confirm to Change " & Me.DGV.Columns(e.ColumnIndex).Name & " Fees To " & Me.DGV.Rows(e.RowIndex).Cells(0).Value & "-" & FEESAMO & "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        ' A non-zero Tag means a record already exists. Its amount is overwritten,
                        ' and so is every student fee row whose Classfees points to it.
                        If Val(Me.DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Tag) <> 0 Then
                            Cmd_Execute("Update Master_Classfees Set Amount='" & Val(Me.DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) & "' Where ID='" & Val(Me.DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Tag) & "' ")
                            Cmd_Execute("Update Master_StudentClassfees Set Amount='" & Val(Me.DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) & "' Where Classfees='" & Val(Me.DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Tag) & "' ")
                            CMD_UPDATE("")
                        Else
                            ' INSERT ... SELECT takes Startdate, EndDate and FeesCategory from the
                            ' settings row matching the fee type in LStatus.Tag and the term in
                            ' the column Name. The insert fills columns by position, so the
                            ' aliases do not matter. Name and Description combine the row caption,
                            ' Feesname and the financial year.
                            Cmd_Execute("Insert Into Master_Classfees(Name,Class,Groupname,Description,Startdate,LastDate,PenaltyRate ,Amount,Financialyear,Feestype,FeesTerm,FeesCategory )Select '" & _
                                        SqlText(Me.DGV.Rows(e.RowIndex).Cells(0).Value) & " '+Feesname+' " & SqlText(MAINFORM.FinancialYear) & _
                                        "' as Name,'" & Val(Me.DGV.Rows(e.RowIndex).Tag) & _
                                        "' as Class, Feestype as Groupname,Feesname +' " & SqlText(MAINFORM.FinancialYear) & _
                                        "' as Description,Startdate,EndDate,0 as Penaltyfees,'" & Val(Me.DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) & _
                                        "' as Amount,'" & SqlText(MAINFORM.FinancialYear) & _
                                        "' as AccademicYear,FeesType,Feesname  as FeesTerm,FeesCategory  from Generalfees_Settings Where Feestype='" & SqlText(Me.LStatus.Tag) & "' And Feesname='" & SqlText(Me.DGV.Columns(e.ColumnIndex).Name) & "'")
                            ' Stores the new ID in the Tag so a later edit of the same cell
                            ' updates instead of inserting again. The insert wrote
                            ' MAINFORM.FinancialYear, while this lookup filters on
                            ' LFinancialYear.Text; they agree because Load copies one into the
                            ' other.
                            Me.DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Tag = SingleInteger("Select ID from Master_Classfees  Where Class='" & Val(Me.DGV.Rows(e.RowIndex).Tag) & "' And Feestype='" & SqlText(LStatus.Tag) & "' And Feesterm='" & SqlText(Me.DGV.Columns(e.ColumnIndex).Name) & "' And Financialyear='" & SqlText(LFinancialYear.Text) & "'", False)

                            ' Called only after the cell Tag has the new record's ID.
                            CMD_CLASSFEES_INSERT(0)
                        End If
                    End If

                End If
            ElseIf Category = "Bus Fees" Then
                If e.ColumnIndex <> 0 Then
                    Dim busfees As Decimal = 0
                    busfees = Val(Me.DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
                    If busfees <= 0 Then
                        MsgBox("Invalid Fees")
                    End If
                    If MsgBox("Confirm to Change " & Me.DGV.Columns(e.ColumnIndex).Name & " Fees To " & Me.DGV.Rows(e.RowIndex).Cells(0).Value & "-" & busfees & "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        If Val(Me.DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Tag) <> 0 Then
                            Cmd_Execute("Update Master_Classfees Set Amount='" & Val(Me.DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) & "' Where ID='" & Val(Me.DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Tag) & "' ")
                            Cmd_Execute("Update Master_StudentClassfees Set Amount='" & Val(Me.DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) & "' Where Classfees='" & Val(Me.DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Tag) & "' ")
                            CMD_UPDATE("")
                        Else
                            Dim Finance_year As String = ""
                            ' Only when the option is on does the year go into Name and
                            ' Description. The Financialyear column always gets
                            ' MAINFORM.FinancialYear, so the lookup after the insert still
                            ' matches.
                            If Set_FinancialYear = 1 Then
                                Finance_year = "+' " & SqlText(MAINFORM.FinancialYear) & "'"
                            End If
                            ' The route ID fills the RouteID column; the "as Class" alias has no
                            ' effect because columns are filled by position.
                            Cmd_Execute("Insert Into Master_Classfees(Name,RouteID,Groupname,Description,Startdate,LastDate,PenaltyRate ,Amount,Financialyear,Feestype,FeesTerm,FeesCategory )Select '" & _
                                                    SqlText(Me.DGV.Rows(e.RowIndex).Cells(0).Value) & " '+Feesname " & Finance_year & _
                                                    " as Name,'" & Val(Me.DGV.Rows(e.RowIndex).Tag) & _
                                                    "' as Class, Feestype as Groupname,Feesname " & Finance_year & _
                                                    " as Description,Startdate,EndDate,0 as Penaltyfees,'" & Val(Me.DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) & _
                                                    "' as Amount,'" & SqlText(MAINFORM.FinancialYear) & _
                                                    "' as AccademicYear,FeesType,Feesname  as FeesTerm,FeesCategory  from Generalfees_Settings Where Feestype='" & SqlText(Me.LStatus.Tag) & "' And Feesname='" & SqlText(Me.DGV.Columns(e.ColumnIndex).Name) & "'")
                            ' Same read-back as the class branch, but matched on RouteID.
                            Me.DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Tag = SingleInteger("Select ID from Master_Classfees  Where RouteID='" & Val(Me.DGV.Rows(e.RowIndex).Tag) & "' And Feestype='" & SqlText(LStatus.Tag) & "' And Feesterm='" & SqlText(Me.DGV.Columns(e.ColumnIndex).Name) & "' And Financialyear='" & SqlText(LFinancialYear.Text) & "'", False)
                            CMD_CLASSFEES_INSERT(0)
                        End If
                    End If

                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BTN_Bussettings_Click(sender As Object, e As System.EventArgs) Handles BTN_Bussettings.Click
        Using F As New frmBusssettings
            If F.ShowDialog = Windows.Forms.DialogResult.OK Then

            End If
        End Using
    End Sub
    Private Sub frmFeesAssign_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try

            ' An error reading the option is swallowed and leaves Set_FinancialYear unchanged.
            If Val(MAINFORM.GENERAL_OPTIONS_1("SET_FINANCIAL_YEAR_IN_FEES")) = 1 Then Set_FinancialYear = 1
        Catch ex As Exception

        End Try
        Try
            ' Every lookup filters Financialyear on this label, so it has to be set before any
            ' grid is loaded.
            Me.LFinancialYear.Text = MAINFORM.FinancialYear
        Catch ex As Exception

        End Try
    End Sub
    Private Sub LStatus_Click(sender As System.Object, e As System.EventArgs) Handles LStatus.Click
        ' Clicking the status label runs Load again. This refreshes the option flag and the year
        ' label but does not reload the grid.
        Call frmFeesAssign_Load(sender, e)
    End Sub
End Class
