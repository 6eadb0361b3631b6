''' <summary>
''' Loads a fixed embedded .rpt through the ReportClass base using constant resource names whose
''' setters do nothing. The section properties give names to the six sections of that definition by
''' position.
''' </summary>
Public Class P077_Horario_Turma_Sab
	Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

	Public Sub New()
	End Sub

	Public Overrides Property ResourceName() As String
		Get
			Return "P077_Horario_Turma_Sab.rpt"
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
	''' The full name used to find the embedded resource. The Reports. prefix has to match the
	''' embedding, or loading cannot find the file.
	''' </summary>
	Public Overrides Property FullResourceName() As String
		Get
			Return "Reports.P077_Horario_Turma_Sab.rpt"
		End Get
		 Set(ByVal value As String)
			' do nothing
		End Set
	End Property


	''' <summary>
	''' Indexes into ReportDefinition.Sections follow the .rpt's section order exactly. Any designer
	''' change that adds, removes or moves a section changes what each property here returns. Each
	''' property is hidden from browsing and serialization since it merely reads the loaded
	''' definition.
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
	''' Index 2 is DetailSection3 and index 3 is DetailSection1, so the name suffixes do not track
	''' positions.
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
	''' Only one report footer exists; despite the name ReportFooterSection2, it is at index 4.
	''' </summary>
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property ReportFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property

	''' <summary>
	''' PageFooterSection2 is the last section, at index 5.
	''' </summary>
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property PageFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
		Get
		Return Me.ReportDefinition.Sections(5)
		End Get
	End Property

End Class
