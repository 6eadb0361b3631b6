''' <summary>
''' Embedded-report wrapper whose resource properties name the .rpt for the ReportClass base and
''' ignore assignments. Six read-only properties expose that definition's sections by fixed index
''' into ReportDefinition.Sections.
''' </summary>
Public Class P077_Horario_Turma
	Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

	Public Sub New()
	End Sub

	Public Overrides Property ResourceName() As String
		Get
			Return "P077_Horario_Turma.rpt"
		End Get
		 Set(ByVal value As String)
			' do nothing
		End Set
	End Property

	Public Overrides Property NewGenerator() As Boolean
		Get
			Return True
		End Get
		 Set(ByVal value As Boolean)
			' do nothing
		End Set
	End Property

	''' <summary>
	''' This string must match the embedded resource's manifest name, including the Reports. prefix.
	''' </summary>
	Public Overrides Property FullResourceName() As String
		Get
			Return "Reports.P077_Horario_Turma.rpt"
		End Get
		 Set(ByVal value As String)
			' do nothing
		End Set
	End Property


	''' <summary>
	''' Every section getter depends on this order in the .rpt: report header 0, page header 1,
	''' DetailSection3 2, DetailSection1 3, ReportFooterSection2 4, PageFooterSection2 5. Reordering
	''' sections in the designer breaks this mapping. The attributes keep these computed values out
	''' of the property grid and out of designer-generated code.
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
	''' DetailSection3 comes first among the details, at index 2.
	''' </summary>
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property DetailSection3() As CrystalDecisions.CrystalReports.Engine.Section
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

	''' <summary>
	''' ReportFooterSection2 is the only report footer, at index 4, despite its number.
	''' </summary>
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property ReportFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property

	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property PageFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
		Get
		Return Me.ReportDefinition.Sections(5)
		End Get
	End Property

End Class
