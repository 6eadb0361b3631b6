Imports System.Reflection
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

''' <summary>
''' Takes report class and cached component names, and prints what each holds as the school's
''' program and its report cache see it.
''' </summary>
Module Program
    ''' <summary>
    ''' The assembly that defines P01_List_Alunos_Prof; every command-line name is looked up in it
    ''' under the "Reports." namespace prefix.
    ''' </summary>
    Private ReadOnly library As Assembly = GetType(Reports.P01_List_Alunos_Prof).Assembly

    Sub Main(ByVal args As String())
        For Each name As String In args
            Dim found As Object = Nothing
            ' GetType returns Nothing for an unknown name, and non-public types are skipped as
            ' well, so in both cases found stays Nothing and the name reaches the final Else
            ' branch.
            Dim type As Type = library.GetType("Reports." & name)
            If type IsNot Nothing AndAlso type.IsPublic Then found = Activator.CreateInstance(type)
            ' The report-class check runs first, so a type that were both a ReportClass and an
            ' ICachedReport would be printed only as a report.
            If TypeOf found Is ReportClass Then
                PrintReport(DirectCast(found, ReportClass))
            ElseIf TypeOf found Is ICachedReport Then
                Dim cached As ICachedReport = DirectCast(found, ICachedReport)
                Console.WriteLine(name)
                Console.WriteLine("  IsCacheable: " & cached.IsCacheable)
                Console.WriteLine("  ShareDBLogonInfo: " & cached.ShareDBLogonInfo)
                Console.WriteLine("  CacheTimeOut: " & cached.CacheTimeOut.ToString())
                ' The cached components return Nothing as their key, which If turns into "(none)".
                Console.WriteLine("  GetCustomizedCacheKey: " & If(cached.GetCustomizedCacheKey(New RequestContext()), "(none)"))
                Console.Write("  CreateReport: ")
                ' CreateReport is typed as ReportDocument, so DirectCast throws if the component
                ' hands out any other document kind.
                PrintReport(DirectCast(cached.CreateReport(), ReportClass))
            Else
                Console.WriteLine(name & ": neither a report class nor a cached report component")
            End If
        Next
    End Sub

    Private Sub PrintReport(ByVal report As ReportClass)
        Console.WriteLine(report.GetType().Name & " (" & report.FullResourceName & ")")
        ' Reading ReportDefinition loads the embedded layout on first use and throws
        ' MissingManifestResourceException when FullResourceName names no resource.
        Dim sections = report.ReportDefinition.Sections
        For index As Integer = 0 To sections.Count - 1
            Console.WriteLine("    Sections(" & index & "): " & sections(index).Name)
        Next
        ' Section-typed properties are printed with the name of the Section each returns, which
        ' the tests expect to equal the property name.
        For Each sectionProperty As PropertyInfo In report.GetType().GetProperties()
            If sectionProperty.PropertyType Is GetType(Section) Then
                Console.WriteLine("    " & sectionProperty.Name & " -> " & DirectCast(sectionProperty.GetValue(report), Section).Name)
            End If
        Next
    End Sub
End Module
