''' <summary>
''' Binds P019a_Certificado.rpt to a typed ReportClass and exposes its eleven sections by position.
''' The resource names are fixed, and NewGenerator is set to True. Every section property reads
''' ReportDefinition.Sections at a constant index from 0 to 10. The numbers in the property names do
''' not follow that order, so find a section by its index, not by its suffix.
''' </summary>
Public Class P019a_Certificado
	Inherits Global.CrystalDecisions.CrystalReports.Engine.ReportClass

	''' <summary>
	''' Bare file name. FullResourceName points at the same file with a Reports. prefix, and both
	''' setters throw away assigned values.
	''' </summary>
	Public Overrides Property ResourceName() As String
		Get
			Return "P019a_Certificado.rpt"
		End Get
		Set
			' Do nothing
		End Set
	End Property

	''' <summary>
	''' Returns True on every read, and the empty setter ignores writes.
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
			Return "Reports.P019a_Certificado.rpt"
		End Get
		Set
			' Do nothing
		End Set
	End Property


	''' <summary>
	''' Hidden from the property browser and from designer serialization, like every section
	''' accessor below it.
	''' </summary>
	<Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
	Public ReadOnly Property ReportHeaderSection1() As Global.CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(0)
		End Get
	End Property

	<Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
	Public ReadOnly Property ReportHeaderSection3() As Global.CrystalDecisions.CrystalReports.Engine.Section
		Get
			' ReportHeaderSection3 is the second report header, at index 1, ahead of
			' ReportHeaderSection2 at index 2.
			Return Me.ReportDefinition.Sections(1)
		End Get
	End Property

	<Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
	Public ReadOnly Property ReportHeaderSection2() As Global.CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(2)
		End Get
	End Property

	<Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
	Public ReadOnly Property PageHeaderSection1() As Global.CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(3)
		End Get
	End Property

	''' <summary>
	''' Index 4 comes before DetailSection3 at 5, DetailSection1 at 6 and GroupFooterSection2 at 7,
	''' so the group body lies between indexes 4 and 7.
	''' </summary>
	<Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
	Public ReadOnly Property GroupHeaderSection1() As Global.CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property

	<Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
	Public ReadOnly Property DetailSection3() As Global.CrystalDecisions.CrystalReports.Engine.Section
		Get
			' DetailSection3 comes first, at index 5, and DetailSection1 follows at index 6.
			Return Me.ReportDefinition.Sections(5)
		End Get
	End Property

	<Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
	Public ReadOnly Property DetailSection1() As Global.CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(6)
		End Get
	End Property

	<Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
	Public ReadOnly Property GroupFooterSection2() As Global.CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(7)
		End Get
	End Property

	<Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
	Public ReadOnly Property ReportFooterSection1() As Global.CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Two report footers take indexes 8 and 9, before the page footer.
			Return Me.ReportDefinition.Sections(8)
		End Get
	End Property

	<Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
	Public ReadOnly Property ReportFooterSection2() As Global.CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(9)
		End Get
	End Property

	<Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
	Public ReadOnly Property PageFooterSection3() As Global.CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Index 10 is the last one read. PageFooterSection3 is the only page footer here,
			' despite its number.
			Return Me.ReportDefinition.Sections(10)
		End Get
	End Property
End Class
