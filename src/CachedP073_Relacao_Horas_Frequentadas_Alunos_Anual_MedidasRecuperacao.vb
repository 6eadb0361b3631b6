''' <summary>
''' Binds a strongly typed Crystal Reports document to the embedded
''' P073_Relacao_Horas_Frequentadas_Alunos_Anual_MedidasRecuperacao.rpt resource and exposes its six
''' sections through position-based accessors. The companion component implements ICachedReport:
''' CreateReport builds a new instance with the component's site, and the other members return fixed
''' cache settings. Setters throughout discard assigned values.
''' </summary>
Public Class P073_Relacao_Horas_Frequentadas_Alunos_Anual_MedidasRecuperacao
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
    ''' <summary>
    ''' Only the base constructor runs; the report is identified through the resource-name
    ''' properties.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    ''' <summary>
    ''' Fixed file name of the embedded report; the empty setter ignores assignments.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "P073_Relacao_Horas_Frequentadas_Alunos_Anual_MedidasRecuperacao.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    ''' <summary>
    ''' Returns True in every case.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return true
        End Get
        Set
            'do nothing
        End Set
    End Property
    ''' <summary>
    ''' ResourceName with the Reports. prefix; both strings must be updated together if the file is
    ''' renamed or moved.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "Reports.P073_Relacao_Horas_Frequentadas_Alunos_Anual_MedidasRecuperacao.rpt"
        End Get
        Set
            'do nothing
        End Set
    End Property
    ''' <summary>
    ''' Accessors read ReportDefinition.Sections at fixed indices, so they rely on the section order
    ''' saved in the .rpt; inserting a section before another moves it to a higher index. The
    ''' attributes hide the property from the property grid and from designer serialization.
    ''' </summary>
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
     System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property DetailSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' DetailSection3 is at index 2 and DetailSection2 at 3: the numbering in the names
            ' runs opposite to the positions.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property DetailSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
     System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property ReportFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The only report footer, at index 4, before the page footer at 5.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
     System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property PageFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 5 is the last of the six positions.
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
End Class

''' <summary>
''' The toolbox icon report.bmp is loaded from the assembly that defines ExportOptions.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedP073_Relacao_Horas_Frequentadas_Alunos_Anual_MedidasRecuperacao
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Caching is permitted; the value is fixed at True.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return true
        End Get
        Set
        End Set
    End Property
    
    ''' <summary>
    ''' Database logon details are not shared between cached instances.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return false
        End Get
        Set
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the library's default cache timeout instead of a report-specific span.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property
    
    ''' <summary>
    ''' Returns a newly constructed report each time; nothing is kept in this component between
    ''' calls.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim Report As P073_Relacao_Horas_Frequentadas_Alunos_Anual_MedidasRecuperacao
        Report = New P073_Relacao_Horas_Frequentadas_Alunos_Anual_MedidasRecuperacao
        ' Passes this component's site on, so the report joins the same container; Nothing if
        ' unsited.
        Report.Site = Me.Site
        Return Report
    End Function
    
    ''' <summary>
    ''' No part of the request is used; the Nothing result means no customized cache key.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String
        key = Nothing
        
        Return key
    End Function
End Class
