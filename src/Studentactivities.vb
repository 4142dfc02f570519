' Wraps the embedded Studentactivities.rpt layout in a typed ReportClass whose properties expose
' its seven sections by position. The engine loads the layout through the resource names here. The
' section accessors are numbered apart from the group sections, so their names do not give their
' indexes.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Public Class Studentactivities
    Inherits ReportClass

    Public Overrides Property ResourceName() As [String]
        Get
            Return "Studentactivities.rpt"
        End Get
        Set(value As [String])
        End Set
    End Property

    Public Overrides Property NewGenerator() As [Boolean]
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' This is the namespace-qualified name of the embedded .rpt. Renaming the file or the root
    ''' namespace requires a matching change here, because the setter discards any value.
    ''' </summary>
    Public Overrides Property FullResourceName() As [String]
        Get
            Return "VelroVex.Studentactivities.rpt"
        End Get
        Set(value As [String])
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(0)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(1)
        End Get
    End Property
    ''' <summary>
    ''' The group header takes index 2, between Section2 (index 1) and Section3 (index 3). Adding or
    ''' removing a group in the layout shifts every later index.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(2)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(3)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(4)
        End Get
    End Property
    ''' <summary>
    ''' Section4 is index 5, not 3, because GroupHeaderSection1 (2) and GroupFooterSection1 (4) come
    ''' before it.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(5)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Needs all seven sections; with a shorter layout, reading this index fails.
            Return ReportDefinition.Sections(6)
        End Get
    End Property
End Class
