' Stand-in for DevExpress shared pieces (DevExpress.Utils: appearances, enums, ImageCollection; LookAndFeel, Skins,
' UserSkins, DataAccess.Sql, XtraTab enums), written from the calls in src/ on plain WinForms. A skin is its name and
' a plain back colour given to the open forms.
Imports System.Collections.ObjectModel

Namespace DevExpress.Utils
    Public Enum DefaultBoolean : [Default] : [True] : [False] : End Enum
    Public Enum HorzAlignment : [Default] : Near : Center : Far : End Enum
    Public Enum VertAlignment : [Default] : Top : Center : Bottom : End Enum
    Public Enum WordWrap : [Default] : Wrap : NoWrap : End Enum
    Public Enum Locations : [Default] : Left : Right : End Enum
    Public Enum FormatType : None : Custom : End Enum

    ''' <summary>Collection with AddRange and a change hook, used for every DevExpress collection.</summary>
    Public Class DxList(Of T)
        Inherits Collection(Of T)
        Friend Changed As Action
        Public Sub AddRange(items As IEnumerable(Of T))
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            Changed?.Invoke()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Changed?.Invoke()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Changed?.Invoke()
        End Sub
    End Class

    ''' <summary>Base of the non-visual DevExpress pieces: a named component that the designer may BeginInit/EndInit.</summary>
    Public Class DxComponent
        Inherits Component
        Implements ISupportInitialize
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public Property Name As String
        Public Property Tag As Object
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseTextOptions As Boolean
        Public Property UseImage As Boolean
    End Class

    Public Class TextOptions
        Private ReadOnly app As AppearanceObject
        Private h As HorzAlignment, v As VertAlignment
        Friend Sub New(owner As AppearanceObject)
            app = owner
        End Sub
        Public Property HAlignment As HorzAlignment
            Get
                Return h
            End Get
            Set(value As HorzAlignment)
                h = value : app.ApplyAlignment()
            End Set
        End Property
        Public Property VAlignment As VertAlignment
            Get
                Return v
            End Get
            Set(value As VertAlignment)
                v = value : app.ApplyAlignment()
            End Set
        End Property
        Public Property WordWrap As WordWrap
    End Class

    ''' <summary>Appearance settings; Font, colours and text alignment are passed on to the control that owns them.</summary>
    Public Class AppearanceObject
        Friend Owner As Control
        Private _font As Font, _fore As Color, _back As Color
        Public Sub New()
        End Sub
        Public Sub New(owner As Control)
            Me.Owner = owner
        End Sub
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions(Me)
        Public Property Font As Font
            Get
                Return If(_font, Owner?.Font)
            End Get
            Set(value As Font)
                _font = value
                If Owner IsNot Nothing AndAlso value IsNot Nothing Then Owner.Font = value
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return _fore
            End Get
            Set(value As Color)
                _fore = value
                If Owner IsNot Nothing AndAlso Not value.IsEmpty Then Owner.ForeColor = value
            End Set
        End Property
        Public Property BackColor As Color
            Get
                Return _back
            End Get
            Set(value As Color)
                _back = value
                If Owner IsNot Nothing AndAlso Not value.IsEmpty Then Owner.BackColor = value
            End Set
        End Property
        Public Property FontStyleDelta As FontStyle
            Get
                Return If(Owner Is Nothing, FontStyle.Regular, Owner.Font.Style)
            End Get
            Set(value As FontStyle)
                If Owner IsNot Nothing Then Owner.Font = New Font(Owner.Font, Owner.Font.Style Or value)
            End Set
        End Property
        Public Property BackColor2 As Color
        Public Property BorderColor As Color
        Public Property GradientMode As Drawing2D.LinearGradientMode
        Public Property Image As Image
        Public Property ImageAlign As ContentAlignment
        Friend Sub ApplyAlignment()
            Dim col = Math.Max(0, CInt(TextOptions.HAlignment) - 1)
            Dim row = If(TextOptions.VAlignment = VertAlignment.Default, 0, CInt(TextOptions.VAlignment) - 1)
            If TypeOf Owner Is Label Then
                DirectCast(Owner, Label).TextAlign = CType((1 << col) << (4 * row), ContentAlignment)
            ElseIf TypeOf Owner Is TextBox Then
                DirectCast(Owner, TextBox).TextAlign = {HorizontalAlignment.Left, HorizontalAlignment.Center, HorizontalAlignment.Right}(col)
            End If
        End Sub
    End Class

    Public Class StateAppearances
        Public ReadOnly Property Normal As New AppearanceObject
        Public ReadOnly Property Disabled As New AppearanceObject
    End Class

    ''' <summary>Display format; on a date editor it becomes the picker's custom format.</summary>
    Public Class FormatInfo
        Friend Owner As Control
        Private fmt As String
        Public Property FormatType As FormatType
        Public Property FormatString As String
            Get
                Return fmt
            End Get
            Set(value As String)
                fmt = value
                If TypeOf Owner Is DateTimePicker AndAlso Not String.IsNullOrEmpty(value) Then
                    DirectCast(Owner, DateTimePicker).Format = DateTimePickerFormat.Custom
                    DirectCast(Owner, DateTimePicker).CustomFormat = value
                End If
            End Set
        End Property
    End Class

    Public Class DxImageUri
        Public Property Uri As String
    End Class

    Public Class ImageCollectionStreamer : End Class

    Public Class ImageCollectionImages
        Inherits DxList(Of Image)
        Public ReadOnly Property Keys As New Dictionary(Of Integer, String)
        Public Sub SetKeyName(index As Integer, name As String)
            Keys(index) = name
        End Sub
    End Class

    Public Class ImageCollection
        Inherits DxComponent
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
        ''' <summary>
        ''' The stream is only stored here. DevExpress's ImageCollection loads its Images from the
        ''' stream, but here Images stays as filled by code.
        ''' </summary>
        Public Property ImageStream As ImageCollectionStreamer
        Public Property ImageSize As Size
        Public Property TransparentColor As Color
        Public ReadOnly Property Images As New ImageCollectionImages
    End Class
