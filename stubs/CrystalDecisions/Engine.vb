' Stand-in for the Crystal Reports engine (CrystalDecisions.CrystalReports.Engine), a renderer that can't be had here.
' A report keeps the data SetDataSource gives it; no .rpt layout is loaded or rendered: the viewer shows the data plainly.
Imports System.Data

Namespace CrystalDecisions.CrystalReports.Engine

    ''' <summary>A report: the data handed to SetDataSource, shown by CrystalReportViewer.</summary>
    Public Class ReportDocument
        Inherits Component

        Private ReadOnly _definition As New ReportDefinition()
        Private ReadOnly _tables As New List(Of DataTable)()

        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                Return _definition
            End Get
        End Property

        Public Sub SetDataSource(dataSet As DataSet)
            _tables.Clear()
            If dataSet IsNot Nothing Then
                For Each t As DataTable In dataSet.Tables
                    _tables.Add(t)
                Next
            End If
        End Sub

        Public Sub SetDataSource(dataTable As DataTable)
            _tables.Clear()
            If dataTable IsNot Nothing Then _tables.Add(dataTable)
        End Sub

        ''' <summary>The tables last given to SetDataSource, in their order.</summary>
        Friend ReadOnly Property DataTables As IList(Of DataTable)
            Get
                Return _tables
            End Get
        End Property
    End Class

    ''' <summary>Base of the program's typed report classes (one per layout).</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String = ""
        Public Overridable Property FullResourceName As String = ""
        Public Overridable Property NewGenerator As Boolean
    End Class

    Public Class ReportDefinition
        Private ReadOnly _sections As New Sections()

        Public ReadOnly Property Sections As Sections
            Get
                Return _sections
            End Get
        End Property
    End Class

    ''' <summary>The layout's sections by position; a section is made the first time its index is read.</summary>
    Public Class Sections
        Private ReadOnly _items As New List(Of Section)()

        Default Public ReadOnly Property Item(index As Integer) As Section
            Get
                Do While _items.Count <= index
                    _items.Add(New Section() With {.Name = "Section" & (_items.Count + 1)})
                Loop
                Return _items(index)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property
    End Class

    Public Class Section
        Public Property Name As String = ""
    End Class

End Namespace
