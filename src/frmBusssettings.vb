''' <summary>
''' Manages buses in Master_Bus and the stops in Master_Busroute that belong to each bus. On load,
''' LoadBuss fills the bus grid and the Bustype combo, then LoadData fills the stop grid with the
''' stops of the bus named in Bustype. Each add, rename, reassign or delete runs SQL through
''' General_Class and then reloads the grid it affected. Grid rows keep the database ID in their
''' Tag, and the click handlers read that Tag to build their WHERE clauses. A bus cannot be deleted
''' while any route points to it, and a stop cannot be deleted while any fee record points to it.
''' </summary>
Public Class frmBusssettings
    Public Const WM_LBLKeyDown As Int32 = &HA1
    Public Const HTCaption As Int32 = &H2

    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Releasing the capture the label took on the press lets the form's default window
            ' procedure handle the drag that follows.
            TITLELabel.Capture = False
            ' The message reports a press on the caption area (HTCaption), so Windows starts
            ' moving the form as if its title bar had been dragged.
            Dim m As Message = Message.Create(Me.Handle, WM_LBLKeyDown, _
                                              New IntPtr(HTCaption), IntPtr.Zero)
            Me.DefWndProc(m)
        End If

    End Sub


    Private Sub BTN_addbus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_addbus.Click
        Try
            Dim NewBus As String = InputBox("Enter Bus Name")
            ' A blank or all-space name ends the handler without a change. Cancel also ends it,
            ' because InputBox returns an empty string.
            If NewBus.Replace(" ", "") = "" Then Exit Sub
            ' A name that already exists is skipped without a message. Doubling single quotes
            ' keeps a name such as O'Neil valid inside the SQL literal.
            If General_Class.SingleInteger("Select Count(*) From Master_Bus Where Name='" & NewBus.Replace("'", "''") & "'", False) = 0 Then
                General_Class.Cmd_Execute("Insert Into Master_Bus(Name,Driver,Conductor,BusNo,FCDate,Totalseat,Busfor)Values('" & NewBus.Replace("'", "''") & "','','','','','','')")
                ' This reload rebuilds the Bustype combo as well as the grid, so the new bus can
                ' be chosen for stops right away.
                LoadBuss()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub LoadData()
        Try
            DGV.Rows.Clear()
            Stopname.Text = ""
            Duration.Text = ""
            Distance.Text = ""

            Dim tbl As New DataTable
            Dim I As Integer = 0
            ' The correlated subquery turns BusNo into the bus name, and the filter compares that
            ' name with Bustype.Text. Only stops of the currently named bus appear, rows with an
            ' empty Name are left out, and text that matches no bus gives an empty grid.
            tbl = General_Class.Get_Datatable("Select ID,Name,(Select Name from Master_Bus Where ID=B.BusNo ) as Bus,BusNo from master_busroute b Where Name<>'' And (Select Name from Master_Bus Where ID=B.BusNo )='" & Bustype.Text.Replace("'", "''") & "' Order By Name")
            For I = 0 To tbl.Rows.Count - 1
                DGV.Rows.Add()
                ' The route ID in the row Tag is what DGV_CellClick and CMS_LOADSERVER_Click use
                ' to target this stop.
                DGV.Rows(I).Tag = Val(tbl.Rows(I)!ID)
                DGV.Rows(I).Cells(BusNo.Name).Value = tbl.Rows(I)!Bus
                ' The cell shows the bus name, while its Tag keeps the numeric bus ID.
                DGV.Rows(I).Cells(BusNo.Name).Tag = Val(tbl.Rows(I)!BusNo)
                DGV.Rows(I).Cells(Particular.Name).Value = tbl.Rows(I)!Name
                DGV.Rows(I).Cells(Edit.Name).Value = "Edit"
                DGV.Rows(I).Cells(Delete.Name).Value = "Del"
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub LoadBuss()
        Try
            BDgv.Rows.Clear()
            ' The combo is rebuilt alongside the grid, so both list the buses in the same order.
            Bustype.Items.Clear()
            Dim tbl As New DataTable
            Dim I As Integer = 0
            tbl = General_Class.Get_Datatable("Select ID,Name from Master_Bus")
            For I = 0 To tbl.Rows.Count - 1
                BDgv.Rows.Add()
                Bustype.Items.Add(tbl.Rows(I)!name)
                BDgv.Rows(I).Tag = Val(tbl.Rows(I)!ID)
                BDgv.Rows(I).Cells(Busname.Name).Value = tbl.Rows(I)!name
                BDgv.Rows(I).Cells(BEdit.Name).Value = "Edit"
                BDgv.Rows(I).Cells(BDelete.Name).Value = "Del"
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmBusssettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' LoadBuss runs first so Bustype holds the bus names before LoadData filters stops by
        ' Bustype.Text.
        LoadBuss()
        LoadData()
    End Sub

    Private Sub BTN_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Add.Click
        Try
            ' The typed bus name is resolved to its ID and stored in the Tag. A result of 0 is
            ' treated as no such bus.
            Bustype.Tag = General_Class.SingleInteger("Select ID From Master_Bus Where Name='" & Bustype.Text.Replace("'", "''") & "'", False)
            If Val(Bustype.Tag) = 0 Then MsgBox("Invalid Bus") : Exit Sub
            ' Stop names are checked for uniqueness across all buses, not only the selected one. A
            ' duplicate is skipped without a message.
            If General_Class.SingleInteger("Select Count(*) From Master_Busroute Where Name='" & Stopname.Text.Replace("'", "''") & "'", False) = 0 Then
                ' Amount always starts at 0. Val reads Distance up to its first non-numeric
                ' character, so "12km" is stored as 12 and "abc" as 0.
                General_Class.Cmd_Execute("Insert Into Master_Busroute(Name,BusNo,Amount,Distance,Duration,Area,Remarks)Values('" & Stopname.Text.Replace("'", "''") & "','" & Val(Bustype.Tag) & "','0','" & Val(Distance.Text) & "','" & Duration.Text.Replace("'", "''") & "','','')")
                LoadData()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DGV_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellClick
        Try

            If DGV.Columns(e.ColumnIndex).Name = Edit.Name Then
                Dim ExistName As String = DGV.Rows(e.RowIndex).Cells(Particular.Name).Value
                Dim ID As String = Val(DGV.Rows(e.RowIndex).Tag)
