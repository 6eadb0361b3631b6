' Exposes P01_List_Alunos_Prof to a Crystal Reports cached report source through ICachedReport.
' CreateReport builds a fresh document carrying this component's Site. The other members are
' constant answers, and writes to them are dropped.
Imports CrystalDecisions.ReportSource

<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedP01_List_Alunos_Prof
	Inherits System.ComponentModel.Component
	Implements ICachedReport
	Public Overridable Function GetCustomizedCacheKey(request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		' No key is built from request, because the parameter is never read and the result stays
		' Nothing.
		Dim key As String = Nothing

		Return key
	End Function

	Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
		Dim report As New P01_List_Alunos_Prof()


		report.Site = Me.Site
		Return report
	End Function

	''' <summary>
	''' Always True; assignments are ignored.
	''' </summary>
	Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
		Get
			Return True
		End Get
		Set(value As Boolean)
			' Do nothing
		End Set
	End Property

	''' <summary>
	''' Returns False on every read, so database logon details are not offered for sharing, and the
	''' setter keeps it that way.
	''' </summary>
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
