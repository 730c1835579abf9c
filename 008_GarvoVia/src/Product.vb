' Binds the embedded Product.rpt layout to a typed report class with thirteen section accessors.
' The engine locates the layout through the resource names, and each Section property returns a
' section by its position. The section names are spread across the order, so a property's number
' does not tell its index. All overrides are constants that ignore assignment.
Imports System.ComponentModel
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports.Engine

Public Class Product
	Inherits ReportClass

#Region " Report ResourceName "
	'The following property specifies the actual report file to be loaded. You
	'may either hard-code the report name directly below, or modify the property
	'to utilize resource strings in order to facilitate localization. (eg. replace the ""
	'with Global.MyResourceName.ReportName if you add a resource containing your
	'report's name to the resources.) Note that only files which are copied to the
	'output folder are available at runtime.
	Public Overrides Property ResourceName() As String
		Get
			' Bare file name; it has to agree with FullResourceName, which adds only the namespace
			' prefix.
			Return "Product.rpt"
		End Get
		Set(value As String)
			'Do nothing
		End Set
	End Property
#End Region

	''' <summary>
	''' Always True; assigning any value is silently discarded.
	''' </summary>
	Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get

        Set(value As Boolean)
            'Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            ' The GarvoVia prefix must match the namespace under which the .rpt is embedded for
            ' the lookup to find it.
            Return "GarvoVia.Product.rpt"
        End Get
        Set(value As String)
            ' Do nothing
        End Set
    End Property

#Region " Section Properties "
	''' <summary>
	''' Getters index ReportDefinition.Sections by position, so reordering or inserting sections in
	''' the .rpt changes which section each property returns.
	''' </summary>
	<Browsable(False)> _
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections.Item(0)
		End Get
	End Property 
	
	<Browsable(False)> _
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections.Item(1)
		End Get
	End Property 
	
	<Browsable(False)> _
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section10() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Section10 is the third section at index 2, ahead of Section3, so names and positions
			' already disagree here.
			Return Me.ReportDefinition.Sections.Item(2)
		End Get
	End Property 
	
	<Browsable(False)> _
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections.Item(3)
		End Get
	End Property 
	
	<Browsable(False)> _
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections.Item(4)
		End Get
	End Property 
	
	<Browsable(False)> _
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section12() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Section12 is index 5, placed between Section4 at 4 and Section5, which is pushed to
			' 6.
			Return Me.ReportDefinition.Sections.Item(5)
		End Get
	End Property 
	
	<Browsable(False)> _
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Section5 is index 6, one past its number because Section12 comes before it.
			Return Me.ReportDefinition.Sections.Item(6)
		End Get
	End Property 
	
	<Browsable(False)> _
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section13() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Section13 sits at index 7, between Section5 and Section6, which moves Section6 to 8.
			Return Me.ReportDefinition.Sections.Item(7)
		End Get
	End Property 
	
	<Browsable(False)> _
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section6() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections.Item(8)
		End Get
	End Property 
	
	<Browsable(False)> _
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section7() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections.Item(9)
		End Get
	End Property 
	
	<Browsable(False)> _
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section11() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Section11 is index 10, so Section8 and Section9 land at 11 and 12, three past their
			' numbers.
			Return Me.ReportDefinition.Sections.Item(10)
		End Get
	End Property 
	
	<Browsable(False)> _
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section8() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections.Item(11)
		End Get
	End Property 
	
	<Browsable(False)> _
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section9() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Section9 is the last of thirteen at index 12; the layout must hold at least thirteen
			' sections for every property to resolve.
			Return Me.ReportDefinition.Sections.Item(12)
		End Get
	End Property 
#End Region

End Class
