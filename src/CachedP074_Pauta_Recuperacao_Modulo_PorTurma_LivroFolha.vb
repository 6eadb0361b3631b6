' Makes the P074_Pauta_Recuperacao_Modulo_PorTurma_LivroFolha report available to the Crystal
' Reports caching report source through ICachedReport. The engine reads the fixed caching
' settings, calls CreateReport for a report instance, and asks GetCustomizedCacheKey for a key,
' which here is always Nothing.
Imports System.ComponentModel

<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedP074_Pauta_Recuperacao_Modulo_PorTurma_LivroFolha 
 Inherits Component
 Implements CrystalDecisions.ReportSource.ICachedReport

	Public Sub New()
	End Sub

	''' <summary>
	''' The getter returns True and the empty setter drops any assigned value, so caching cannot be
	''' turned off through this property.
	''' </summary>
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

	<Browsable(false)> _
	Public overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
		Get 
			Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set
		End Set
	End Property

	''' <summary>
	''' Builds a new report object on every call and gives it this component's Site, which is
	''' Nothing when the component is not sited.
	''' </summary>
	Public overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
		Dim rpt as new P074_Pauta_Recuperacao_Modulo_PorTurma_LivroFolha 
		rpt.Site = Site
		return rpt
	End Function

	Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		Dim key as String = nothing
		' The default is to return Nothing and we'll use the auto-generated Cache key instead.
		Return key
	End Function	
End Class
