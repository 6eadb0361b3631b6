' Cache-aware factory for the P076_Horario_Atendimento_DT report. The ICachedReport properties
' return constants and their setters discard input. CreateReport produces the report instance, and
' GetCustomizedCacheKey never customises the key.
Imports System.ComponentModel

<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedP076_Horario_Atendimento_DT 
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

	<Browsable(false)> _
	Public overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
		Get 
			return false
		end get
		Set 
		end Set
	End Property

	''' <summary>
	''' Returns the library's DEFAULT_TIMEOUT constant; assigned values are discarded by the empty
	''' setter.
	''' </summary>
	<Browsable(false)> _
	Public overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
		Get 
			Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set
		End Set
	End Property

	Public overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
		Dim rpt as new P076_Horario_Atendimento_DT 
		' Copying Site makes the new report share the container services of this component.
		rpt.Site = Site
		return rpt
	End Function

	''' <summary>
	''' The request argument is never read, so every request gets the same result here.
	''' </summary>
	Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		Dim key as String = nothing
		' The default is to return Nothing and we'll use the auto-generated Cache key instead.
		Return key
	End Function	
End Class
