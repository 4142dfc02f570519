Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel
''' <summary>
''' Typed wrapper over the CRT_SectionNdata layout. Its section properties read fixed indexes 0 to 4,
''' in the order the sections appear in the layout.
''' </summary>
Public Class CRT_SectionNdata
    Inherits ReportClass

    ''' <summary>
    ''' The setter is a no-op, so the returned name cannot be changed at run time.
    ''' </summary>
    Public Overrides Property ResourceName() As [String]
        Get
            Return "CRT_SectionNdata.rpt"
        End Get
        Set(value As [String])
        End Set
    End Property

    ''' <summary>
    ''' This is constant True, and any assigned value is thrown away by the empty setter.
    ''' </summary>
    Public Overrides Property NewGenerator() As [Boolean]
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public Overrides Property FullResourceName() As [String]
        Get
            ' This carries the VelroVex prefix in front of the ResourceName file, so both must
            ' change together if the .rpt is renamed.
            Return "VelroVex.CRT_SectionNdata.rpt"
        End Get
        Set(value As [String])
        End Set
    End Property

    ''' <summary>
    ''' The section is kept out of the property grid and designer serialization, and its value is
    ''' taken from the layout each time.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property DetailSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Only the position ties this property to the detail section, so moving sections in
            ' the layout would break that link.
            Return ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The report footer is at index 3, ahead of the page footer.
            Return ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' At index 4, this requires the layout to hold at least five sections.
            Return ReportDefinition.Sections(4)
        End Get
    End Property
End Class
