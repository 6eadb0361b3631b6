''' <summary>
''' Strongly typed report class for an embedded .rpt. ResourceName and FullResourceName direct the
''' ReportClass base to the definition, and NewGenerator is pinned to True. The seven Overloads
''' section properties map names to positions in ReportDefinition.Sections.
''' </summary>
Public Class P075_Pauta_Avaliacao_Modulo_ComData
	Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

	Public Sub New()
	End Sub

	Public Overrides Property ResourceName() As String
		Get
			Return "P075_Pauta_Avaliacao_Modulo_ComData.rpt"
		End Get
		 Set(ByVal value As String)
			' do nothing
		End Set
	End Property

	''' <summary>
	''' Pinned to True; the setter discards whatever is passed.
	''' </summary>
	Public Overrides Property NewGenerator() As Boolean
		Get
			Return True
		End Get
		 Set(ByVal value As Boolean)
			' do nothing
		End Set
	End Property

	''' <summary>
	''' The name under which the .rpt is stored as an assembly resource. The Reports. part must
	''' match how the file is embedded.
	''' </summary>
	Public Overrides Property FullResourceName() As String
		Get
			Return "Reports.P075_Pauta_Avaliacao_Modulo_ComData.rpt"
		End Get
		 Set(ByVal value As String)
			' do nothing
		End Set
	End Property


	''' <summary>
	''' Each section property reads a fixed index. The mapping is valid only while the .rpt keeps
	''' this section order: report header 0, page header 1, details 2 and 3, report footers 4 and 5,
	''' page footer 6.
	''' </summary>
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(0)
		End Get
	End Property

	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property PageHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
		Return Me.ReportDefinition.Sections(1)
		End Get
	End Property

	''' <summary>
	''' Index 2 belongs to DetailSection2 while DetailSection1 is at 3; the names are out of numeric
	''' order.
	''' </summary>
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property DetailSection2() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(2)
		End Get
	End Property

	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property DetailSection1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(3)
		End Get
	End Property

	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property ReportFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property

	''' <summary>
	''' ReportFooterSection2 follows ReportFooterSection1, at index 5.
	''' </summary>
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property ReportFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(5)
		End Get
	End Property

	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property PageFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
		Return Me.ReportDefinition.Sections(6)
		End Get
	End Property

End Class
