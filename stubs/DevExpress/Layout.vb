' Stand-in for DevExpress.XtraLayout (LayoutControl, groups, items, table-layout settings) and XtraLayout.Utils,
' written from the designer code in src/: the layout control is a Panel that hosts its child controls at their own
' Location/Size; the layout items and table definitions are inert settings.
Imports DevExpress.Utils

Namespace DevExpress.XtraLayout
    Public Enum SizeConstraintsType : [Default] : Custom : End Enum

    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle
    End Class

    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize
        Public Property Root As LayoutControlGroup
        Public ReadOnly Property OptionsCustomizationForm As New OptionsCustomizationForm
        ''' <summary>
        ''' BeginInit and EndInit do nothing in this stub, while DevExpress's LayoutControl suspends
        ''' its layout and then lays out the controls from Root across these calls.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class BaseLayoutItem
        Inherits DxComponent
        Public Property Location As Point
        Public Property Size As Size
        Public Property TextSize As Size
        Public Property TextVisible As Boolean
    End Class

    Public Class OptionsTableLayoutItem
        Public Property ColumnIndex As Integer
        Public Property ColumnSpan As Integer
        Public Property RowSpan As Integer
    End Class

    Public Class LayoutControlItem
        Inherits BaseLayoutItem
        Public Property Control As Control
        Public Property MinSize As Size
        Public Property SizeConstraintsType As SizeConstraintsType
        Public ReadOnly Property OptionsTableLayoutItem As New OptionsTableLayoutItem
    End Class

    Public Class ColumnDefinition
        Public Property SizeType As SizeType
        Public Property Width As Double
    End Class

    Public Class RowDefinition
        Public Property SizeType As SizeType
        Public Property Height As Double
    End Class

    Public Class OptionsTableLayoutGroup
        Public ReadOnly Property ColumnDefinitions As New DxList(Of ColumnDefinition)
        Public ReadOnly Property RowDefinitions As New DxList(Of RowDefinition)
    End Class

    Public Class LayoutControlGroup
        Inherits BaseLayoutItem
        Public ReadOnly Property Items As New DxList(Of BaseLayoutItem)
        Public ReadOnly Property OptionsTableLayoutGroup As New OptionsTableLayoutGroup
        Public Property EnableIndentsWithoutBorders As DefaultBoolean
        Public Property GroupBordersVisible As Boolean
        Public Property LayoutMode As Utils.LayoutMode
        Public Property Padding As Utils.Padding
    End Class
End Namespace

Namespace DevExpress.XtraLayout.Utils
    Public Enum LayoutMode : Regular : Table : End Enum

    Public Class Padding
        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer)
            Me.Left = left : Me.Right = right : Me.Top = top : Me.Bottom = bottom
        End Sub
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer
    End Class
End Namespace
