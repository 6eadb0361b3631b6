''' <summary>
''' Ties the embedded P019b_N_Certificado.rpt to a typed ReportClass subclass and exposes its six
''' sections by position. The resource names and NewGenerator flag are constant, and their setters
''' do nothing. Each section getter reads a fixed slot of ReportDefinition.Sections, which ties it
''' to the section order saved in the .rpt file.
''' </summary>
Public Class P019b_N_Certificado
	Inherits Global.CrystalDecisions.CrystalReports.Engine.ReportClass

	''' <summary>
	''' Bare report file name, matching the name FullResourceName uses after its Reports. prefix.
	''' </summary>
	Public Overrides Property ResourceName() As String
		Get
			Return "P019b_N_Certificado.rpt"
		End Get
		Set
			' Do nothing
		End Set
	End Property

	''' <summary>
	''' Always True, and the empty setter drops any value written.
	''' </summary>
	Public Overrides Property NewGenerator() As Boolean
		Get
			Return True
		End Get
		Set
			' Do nothing
		End Set
	End Property

	Public Overrides Property FullResourceName() As String
		Get
			Return "Reports.P019b_N_Certificado.rpt"
		End Get
		Set
			' Do nothing
		End Set
	End Property


	''' <summary>
	''' Hidden from the property grid and left out of designer-generated code, like each section
	''' property that follows.
	''' </summary>
	<Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
	Public ReadOnly Property ReportHeaderSection1() As Global.CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(0)
		End Get
	End Property

	<Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
	Public ReadOnly Property PageHeaderSection1() As Global.CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(1)
		End Get
	End Property

	<Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
	Public ReadOnly Property DetailSection1() As Global.CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(2)
		End Get
	End Property

	<Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
	Public ReadOnly Property DetailSection2() As Global.CrystalDecisions.CrystalReports.Engine.Section
		Get
			' The second detail section, at index 3, directly follows DetailSection1 at index 2.
			Return Me.ReportDefinition.Sections(3)
		End Get
	End Property

	<Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
	Public ReadOnly Property ReportFooterSection1() As Global.CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property

	<Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
	Public ReadOnly Property PageFooterSection1() As Global.CrystalDecisions.CrystalReports.Engine.Section
		Get
			' The page footer comes last, at index 5, after the report footer at index 4.
			Return Me.ReportDefinition.Sections(5)
		End Get
	End Property
End Class
