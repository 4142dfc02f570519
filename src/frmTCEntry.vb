' Lists the students flagged TCAdmitted=1 in a grid and lets the user add, swap, remove and edit
' them in Master_Student. Every change runs SQL built by string concatenation through Cmd_Execute,
' with text values passed through SqlText. LoadSUBPRODUCT then rebuilds the grid from the
' database. Each data row's Tag holds the student ID, which the click and edit handlers read back
' to aim their updates; group header rows have no Tag. Serial numbers are given out per calendar
' year as the current maximum plus one.
Imports MySql.Data.MySqlClient


Public Class frmTCEntry
    ''' <summary>
    ''' Message and hit-test codes passed to DefWndProc in TITLELabel_MouseDown, so a left press
    ''' there is handled like a press on the title bar and the form can be dragged.
    ''' </summary>
    Public Const WM_LBLKeyDown As Integer = 161
    Public Const HTCaption As Integer = &H2
    Public Groupname As String = ""
    Public AccountType As String = ""
    Public TMembers As Integer = 0
    Public DTS As DataTable = New DataTable
    Public Typeofdata As String = ""
    ''' <summary>
    ''' Maps student ID to grid row index. An entry is added only when the ID is absent, so an
    ''' existing ID keeps the first row index recorded for it.
    ''' </summary>
    Private DCList As New SortedList
    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal; a Nothing value
    ''' becomes an empty string through Convert.ToString.
    ''' </summary>
    Private Shared Function SqlText(ByVal Value As Object) As String
        Return Convert.ToString(Value).Replace("'", "''")
    End Function
    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim Msg As Message = Message.Create(Me.Handle, WM_LBLKeyDown, New IntPtr(HTCaption), IntPtr.Zero)
            Me.DefWndProc(Msg)
        End If
    End Sub
    Private Sub frmSTUDENTMASTER_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If My.Computer.Keyboard.CtrlKeyDown Then
            If e.KeyCode = Keys.N Then

            End If
        End If
    End Sub
    ''' <summary>
    ''' Sets alternating row colours before the first fill, so data rows alternate white and light
    ''' cyan while header rows override both with their own colours.
    ''' </summary>
    Private Sub POINTSCUSTOMER_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DGV.DefaultCellStyle.ForeColor = Color.Black
        DGV.AlternatingRowsDefaultCellStyle.BackColor = Color.LightCyan
        DGV.RowsDefaultCellStyle.BackColor = Color.White
        LoadSUBPRODUCT("")
    End Sub
    ''' <summary>
    ''' Rebuilds the whole grid from the database; every add, remove, swap and refresh calls it
    ''' afterwards. Any exception is swallowed, leaving whatever rows were filled so far.
    ''' </summary>
    Sub LoadSUBPRODUCT(ByVal Str As String)
        Try
            Try
                DGV.Rows.Clear()
            Catch ex As Exception
            End Try
            Dim TMiddle As DataTable = New DataTable
            Dim SNo As Integer = 0
            Dim Dep As String = ""
            ' The Class alias is the group key: TCPrefix, a dash, then the year and month name of
            ' TCDate, e.g. prefix P and a June date give P-<year>/June. SerialNo is cast to
            ' decimal so that 10 sorts after 9.
            TMiddle = Get_Datatable("Select ID,SerialNo,IsNull(Workday,0) as Workday,IsNull(Presentday,0) as Presentday,AcademicYear,IsNull(TCPrefix,'')+'-'+datename(Year,IsNull(TCDate,''))+'/'+datename(MONTH ,IsNull(TCDate,'')) as Class,Name,AdmissionNo,Gender,Father,City ,RegisterNo,IsNull(Conduct,'') as Conduct,IsNull(Attendance,0) as Attendance from Master_Student M Where TCAdmitted=1 Order by TCPrefix,IsNull(TCPrefix,'')+'-'+datename(Year,IsNull(TCDate,''))+'/'+datename(MONTH ,IsNull(TCDate,'')) Desc,Convert(Decimal(15,0),SerialNo) Desc  ")
            For J As Integer = 0 To TMiddle.Rows.Count - 1
                ' One row is added per student plus one per new group, and SNo advances once for
                ' each, so SNo always points at an existing row.
                DGV.Rows.Add()
                Dim JName As String = "Class"
                ' Trace: two students in group A and one in B give rows header A, student,
                ' student, header B, student.
                If Dep <> TMiddle.Rows(J).Item(JName) Or J = 0 Then
                    DGV.Rows.Add()
                    DGV.Rows(SNo).DefaultCellStyle.BackColor = Color.DarkGreen
                    DGV.Rows(SNo).DefaultCellStyle.ForeColor = Color.White
                    DGV.Rows(SNo).Cells(SerialNo.Name).Value = TMiddle.Rows(J).Item(JName)
                    ' A Nothing Tag marks a header row, which CellEndEdit skips and CellClick
                    ' ignores because its button cells stay empty.
                    DGV.Rows(SNo).Tag = Nothing
                    DGV.Rows(SNo).Cells(SerialNo.Name).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    DGV.Rows(SNo).DefaultCellStyle.Font = New Font(DGV.Font, FontStyle.Bold)
                    SNo += 1
                End If
                Dep = TMiddle.Rows(J).Item(JName)
                DGV.Rows(SNo).Tag = TMiddle.Rows(J).Item("ID")
                Dim Cno As Integer = CInt(DGV.Rows(SNo).Tag)
                If DCList.Contains(Cno) = False Then
                    DCList.Add(Cno, SNo)
                End If
                ' The row header numbers students only, so header rows do not shift the count.
                DGV.Rows(SNo).HeaderCell.Value = (J + 1).ToString
                DGV.Rows(SNo).Cells(SerialNo.Name).Value = TMiddle.Rows(J).Item("SerialNo")
                DGV.Rows(SNo).Cells(Admno.Name).Value = TMiddle.Rows(J).Item("AdmissionNo")
                DGV.Rows(SNo).Cells(SName.Name).Value = TMiddle.Rows(J).Item("Name")
                DGV.Rows(SNo).Cells(Fathername.Name).Value = TMiddle.Rows(J).Item("Father")
                DGV.Rows(SNo).Cells(Gender.Name).Value = TMiddle.Rows(J).Item("Gender")
                DGV.Rows(SNo).Cells(Place.Name).Value = TMiddle.Rows(J).Item("City")
                DGV.Rows(SNo).Cells(RegisterNo.Name).Value = TMiddle.Rows(J).Item("RegisterNo")
                DGV.Rows(SNo).Cells(Conduct.Name).Value = TMiddle.Rows(J).Item("Conduct")
                DGV.Rows(SNo).Cells(Attendance.Name).Value = TMiddle.Rows(J).Item("Attendance")
                DGV.Rows(SNo).Cells(Present.Name).Value = TMiddle.Rows(J).Item("Presentday")
                DGV.Rows(SNo).Cells(Workday.Name).Value = TMiddle.Rows(J).Item("Workday")


                DGV.Rows(SNo).Cells(AcademicYear.Name).Value = TMiddle.Rows(J).Item("AcademicYear")
                ' CellClick compares against these exact labels, so changing the text here also
                ' needs a change there.
                DGV.Rows(SNo).Cells(GEdit.Name).Value = "Remove"


                DGV.Rows(SNo).Cells(Change.Name).Value = "Edit"
                SNo += 1
            Next
            DGV.Focus()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Handles the two button columns: Remove clears the row's student, and Edit hands the row's
    ''' serial and prefix to another student.
    ''' </summary>
    Private Sub DGV_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellClick
        Try
            If DGV.Columns(e.ColumnIndex).Name = GEdit.Name Then
                If DGV.Rows(e.RowIndex).Cells(GEdit.Name).Value = "Remove" Then
                    RemoveStudent(Val(DGV.Rows(e.RowIndex).Tag))
                End If
            End If
            If DGV.Columns(e.ColumnIndex).Name = Change.Name AndAlso DGV.Rows(e.RowIndex).Cells(Change.Name).Value = "Edit" Then
                Try
                    ' The search result is an admission number; an empty result cancels the swap.
                    Dim Admis As Object = Studentsearch(False, "Class Student")
                    If Admis = "" Then Exit Sub
                    Dim ID As Integer = SingleInteger("Select Id from Master_Student Where AdmissionNo='" & SqlText(Admis) & "'", False)
                    ' The prefix is read before the clearing update below erases it on the old
                    ' student.
                    Dim CP As String = SingleString("Select TCPrefix from Master_Student Where ID='" & CInt(Val(DGV.Rows(e.RowIndex).Tag)) & "'")
                    If MsgBox("Confirm To Change ? From :" & DGV.Rows(e.RowIndex).Cells(Admno.Name).Value & "To:" & Admis, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        ' Clearing runs first, so if the chosen student is the row's own student,
                        ' the second update restores its flags.
                        Cmd_Execute("Update Master_Student Set TCAdmitted=0,TCDate=Null,TCAdmittedYear='',SerialNo='',TCSerialNo='',TCPrefix='' Where ID='" & CInt(Val(DGV.Rows(e.RowIndex).Tag)) & "'")
                        ' The new student gets the old serial and prefix but keeps its own TCDate,
                        ' because this update does not set it.
                        Cmd_Execute("Update Master_Student Set TCAdmitted=1,TCAdmittedYear='" & Now.Year & "',SerialNo='" & Val(DGV.Rows(e.RowIndex).Cells(SerialNo.Name).Value) & "',TCSerialNo='" & Val(DGV.Rows(e.RowIndex).Cells(SerialNo.Name).Value) & "',TCPrefix='" & SqlText(CP) & "' Where ID='" & ID & "'")
                        LoadSUBPRODUCT("")
                    End If
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub frmSTUDENTMASTER_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        DGV.Focus()
    End Sub
    ''' <summary>
    ''' Unflags one student after confirmation and reloads. TCDate and TCPrefix are left as they
    ''' were, so only the flags and serials are reset.
    ''' </summary>
    Sub RemoveStudent(ByVal ID As Integer)
        Try

            If MsgBox("Confirm To Remove?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Cmd_Execute("Update Master_Student Set TCAdmitted=0,TCAdmittedYear='',SerialNo='',TCSerialNo='' Where ID='" & ID & "'")
                LoadSUBPRODUCT("")
            End If
        Catch ex As Exception
        End Try
    End Sub


    Private Sub LStatus_Click(sender As Object, e As EventArgs) Handles LStatus.Click
        LoadSUBPRODUCT("")
    End Sub

    ''' <summary>
    ''' Flags one searched student, picks a prefix from the class name when the TC_SERIAL_USE_PREFIX
    ''' option is 1, and gives the next serial for that prefix and year.
    ''' </summary>
    Private Sub BTN_AddClass_Click(sender As Object, e As EventArgs) Handles BTN_AddClass.Click
        Dim Admis As Object = Studentsearch(True, "Class Student")
        If Admis = "" Then Exit Sub

        If MsgBox("Confirm To Add Student " & Admis & "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Dim P As String = ""
            If Val(MAINFORM.GENERAL_OPTIONS_1("TC_SERIAL_USE_PREFIX")) = 1 Then
                Dim TCN = SingleString("Select Name from Master_Class Where ID=(Select Class from Master_student Where AdmissionNo='" & SqlText(Admis) & "')")
                ' When the class is named tc, the section name decides the prefix instead.
                If TCN.ToLower = "tc" Then
                    TCN = SingleString("Select Name from Master_Section Where ID=(Select Section from Master_student Where AdmissionNo='" & SqlText(Admis) & "')")
                End If
                ' Val reads the leading number of the name, e.g. 7A gives 7 and PKG gives 0.
                Dim I As Int16 = Val(TCN)
                ' Ranges: 1 to 5 gives PRIMARY, 6 to 10 SECONDARY, 11 to 12 HIGHERSECONDARY; other
                ' names give PREKG if they start with pkg, otherwise NURSURY.
                If I >= 1 And I <= 5 Then
                    P = MAINFORM.GENERAL_OPTIONS_1("PRIMARY")
                ElseIf I >= 6 And I <= 10 Then
                    P = MAINFORM.GENERAL_OPTIONS_1("SECONDARY")
                ElseIf I >= 11 And I <= 12 Then
                    P = MAINFORM.GENERAL_OPTIONS_1("HIGHERSECONDARY")
                Else
                    If TCN.ToString.ToLower.StartsWith("pkg") Then
                        P = MAINFORM.GENERAL_OPTIONS_1("PREKG")
                    Else
                        P = MAINFORM.GENERAL_OPTIONS_1("NURSURY")
                    End If
                End If
                ' An empty configured prefix falls back to the NURSURY option.
                If P = "" Then P = MAINFORM.GENERAL_OPTIONS_1("NURSURY")
            End If
            ' Only serials of at most four characters from this year and with the same prefix
            ' count, e.g. if the highest is 42 the student gets 43.
            Dim SNO As Integer = SingleInteger("Select Max(Convert(Decimal(15,0),SerialNo))  from Master_Student Where Len(SerialNo )<=4 And TCAdmittedYear='" & Now.Year & "' And IsNull(TCPrefix,'')='" & SqlText(P) & "'", False) + 1
            Cmd_Execute("Update Master_Student Set TCAdmitted=1,TCDate=Convert(date,Getdate()),TCAdmittedYear='" & Now.Year & "',SerialNo='" & SNO & "',TCSerialNo='" & SNO & "',TCPrefix='" & SqlText(P) & "' Where AdmissionNo='" & SqlText(Admis) & "'")
            LoadSUBPRODUCT("")
        End If

    End Sub

    ''' <summary>
    ''' Picks a class through frmSEARCH, whose query holds a #values# token, and then collects
    ''' section details in frmADDSECTION. The section is inserted only when no section of that name
    ''' exists yet; cancelling either dialog inserts nothing.
    ''' </summary>
    Private Sub BTN_addSection_Click(sender As Object, e As EventArgs)
        Dim CN As String = ""
        Dim CID As String = ""
        Using frm As New frmSEARCH
            frm.Query = "SELECT top(20) ID,Name as Class,Remarks,ControllerName  FROM [Master_Class] Where Name Like '#values#%'  Order By ID"
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                CN = frm.LName.Text
                CID = frm.LName.Tag
            Else
                Exit Sub
            End If
        End Using
        Using frm As New frmADDSECTION
            frm.Classtxt.Text = CN
            frm.Classtxt.Tag = CID
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                If SingleInteger("Select Count(*) From Master_Section Where Name='" & SqlText(frm.Nametxt.Text) & "'", False) = 0 Then
                    Cmd_Execute("Insert Into Master_Section(Name,Tutorname,RoomNo,RoomName,FloorName,Assert,Remarks,Class )Values('" & SqlText(frm.Nametxt.Text) & "','" & Val(frm.Tutortxt.Text) & "','" & SqlText(frm.RoomNotxt.Text) & "','" & SqlText(frm.RoomNametxt.Text) & "','" & SqlText(frm.Floortxt.Text) & "','" & SqlText(frm.Asserttxt.Text) & "','" & SqlText(frm.Remarkstxt.Text) & "','" & SqlText(frm.Classtxt.Tag) & "')")
                    LoadSUBPRODUCT("")
                End If
            End If
        End Using
    End Sub


    Private Sub BTN_AddByRegister_Click(sender As Object, e As EventArgs) Handles BTN_AddByRegister.Click
        ' Input such as 1-100 splits into 1 and 100; text with no dash exits, and any parts after
        ' the second are ignored.
        Dim Txt As String = InputBox("Enter RegisterNo Like 1-100 !", "Register No").ToString()
        Dim Spl() As String = Txt.Split("-")
        If Spl.Length < 2 Then Exit Sub
        Dim Sta As Integer = Val(Spl(0))
        Dim Ends As Integer = Val(Spl(1))
        ' Only students in the register range that have no TC serial yet (null or 0) are picked,
        ' in register order.
        Dim Tmp As DataTable = Get_Datatable("Select ID From Master_Student Where TCRegister Between " & Sta & " And  " & Ends & " And IsNull(TCSerialNo,0)=0 Order By TCRegister")
        ' Unlike single adds, this maximum ignores prefixes and only excludes rows whose class is
        ' named TC. TCDate is set to today and TCPrefix is left empty below.
        Dim P As Integer = SingleInteger("Select Max(Convert(Decimal(15,0),SerialNo))  from Master_Student M Where Len(SerialNo )<=4 And TCAdmittedYear='" & Now.Year & "' And (Select Name from Master_Class Where ID=M.Class)<>'TC'", False) + 1
        For I As Integer = 0 To Tmp.Rows.Count - 1
            ' Serials are handed out one after another, e.g. a maximum of 42 and three students
            ' give 43, 44 and 45.
            Cmd_Execute("Update Master_Student Set TCAdmitted=1,TCDate=Convert(date,Getdate()),TCAdmittedYear='" & Now.Year & "',SerialNo='" & P & "',TCSerialNo='" & P & "',TCPrefix='' Where ID='" & Tmp.Rows(I).Item("ID") & "'")
            P += 1
        Next
        LoadSUBPRODUCT("")
    End Sub

    ''' <summary>
    ''' Saves a single edited cell of a student row straight to Master_Student. Present and Workday
    ''' edits also recompute and store Attendance.
    ''' </summary>
    Private Sub DGV_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellEndEdit
        Try
            If DGV.Rows(e.RowIndex).Tag Is Nothing Then Exit Sub
            If DGV.Columns(e.ColumnIndex).Name = Present.Name Then
                Try
                    ' Attendance is present days over work days as a percentage rounded to two
                    ' places, e.g. 180 of 200 gives 90.
                    DGV.Rows(e.RowIndex).Cells(Attendance.Name).Value = Math.Round((Val(DGV.Rows(e.RowIndex).Cells(Present.Name).Value) / Val(DGV.Rows(e.RowIndex).Cells(Workday.Name).Value) * 100), 2)
                Catch ex As Exception
                End Try

                ' Present days and attendance are stored through Val, so non-numeric text is saved
                ' as 0.
                Cmd_Execute("Update Master_Student Set PresentDay='" & Val(DGV.Rows(e.RowIndex).Cells(Present.Name).Value) & "',Attendance='" & Val(DGV.Rows(e.RowIndex).Cells(Attendance.Name).Value) & "' Where ID='" & Val(DGV.Rows(e.RowIndex).Tag) & "'")

                Exit Sub
            End If
            If DGV.Columns(e.ColumnIndex).Name = Conduct.Name Then
                Cmd_Execute("Update Master_Student Set Conduct='" & SqlText(DGV.Rows(e.RowIndex).Cells(Conduct.Name).Value) & "' Where ID='" & Val(DGV.Rows(e.RowIndex).Tag) & "'")
                Exit Sub
            End If
            If DGV.Columns(e.ColumnIndex).Name = AcademicYear.Name Then
                Cmd_Execute("Update Master_Student Set AcademicYear='" & SqlText(DGV.Rows(e.RowIndex).Cells(AcademicYear.Name).Value) & "' Where ID='" & Val(DGV.Rows(e.RowIndex).Tag) & "'")
                Exit Sub
            End If
            If DGV.Columns(e.ColumnIndex).Name = Workday.Name Then
                Try
                    DGV.Rows(e.RowIndex).Cells(Attendance.Name).Value = Math.Round((Val(DGV.Rows(e.RowIndex).Cells(Present.Name).Value) / Val(DGV.Rows(e.RowIndex).Cells(Workday.Name).Value) * 100), 2)
                Catch ex As Exception
                End Try
                ' Workday is stored as text through SqlText, unlike Present, which goes through
                ' Val.
                Cmd_Execute("Update Master_Student Set Workday='" & SqlText(DGV.Rows(e.RowIndex).Cells(Workday.Name).Value) & "',Attendance='" & Val(DGV.Rows(e.RowIndex).Cells(Attendance.Name).Value) & "' Where ID='" & Val(DGV.Rows(e.RowIndex).Tag) & "'")
                Exit Sub
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs)

    End Sub
End Class
