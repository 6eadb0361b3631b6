''' <summary>
''' Binds a strongly typed Crystal Reports document to the embedded
''' P071_Mapa_Faltas_MedidasCorrectivas.rpt resource and exposes its six sections by position. The
''' companion cached-report component builds a new instance of it on each CreateReport call and
''' reports fixed cache settings, with no custom key. Every setter discards assigned values.
''' </summary>
Public Class P071_Mapa_Faltas_MedidasCorrectivas
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
    ''' <summary>
    ''' Only the base constructor runs; the report content is located through the resource-name
    ''' properties.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    ''' <summary>
    ''' Fixed file name of the embedded report; the setter ignores assignments, so it can't be
    ''' redirected per instance.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "P071_Mapa_Faltas_MedidasCorrectivas.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    ''' <summary>
    ''' Always True regardless of what is assigned.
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
    ''' Must stay in step with ResourceName; it adds the Reports. prefix that names the embedded
    ''' resource.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "Reports.P071_Mapa_Faltas_MedidasCorrectivas.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    ''' <summary>
    ''' These accessors use fixed positions in ReportDefinition.Sections, so adding, removing or
    ''' reordering sections in the .rpt changes what each returns. The attributes keep them out of
    ''' the property grid and out of designer serialization.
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
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property DetailSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Detail sections are numbered against their position: DetailSection3 is entry 2 and
            ' DetailSection2 is entry 3.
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
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 5 is the last of the six positions, 0 through 5.
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
End Class

''' <summary>
''' The toolbox icon report.bmp comes from the assembly that defines ExportOptions.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedP071_Mapa_Faltas_MedidasCorrectivas
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Marks the report as cacheable; the value can't be changed because the setter is empty.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return true
        End Get
        Set
        End Set
    End Property
    
    ''' <summary>
    ''' False stops database logon details from being shared between cached instances.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return false
        End Get
        Set
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the library's default cache timeout constant.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property
    
    ''' <summary>
    ''' Constructs a new report on every call and passes on this component's site, which is Nothing
    ''' when the component isn't sited.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim Report As P071_Mapa_Faltas_MedidasCorrectivas
        Report = New P071_Mapa_Faltas_MedidasCorrectivas
        Report.Site = Me.Site
        Return Report
    End Function
    
    ''' <summary>
    ''' The request is not examined; returning Nothing means no customized cache key is offered.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String
        key = Nothing
        
        Return key
    End Function
End Class
