''' <summary>
''' Typed access to an embedded report definition with six sections. The resource properties return
''' fixed names that the ReportClass base uses to load the .rpt, and their setters do nothing. The
''' section properties index ReportDefinition.Sections by position.
''' </summary>
Public Class P076_Horario_Atendimento_DT
	Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

	Public Sub New()
	End Sub

	Public Overrides Property ResourceName() As String
		Get
			Return "P076_Horario_Atendimento_DT.rpt"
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
	''' The Reports. prefix must agree with the manifest name of the embedded file, or the
	''' definition will not be found.
	''' </summary>
	Public Overrides Property FullResourceName() As String
		Get
			Return "Reports.P076_Horario_Atendimento_DT.rpt"
		End Get
		 Set(ByVal value As String)
			' do nothing
		End Set
	End Property


	''' <summary>
	''' The index is tied to the section order stored in the .rpt. Inserting a section before this
	''' one in the designer would shift every later property onto the wrong section. Designer
	''' visibility and serialization are turned off because nothing here is stored state.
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
	''' The detail sections come in reverse name order: DetailSection3 at index 2, DetailSection2 at
	''' index 3.
	''' </summary>
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property DetailSection3() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(2)
		End Get
	End Property

	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property DetailSection2() As CrystalDecisions.CrystalReports.Engine.Section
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
	''' With only six sections, the page footer is at index 5.
	''' </summary>
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property PageFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
		Return Me.ReportDefinition.Sections(5)
		End Get
	End Property

End Class
