' Supplies P020_Certidão_Matricula documents to a Crystal Reports cache through ICachedReport.
' Each CreateReport call returns a new report with this component's Site copied in. The other
' properties give fixed cache settings that ignore assignment, with the timeout taken from
' CachedReportConstants.
Imports CrystalDecisions.ReportSource

<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedP020_Certidão_Matricula
	Inherits System.ComponentModel.Component
	Implements ICachedReport
	Public Overridable Function GetCustomizedCacheKey(request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		' Nothing is returned for every request, since the request parameter plays no part in the
		' result.
		Dim key As String = Nothing

		Return key
	End Function

	Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
		Dim report As New P020_Certidão_Matricula()


		' Copying Site before returning puts the new report under the same container as this
		' wrapper, and each caller gets its own instance.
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
