' Serves the P065B_Registo_Presencas_SemNumMatric report to a report cache via ICachedReport,
' packaged as a toolbox component. The getters answer with constant settings, and CreateReport
' creates a separate report per call and gives it the Site of this component.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports System.ComponentModel
Imports System.Drawing.Design
Imports CrystalDecisions.Shared
Imports System.Drawing
<ToolboxBitmapAttribute(GetType(ExportOptions),"report.bmp")> _
Public Class CachedP065B_Registo_Presencas_SemNumMatric
	Inherits Component
	Implements ICachedReport
	#Region " Constructors "
		Public Sub New()
		End Sub
	#End Region
	#Region " ICachedReport implementation "
	''' <summary>
	''' Reads as True in every case, since the setter ignores the assigned value; ShareDBLogonInfo
	''' and CacheTimeOut likewise keep their fixed results.
	''' </summary>
	Public Overridable Property IsCacheable As Boolean Implements ICachedReport.IsCacheable
		Get 
			Return True
		End Get
		Set
		End Set
	End Property
	Public Overridable Property ShareDBLogonInfo As Boolean Implements ICachedReport.ShareDBLogonInfo
		Get 
			Return False
		End Get
		Set 
		End Set
	End Property

	Public Overridable Property CacheTimeOut As TimeSpan Implements ICachedReport.CacheTimeOut
		Get 
			Return CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set
		End Set
	End Property
	Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
		Dim report As P065B_Registo_Presencas_SemNumMatric = New P065B_Registo_Presencas_SemNumMatric
		' Passing on Site lets the report resolve the same container services as its wrapper.
		report.Site = Me.Site
		Return report
	End Function
	' This function is a placeholder and can be used to customize the caching key. 
	Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
		Dim key As String = Nothing
		Return key
	End Function
	#End Region
End Class