End Namespace

Namespace DevExpress.Utils.Drawing
    Public Enum ImageLayoutMode : [Default] : ZoomInside : End Enum
End Namespace

Namespace DevExpress.LookAndFeel
    ''' <summary>The skin in use: its name, shown as that skin's back colour on the open forms (DevExpress's own skin
    ''' drawing is not rebuilt). A name not in Skins is kept and changes no colour.</summary>
    Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel
        ''' <summary>The skins the skin gallery offers, each with its back colour.</summary>
        Friend Shared ReadOnly Skins As New Dictionary(Of String, Color) From {
            {"DevExpress Style", SystemColors.Control}, {"Springtime", Color.FromArgb(222, 238, 206)}, {"Summer 2008", Color.FromArgb(255, 240, 196)},
            {"Valentine", Color.FromArgb(250, 222, 230)}, {"Lilian", Color.FromArgb(228, 224, 244)}, {"Coffee", Color.FromArgb(234, 222, 202)},
            {"Office 2007 Blue", Color.FromArgb(208, 224, 244)}}
        Public ReadOnly Property SkinName As String = "DevExpress Style"
        Public Sub SetSkinStyle(skinName As String)
            ' Only the back colour of forms already open changes, and only for a name in Skins;
            ' forms opened later keep their own colour. DevExpress instead repaints its skinned
            ' controls with the named skin.
            _SkinName = skinName
            Dim back As Color
            If Not Skins.TryGetValue(skinName, back) Then Return
            For Each f As Form In Application.OpenForms
                f.BackColor = back
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.Skins
    Public NotInheritable Class SkinManager
        ''' <summary>
        ''' The body is empty, so form title bars and borders keep the Windows look, whereas
        ''' DevExpress would draw them skinned.
        ''' </summary>
        Public Shared Sub EnableFormSkins()
        End Sub
    End Class
End Namespace

Namespace DevExpress.UserSkins
    Public NotInheritable Class BonusSkins
        ''' <summary>
        ''' The body is empty, so no bonus skins are registered. Only the names in
        ''' UserLookAndFeel.Skins change any colour.
        ''' </summary>
        Public Shared Sub Register()
        End Sub
    End Class
End Namespace

Namespace DevExpress.DataAccess.Sql
    Public Class SqlDataSource
        Inherits DevExpress.Utils.DxComponent
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraTab
    Public Enum TabHeaderLocation : Top : Bottom : End Enum
End Namespace
