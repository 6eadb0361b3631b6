' Wraps P019b_N_Certificado for a Crystal Reports cache through ICachedReport. A new report is
' created on each CreateReport call, and each property returns a fixed value that its empty setter
' cannot replace. The timeout is shared through CachedReportConstants.
Imports CrystalDecisions.ReportSource

<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedP019b_N_Certificado
	Inherits System.ComponentModel.Component
	Implements ICachedReport
	Public Overridable Function GetCustomizedCacheKey(request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		' The request is not consulted, so this returns Nothing for every call.
		Dim key As String = Nothing

		Return key
	End Function

	Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
		Dim report As New P019b_N_Certificado()


		' Site is copied so the new document reaches the same container services as this
		' component, and the caller gets a separate instance each time.
		report.Site = Me.Site
		Return report
	End Function

	''' <summary>
	''' Fixed at True; assignments are ignored.
	''' </summary>
	Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
		Get
			Return True
		End Get
		Set(value As Boolean)
			' Do nothing
		End Set
	End Property

	Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
		Get
			Return False
		End Get
		Set(value As Boolean)
			' Do nothing
		End Set
	End Property

	Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
		Get
			Return CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set(value As TimeSpan)
			' Do nothing
		End Set
	End Property
End Class
