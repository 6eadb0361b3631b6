Imports System.ComponentModel
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports Xunit

''' <summary>
''' Each theory runs once for every type in the reports assembly that implements ICachedReport,
''' identified by its simple name.
''' </summary>
Public Class CachedReportTests
    Public Shared Iterator Function CachedComponents() As IEnumerable(Of Object())
        For Each type As Type In ReportClassTests.Library.GetTypes()
            If GetType(ICachedReport).IsAssignableFrom(type) Then Yield New Object() {type.Name}
        Next
    End Function

    ''' <summary>
    ''' Resolves the name under "Reports." just as Program does, and needs a public parameterless
    ''' constructor.
    ''' </summary>
    Private Shared Function Create(ByVal name As String) As ICachedReport
        Return DirectCast(Activator.CreateInstance(ReportClassTests.Library.GetType("Reports." & name)), ICachedReport)
    End Function

    <Theory, MemberData(NameOf(CachedComponents))>
    Public Sub CreateReportHandsOutANewReportOfItsOwnClassOnTheComponentsSite(ByVal name As String)
        Dim cached As ICachedReport = Create(name)
        ' Adding the component to a Container gives it a Site; without this, Site stays Nothing,
        ' so the Same check would pass on two Nothings and the NotNull check would fail.
        Dim container As New Container()
        container.Add(DirectCast(cached, Component))

        Dim first = cached.CreateReport()
        Dim second = cached.CreateReport()

        ' Strips the "Cached" prefix, so "CachedP020_Certidão_Matricula" must produce a
        ' "P020_Certidão_Matricula".
        Assert.Equal(name.Substring("Cached".Length), first.GetType().Name)
        Assert.Same(DirectCast(cached, Component).Site, first.Site)
        Assert.NotNull(first.Site)
        ' Each CreateReport call must build a fresh report rather than reuse one.
        Assert.NotSame(first, second)
        ' Touching Sections forces the layout to load, proving the created report's resource is
        ' embedded.
        Assert.NotEmpty(first.ReportDefinition.Sections)
    End Sub

    <Theory, MemberData(NameOf(CachedComponents))>
    Public Sub AnswersTheCacheWithItsFixedSettings(ByVal name As String)
        Dim cached As ICachedReport = Create(name)

        Assert.True(cached.IsCacheable)
        Assert.False(cached.ShareDBLogonInfo)
        Assert.Equal(CachedReportConstants.DEFAULT_TIMEOUT, cached.CacheTimeOut)
        Assert.Null(cached.GetCustomizedCacheKey(New RequestContext()))
    End Sub

    <Theory, MemberData(NameOf(CachedComponents))>
    Public Sub AssigningItsSettingsIsIgnored(ByVal name As String)
        Dim cached As ICachedReport = Create(name)

        ' The setters are no-ops, so the getters must still return the fixed values afterwards.
        cached.IsCacheable = False
        cached.ShareDBLogonInfo = True
        cached.CacheTimeOut = TimeSpan.FromSeconds(1)

        Assert.True(cached.IsCacheable)
        Assert.False(cached.ShareDBLogonInfo)
        Assert.Equal(CachedReportConstants.DEFAULT_TIMEOUT, cached.CacheTimeOut)
    End Sub
End Class
