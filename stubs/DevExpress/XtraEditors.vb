' Stand-in for DevExpress.XtraEditors (XtraForm, LabelControl, PanelControl, GroupControl, SimpleButton, TextEdit,
' ComboBoxEdit, DateEdit, CheckEdit, GridLookUpEdit, their Repository "Properties" objects and enums) and for the
' XtraGrid GridView the lookup editor names, written from the calls in src/ on the plain WinForms controls.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Enum LabelAutoSizeMode : [Default] : None : Horizontal : Vertical : End Enum
    Public Enum LineLocation : [Default] : Left : Right : Bottom : End Enum
    Public Enum LabelLineOrientation : [Default] : Horizontal : Vertical : End Enum

    Public Class XtraForm
        Inherits Form
        Public ReadOnly Property Appearance As New AppearanceObject(Me)
    End Class

    Public Class LabelControl
        Inherits Label
        Private mode As LabelAutoSizeMode
        Public Sub New()
            AutoSize = True
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject(Me)
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public Shadows Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return mode
            End Get
            Set(value As LabelAutoSizeMode)
                mode = value
                ' Vertical and None both turn AutoSize off, so the label keeps its set size and
                ' does not grow in height to fit wrapped text as DevExpress's Vertical mode does.
                AutoSize = (value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal)
            End Set
        End Property
        ''' <summary>
        ''' The line settings are only stored and no line is drawn, unlike DevExpress, which draws a
        ''' line beside the text when LineVisible is set.
        ''' </summary>
        Public Property LineVisible As Boolean
        Public Property LineLocation As LineLocation
        Public Property LineOrientation As LabelLineOrientation
        Public Property StyleController As Object
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Private style As BorderStyles
        Public Sub New()
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject(Me)
        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return style
            End Get
            Set(value As BorderStyles)
                style = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SimpleButton : Inherits Button : End Class

    ''' <summary>Shared editor behaviour: focused colours from Properties.AppearanceFocused.</summary>
    Friend Module EditorHelper
        Friend Sub FocusColors(c As Control, p As RepositoryItem, entering As Boolean)
            Dim a = If(entering, p.AppearanceFocused, p.Appearance)
            If Not a.BackColor.IsEmpty Then c.BackColor = a.BackColor Else If Not entering Then c.ResetBackColor()
            If Not a.ForeColor.IsEmpty Then c.ForeColor = a.ForeColor Else If Not entering Then c.ForeColor = Color.Empty
        End Sub
        Friend Function IsEmptyValue(value As Object) As Boolean
            Return value Is Nothing OrElse TypeOf value Is DBNull
        End Function
    End Module

    Public Class TextEdit
        Inherits TextBox
        Public Event EditValueChanged As EventHandler
        Public Sub New()
            Properties = New RepositoryItemTextEdit(Me)
        End Sub
        Public ReadOnly Property Properties As RepositoryItemTextEdit
        ''' <summary>
        ''' Always returns the Text string, so a number or date put in comes back as a string, where
        ''' DevExpress returns the value as it was set.
        ''' </summary>
        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = If(IsEmptyValue(value), "", Convert.ToString(value))
            End Set
        End Property
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, e)
        End Sub
        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e) : FocusColors(Me, Properties, True)
        End Sub
        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e) : FocusColors(Me, Properties, False)
        End Sub
    End Class

    Public Class ComboBoxEdit
        Inherits ComboBox
        Public Sub New()
            Properties = New RepositoryItemComboBox(Me)
        End Sub
        Public ReadOnly Property Properties As RepositoryItemComboBox
        ''' <summary>Like the DevExpress editor, shows any text even when typing is disabled (the list then gets the value).</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                If DropDownStyle = ComboBoxStyle.DropDownList AndAlso Not String.IsNullOrEmpty(value) AndAlso FindStringExact(value) < 0 Then Items.Add(value)
                If DropDownStyle = ComboBoxStyle.DropDownList AndAlso String.IsNullOrEmpty(value) Then SelectedIndex = -1 Else MyBase.Text = value
            End Set
        End Property
        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e) : FocusColors(Me, Properties, True)
        End Sub
        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e) : FocusColors(Me, Properties, False)
        End Sub
    End Class

    ''' <summary>Lookup editor: a ComboBox bound through Properties.DataSource/DisplayMember/ValueMember; EditValue is the selected value.</summary>
    Public Class GridLookUpEdit
        Inherits ComboBox
        Public Sub New()
            Properties = New RepositoryItemGridLookUpEdit(Me)
        End Sub
        Public ReadOnly Property Properties As RepositoryItemGridLookUpEdit
        Public Property EditValue As Object
            Get
                Return If(DataSource Is Nothing, CObj(Text), SelectedValue)
            End Get
            Set(value As Object)
                SelectedIndex = -1
                If IsEmptyValue(value) Then Return
                If DataSource Is Nothing Then Text = Convert.ToString(value) : Return
                For i = 0 To Items.Count - 1
                    If Convert.ToString(FilterItemOnProperty(Items(i), ValueMember)) = Convert.ToString(value) Then SelectedIndex = i : Return
                Next
            End Set
        End Property
    End Class

    ''' <summary>Date editor on DateTimePicker; EditValue is the date (empty values leave the picker unchanged).</summary>
    Public Class DateEdit
        Inherits DateTimePicker
        Public Sub New()
            Properties = New RepositoryItemDateEdit(Me)
            Format = DateTimePickerFormat.Short
        End Sub
        Public ReadOnly Property Properties As RepositoryItemDateEdit
        Public Property EditValue As Object
            Get
                ' Never gives Nothing or DBNull: after an empty value it still returns the
                ' picker's date, where DevExpress's DateEdit returns the empty value.
                Return Value
            End Get
            Set(v As Object)
                If Not IsEmptyValue(v) AndAlso Not (TypeOf v Is String AndAlso CStr(v) = "") Then Value = CDate(v)
            End Set
        End Property
    End Class

    Public Class CheckEdit
        Inherits CheckBox
        Public Sub New()
            Properties = New RepositoryItemCheckEdit(Me)
        End Sub
        Public ReadOnly Property Properties As RepositoryItemCheckEdit
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum BorderStyles : [Default] : NoBorder : Simple : End Enum
    Public Enum ButtonPredefines : Glyph : Combo : End Enum
    Public Enum TextEditStyles : Standard : DisableTextEditor : End Enum
    Public Class EditorButton
        ''' <summary>
        ''' kind is ignored and the Buttons list is never read, so no editor button is shown, unlike
        ''' DevExpress.
        ''' </summary>
        Public Sub New(kind As ButtonPredefines)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    ''' <summary>The editors' Properties object; settings that matter are passed on to the owning control.</summary>
    Public Class RepositoryItem
        Inherits DxComponent
        Friend ReadOnly Owner As Control
        Public Sub New()
            Me.New(Nothing)
        End Sub
        Friend Sub New(owner As Control)
            Me.Owner = owner
            Appearance = New AppearanceObject(owner)
        End Sub
        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject
        Public ReadOnly Property Buttons As New DxList(Of EditorButton)
        Public Property AutoHeight As Boolean
        Public Property AccessibleName As String
        Public Property BorderStyle As BorderStyles
        ''' <summary>
        ''' Only a TextBoxBase owner is made read-only; combo, date and check editors just store the
        ''' flag and stay editable, unlike DevExpress, where ReadOnly applies to every editor.
        ''' </summary>
        Public Property [ReadOnly] As Boolean
            Get
                If TypeOf Owner Is TextBoxBase Then Return DirectCast(Owner, TextBoxBase).ReadOnly
                Return ro
            End Get
            Set(value As Boolean)
                ro = value
                If TypeOf Owner Is TextBoxBase Then DirectCast(Owner, TextBoxBase).ReadOnly = value
            End Set
        End Property
        Private ro As Boolean
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Public Sub New()
        End Sub
        Friend Sub New(owner As Control)
            MyBase.New(owner)
            DisplayFormat.Owner = owner
        End Sub
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public Property TextEditStyle As TextEditStyles
            Get
                Return style
            End Get
            Set(value As TextEditStyles)
                style = value
                If TypeOf Owner Is ComboBox Then DirectCast(Owner, ComboBox).DropDownStyle = If(value = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
            End Set
        End Property
        Private style As TextEditStyles
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemTextEdit
        Public Sub New()
        End Sub
        Friend Sub New(owner As ComboBox)
            MyBase.New(owner)
        End Sub
        ''' <summary>
        ''' Items is read from the owning combo box, so a RepositoryItemComboBox made with New() has
        ''' no owner and reading Items throws NullReferenceException; in DevExpress each repository
        ''' item keeps its own item list.
        ''' </summary>
        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return DirectCast(Owner, ComboBox).Items
            End Get
        End Property
    End Class

    Public Class RepositoryItemTimeEdit : Inherits RepositoryItemTextEdit : End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemTextEdit
        Public Sub New()
        End Sub
        Friend Sub New(owner As DateTimePicker)
            MyBase.New(owner)
        End Sub
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit
    End Class

    Public Class RepositoryItemGridLookUpEdit
        Inherits RepositoryItemTextEdit
        Public Sub New()
        End Sub
        Friend Sub New(owner As ComboBox)
            MyBase.New(owner)
        End Sub
        Private ReadOnly Property Combo As ComboBox
            Get
                Return DirectCast(Owner, ComboBox)
            End Get
        End Property
        ''' <summary>
        ''' View is only stored; the lookup shows a plain drop-down list, so the GridView's options
        ''' have no effect, unlike DevExpress's grid popup.
        ''' </summary>
        Public Property View As DevExpress.XtraGrid.Views.Grid.GridView
        Public Property DataSource As Object
            Get
                Return Combo.DataSource
            End Get
            Set(value As Object)
                Combo.DataSource = value
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return Combo.DisplayMember
            End Get
            Set(value As String)
                Combo.DisplayMember = value
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return Combo.ValueMember
            End Get
            Set(value As String)
                Combo.ValueMember = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Public Sub New()
        End Sub
        Friend Sub New(owner As CheckBox)
            MyBase.New(owner)
        End Sub
        Public Property Caption As String
            Get
                Return Owner?.Text
            End Get
            Set(value As String)
                If Owner IsNot Nothing Then Owner.Text = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemFontEdit : Inherits RepositoryItemComboBox : End Class

    Public Class RepositoryItemPopupGalleryEdit
        Inherits RepositoryItem
        Public ReadOnly Property Gallery As New DevExpress.XtraBars.Ribbon.Gallery.GalleryControlGallery
        Public Property ShowButtons As Boolean
        Public Property ShowPopupCloseButton As Boolean
        Public Property ShowSizeGrip As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Enum DrawFocusRectStyle : None : RowFocus : End Enum
    Public Class GridOptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean
    End Class
    Public Class GridOptionsView
        Public Property ShowGroupPanel As Boolean
    End Class
    Public Class GridView
        Inherits DxComponent
        Public Property FocusRectStyle As DrawFocusRectStyle
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsView As New GridOptionsView
    End Class
End Namespace
