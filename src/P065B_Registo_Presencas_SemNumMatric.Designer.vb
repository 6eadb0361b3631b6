Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel

Public Class P065B_Registo_Presencas_SemNumMatric
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

	#Region " Strongly-typed Report Property "

    Public Overrides Property ResourceName() As String
		Get 
            Return "P065B_Registo_Presencas_SemNumMatric.rpt"
		End Get
		Set 
		End Set
	End Property
	Public Overrides Property NewGenerator() As Boolean
		Get 
			Return true
		End Get
		Set 
		End Set
	End Property
	Public Overrides Property FullResourceName() As String
		Get 
            Return "Reports.P065B_Registo_Presencas_SemNumMatric.rpt"
		End Get
		Set 
		End Set
	End Property
	#End Region
	#Region " Strongly-typed Section Properties "
	<Browsable(false),DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property ReportHeaderSection1() As Section
		Get
			Return Me.ReportDefinition.Sections(0)
		End Get
	End Property

	<Browsable(false),DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property PageHeaderSection1() As Section
		Get
			Return Me.ReportDefinition.Sections(1)
		End Get
	End Property

	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),Browsable(false)>  _
	Public ReadOnly Property DetailSection1() As Section
		Get
			Return Me.ReportDefinition.Sections(2)
		End Get
	End Property

	<Browsable(false),DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property DetailSection3() As Section
		Get
			Return Me.ReportDefinition.Sections(3)
		End Get
	End Property

	<Browsable(false),DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property ReportFooterSection2() As Section
		Get
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property

	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),Browsable(false)>  _
	Public ReadOnly Property PageFooterSection1() As Section
		Get
			Return Me.ReportDefinition.Sections(5)
		End Get
	End Property


	#End Region
	
End Class
