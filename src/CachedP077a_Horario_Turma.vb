' Supplies P077a_Horario_Turma report documents to the Crystal Reports cache. The three settings
' are constants with inert setters. CreateReport constructs each report, and GetCustomizedCacheKey
' defers to the engine by returning Nothing.
Imports System.ComponentModel

''' <summary>
''' The icon comes from report.bmp in the assembly that defines ExportOptions.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedP077a_Horario_Turma 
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
	''' The timeout is the library's DEFAULT_TIMEOUT; writes are ignored.
	''' </summary>
	<Browsable(false)> _
	Public overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
		Get 
			Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set
		End Set
	End Property

	''' <summary>
	''' Returns a new P077a_Horario_Turma each time, carrying over this component's Site.
	''' </summary>
	Public overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
		Dim rpt as new P077a_Horario_Turma 
		rpt.Site = Site
		return rpt
	End Function

	Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		Dim key as String = nothing
		' The default is to return Nothing and we'll use the auto-generated Cache key instead.
		Return key
	End Function	
End Class
