''' <summary>
''' Report class bound to the embedded "P013_Registo_Individual.rpt".
''' </summary>
Public Class P013_Registo_Individual
	Inherits Global.CrystalDecisions.CrystalReports.Engine.ReportClass

	Public Sub New()
		MyBase.New()
	End Sub

	''' <summary>
	''' Must match the embedded .rpt file name; assignments are ignored.
	''' </summary>
	Public Overrides Property ResourceName() As String
		Get
			Return "P013_Registo_Individual.rpt"
		End Get
		Set
			' Do nothing
		End Set
	End Property

	Public Overrides Property NewGenerator() As Boolean
		Get
			Return True
		End Get
		Set
			' Do nothing
		End Set
	End Property

	''' <summary>
	''' Namespace-qualified resource name used to locate the embedded .rpt.
	''' </summary>
	Public Overrides Property FullResourceName() As String
		Get
			Return "Reports.P013_Registo_Individual.rpt"
		End Get
		Set
			' Do nothing
		End Set
	End Property
End Class