' Blank or all-space input loops back to the prompt. InputBox returns an empty string on Cancel,
' which ends the edit.
EditLoop:
                ' The prompt opens with the current name already filled in.
                Dim NewName As String = InputBox("Enter Stop Name", "Stop Name", ExistName)
                If NewName = "" Then Exit Sub
                If NewName.Replace(" ", "") = "" Then GoTo EditLoop
                ' Excluding the row's own ID lets an unchanged name pass the duplicate check.
                If General_Class.SingleInteger("Select Count(*) From Master_Busroute Where Name='" & NewName.Replace("'", "''") & "' And ID<>'" & ID & "'", False) <> 0 Then MsgBox("Stop Name Already Exists") : Exit Sub
                General_Class.Cmd_Execute("Update master_busroute Set Name='" & NewName.Replace("'", "''") & "' Where ID='" & ID & "'")
                ' Fee rows for this route are renamed to the new route name, a space and their
                ' FeesTerm. For example, route "North" with term "Term1" becomes "North Term1".
                General_Class.Cmd_Execute("Update  Master_Classfees Set Name=(select Name from Master_Busroute  Where Master_Classfees.RouteID=ID)+' '+FeesTerm  Where Feestype='Bus Fees' And RouteID='" & ID & "'")
                LoadData()
            End If
            If DGV.Columns(e.ColumnIndex).Name = Delete.Name Then
                Dim RouteName As String = DGV.Rows(e.RowIndex).Cells(Particular.Name).Value
                If MsgBox("Confirm To Delete " & RouteName & "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Dim ID As String = Val(DGV.Rows(e.RowIndex).Tag)
                    ' All three counts must be zero. Any receipt line, class fee or student class
                    ' fee that references the route blocks the delete.
                    If General_Class.SingleInteger("SELECT COUNT(*) FROM FEESRECEIPT_BODY WHERE CLASSFEES IN (SELECT ID FROM MASTER_CLASSFEES WHERE ROUTEID='" & ID & "')", False) = 0 And General_Class.SingleInteger("SELECT COUNT(*) FROM MASTER_CLASSFEES WHERE ROUTEID='" & ID & "'", False) = 0 And General_Class.SingleInteger("SELECT COUNT(*) FROM MASTER_STUDENTCLASSFEES WHERE ROUTEID='" & ID & "'", False) = 0 Then
                        General_Class.Cmd_Execute("Delete From master_busroute Where ID='" & ID & "'")
                        LoadData()
                    Else
                        MsgBox("CANT DELETE ALREADY,USED IN FEESRECEIPT/FEES STRUCTURE/STUDENT FEES") : Exit Sub
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BDGV_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles BDgv.CellClick
        Try
            If BDgv.Columns(e.ColumnIndex).Name = BEdit.Name Then
                Dim ExistName As String = BDgv.Rows(e.RowIndex).Cells(Busname.Name).Value
                Dim ID As String = Val(BDgv.Rows(e.RowIndex).Tag)
EditLoop:
                Dim NewName As String = InputBox("Enter Bus Name", "Bus Name", ExistName)
                If NewName = "" Then Exit Sub
                If NewName.Replace(" ", "") = "" Then GoTo EditLoop
                ' The duplicate check skips this bus's own ID, the same way as the stop rename.
                If General_Class.SingleInteger("Select Count(*) From Master_Bus Where Name='" & NewName.Replace("'", "''") & "' And ID<>'" & ID & "'", False) <> 0 Then MsgBox("Bus Name Already Exists") : Exit Sub

                General_Class.Cmd_Execute("Update master_bus Set Name='" & NewName.Replace("'", "''") & "' Where ID='" & ID & "'")

                LoadBuss()
            End If
            If BDgv.Columns(e.ColumnIndex).Name = BDelete.Name Then
                Dim SelectedBus As String = BDgv.Rows(e.RowIndex).Cells(Busname.Name).Value
                Dim ID As String = Val(BDgv.Rows(e.RowIndex).Tag)
                ' The bus stays until its routes are gone. For example, 3 routes on a bus produce
                ' "Please Delete 3 Routes of" followed by the bus name, and no confirmation is
                ' shown.
                Dim Count As Integer = General_Class.SingleInteger("select count(*) from master_busroute where busno='" & ID & "'", False)
                If Count <> 0 Then MsgBox("Please Delete " & Count & " Routes of " & SelectedBus) : Exit Sub
                If MsgBox("Confirm To Delete " & BDgv.Rows(e.RowIndex).Cells(Busname.Name).Value & "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    General_Class.Cmd_Execute("Delete From master_bus Where ID='" & ID & "'")
                    LoadBuss()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Bustype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bustype.SelectedIndexChanged
        ' Choosing another bus filters the stop grid again by the new Bustype text.
        LoadData()
    End Sub

    Private Sub CMS_LOADSERVER_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS_LOADSERVER.Click
        Try
            Dim frm As New frmSEARCH
            ' The query is passed to frmSEARCH with its #values# marker left as written.
            frm.Query = "Select ID,Name from masteR_Bus Where Name lIKE '#values#%'"
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The stop in the current DGV row moves to the bus picked in the search form.
                ' After the reload it leaves the grid if that bus differs from the one in Bustype.
                General_Class.Cmd_Execute("Update Master_BusRoute Set BusNo='" & frm.QuotaID & "' Where ID='" & Val(DGV.CurrentRow.Tag) & "'")
                LoadData()
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
