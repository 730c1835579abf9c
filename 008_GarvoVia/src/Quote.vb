' Binds the embedded Quote.rpt layout to a typed report class. The engine finds it through the two
' resource names, and five properties return its sections by position. Each override returns a
' constant and ignores assignment.
Imports System.ComponentModel
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports.Engine

Public Class Quote
	Inherits ReportClass
	
	Public Overrides Property ResourceName() As String
		Get
			' Must name the same file as FullResourceName, which only adds the namespace prefix.
			Return "Quote.rpt"
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	Public Overrides Property NewGenerator() As Boolean
		Get
			' Fixed at True; the setter drops any value given.
			Return true
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	Public Overrides Property FullResourceName() As String
		Get
			' The GarvoVia prefix must match the namespace of the embedded .rpt.
			Return "GarvoVia.Quote.rpt"
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	<Browsable(False), _
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Sections(0) uses the collection's default property and reads the same item as
			' Sections.Item(0); here names and indices line up one below each other.
			Return Me.ReportDefinition.Sections(0)
		End Get
	End Property
	
	<Browsable(False), _
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(1)
		End Get
	End Property
	
	<Browsable(False), _
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(2)
		End Get
	End Property
	
	<Browsable(False), _
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(3)
		End Get
	End Property
	
	<Browsable(False), _
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Index 4 is the highest used, so the layout needs at least five sections for every
			' property here to resolve.
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property
End Class
