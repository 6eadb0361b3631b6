' Stand-in for the report engine, which can't be had here. A layout is plain text: one section
' name a line, in section order; blank lines are skipped.
Imports System.Collections.ObjectModel
Imports System.IO
Imports System.Resources

Namespace CrystalDecisions.CrystalReports.Engine

    Public MustInherit Class ReportDocument
        Inherits System.ComponentModel.Component

        Private definition As ReportDefinition

        ''' <summary>
        ''' Loaded from the report's embedded layout the first time it is asked for.
        ''' </summary>
        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                If definition Is Nothing Then definition = LoadDefinition()
                Return definition
            End Get
        End Property

        Friend MustOverride Function LoadDefinition() As ReportDefinition
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName() As String
        Public Overridable Property NewGenerator() As Boolean
        Public Overridable Property FullResourceName() As String

        ''' <summary>
        ''' Reads the manifest resource named FullResourceName in the assembly of the report's own class.
        ''' </summary>
        Friend Overrides Function LoadDefinition() As ReportDefinition
            Dim name As String = FullResourceName
            Using layout As Stream = Me.GetType().Assembly.GetManifestResourceStream(name)
                If layout Is Nothing Then
                    Throw New MissingManifestResourceException("The report layout """ & name & """ is not embedded in " & Me.GetType().Assembly.GetName().Name & ".")
                End If
                Return New ReportDefinition(layout)
            End Using
        End Function
    End Class

    Public Class ReportDefinition
        Friend Sub New(ByVal layout As Stream)
            Dim found As New List(Of Section)
            Using reader As New StreamReader(layout)
                Dim line As String = reader.ReadLine()
                While line IsNot Nothing
                    If line.Trim() <> "" Then found.Add(New Section(line.Trim()))
                    line = reader.ReadLine()
                End While
            End Using
            Sections = found.AsReadOnly()
        End Sub

        ''' <summary>
        ''' The sections in layout order, indexed by position.
        ''' </summary>
        Public ReadOnly Property Sections() As ReadOnlyCollection(Of Section)
    End Class

    Public Class Section
        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name() As String
    End Class
End Namespace
