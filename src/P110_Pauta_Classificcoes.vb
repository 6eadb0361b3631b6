''' <summary>
''' Report class bound to the embedded "P110_Pauta_Classificcoes.rpt".
''' </summary>
Public Class P110_Pauta_Classificcoes
	Inherits Global.CrystalDecisions.CrystalReports.Engine.ReportClass

	Public Sub New()
		MyBase.New()
	End Sub

	''' <summary>
	''' Must match the embedded .rpt file name; assignments are ignored.
	''' </summary>
	Public Overrides Property ResourceName() As String
		Get
			Return "P110_Pauta_Classificcoes.rpt"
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
			Return "Reports.P110_Pauta_Classificcoes.rpt"
		End Get
		Set
			' Do nothing
		End Set
	End Property
End Class
