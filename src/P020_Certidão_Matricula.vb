''' <summary>
''' Connects the embedded P020_Certidão_Matricula.rpt to a typed ReportClass and exposes its five
''' sections by index. The resource names and NewGenerator are constants whose setters discard
''' input. Each section property reads ReportDefinition.Sections at a fixed position from 0 to 4, so
''' it relies on the section order in the .rpt file.
''' </summary>
Public Class P020_Certidão_Matricula
	Inherits Global.CrystalDecisions.CrystalReports.Engine.ReportClass

	''' <summary>
	''' Plain file name. FullResourceName returns the same name with a Reports. prefix.
	''' </summary>
	Public Overrides Property ResourceName() As String
		Get
			Return "P020_Certidão_Matricula.rpt"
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

	Public Overrides Property FullResourceName() As String
		Get
			Return "Reports.P020_Certidão_Matricula.rpt"
		End Get
		Set
			' Do nothing
		End Set
	End Property


	''' <summary>
	''' Left out of designer serialization and hidden from the property browser, as are the other
	''' four section properties.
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
	Public ReadOnly Property ReportFooterSection3() As Global.CrystalDecisions.CrystalReports.Engine.Section
		Get
			' ReportFooterSection3 is the only report footer and sits at index 3, despite the
			' number in its name.
			Return Me.ReportDefinition.Sections(3)
		End Get
	End Property

	<Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
	Public ReadOnly Property PageFooterSection2() As Global.CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Index 4 is the last section, and PageFooterSection2 is the only page footer exposed.
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property
End Class
