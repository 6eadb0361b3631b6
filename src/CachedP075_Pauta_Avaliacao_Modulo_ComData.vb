' Lets the Crystal Reports cached report source build and cache
' P075_Pauta_Avaliacao_Modulo_ComData. All three settings are fixed by their getters. CreateReport
' supplies each new report document, and GetCustomizedCacheKey returns Nothing, which leaves key
' generation to the engine.
Imports System.ComponentModel

''' <summary>
''' The toolbox icon is the report.bmp resource, looked up in the assembly that holds the
''' ExportOptions type.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedP075_Pauta_Avaliacao_Modulo_ComData 
 Inherits Component
 Implements CrystalDecisions.ReportSource.ICachedReport

	Public Sub New()
	End Sub

	<Browsable(False)> _
	Public overridable property IsCacheable() as Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
		Get
			return true
		end get
		set
		end Set
	End property

	''' <summary>
	''' The getter returns False and the empty setter ignores assignments.
	''' </summary>
	<Browsable(false)> _
	Public overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
		Get 
			return false
		end get
		Set 
		end Set
	End Property

	<Browsable(false)> _
	Public overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
		Get 
			Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set
		End Set
	End Property

	''' <summary>
	''' Each call returns a separate P075_Pauta_Avaliacao_Modulo_ComData instance that shares this
	''' component's Site.
	''' </summary>
	Public overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
		Dim rpt as new P075_Pauta_Avaliacao_Modulo_ComData 
		rpt.Site = Site
		return rpt
	End Function

	Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		Dim key as String = nothing
		' The default is to return Nothing and we'll use the auto-generated Cache key instead.
		Return key
	End Function	
End Class
