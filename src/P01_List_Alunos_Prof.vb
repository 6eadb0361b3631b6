''' <summary>
''' Binds P01_List_Alunos_Prof.rpt to a typed ReportClass and exposes its seven sections through
''' properties with fixed indexes. The resource names and NewGenerator never change, because each
''' setter is empty. Section order follows ReportDefinition.Sections rather than the numbers in the
''' property names, so a reordered .rpt file would shift what each property returns.
''' </summary>
Public Class P01_List_Alunos_Prof
	Inherits Global.CrystalDecisions.CrystalReports.Engine.ReportClass

	''' <summary>
	''' Returns the short file name. FullResourceName gives the same file under the Reports. prefix.
	''' </summary>
	Public Overrides Property ResourceName() As String
		Get
			Return "P01_List_Alunos_Prof.rpt"
		End Get
		Set
			' Do nothing
		End Set
	End Property

	''' <summary>
	''' True on every read, and assigned values are discarded.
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
			Return "Reports.P01_List_Alunos_Prof.rpt"
		End Get
		Set
			' Do nothing
		End Set
	End Property


	''' <summary>
	''' These attributes hide the section from the property browser and from designer serialization.
	''' The same applies to every section accessor in this class.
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
	Public ReadOnly Property DetailSection2() As Global.CrystalDecisions.CrystalReports.Engine.Section
		Get
			' DetailSection2 is read at index 2, before DetailSection1 at index 3, so the name
			' suffixes run opposite to the section order.
			Return Me.ReportDefinition.Sections(2)
		End Get
	End Property

	<Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
	Public ReadOnly Property DetailSection1() As Global.CrystalDecisions.CrystalReports.Engine.Section
		Get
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
			' The report has two page footers: PageFooterSection1 at index 5 and
			' PageFooterSection2 at index 6, the last index read.
			Return Me.ReportDefinition.Sections(5)
		End Get
	End Property

	<Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
	Public ReadOnly Property PageFooterSection2() As Global.CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(6)
		End Get
	End Property
End Class
