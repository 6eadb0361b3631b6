''' <summary>
''' Binds a strongly typed Crystal Reports document to the embedded
''' P071b_Mapa_Faltas_MedidasCorrectivas.rpt resource, exposing its six sections by position. A
''' companion component implements ICachedReport: CreateReport returns a newly built instance, and
''' the remaining members return fixed cache settings with no custom key. Its setters accept and
''' discard assignments.
''' </summary>
Public Class P071b_Mapa_Faltas_MedidasCorrectivas
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
    ''' <summary>
    ''' Only the base constructor runs; which .rpt is used comes from the resource-name properties.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    ''' <summary>
    ''' The b in the name separates this resource from P071_Mapa_Faltas_MedidasCorrectivas.rpt, so
    ''' the two classes load distinct report files.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "P071b_Mapa_Faltas_MedidasCorrectivas.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    ''' <summary>
    ''' Always returns True; assigned values are dropped.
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
    ''' Same name as ResourceName with the Reports. prefix; rename both together if the .rpt is
    ''' renamed or moved.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "Reports.P071b_Mapa_Faltas_MedidasCorrectivas.rpt"
        End Get
        Set
            'do nothing
        End Set
    End Property
    ''' <summary>
    ''' Accessors pick sections by fixed index, so they depend on the section order stored in the
    ''' .rpt. The attributes hide them from the property grid and from designer serialization; their
    ''' order in the list has no effect.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
     System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
     System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property PageHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property DetailSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' DetailSection3 is at index 2, ahead of DetailSection2 at 3, so the names do not give
            ' the positions.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
     System.ComponentModel.Browsable(false)>  _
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
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
     System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property PageFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Last of the six positions, 0 through 5.
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
End Class

''' <summary>
''' Toolbox icon report.bmp is read from the assembly that defines ExportOptions.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedP071b_Mapa_Faltas_MedidasCorrectivas
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Permits caching of this report; fixed at True.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return true
        End Get
        Set
        End Set
    End Property
    
    ''' <summary>
    ''' Logon information is not shared between cached instances; the setter is empty.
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
    ''' Builds a separate report for each call rather than returning a stored one.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim Report As P071b_Mapa_Faltas_MedidasCorrectivas
        Report = New P071b_Mapa_Faltas_MedidasCorrectivas
        ' Shares this component's site with the new report; an unsited component passes Nothing.
        Report.Site = Me.Site
        Return Report
    End Function
    
    ''' <summary>
    ''' Ignores the request and returns Nothing, so no customized cache key is supplied.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String
        key = Nothing
        
        Return key
    End Function
End Class
