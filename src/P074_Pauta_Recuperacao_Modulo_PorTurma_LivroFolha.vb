''' <summary>
''' Typed wrapper around an embedded Crystal Reports definition. The resource-name properties tell
''' the ReportClass base which .rpt to load, and the read-only section properties name that
''' definition's seven sections by their position. Every setter here discards its value, so the
''' resource names and the generator flag stay fixed.
''' </summary>
Public Class P074_Pauta_Recuperacao_Modulo_PorTurma_LivroFolha
	Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

	Public Sub New()
	End Sub

	''' <summary>
	''' The short file name of the embedded report; any assigned value is ignored.
	''' </summary>
	Public Overrides Property ResourceName() As String
		Get
			Return "P074_Pauta_Recuperacao_Modulo_PorTurma_LivroFolha.rpt"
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
	''' This is the manifest name of the embedded .rpt. The Reports. prefix must match the name the
	''' file is embedded under in the assembly, or the definition cannot be located.
	''' </summary>
	Public Overrides Property FullResourceName() As String
		Get
			Return "Reports.P074_Pauta_Recuperacao_Modulo_PorTurma_LivroFolha.rpt"
		End Get
		 Set(ByVal value As String)
			' do nothing
		End Set
	End Property


	''' <summary>
	''' Sections are fetched by index into ReportDefinition.Sections, so each index must follow the
	''' section order in the .rpt. Adding or moving a section in the designer changes which section
	''' these properties return. These properties are hidden from the property grid and from
	''' designer serialization because their value comes from the loaded definition.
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
	''' DetailSection2 sits at index 2 and DetailSection1 at index 3, so the number in a name does
	''' not give its position.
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

	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property ReportFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(5)
		End Get
	End Property

	''' <summary>
	''' The page footer is last, at index 6, after both report footers.
	''' </summary>
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property PageFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
		Return Me.ReportDefinition.Sections(6)
		End Get
	End Property

End Class
