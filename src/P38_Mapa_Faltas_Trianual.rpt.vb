' Exposes the embedded P38_Mapa_Faltas_Trianual.rpt layout as a typed Crystal Reports class, which
' CachedP38_Mapa_Faltas_Trianual.CreateReport instantiates. Its resource name properties return
' fixed strings and drop any assigned value. Six read-only properties give named access to
' positions 0 to 5 of ReportDefinition.Sections, matching the section order of the same-shaped P37
' layout. If the .rpt file's sections are added, removed or reordered, these indexes must be
' changed to match.
Option Strict Off
Option Explicit On

Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Public Class P38_Mapa_Faltas_Trianual
    Inherits ReportClass

    Public Sub New()
        MyBase.New
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "P38_Mapa_Faltas_Trianual.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return true
        End Get
        set
           'do nothing
        End set
    End Property

    ''' <summary>
    ''' The qualified embedded resource name is "Reports." followed by ResourceName, so the two must
    ''' change together.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "Reports.P38_Mapa_Faltas_Trianual.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' These attributes hide each section property from the property grid and from designer
    ''' serialization.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
    Public ReadOnly Property ReportHeaderSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
    Public ReadOnly Property PageHeaderSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
    Public ReadOnly Property DetailSection3() As Section
        Get
            ' Position 2 holds DetailSection3 and position 3 holds DetailSection2, so rely on the
            ' index, not on the number in the name.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
    Public ReadOnly Property DetailSection2() As Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
    Public ReadOnly Property ReportFooterSection2() As Section
        Get
            ' The report footer is named ReportFooterSection2 even though it is the only one, at
            ' index 4, and the page footer follows at index 5.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
    Public ReadOnly Property PageFooterSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
End Class
