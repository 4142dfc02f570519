' Maintains fee amounts for each class, or for each bus route, in the current financial year.
' Clicking a fee category rebuilds the grid. Its columns are the fee names of that type in
' Generalfees_Settings, and its rows are classes or routes. Each cell's Tag holds the matching
' Master_Classfees ID and its value holds that record's Amount. Editing a cell updates that record
' when the Tag is nonzero, or otherwise inserts a record copied from the general settings and
' stores the new ID in the Tag. The Category field, set by the category click, picks the class or
' route handling, and Set_FinancialYear, set at load, affects only bus inserts.
Imports System.ComponentModel
Public Class frmSTUDENT_FEES_SETTINGS
    Public Const WM_LBLKeyDown As Integer = 161
    Public Const HTCaption As Integer = 2
    ''' <summary>
    ''' Caption of the last clicked fee category. It is empty until one is clicked, and empty falls
    ''' into the class branch of the edit handler.
    ''' </summary>
    Dim Category As String = ""
    ''' <summary>
    ''' Becomes 1 only when the general option SET_FINANCIAL_YEAR_IN_FEES is 1. Only bus fee inserts
    ''' read it.
    ''' </summary>
    Dim Set_FinancialYear As Integer = 0
    ''' <summary>
    ''' Shows the bus settings dialog modally, ignores its result and disposes it through Using.
    ''' </summary>
    Private Sub BTN_Bussettings_Click(sender As Object, e As EventArgs) Handles LBussettings.ItemClick
        Using frm As New frmBusssettings
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then

            End If
        End Using

    End Sub
    ''' <summary>
    ''' Saves one edited fee cell. The class and bus branches differ only in whether the row's Tag
    ''' is written to Class or RouteID, and in how the year is added to the name.
    ''' </summary>
    Private Sub DGV_CellEndEdit(ByVal sender As Object, _
      ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
       Handles DGV.CellEndEdit
        Try
            If Category <> "Bus Fees" Then
                ' Column 0 holds the class or route name and is read-only, so only fee columns are
                ' saved.
                If e.ColumnIndex <> 0 Then
                    ' Val reads the leading number of the text, so "abc" gives 0 and "1500x" gives
                    ' 1500.
                    Dim Fees As Decimal = Val(DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
                    ' A zero or negative amount is rejected before anything is written, and the
                    ' cell keeps the typed text.
                    If Fees <= 0 Then
                        MsgBox("Invalid Fees")
                        Exit Sub
                    End If
                    ' For column "Term 1", row "V" and fee 1500, this asks "Confirm to Change Term
                    ' 1 Fees To V-1500?".
                    If MsgBox("Confirm to Change " + DGV.Columns(e.ColumnIndex).Name + " Fees To " & DGV.Rows(e.RowIndex).Cells(0).Value & "-" & Fees & "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        ' A nonzero Tag means a Master_Classfees record already exists for this
                        ' row, column and year.
                        If Val(DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Tag) <> 0 Then
                            Cmd_Execute("Update Master_Classfees Set Amount='" & Val(DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) & "' Where ID='" & Val(DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Tag) & "' ")
                            ' Copies the new amount to every student fee row that points at this
                            ' class fee through its Classfees column.
                            Cmd_Execute("Update Master_StudentClassfees Set Amount='" & Val(DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) & "' Where Classfees='" & Val(DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Tag) & "' ")
                            CMD_UPDATE("")
                        Else
                            ' Builds the record from the Generalfees_Settings row whose Feesname
                            ' equals the column name, for this fee type and year. Dates, type and
                            ' category are copied from it, the penalty is 0, and the name and
                            ' description end with the financial year.
                            Cmd_Execute("Insert Into Master_Classfees(Name,Class,Groupname,Description,Startdate,LastDate,PenaltyRate ,Amount,Financialyear,Feestype,FeesTerm,FeesCategory )Select '" & Replace(Convert.ToString(DGV.Rows(e.RowIndex).Cells(0).Value), "'", "''") & " '+Feesname+' " & MAINFORM.FinancialYear & "' as Name,'" & Val(DGV.Rows(e.RowIndex).Tag) & "' as Class, Feestype as Groupname,Feesname +' " & MAINFORM.FinancialYear & "' as Description,Startdate,EndDate,0 as Penaltyfees,'" & Val(DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) & "' as Amount,'" & MAINFORM.FinancialYear & "' as AccademicYear,FeesType,Feesname  as FeesTerm,FeesCategory  from Generalfees_Settings Where Feestype='" & LStatus.Tag & "' And Feesname='" & Replace(DGV.Columns(e.ColumnIndex).Name, "'", "''") & "'  AND AccademicYear='" & MAINFORM.FinancialYear & "'")

                            ' Reads back the new ID and stores it in the Tag, so a second edit of
                            ' the cell updates the record instead of inserting a duplicate.
                            DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Tag = SingleInteger("Select ID from Master_Classfees  Where Class='" & Val(DGV.Rows(e.RowIndex).Tag) & "' And Feestype='" & LStatus.Tag & "' And Feesterm='" & Replace(DGV.Columns(e.ColumnIndex).Name, "'", "''") & "' And Financialyear='" & LFinancialYear.Text & "'", False)
                            CMD_CLASSFEES_INSERT(0)
                        End If

                    Else
                        ' When the change is declined, the cell is reset to the amount stored
                        ' under its ID.
                        DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = SingleInteger("Select Amount from Master_Classfees Where ID='" & Val(DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Tag) & "'", False)
                    End If
                End If
            ElseIf Category = "Bus Fees" Then
                If e.ColumnIndex <> 0 Then
                    Dim Fees As Decimal = Val(DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
                    If Fees <= 0 Then
                        MsgBox("Invalid Fees")
                        Exit Sub
                    End If
                    If MsgBox("Confirm to Change " + DGV.Columns(e.ColumnIndex).Name + " Fees To " & DGV.Rows(e.RowIndex).Cells(0).Value & "-" & Fees & "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        If Val(DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Tag) <> 0 Then
                            Cmd_Execute("Update Master_Classfees Set Amount='" & Val(DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) & "' Where ID='" & Val(DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Tag) & "' ")
                            Cmd_Execute("Update Master_StudentClassfees Set Amount='" & Val(DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) & "' Where Classfees='" & Val(DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Tag) & "' ")
                            CMD_UPDATE("")
                        Else
                            Dim FinancialYear As String = ""
                            ' FinancialYear holds SQL text appended after Feesname. When empty,
                            ' the bus fee name and description carry no year.
                            If Set_FinancialYear = 1 Then
                                FinancialYear = "+' " & MAINFORM.FinancialYear & "'"
                            End If
                            ' Insert columns are bound by position, so the row Tag (the route ID)
                            ' lands in RouteID even though it is aliased as Class.
                            Cmd_Execute("Insert Into Master_Classfees(Name,RouteID,Groupname,Description,Startdate,LastDate,PenaltyRate ,Amount,Financialyear,Feestype,FeesTerm,FeesCategory )Select '" & Replace(Convert.ToString(DGV.Rows(e.RowIndex).Cells(0).Value), "'", "''") & " '+Feesname " & FinancialYear & " as Name,'" & Val(DGV.Rows(e.RowIndex).Tag) & "' as Class, Feestype as Groupname,Feesname " & FinancialYear & " as Description,Startdate,EndDate,0 as Penaltyfees,'" & Val(DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) & "' as Amount,'" & MAINFORM.FinancialYear & "' as AccademicYear,FeesType,Feesname  as FeesTerm,FeesCategory  from Generalfees_Settings Where Feestype='" & LStatus.Tag & "' And Feesname='" & Replace(DGV.Columns(e.ColumnIndex).Name, "'", "''") & "' AND AccademicYear='" & MAINFORM.FinancialYear & "'")

                            ' Same read-back as for classes, but matched on RouteID.
                            DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Tag = SingleInteger("Select ID from Master_Classfees  Where RouteID='" & Val(DGV.Rows(e.RowIndex).Tag) & "' And Feestype='" & LStatus.Tag & "' And Feesterm='" & Replace(DGV.Columns(e.ColumnIndex).Name, "'", "''") & "' And Financialyear='" & LFinancialYear.Text & "'", False)
                            CMD_CLASSFEES_INSERT(0)

                        End If
                    End If
                End If
            End If


        Catch ex As Exception
            ' Any failure is only reported. Statements that already ran before the error are not
            ' undone.
            MsgBox("Fees not saved: " & ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' One handler serves all nine category items, and the clicked caption is used as the Feestype
    ''' value.
    ''' </summary>
    Private Sub LSchoolfees_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs) Handles LSchoolfees.ItemClick, LHostelfees.ItemClick, LBusfees.ItemClick, LUniformfees.ItemClick, LExtracurricularfees.ItemClick, LExamfees.ItemClick, LSmartfees.ItemClick, LAdmissionfees.ItemClick, LBookFees.ItemClick
        Try
            Dim dts As New DataTable

            Dim Caption As String = e.Item.Caption
            ' Category is set before loading, so later cell edits follow the category now shown.
            Category = Caption
            If Caption = "Bus Fees" Then
                LStatus.Tag = Caption
                LStatus.Text = Caption
                dts = Get_Datatable("select FeesName from Generalfees_Settings Where Feestype='" & Caption & "' Order By SNO")
                ' The grid is cleared and rebuilt, so no Tag or value from the previous category
                ' survives.
                DGV.Columns.Clear()
                DGV.Rows.Clear()
                DGV.Columns.Add("Route", "ROUTE")
                DGV.Columns(0).ReadOnly = True

                For i As Integer = 0 To dts.Rows.Count - 1
                    Dim FeesCol As New DataGridViewTextBoxColumn
                    ' Column Name and HeaderText are both the fee name. The edit handler matches
                    ' on Name and the load loop matches on HeaderText.
                    FeesCol.Name = dts.Rows(i)(0)
                    FeesCol.HeaderText = dts.Rows(i)(0)

                    FeesCol.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    DGV.Columns.Add(FeesCol)
                Next

                ' Only routes with a non-empty name are loaded, ordered by name. Each row's Tag is
                ' the route ID.
                dts = Get_Datatable("select ID,Name,BusNo from master_busroute Where Name<>'' Order By Name")
                For i As Integer = 0 To dts.Rows.Count - 1
                    DGV.Rows.Add()
                    DGV.Rows(i).Cells(0).Value = dts.Rows(i)(1)
                    DGV.Rows(i).Tag = Val(dts.Rows(i)(0))
                    DGV.Rows(i).Cells(0).Tag = Val(dts.Rows(i)(1))
                Next
                ' Runs two queries per cell, one for the ID and one for the Amount under that ID,
                ' so load time grows with routes times fee columns.
                For R As Integer = 0 To DGV.Rows.Count - 1
                    For C As Integer = 1 To DGV.Columns.Count - 1
                        DGV.Rows(R).Cells(C).Tag = SingleInteger("Select ID from Master_Classfees Where RouteID='" & Val(DGV.Rows(R).Tag) & "' And Feestype='" & Caption & "' And Feesterm='" & Replace(DGV.Columns(C).HeaderText, "'", "''") & "' And Financialyear='" & LFinancialYear.Text & "'", False)
                        DGV.Rows(R).Cells(C).Value = SingleInteger("Select Amount from Master_Classfees Where ID='" & Val(DGV.Rows(R).Cells(C).Tag) & "'", False)
                    Next

                Next
            Else
                LStatus.Tag = Caption
                LStatus.Text = Caption
                dts = Get_Datatable("select FeesName from Generalfees_Settings Where Feestype='" & Caption & "' Order By SNO")
                DGV.Columns.Clear()
                DGV.Rows.Clear()
                DGV.Columns.Add("SClass", "SClass")
                DGV.Columns(0).ReadOnly = True

                For i As Integer = 0 To dts.Rows.Count - 1
                    Dim FeesCol As New DataGridViewTextBoxColumn
                    FeesCol.Name = dts.Rows(i)(0)
                    FeesCol.ReadOnly = False
                    FeesCol.HeaderText = dts.Rows(i)(0)
                    FeesCol.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    DGV.Columns.Add(FeesCol)
                Next

                ' Loads classes other than blank names and 'TC', ordered by ControllerName. Each
                ' row's Tag is the class ID.
                dts = Get_Datatable("Select ID,Name  from Master_Class Where Name<>'' And Name<>'TC' Order By ControllerName")
                For i As Integer = 0 To dts.Rows.Count - 1
                    DGV.Rows.Add()
                    DGV.Rows(i).Cells(0).Value = dts.Rows(i)(1)
                    DGV.Rows(i).Tag = Val(dts.Rows(i)(0))
                Next
                ' Same per-cell ID and Amount lookup as the bus branch, but matched on Class.
                For R As Integer = 0 To DGV.Rows.Count - 1
                    For C As Integer = 1 To DGV.Columns.Count - 1
                        DGV.Rows(R).Cells(C).Tag = SingleInteger("Select ID from Master_Classfees Where Class='" & Val(DGV.Rows(R).Tag) & "' And Feestype='" & Caption & "' And Feesterm='" & Replace(DGV.Columns(C).HeaderText, "'", "''") & "'  And Financialyear='" & LFinancialYear.Text & "'", False)
                        DGV.Rows(R).Cells(C).Value = SingleInteger("Select Amount from Master_Classfees Where ID='" & Val(DGV.Rows(R).Cells(C).Tag) & "'", False)
                    Next

                Next
            End If

        Catch ex As Exception
            MsgBox("Fees could not be loaded: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Shows the general fee settings dialog modally, and its result is not used.
    ''' </summary>
    Private Sub LGeneralsettings_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs) Handles LGeneralsettings.ItemClick

        Using frm As New frmFeessettings
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then

            End If
        End Using
    End Sub

    Private Sub frmSTUDENT_FEES_SETTINGS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' If reading the option throws, the error is swallowed and Set_FinancialYear stays 0.
            If Val(MAINFORM.GENERAL_OPTIONS_1("SET_FINANCIAL_YEAR_IN_FEES")) = 1 Then
                Set_FinancialYear = 1
            End If
        Catch ex As Exception

        End Try
        Try
            ' Lookups match on this label's text while inserts write MAINFORM.FinancialYear. Both
            ' come from the same value here, so they stay in step unless the label changes.
            LFinancialYear.Text = MAINFORM.FinancialYear
        Catch ex As Exception

        End Try
    End Sub

End Class
