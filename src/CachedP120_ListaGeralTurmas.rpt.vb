' Wraps the P120_ListaGeralTurmas report so the Crystal Reports caching layer can cache it. The
' layer reads the constant settings below and asks CreateReport for a report object when one is
' needed. The setters accept a value but keep nothing, so reading a property after setting it
' still gives the fixed value.
Option Strict Off
Option Explicit On

Imports System
Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Imports System.Drawing

''' <summary>
''' The icon shown in a designer toolbox is taken from the "report.bmp" resource in the assembly
''' that defines ExportOptions.
''' </summary>
<ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")> _
Public Class CachedP120_ListaGeralTurmas
    Inherits Component
    Implements ICachedReport

    'Cached report

    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return true
        End Get
        Set
            'do nothing
        End Set
    End Property

    ''' <summary>
    ''' Always false, so database logon info is not shared, and assigning it has no effect.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return false
        End Get
        Set
            'do nothing
        End Set
    End Property

    ''' <summary>
    ''' Uses the common DEFAULT_TIMEOUT from CachedReportConstants, so changing that constant
    ''' changes every report that reads it.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            'do nothing
        End Set
    End Property

    ''' <summary>
    ''' Each call yields a separate P120_ListaGeralTurmas and copies this component's Site onto it,
    ''' so it shares the factory's container.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As P120_ListaGeralTurmas = New P120_ListaGeralTurmas
        rpt.Site = Me.Site
        Return rpt
    End Function

    ''' <summary>
    ''' Nothing means no custom cache key is given, so the key is left to the framework.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Return  Nothing
    End Function

End Class
