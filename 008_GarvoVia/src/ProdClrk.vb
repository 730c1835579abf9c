' Binds the embedded ProdClrk.rpt layout to a typed report class. The engine loads the layout
' through the resource names, and the Section properties return its sections by position. Its
' name-to-index mapping matches ProdAcct's exactly. All overrides return constants and ignore
' writes, so any change means editing this file.
Imports System.ComponentModel
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports.Engine

Public Class ProdClrk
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
            ' Short file name; it must name the same file as FullResourceName, which only adds the
            ' namespace prefix.
            Return "ProdClrk.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
#End Region

	''' <summary>
	''' Fixed at True; the setter body is empty, so assigning False has no effect.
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
            ' The GarvoVia prefix has to match the root namespace used to embed the .rpt, or the
            ' lookup fails.
            Return "GarvoVia.ProdClrk.rpt"
        End Get
        Set(value As String)
            ' Do nothing
        End Set
    End Property

#Region " Section Properties "
	''' <summary>
	''' Each getter picks a section by its position in ReportDefinition.Sections, not by name, so
	''' any structural change to the .rpt shifts the results of these properties.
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
			' Section10 returns index 2, the third section, so numeric order and layout order
			' disagree here and in later properties.
			Return Me.ReportDefinition.Sections.Item(2)
		End Get
	End Property 
	
	<Browsable(False)> _
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' From Section3 on, each name is one below its index until Section7: Section3 is 3,
			' Section4 is 4, up to Section7 at 7.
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
			' Section11 takes index 8, pushing Section8 to 9 and Section9 to 10.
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
			' Index 10 is the highest used, so the layout must hold at least eleven sections for
			' this getter to succeed.
			Return Me.ReportDefinition.Sections.Item(10)
		End Get
	End Property 
#End Region

End Class
