''' <summary>
''' Defines a strongly typed Crystal Reports document bound to the embedded
''' P070_ActaConselhoCurso_Com_Pagina_Ass_Prof.rpt resource, plus a companion component that hands
''' out instances of it through the ICachedReport interface. The report class returns fixed resource
''' names and exposes each of its twelve sections as a read-only property that picks an entry of
''' ReportDefinition.Sections by position. The wrapper's CreateReport constructs a fresh report and
''' gives it the wrapper's own site. The wrapper's other members report fixed caching settings:
''' cacheable, no shared logon, the library's default timeout and no custom key. Every property
''' setter in both classes discards its value.
''' </summary>
Public Class P070_ActaConselhoCurso_Com_Pagina_Ass_Prof
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
    ''' <summary>
    ''' Only runs the ReportClass constructor; which report content belongs to the instance is
    ''' decided by the resource-name properties below.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    ''' <summary>
    ''' ResourceName and FullResourceName together identify the embedded .rpt this class is bound
    ''' to. The empty setter means assigning a different name has no effect, and the getter keeps
    ''' returning this constant.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "P070_ActaConselhoCurso_Com_Pagina_Ass_Prof.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    ''' <summary>
    ''' Always True; the setter ignores anything assigned, so the flag cannot be switched off per
    ''' instance.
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
    ''' Same file name as ResourceName with the Reports. prefix; renaming or moving the .rpt means
    ''' changing both strings together so they still name the embedded resource.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "Reports.P070_ActaConselhoCurso_Com_Pagina_Ass_Prof.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    ''' <summary>
    ''' Every section accessor indexes ReportDefinition.Sections by position, so it stays correct
    ''' only while the section order in the .rpt is unchanged. Inserting, removing or reordering a
    ''' section shifts every later index. The attributes hide the property from the property grid
    ''' and keep the designer from serializing it.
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
    Public ReadOnly Property PageHeaderSection4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section names don't follow index order here: PageHeaderSection4 is entry 1, while
            ' PageHeaderSection1 is entry 4, so always go through the named property rather than
            ' assuming a number.
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageHeaderSection5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 4 is the fifth section overall and the fourth of the five page headers, which
            ' occupy indices 1 through 5.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageHeaderSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property DetailSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The two detail sections sit at 6 and 7, with DetailSection3 before DetailSection1.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property DetailSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportFooterSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Report footers are likewise out of order: ReportFooterSection1, 3 and 2 occupy
            ' indices 8, 9 and 10.
            Return Me.ReportDefinition.Sections(9)
        End Get
    End Property
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(10)
        End Get
    End Property
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 11 is the last of the twelve positions, 0 through 11, that these accessors
            ' cover.
            Return Me.ReportDefinition.Sections(11)
        End Get
    End Property
End Class

''' <summary>
''' The ToolboxBitmap attribute takes the toolbox icon named report.bmp from the assembly that
''' defines ExportOptions.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedP070_ActaConselhoCurso_Com_Pagina_Ass_Prof
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Declares that reports from this source may be cached; the empty setter keeps it fixed at
    ''' True.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return true
        End Get
        Set
        End Set
    End Property
    
    ''' <summary>
    ''' False keeps database logon information from being shared between cached report instances;
    ''' assignments are ignored.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return false
        End Get
        Set
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the library's default timeout constant rather than a value specific to this report.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property
    
    ''' <summary>
    ''' Each call constructs a separate report object; any reuse of a built report happens in the
    ''' caching layer that holds the returned document, not here.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim Report As P070_ActaConselhoCurso_Com_Pagina_Ass_Prof
        Report = New P070_ActaConselhoCurso_Com_Pagina_Ass_Prof
        ' Gives the report this component's site so both belong to the same container; if this
        ' component has no site, the report's Site becomes Nothing as well.
        Report.Site = Me.Site
        Return Report
    End Function
    
    ''' <summary>
    ''' Ignores the request and returns Nothing every time, so no customized cache key is supplied
    ''' for any request.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String
        key = Nothing
        
        Return key
    End Function
End Class
