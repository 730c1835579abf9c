' Binds the embedded ProdAcct.rpt layout to a typed report class. The engine finds the layout
' through the two resource names, and the Section properties hand out its sections by position.
' Every overridden property returns a constant and ignores assignment, so settings can only change
' by editing this code.
Imports System.ComponentModel
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports.Engine

Public Class ProdAcct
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
			' Bare file name; it must stay in step with FullResourceName, which names the same
			' file with the namespace prefix added.
			Return "ProdAcct.rpt"
		End Get
		Set(value As String)
			'Do nothing
		End Set
	End Property
#End Region

	''' <summary>
	''' Always True, and the empty setter throws away any assigned value, so callers cannot switch
	''' this flag off.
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
            ' The GarvoVia prefix must match the namespace under which the .rpt is embedded; if
            ' the namespace is renamed, change it here too.
            Return "GarvoVia.ProdAcct.rpt"
        End Get
        Set(value As String)
            ' Do nothing
        End Set
    End Property

#Region " Section Properties "
	''' <summary>
	''' Property names do not follow position: each getter reads ReportDefinition.Sections by index,
	''' so adding, removing or reordering sections in the .rpt shifts what every property returns.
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
			' Section10 is the third section (index 2), between Section2 and Section3, so its
			' number says nothing about its place in the layout.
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
	Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections.Item(5)
		End Get
	End Property 
	
	<Browsable(False)> _
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section6() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections.Item(6)
		End Get
	End Property 
	
	<Browsable(False)> _
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section7() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections.Item(7)
		End Get
	End Property 
	
	<Browsable(False)> _
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section11() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Section11 sits at index 8, after Section7 at 7 and before Section8 at 9; together
			' the eleven properties cover indices 0 through 10 with no gaps.
			Return Me.ReportDefinition.Sections.Item(8)
		End Get
	End Property 
	
	<Browsable(False)> _
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section8() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections.Item(9)
		End Get
	End Property 
	
	<Browsable(False)> _
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section9() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Section9 is last at index 10, so the layout needs at least eleven sections for every
			' property here to resolve.
			Return Me.ReportDefinition.Sections.Item(10)
		End Get
	End Property 
#End Region

End Class
