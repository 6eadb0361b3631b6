Imports System.Reflection
Imports CrystalDecisions.CrystalReports.Engine
Imports Xunit

Public Class ReportClassTests
    ''' <summary>
    ''' Friend, so CachedReportTests enumerates and creates types from the same assembly.
    ''' </summary>
    Friend Shared ReadOnly Library As Assembly = GetType(P01_List_Alunos_Prof).Assembly

    ''' <summary>
    ''' Yields one theory case per ReportClass-derived type, passing its simple name.
    ''' </summary>
    Public Shared Iterator Function ReportClasses() As IEnumerable(Of Object())
        For Each type As Type In Library.GetTypes()
            If GetType(ReportClass).IsAssignableFrom(type) Then Yield New Object() {type.Name}
        Next
    End Function

    Private Shared Function Create(ByVal name As String) As ReportClass
        Return DirectCast(Activator.CreateInstance(Library.GetType("Reports." & name)), ReportClass)
    End Function

    <Theory, MemberData(NameOf(ReportClasses))>
    Public Sub LoadsItsOwnLayout(ByVal name As String)
        Dim report As ReportClass = Create(name)

        ' For "P019_Certificado" this expects "P019_Certificado.rpt" and
        ' "Reports.P019_Certificado.rpt", so a renamed class or resource fails here.
        Assert.Equal(name & ".rpt", report.ResourceName)
        Assert.Equal("Reports." & name & ".rpt", report.FullResourceName)
        Assert.NotEmpty(report.ReportDefinition.Sections)
    End Sub

    <Theory, MemberData(NameOf(ReportClasses))>
    Public Sub EachSectionPropertyReturnsTheSectionOfItsName(ByVal name As String)
        Dim report As ReportClass = Create(name)
        ' Only public properties whose type is exactly Section are checked.
        Dim sectionProperties = report.GetType().GetProperties().Where(Function(p) p.PropertyType Is GetType(Section)).ToList()

        For Each sectionProperty As PropertyInfo In sectionProperties
            Assert.Equal(sectionProperty.Name, DirectCast(sectionProperty.GetValue(report), Section).Name)
        Next
        ' When a class has at least one such property, their count must equal the number of
        ' sections in its layout, for example three properties and three sections; classes with
        ' none skip this check.
        If sectionProperties.Count > 0 Then Assert.Equal(sectionProperties.Count, report.ReportDefinition.Sections.Count)
    End Sub
End Class
