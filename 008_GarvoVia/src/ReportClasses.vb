Imports CrystalDecisions.CrystalReports.Engine

' The typed reports that the Cached* factories create (the first commit has their factories only). Their
' layouts (.rpt) are missing like the others'; each names its embedded layout.

Public Class Corder
    Inherits ReportClass

    ''' <summary>
    ''' The layout's file name. The setter discards any value, so every instance reports Corder.rpt.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "Corder.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Always True, and assignments are ignored, as with the other two properties.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' The embedded resource name is "GarvoVia." plus ResourceName. _LocalReport.load_Report finds
    ''' this class by the same prefix and the file name of ReportName without extension, ignoring
    ''' case, so a ReportName of corder.rpt creates a Corder instead of loading a file.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "GarvoVia.Corder.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property
End Class

''' <summary>
''' load_Report picks this class for any ReportName whose file name is FEDEXBatch, in any case and
''' with any extension, such as FedexBatch.rpt.
''' </summary>
Public Class FEDEXBatch
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "FEDEXBatch.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            'Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "GarvoVia.FEDEXBatch.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property
End Class

''' <summary>
''' With Execute_DataSet, Inventory (ReportName's file name without extension) goes to
''' Create_DataSet_GarvoVia_WithEmptyTable together with the ReportDataSource query.
''' </summary>
Public Class Inventory
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "Inventory.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            'Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "GarvoVia.Inventory.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property
End Class

''' <summary>
''' With Execute_ODBC, load_Tables runs Select * From [table] for each table this layout lists in
''' Database.Tables, then hands the filled DataSet to it.
''' </summary>
Public Class LayAwayShipper
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "LayAwayShipper.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            'Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "GarvoVia.LayAwayShipper.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property
End Class

''' <summary>
''' load_Report sets RecordSelectionFormula after creating the instance, so ReportFormula replaces
''' the selection stored in PurchaseOrder.rpt.
''' </summary>
Public Class PurchaseOrder
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "PurchaseOrder.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            'Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "GarvoVia.PurchaseOrder.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property
End Class

''' <summary>
''' A type found under GarvoVia.TicklerList counts only when it derives from ReportClass; otherwise
''' load_Report loads ReportName as a file.
''' </summary>
Public Class TicklerList
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "TicklerList.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            'Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "GarvoVia.TicklerList.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property
End Class

''' <summary>
''' Disposed by show_Report or after a PDF export, the same as a report loaded from a file.
''' </summary>
Public Class TimeClock
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "TimeClock.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            'Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "GarvoVia.TimeClock.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property
End Class

''' <summary>
''' Matched without case, so ZORDER.RPT selects this class. Corder and Zorder differ only in their
''' first letter, and the lookup keeps them apart.
''' </summary>
Public Class Zorder
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "Zorder.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            'Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "GarvoVia.Zorder.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property
End Class
