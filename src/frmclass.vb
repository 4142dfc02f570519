' Shows every class except the one named TC as a bold green header row in DGV, with its sections
' listed beneath it, and lets the user edit, add and set promotion targets for them.
' LoadSUBPRODUCT rebuilds the grid from one SQL query and puts an ID in each row's Tag: the class
' ID on header rows and the section ID on section rows. The text in the GEdit cell ("Edit Class"
' or "Edit Section") tells DGV_CellClick which kind of row was clicked. EditClass, EditSection and
' the two add buttons each write through General_Class and then call LoadSUBPRODUCT again, so the
' grid always reflects the database after a change.
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraReports.UI

Public Class frmclass
    ''' <summary>
    ''' Used as the message and hit-test code in TITLELabel_MouseDown.
    ''' </summary>
    Public Const WM_LBLKeyDown As Integer = 161
    Public Const HTCaption As Integer = 2
    Public Groupname As String = ""
    Public AccountType As String = ""
    Public TMembers As Integer = 0
    Public DTS As New DataTable
    Public Typeofdata As String = ""
    ''' <summary>
    ''' Maps a section ID to the grid row index LoadSUBPRODUCT placed it at; only the first index
    ''' seen for an ID is kept.
    ''' </summary>
    Dim DCList As New SortedList
    ''' <summary>
    ''' Set by EditClass and EditSection; it is True only after the dialog returned OK and the
    ''' update was sent.
    ''' </summary>
    Private edit As Boolean = False

    ''' <summary>
    ''' Doubles single quotes so text can sit inside a SQL string literal, e.g. O'Neil becomes
    ''' O''Neil.
    ''' </summary>
    Private Function SqlText(Value As String) As String
        Return Replace(Value, "'", "''")
    End Function

    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Hands a left-button press to the default window procedure as if it were on the
            ' caption, so the window follows the mouse while the button is held.
            Call DefWndProc(Message.Create(Handle, WM_LBLKeyDown, CType(HTCaption, IntPtr), IntPtr.Zero))
        End If
    End Sub
    Private Sub frmSTUDENTMASTER_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If My.Computer.Keyboard.CtrlKeyDown Then
            If e.KeyCode = Keys.N Then
            End If
        End If
    End Sub
    Private Sub POINTSCUSTOMER_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadSUBPRODUCT("")

    End Sub
    Sub LoadSUBPRODUCT(Str As String)
      
        Try
            ' Clearing has its own Try so that a failure here does not stop the reload.
            Try
                DGV.Rows.Clear()
            Catch ex As Exception
            End Try

            Dim Dtt As New DataTable
            Dim loopcount As Integer = 0
            Dim N As String = ""
           
            ' Rows come ordered by the class's Classno, then Code, then section name, so all
            ' sections of a class are adjacent. STotal counts students in the section, CTotal
            ' counts students in the whole class, and PSection is 0 when no promotion section is
            ' set.
            Dtt = General_Class.Get_Datatable("Select ID as SectionID,Class as ClassID,(select Name from Master_Class where s.Class =ID) as Class,(select ControllerName from Master_Class where s.Class =ID) as Code,(Select Count(*) from Master_Student Where Section=S.ID ) as STotal,(Select Count(*) from Master_Student Where Class=S.Class ) as CTotal,Name as Section,Tutorname ,RoomNo,IsNull(PromoteSection,0)  as PSection,(Select Name from Master_Section Where s.PromoteSection=ID) as PSectionName  from Master_Section s Where  (select Name from Master_Class where s.Class =ID)<>'TC' Order By (select Classno  from Master_Class where s.Class =ID),Code,Name ")
            For i As Integer = 0 To Dtt.Rows.Count - 1 Step 1
                ' Adds the row for this section; a second row is added below when the class
                ' changes, so the grid ends with exactly loopcount rows.
                DGV.Rows.Add()
                Dim ColName As String = "Class"
                ' i = 0 forces a header before the first section. Later, a header is added
                ' whenever the class name differs from the previous record's. Example: class A
                ' with 2 sections and class B with 1 gives rows header A, section, section, header
                ' B, section.
                If N <> Dtt.Rows(i).Item(ColName) Or i = 0 Then
                    DGV.Rows.Add()
                    DGV.Rows(loopcount).DefaultCellStyle.BackColor = Color.LightGreen
                    DGV.Rows(loopcount).DefaultCellStyle.ForeColor = Color.Brown
                    DGV.Rows(loopcount).Cells(SClass.Name).Value = Dtt.Rows(i).Item(ColName)
                    DGV.Rows(loopcount).Cells(Tutorname.Name).Value = Dtt.Rows(i).Item("Code")
                    DGV.Rows(loopcount).Cells(Total.Name).Value = Dtt.Rows(i).Item("CTotal")
                    ' The header row carries the class ID, which EditClass receives when "Edit
                    ' Class" is clicked.
                    DGV.Rows(loopcount).Tag = Dtt.Rows(i).Item("ClassID")
                    DGV.Rows(loopcount).Cells(SClass.Name).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    DGV.Rows(loopcount).DefaultCellStyle.Font = New Font(DGV.Font, FontStyle.Bold)
                    DGV.Rows(loopcount).Cells(GEdit.Name).Value = "Edit Class"

                    loopcount += 1
                End If
                ' Remembers the class name so the next record can tell whether it starts a new
                ' group.
                N = Dtt.Rows(i).Item(ColName)

                DGV.Rows(loopcount).Tag = Dtt.Rows(i).Item("SectionID")
                Dim S As Integer = DGV.Rows(loopcount).Tag
                If Not DCList.Contains(S) Then
                    DCList.Add(S, loopcount)
                End If
                DGV.Rows(loopcount).Cells(Promote.Name).Value = Dtt.Rows(i).Item("PSectionName")
                DGV.Rows(loopcount).Cells(Promote.Name).Tag = Dtt.Rows(i).Item("PSection")
                ' Numbers only the section rows, counting across all classes; header rows get no
                ' number.
                DGV.Rows(loopcount).HeaderCell.Value = (i + 1).ToString
                DGV.Rows(loopcount).Cells(SClass.Name).Value = Dtt.Rows(i).Item("Section")
                DGV.Rows(loopcount).Cells(Tutorname.Name).Value = Dtt.Rows(i).Item("Tutorname")
                DGV.Rows(loopcount).Cells(RoomNo.Name).Value = Dtt.Rows(i).Item("RoomNo")
                DGV.Rows(loopcount).Cells(Total.Name).Value = Dtt.Rows(i).Item("STotal")
                DGV.Rows(loopcount).Cells(GEdit.Name).Value = "Edit Section"


                loopcount += 1
            Next
            ' Any exception in the fill is caught below and ends it, leaving the rows added so
            ' far.
            DGV.Focus()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub DGV_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellClick
        Try

            ' Edit cells route by their text. If the dialog was cancelled the handler stops; after
            ' a save the grid has already been rebuilt.
            If DGV.Columns(e.ColumnIndex).Name = GEdit.Name Then
                If DGV.Rows(e.RowIndex).Cells(GEdit.Name).Value = "Edit Class" Then

                    ' A click on the column header gives RowIndex -1, so the row lookup throws and
                    ' the Catch below swallows it.
                    EditClass(Val(DGV.Rows(e.RowIndex).Tag))
                    If edit = False Then
                        Exit Sub
                    End If
                ElseIf DGV.Rows(e.RowIndex).Cells(GEdit.Name).Value = "Edit Section" Then
                    EditSection(Val(DGV.Rows(e.RowIndex).Tag))
                    If edit = False Then

                        Exit Sub
                    End If
                End If

            End If
            If DGV.Columns(e.ColumnIndex).Name = Promote.Name Then
                ' The search dialog receives a query containing the #values# marker; on OK it
                ' exposes the chosen section's ID as QuotaID and its name as Quota.
                Using frm As New frmSEARCH
                    frm.Query = "SELECT  ID,Name as Section,RoomNo,RoomName  FROM [Master_Section] Where (Name Like '#values#%' )    Order By ID"
                    If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' The clicked row's Tag supplies the ID of the row being updated. On
                        ' success only the clicked cell is updated, with no grid reload.
                        If General_Class.Cmd_Execute("Update Master_Section Set PromoteSection='" & Val(frm.QuotaID) & "' Where ID='" & Val(DGV.Rows(e.RowIndex).Tag) & "'") Then
                            DGV.Rows(e.RowIndex).Cells(Promote.Name).Tag = frm.QuotaID
                            DGV.Rows(e.RowIndex).Cells(Promote.Name).Value = frm.Quota
                        End If

                    End If
                End Using
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmSTUDENTMASTER_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        DGV.Focus()
    End Sub
    Sub EditClass(ID As Integer)
        Try
            edit = False
            ' If the ID matches no row, Rows(0) throws and the Catch ends the edit with edit still
            ' False.
            Dim Dt As DataTable = General_Class.Get_Datatable("select Name,ControllerName,Remarks from Master_Class Where ID=" & ID & "")
            Using Frm As New frmAddClass
                Frm.Nametxt.Text = Dt.Rows(0).Item("Name")
                Frm.Remarkstxt.Text = Dt.Rows(0).Item("Remarks")
                Frm.Controllertxt.Text = Dt.Rows(0).Item("ControllerName")
                If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' Name is written to both Name and Classname.
                    General_Class.Cmd_Execute("Update Master_Class Set Name='" & SqlText(Frm.Nametxt.Text) & "',Classname='" & SqlText(Frm.Nametxt.Text) & "',ControllerName='" & SqlText(Frm.Controllertxt.Text) & "',Remarks='" & SqlText(Frm.Remarkstxt.Text) & "' Where ID='" & ID & "'")
                    edit = True
                    LoadSUBPRODUCT("")
                End If
            End Using
        Catch ex As Exception

        End Try
    End Sub
    Sub EditSection(ID As Integer)
        Try
            edit = False
            ' The reads below go by column position 1 to 9, so they depend on the order of this
            ' select list.
            Dim Dt As DataTable = General_Class.Get_Datatable("SELECT  ID,Name,(Select Name From Master_Class Where ID=Sh.Class) as Class,Tutorname,RoomNo,RoomName,FloorName,Assert,Remarks,Class as ClassID FROM Master_Section sh Where ID='" & ID & "'")
            Dim Name As String = Dt.Rows(0).Item(1)
            Dim Class1 As String = Dt.Rows(0).Item(2)
            Dim Tutorname As String = Dt.Rows(0).Item(3)
            Dim SectionRoomNo As String = Dt.Rows(0).Item(4)
            Dim RoomName As String = Dt.Rows(0).Item(5)
            Dim Floorname As String = Dt.Rows(0).Item(6)
            Dim Assert As String = Dt.Rows(0).Item(7)
            Dim Remarks As String = Dt.Rows(0).Item(8)
            Dim ClassID As String = Dt.Rows(0).Item(9)
            Using Frm As New frmADDSECTION
                Frm.Nametxt.Text = Name
                Frm.Classtxt.Text = Class1
                Frm.Tutortxt.Text = Tutorname
                Frm.RoomNotxt.Text = SectionRoomNo
                Frm.RoomNametxt.Text = RoomName
                Frm.Floortxt.Text = Floorname
                Frm.Asserttxt.Text = Assert
                Frm.Remarkstxt.Text = Remarks
                ' The class ID travels in Classtxt.Tag; BTNDelete and id are set so the dialog can
                ' act on this section.
                Frm.Classtxt.Tag = Val(ClassID)
                Frm.BTNDelete.Visible = True
                Frm.id = ID
                If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' The update leaves the section's Class column unchanged, so a section cannot
                    ' be moved to another class here.
                    General_Class.Cmd_Execute("Update Master_Section Set Name='" & SqlText(Frm.Nametxt.Text) & "',Sectionname='" & SqlText(Frm.Nametxt.Text) & "',Tutorname='" & SqlText(Frm.Tutortxt.Text) & "',RoomNo='" & SqlText(Frm.RoomNotxt.Text) & "' ,RoomName='" & SqlText(Frm.RoomNametxt.Text) & "' ,Assert='" & SqlText(Frm.Asserttxt.Text) & "' ,FloorName='" & SqlText(Frm.Floortxt.Text) & "',Remarks='" & SqlText(Frm.Remarkstxt.Text) & "' Where ID='" & ID & "'")
                    edit = True
                    LoadSUBPRODUCT("")
                End If
            End Using
        Catch ex As Exception

        End Try
    End Sub


    Private Sub LStatus_Click(sender As Object, e As EventArgs) Handles LStatus.Click
        LoadSUBPRODUCT("")
    End Sub

    Private Sub BTN_AddClass_Click(sender As Object, e As EventArgs) Handles BTN_AddClass.Click
        Using Frm As New frmAddClass
            If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' When a class with this name already exists, nothing is inserted and no message
                ' is shown.
                If General_Class.SingleInteger("Select Count(*) From Master_Class Where Name='" & SqlText(Frm.Nametxt.Text) & "'", False) = 0 Then
                    General_Class.Cmd_Execute("Insert Into Master_Class(Name,Classname,ControllerName,Remarks )Values('" & SqlText(Frm.Nametxt.Text) & "','" & SqlText(Frm.Nametxt.Text) & "','" & SqlText(Frm.Controllertxt.Text) & "','" & SqlText(Frm.Remarkstxt.Text) & "')")

                    LoadSUBPRODUCT("")
                End If
            End If
        End Using
    End Sub

    Private Sub BTN_addSection_Click(sender As Object, e As EventArgs) Handles BTN_addSection.Click
        Dim Str As String = ""
        Dim Stg As String = ""
        Using Frm As New frmSEARCH
            ' Step one is choosing the class for the new section; cancelling this search ends the
            ' handler before the section dialog opens.
            Frm.Query = "SELECT top(20) ID,Name as Class,Remarks,ControllerName  FROM [Master_Class] Where Name Like '#values#%'  Order By ID"
            If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                Str = Frm.LName.Text
                ' The search dialog returns the chosen class's name in LName.Text and its ID in
                ' LName.Tag.
                Stg = Frm.LName.Tag
            Else
                Exit Sub
            End If
        End Using
        Using Frm As New frmADDSECTION
            Frm.Classtxt.Text = Str
            Frm.Classtxt.Tag = Stg
            If Frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The duplicate check matches the section name across all classes, so a name
                ' already used under any class blocks the insert.
                If General_Class.SingleInteger("Select Count(*) From Master_Section Where Name='" & SqlText(Frm.Nametxt.Text) & "'", False) = 0 Then
                    ' The Class column gets the class ID from Classtxt.Tag, which is concatenated
                    ' without SqlText.
                    General_Class.Cmd_Execute("Insert Into Master_Section(Name,Sectionname,Tutorname,RoomNo,RoomName,FloorName,Assert,Remarks,Class )Values('" & SqlText(Frm.Nametxt.Text) & "','" & SqlText(Frm.Nametxt.Text) & "','" & SqlText(Frm.Tutortxt.Text) & "','" & SqlText(Frm.RoomNotxt.Text) & "','" & SqlText(Frm.RoomNametxt.Text) & "','" & SqlText(Frm.Floortxt.Text) & "','" & SqlText(Frm.Asserttxt.Text) & "','" & SqlText(Frm.Remarkstxt.Text) & "','" & Frm.Classtxt.Tag & "')")
                    LoadSUBPRODUCT("")
                End If
            End If
        End Using
    End Sub
End Class
