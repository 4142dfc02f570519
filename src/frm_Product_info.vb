' Implements a modal editor for one row of Master_Book, the book catalogue, built on DevExpress
' editors. On load, GoToEdit either starts a blank record or reads an existing one by the ID in
' IDTxt through SupplierView. The user then moves between three button layouts: LoadMode for
' read-only viewing, NewMode for a new record and EditMode for a loaded one; ENABLE and DISABLE
' lock or unlock the fields to match. Save_Click validates through SpecialConditions, then updates
' or inserts depending on whether IDTxt is nonzero, stores any chosen cover image, and closes the
' dialog with OK.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports System.Resources
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Public Class frm_Product_info
    Dim KeyValue As String
    Dim PartyID As String = ""
    Dim RowIndex As Integer = 0
    Dim PGridRowIndex As Integer = 0
    ''' <summary>
    ''' Held False only while SupplierView writes IDTxt, and set back to True straight after, and
    ''' again on failure.
    ''' </summary>
    Dim IdStatus As Boolean = True
    Dim ImageList As ImageList
    ''' <summary>
    ''' When False, the next form KeyDown is swallowed and the flag is reset; NameTxt_KeyDown clears
    ''' it around its F5 search dialogs.
    ''' </summary>
    Dim FormKeyDown As Boolean = True
    Dim TNode As New Hashtable
    Dim TStop As Boolean = False
    ''' <summary>
    ''' A name preset by the caller; Master_Purchase_Load copies it into NameTxt after GoToEdit, so
    ''' the Clear inside NEWPRODUCT_Click cannot wipe it.
    ''' </summary>
    Public NameData As String = ""
    Dim TREEAFTER As Boolean = False
    Dim COPYText As String = ""
    Dim WEditMode As Boolean = False
    Private Sub Master_Purchase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadCombo() 'Filling Combo

        ' The caller may pass a preset group through GroupNameTxt.Tag. The Tag is then blanked so
        ' that the form's Ctrl handler does not read a leftover value as the "YES" focus marker.
        If GroupNameTxt.Tag <> "" Then
            GroupNameTxt.Text = GroupNameTxt.Tag
        End If
        GroupNameTxt.Tag = ""
        GoToEdit()
        If NameData <> "" Then
            NameTxt.Text = NameData
        End If
    End Sub
    Sub GoToEdit()
        ' IDTxt is zero or non-numeric for a new book, so a new record is started; otherwise that
        ' ID is loaded in view mode.
        If VAL(IDTxt.Text) = 0 Then
            NEWPRODUCT_Click(Nothing, Nothing)
        Else
            SupplierView(VAL(IDTxt.Text))
        End If
    End Sub
    Sub LoadCombo()
        Dim DT As New DataTable
        ' Fills the location drop-down with names only; Save_Click maps the chosen name back to
        ' its ID.
        DT = Get_Datatable("Select Name From Master_Location")
        LocationTxt.Properties.Items.Clear()
        For i = 0 To DT.Rows.Count - 1
            LocationTxt.Properties.Items.Add(DT.Rows(i).Item(0))
        Next
    End Sub
    Private Function SqlText(ByVal Value As String) As String
        If Value Is Nothing Then Return ""
        Return Value.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Proposes the next numeric barcode. It takes the largest barcode that is numeric, at most 6
    ''' characters once spaces are removed, and between 1 and 100000, adds 1, and left-pads the
    ''' result to 4 digits. For example, a maximum of 41 gives 42, which becomes "0042", while 9999
    ''' gives "10000" unchanged. Any error is swallowed, and the barcode box then keeps its previous
    ''' text and read-only state.
    ''' </summary>
    Sub AssignBatchPrefix(ByVal INT As Integer)
        Dim ReceivedNo As String
        Try
            ReceivedNo = SingleInteger("Select MAX(Barcode) from " & _
                         "(SELECT Replace(Barcode,' ','') as Barcode FROM Master_Book " & _
                         " WHERE ISNUMERIC (Barcode)=1 And LEN(Barcode)<=6) as T " & _
                         "Where Convert(BigInt,Barcode) Between 1 And 100000", False) + 1
            If ReceivedNo.Length = 1 Then
                ReceivedNo = "000" & ReceivedNo
            ElseIf ReceivedNo.Length = 2 Then
                ReceivedNo = "00" & ReceivedNo
            ElseIf ReceivedNo.Length = 3 Then
                ReceivedNo = "0" & ReceivedNo
            End If
            Barcode.Text = ReceivedNo
            Barcode.ReadOnly = True
        Catch ex As Exception

        End Try
    End Sub
    Function SpecialConditions() As Boolean
        ' Name must be unique among other rows. The current ID is excluded so that re-saving an
        ' existing record does not clash with itself.
        If SingleInteger("SELECT COUNT(*) FROM Master_Book WHERE ID<>'" & IDTxt.Text & "' AND Name='" & SqlText(NameTxt.Text) & "'", False) > 0 Then
            MsgBox("Already Exist,Change Name", MsgBoxStyle.Exclamation)
            NameTxt.Focus()
            Return False
        End If
        If ShortName.Text <> "" AndAlso SingleInteger("SELECT COUNT(*) FROM Master_Book WHERE ID<>'" & IDTxt.Text & "' AND ShortName='" & SqlText(ShortName.Text) & "'", False) > 0 Then
            MsgBox("Already Exist,Change ShortName", MsgBoxStyle.Exclamation)
            ' Exit Function leaves the Boolean result at its default False, so Save_Click stops
            ' here without saving.
            Exit Function

        End If
        If NameTxt.Text = GroupNameTxt.Text Then
            MsgBox("Name,Group Not Allowed To Equal!", MsgBoxStyle.Exclamation)
            Exit Function
        End If
        ' An empty group falls back to "BOOKS"; the equality check above runs first, so a name of
        ' "" against an empty group is rejected before this default applies.
        If GroupNameTxt.Text = "" Then GroupNameTxt.Text = "BOOKS"
        Return True
    End Function
    Private Sub Save_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNSave.Click
        ' Guards the Ctrl+S path, which reaches here even when the Save button is hidden in view
        ' mode.
        If BTNSave.Visible = False Then Exit Sub
        If SpecialConditions() = False Then Exit Sub
        Dim Issave As Boolean = False
        Dim Id As Integer = IDTxt.Text
        ' An empty stock is saved as 1.
        If Stock.Text = "" Then Stock.Text = 1
        ' An unknown or empty location name yields 0, which is written as a SQL null rather than
        ' ID 0.
        LocationTxt.Tag = SingleInteger("Select ID From Master_Location Where Name='" & SqlText(LocationTxt.Text) & "'", False)
        Dim LocationId As String = "null"
        If VAL(LocationTxt.Tag) <> 0 Then LocationId = VAL(LocationTxt.Tag)
        ' A nonzero ID updates the existing row. The update quotes numeric fields such as Cost and
        ' Stock as raw text, while the insert below passes them through VAL first.
        If VAL(IDTxt.Text) <> 0 Then
            Issave = Cmd_Execute("Update Master_Book Set Name=N'" & SqlText(NameTxt.Text) & "',PARENT='" & SqlText(GroupNameTxt.Text) & "',Barcode=N'" & SqlText(Barcode.Text) & "',Shortname=N'" & SqlText(ShortName.Text) & "',Description=N'" & SqlText(Description.Text) & _
                                 "',ISBN=N'" & SqlText(ISBN.Text) & "',Authorname=N'" & SqlText(Authorname.Text) & "',PublisherName=N'" & SqlText(PublisherName.Text) & "',PublishDate=N'" & SqlText(PublishDate.Text) & "',PurchaseDate=N'" & SqlText(PurchaseDate.Text) & _
                                 "',PresentedBy=N'" & SqlText(PresentedBy.Text) & "',Edition=N'" & SqlText(Edition.Text) & "',Location=" & LocationId & ",Cost=N'" & SqlText(Cost.Text) & _
                                 "',Stock=N'" & SqlText(Stock.Text) & "',Pages=N'" & SqlText(Pages.Text) & "',MRP=N'" & SqlText(MRP.Text) & "',Status=" & IIf(Stopsales.Checked, "1", "0") & " Where ID='" & IDTxt.Text & "'")
        Else
            Issave = Cmd_Execute("INSERT INTO Master_Book(Name,Barcode,Shortname,Description,ISBN,Authorname,PublisherName,PublishDate,PurchaseDate," & _
                                 "PresentedBy,Edition,Location,Cost,Stock,Pages,MRP,Parent,Status)" & _
                                 "VALUES(N'" & SqlText(NameTxt.Text) & "',N'" & SqlText(Barcode.Text) & "',N'" & SqlText(ShortName.Text) & "',N'" & SqlText(Description.Text) & "',N'" & SqlText(ISBN.Text) & "',N'" & SqlText(Authorname.Text) & "',N'" & _
                                 SqlText(PublisherName.Text) & "',N'" & SqlText(PublishDate.Text) & "',N'" & SqlText(PurchaseDate.Text) & "',N'" & SqlText(PresentedBy.Text) & "',N'" & SqlText(Edition.Text) & "'," & LocationId & ",'" & VAL(Cost.Text) & _
                                 "',N'" & VAL(Stock.Text) & "',N'" & VAL(Pages.Text) & "',N'" & VAL(MRP.Text) & "','" & SqlText(GroupNameTxt.Text) & "'," & IIf(Stopsales.Checked, "1", "0") & ")")
            ' Recovers the new row's ID as the highest ID carrying this name; SpecialConditions
            ' has already ensured the name is unique.
            Id = SingleInteger("Select Max(ID) From Master_Book Where Name='" & SqlText(NameTxt.Text) & "'", False)
            IDTxt.Text = Id
        End If
        If Issave = True Then
            ' TImage.Tag holds a file path only when TImage_Click picked a new picture, so an
            ' unchanged image is not rewritten.
            If TImage.Tag <> "" Then
                WriteImage(TImage.Tag, "Image", "ID=" & Id, "Master_Book", False, 512000L)
            End If
            ' Setting DialogResult closes a form shown with ShowDialog and reports success to the
            ' caller; a failed save leaves the form open.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub
    Sub LoadMode()
        BTNSave.Visible = False
        BTNDELETE.Visible = False
        BTNCANCEL.Visible = False
        BTNNEW.Visible = True
        BTNEDIT.Visible = True
    End Sub
    Sub EditMode()
        BTNSave.Visible = True
        BTNDELETE.Visible = True
        BTNCANCEL.Visible = True
        BTNNEW.Visible = True
        BTNEDIT.Visible = False
    End Sub
    Sub NewMode()
        BTNSave.Visible = True
        BTNDELETE.Visible = False
        BTNCANCEL.Visible = True
        BTNNEW.Visible = False
        BTNEDIT.Visible = False
    End Sub
    ''' <summary>
    ''' Despite its parameter name, this receives the record ID and loads that Master_Book row into
    ''' the controls in read-only view mode.
    ''' </summary>
    Sub SupplierView(ByVal ProductName As String)
        ' Clearing first means a failed lookup leaves empty fields and ID 0 instead of stale data
        ' from a previous record.
        Clear()

        Dim RowIndex As Integer
        Dim Dt As Object

        Try
            LoadMode()
            Dim ReceivedNo As String = ""

            RowIndex = 0
            Dt = Get_Datatable("Select ID,Name,Barcode,Shortname,Description,ISBN,Authorname,PublisherName,PublishDate,PurchaseDate,PresentedBy,Edition,Location,(Select Name from Master_Location Where ID=M.Location) as LocatioNName,Cost,Stock,Pages,MRP,Status,Image From Master_Book M Where ID=N'" & ProductName & "'")
            ' A missing row, or a DBNull assigned to a Text property, throws. The inner Finally
            ' disposes the table, and the outer Catch then clears the form.
            Try
                IdStatus = False
                IDTxt.Text = Dt.Rows(RowIndex).Item("ID").ToString
                IdStatus = True : NameTxt.Text = Dt.Rows(RowIndex).Item("Name")
                Barcode.Text = Dt.Rows(RowIndex).Item("Barcode")
                ShortName.Text = Dt.Rows(RowIndex).Item("Shortname")
                Description.Text = Dt.Rows(RowIndex).Item("Description")
                ISBN.Text = Dt.Rows(RowIndex).Item("ISBN")
                Authorname.Text = Dt.Rows(RowIndex).Item("Authorname")
                PublisherName.Text = Dt.Rows(RowIndex).Item("PublisherName")
                PublishDate.Text = Dt.Rows(RowIndex).Item("PublishDate")
                PurchaseDate.Text = Dt.Rows(RowIndex).Item("PurchaseDate")
                PresentedBy.Text = Dt.Rows(RowIndex).Item("PresentedBy")

                Edition.Text = Dt.Rows(RowIndex).Item("Edition")
                ' Location is displayed by name through the subquery alias; Save_Click converts it
                ' back to an ID.
                LocationTxt.Text = Dt.Rows(RowIndex).Item("LocationName").ToString
                Cost.Text = Dt.Rows(RowIndex).Item("Cost")
                Stock.Text = Dt.Rows(RowIndex).Item("Stock")
                Pages.Text = Dt.Rows(RowIndex).Item("Pages")
                MRP.Text = Dt.Rows(RowIndex).Item("MRP")


                If IsDBNull(Dt.Rows(0).Item("Status").ToString) = True Then
                    Stopsales.Checked = False
                Else
                    If IsDBNull(Dt.Rows(0).Item("Status")) = True Then
                        Stopsales.Checked = False
                    Else
                        Stopsales.Checked = Dt.Rows(0).Item("Status")
                    End If
                End If
                ' The picture is loaded only when the column holds data; otherwise it stays empty
                ' from Clear. TImage.Tag stays "", so saving without choosing a new file keeps the
                ' stored image.
                If IsDBNull(Dt.Rows(0).Item("Image")) = False Then
                    TImage.Image = Get_Image(Dt.Rows(0).Item("Image"))
                End If

                ' Passing False locks NameTxt too, so every field is read-only until Edit is
                ' pressed.
                DISABLE(False)
            Finally
                If Not Dt Is Nothing Then CType(Dt, IDisposable).Dispose()
            End Try

        Catch ex As Exception
            Clear()
            IdStatus = True
        Finally

        End Try

    End Sub
    Sub Clear()
        ' ID 0 is the marker that the next save must insert instead of update. GroupNameTxt and
        ' Stopsales are not reset here.
        IDTxt.Text = 0
        NameTxt.Text = ""
        Barcode.Text = ""
        ShortName.Text = ""
        Description.Text = ""
        ISBN.Text = ""
        Authorname.Text = ""
        PublisherName.Text = ""
        PublishDate.Text = ""
        PurchaseDate.Text = ""
        PresentedBy.Text = ""
        Edition.Text = ""
        LocationTxt.Text = ""
        Cost.Text = ""
        Stock.Text = ""
        Pages.Text = ""
        MRP.Text = ""

        TImage.Image = Nothing
        TImage.Tag = ""
    End Sub
    ''' <summary>
    ''' Locks every input; with Group set to True, only NameTxt stays editable.
    ''' </summary>
    Sub DISABLE(Optional ByVal Group As Boolean = False)

        NameTxt.Enabled = False : If Group = True Then NameTxt.Enabled = True
        GroupNameTxt.Enabled = False
        Pages.Enabled = False
        PurchaseDate.Enabled = False
        ShortName.Enabled = False
        Barcode.Enabled = False
        PublishDate.Enabled = False
        LocationTxt.Enabled = False
        Authorname.Enabled = False
        PublisherName.Enabled = False
        ISBN.Enabled = False
        Edition.Enabled = False
        Description.Enabled = False
        Stock.Enabled = False
        PresentedBy.Enabled = False
        MRP.Enabled = False
        Cost.Enabled = False
        TImage.Enabled = False : Stopsales.Enabled = False

    End Sub
    Sub ENABLE()
        GroupNameTxt.Enabled = True
        NameTxt.Enabled = True
        ShortName.Enabled = True
        Barcode.Enabled = True
        PublishDate.Enabled = True
        Authorname.Enabled = True
        PublisherName.Enabled = True
        Pages.Enabled = True
        PurchaseDate.Enabled = True
        LocationTxt.Enabled = True
        ISBN.Enabled = True
        Edition.Enabled = True
        Description.Enabled = True
        PresentedBy.Enabled = True
        Stock.Enabled = True
        MRP.Enabled = True
        TImage.Enabled = True
        Cost.Enabled = True : Stopsales.Enabled = True
    End Sub
    Private Sub NEWPRODUCT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNNEW.Click
        NewMode()
        Clear()
        ENABLE()
        ' The default unit ID comes from the main form's general options. Its name fills
        ' PresentedBy, and its Qty pre-fills MRP.
        PresentedBy.Tag = VAL(My.Forms.MAINFORM.GENERAL_OPTIONS_1("DEFAULT_UNIT"))

        Stopsales.Checked = False
        PresentedBy.Text = SingleString("SELECT Name FROM Master_Unit WHERE ID=" & PresentedBy.Tag & "")
        MRP.Text = SingleInteger("SELECT Qty  FROM Master_Unit WHERE ID=" & PresentedBy.Tag & "", False)

        ' Generates the proposed barcode and makes it read-only for the new record.
        AssignBatchPrefix(0)
        ' ENABLE just unlocked the group box, so it is re-locked here; Ctrl+G still opens the
        ' group picker by calling GroupNameTxt_Click directly.
        GroupNameTxt.Enabled = False
        NameTxt.Focus()
    End Sub
    Private Sub BTNDELETE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNDELETE.Click

        Dim Issave As Boolean = False
        ' Issave stays False when no record is loaded or the user answers No, and both cases show
        ' the "Could Not Deleted" message.
        If IDTxt.Text <> 0 Then
            If MsgBox(NameTxt.Text & " Can I Delete IT?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Issave = Cmd_Execute("DELETE FROM Master_Book WHERE ID='" & IDTxt.Text & "'")
            End If
        End If

        If Issave = False Then
            MsgBox(NameTxt.Text & " Could Not Deleted!")
            Exit Sub
        End If
        MsgBox(NameTxt.Text & " Deleted!")
        ' After a delete, the form is blank with ID 0 and all fields locked.
        Clear()
        DISABLE()
    End Sub
    Private Sub Master_Book_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        WEditMode = False
        If FormKeyDown = False Then FormKeyDown = True : Exit Sub

        If My.Computer.Keyboard.CtrlKeyDown = True Then
            ' GroupNameTxt.Tag is "YES" only while the group box has focus, so any Ctrl key there
            ' moves focus on to ShortName.
            If GroupNameTxt.Tag = "YES" Then ShortName.Focus()
            If e.KeyCode = Keys.S Then Save_Click(sender, e)
            ' The extra Focus call runs even if NEWPRODUCT_Click focused NameTxt already, and it
            ' makes sure the name box is active after Ctrl+N.
            If e.KeyCode = Keys.N Then NEWPRODUCT_Click(sender, e) : NameTxt.Focus()
            If e.KeyCode = Keys.D Then BTNDELETE_Click(sender, e)
            If e.KeyCode = Keys.E Then BTNEDIT_Click(sender, e)
            If e.KeyCode = Keys.G Then GroupNameTxt_Click(sender, e)
        End If
        If e.KeyCode = Keys.Escape Then
            ' Cancel closes a modal form without saving.
            Me.DialogResult = DialogResult.Cancel
        End If
    End Sub
    Private Sub BTNEDIT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNEDIT.Click
        ' Editing needs a loaded record; with ID 0, New is the only way in.
        If Val(IDTxt.Text) = 0 Then Exit Sub
        EditMode()
        ENABLE()
        NameTxt.Focus()
    End Sub
    Private Sub TImage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TImage.Click
        Dim ofd As New OpenFileDialog()
        ofd.Filter = "Image Files|*.jpg;*.jpeg;*.png;*.bmp;*.gif"

        If ofd.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim PicName As String = CType(sender, PictureBox).Name
            If PicName = "TImage" Then
                ' The file path is kept in Tag; Save_Click reads it and stores the image only
                ' after a successful save.
                TImage.ImageLocation = ofd.FileName
                TImage.Tag = ofd.FileName
            End If
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the stored quantity totals on every book. For each ID, it sums UnitQty plus
    ''' FreeProductQty from the sales, sales return, purchase, opening stock and purchase return
    ''' body tables and writes each sum to the matching Master_Book column. The success message
    ''' depends only on the last update.
    ''' </summary>
    Private Sub BTN_Repairproduct_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A password prompt gates the rebuild; a wrong entry stops before any query runs.
        If Val(InputBox("Enter Password", "Password")) <> "1234" Then MsgBox("Wrong Password") : Exit Sub
        Dim DT As New DataTable
        Dim Issave As Boolean = False
        DT = Get_Datatable("SELECT ID FROM Master_Book")
        For i = 0 To DT.Rows.Count - 1
            Dim TOTAL As Double = 0
            Dim Productid As Integer = DT.Rows(i).Item(0)

            '***************UPDATE SALES
            TOTAL = SingleDouble("Select SUM(UnitQty)+Sum(FreeProductQty) From Sales_Body Where Product='" & Productid & "'")
            Issave = Cmd_Execute("Update Master_Book Set Sales='" & TOTAL & "' Where ID='" & Productid & "'")
            '***************UPDATE SALES RETURN
            TOTAL = SingleDouble("Select SUM(UnitQty)+Sum(FreeProductQty) From SalesReturn_Body Where Product='" & Productid & "'")
            Issave = Cmd_Execute("Update Master_Book Set SalesReturn='" & TOTAL & "' Where ID='" & Productid & "'")
            '***************UPDATE PURCHASE
            TOTAL = SingleDouble("Select SUM(UnitQty)+Sum(FreeProductQty) From Purchase_Body Where Product='" & Productid & "'")
            Issave = Cmd_Execute("Update Master_Book Set Purchase='" & TOTAL & "' Where ID='" & Productid & "'")
            '***************UPDATE OPENING STOCK
            TOTAL = SingleDouble("Select SUM(UnitQty)+Sum(FreeProductQty) From OpeningStock_Body Where Product='" & Productid & "'")
            Issave = Cmd_Execute("Update Master_Book Set OpeningStock='" & TOTAL & "' Where ID='" & Productid & "'")
            '***************UPDATE PURCHASE RETURN
            TOTAL = SingleDouble("Select SUM(UnitQty)+Sum(FreeProductQty) From PurchaseReturn_Body Where Product='" & Productid & "'")
            Issave = Cmd_Execute("Update Master_Book Set PurchaseReturn='" & TOTAL & "' Where ID='" & Productid & "'")
        Next
        If Issave = True Then MsgBox("Repaired Successfully", MsgBoxStyle.Information)
    End Sub
    ''' <summary>
    ''' Turns a control's Tag into SQL text. It returns "Null" when the Tag is Nothing, DBNull or
    ''' has a Val of zero, and otherwise the numeric value. For example, Tag "7" gives "7", while
    ''' Tag "abc" gives Val 0 and so "Null".
    ''' </summary>
    Function TXT_ASSINGNULLVALUE(ByVal COLNAME As Object) As String
        Dim NULLstatus As Boolean = False
        If COLNAME.Tag Is Nothing Then NULLstatus = True
        If NULLstatus = False Then
            If IsDBNull(COLNAME.Tag) = True Then NULLstatus = True
        End If
        If NULLstatus = False Then
            If Val(COLNAME.Tag) = 0 Then NULLstatus = True
        End If
        If NULLstatus = True Then
            Return "Null"
        Else
            Return Val(COLNAME.TAG)
        End If
    End Function

    Private Sub PRODUCT_INFO_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        NameTxt.Focus()
    End Sub

    Private Sub GroupNameTxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupNameTxt.Leave
        ' Clears the focus marker that the form's Ctrl handler checks.
        GroupNameTxt.Tag = ""
    End Sub

    Private Sub GroupNameTxt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupNameTxt.GotFocus
        GroupNameTxt.Tag = "YES"
    End Sub

    Private Sub GroupNameTxt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupNameTxt.Click
        Using FormGroup As New PRODUCTGROUP
            ' The picker reports the chosen group through its AccessibleName; the text box changes
            ' only when the picker returns OK.
            FormGroup.Tag = "false"
            If FormGroup.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                GroupNameTxt.Text = FormGroup.AccessibleName
            End If
        End Using
    End Sub

    Private Sub NameTxt_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NameTxt.EditValueChanged

    End Sub

    Private Sub NameTxt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim Name As String = sender.Name
        ' Enter or Tab moves from the name to the barcode. PublishDate keeps focus on itself, and
        ' any other sender gets a simulated Tab.
        If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Tab Then
            If Name = NameTxt.Name Then
                Barcode.Focus()
            ElseIf Name = PublishDate.Name Then
                PublishDate.Focus()
            Else
                SendKeys.Send("{Tab}")
            End If
        End If
        ' For controls with these names, the S key toggles the check state.
        If Name = "IsGroupChk" Or Name = "BatchChk" Then
            If e.KeyCode = Keys.S Then
                If sender.CheckState = CheckState.Checked Then
                    sender.CheckState = CheckState.Unchecked
                Else
                    sender.CheckState = CheckState.Checked
                End If
            End If
        End If
        If Name = "SupplierTxt" Then
            ' FormKeyDown is cleared while an account search may run, so the form-level KeyDown
            ' skips this keystroke; it is set back to True afterwards.
            FormKeyDown = False
            If e.KeyCode = Keys.F5 Then
                Using FORMSEARCH As New FRMSEARCHDIALOG
                    FORMSEARCH.Tag = "ACCOUNT"
                    FORMSEARCH.AccessibleDescription = " and isgroup=0 and accounttype=4 "
                    FORMSEARCH.NameDATA = "SUPPLIER"

                    If FORMSEARCH.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                        ' A searched name not yet in Master_Account is handed to EDIT_ACCOUNT with
                        ' account type 4 along with the typed text; otherwise the found account's
                        ' Tag and name fill the Authorname field.
                        If SingleInteger("Select ID From Master_Account Where Name='" & SqlText(FORMSEARCH.SEARCHTXT.Text) & "'", False) = 0 Then
                            EDIT_ACCOUNT(Authorname, 0, "SUPPLIER", 4, FORMSEARCH.SEARCHTXT.Text)
                        Else
                            Authorname.Tag = FORMSEARCH.SEARCHTXT.Tag
                            Authorname.Text = FORMSEARCH.SEARCHTXT.Text
                        End If
                    End If
                End Using
            End If
            FormKeyDown = True
        End If
        If Name = PublisherName.Name Then
            FormKeyDown = False
            If e.KeyCode = Keys.F5 Then
                Using FORMSEARCH As New FRMSEARCHDIALOG
                    FORMSEARCH.Tag = "ACCOUNT"
                    FORMSEARCH.AccessibleDescription = " and isgroup=0 and accounttype=19 "
                    FORMSEARCH.NameDATA = "MANUFACTURER"

                    If FORMSEARCH.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                        ' Same flow as above for PublisherName, using account type 19 and the
                        ' "MANUFACTURER" label.
                        If SingleInteger("Select ID From Master_Account Where Name='" & SqlText(FORMSEARCH.SEARCHTXT.Text) & "'", False) = 0 Then
                            EDIT_ACCOUNT(PublisherName, 0, "MANUFACTURER", 19, FORMSEARCH.SEARCHTXT.Text)
                        Else
                            PublisherName.Tag = FORMSEARCH.SEARCHTXT.Tag
                            PublisherName.Text = FORMSEARCH.SEARCHTXT.Text
                        End If
                    End If
                End Using
            End If
            FormKeyDown = True
        End If
    End Sub

    Private Sub GridAdjustToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridAdjustToolStripMenuItem.Click
        Using FormGridadjust As New Rep_Gridadjust
            FormGridadjust.GridName.Text = "Master_Book_UNIT"
            FormGridadjust.Rep_Type = "Rep_Grid."
            FormGridadjust.Tag = "grid"

            ' The grid dialog's load and show handlers run before ShowDialog, so its grid is
            ' filled for "Master_Book_UNIT" when it opens.
            FormGridadjust.USER_RIGHTS_Load(sender, e)
            FormGridadjust.BTN_SHOW_Click(sender, e)
            If FormGridadjust.ShowDialog = System.Windows.Forms.DialogResult.OK Then

            End If
        End Using
    End Sub

    Private Sub NameTxt_KeyDown_1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NameTxt.KeyDown, Description.KeyDown, ShortName.KeyDown, Barcode.KeyDown, ISBN.KeyDown, Pages.KeyDown, Cost.KeyDown, MRP.KeyDown, PublishDate.KeyDown, PurchaseDate.KeyDown, Edition.KeyDown, PresentedBy.KeyDown, LocationTxt.KeyDown, Authorname.KeyDown, PublisherName.KeyDown, Stock.KeyDown
        ' Enter acts as Tab in every listed editor, stepping through the form in tab order.
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{TAB}")
    End Sub
End Class
