Imports System.ComponentModel
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Typed report class for PaidOut.rpt with five sections; the setters below ignore assigned values.
''' </summary>
Public Class PaidOut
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
			Return "PaidOut.rpt"
		End Get
		Set(value As String)
			'Do nothing
		End Set
	End Property
#End Region

	''' <summary>
	''' Always True; assignments have no effect.
	''' </summary>
	Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get

        Set(value As Boolean)
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Must equal the embedded resource name including the GarvoVia namespace; renaming either side
    ''' without the other breaks report loading.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "GarvoVia.PaidOut.rpt"
        End Get
        Set(value As String)
            ' Do nothing
        End Set
    End Property

#Region " Section Properties "
	''' <summary>
	''' Section1 through Section5 map to positions 0 through 4 in ReportDefinition.Sections; a
	''' change in section order in the .rpt changes what each property returns.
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
	Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections.Item(2)
		End Get
	End Property 
	
	<Browsable(False)> _
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections.Item(3)
		End Get
	End Property 
	
	<Browsable(False)> _
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections.Item(4)
		End Get
	End Property 
#End Region

End Class
