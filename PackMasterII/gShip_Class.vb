''' <summary>
''' The package the front end opens PackMasterII for: its size (inches), weight (lb), declared value
''' and contents. RegPackItems is a 1-based Collection of PackagingCharges_Class that gets the charges
''' chosen for packing it.
''' </summary>
Public Class gShip_Class
    Public actualWeight As Double
    Public Contents As String = String.Empty
    Public ContentsDesc As String = String.Empty
    Public ContentsID As Long
    Public DecVal As Double
    Public Height As Double
    Public Length As Double
    Public Width As Double
    Public RegPackItems As New Collection
End Class

''' <summary>
''' One charge for packing a package, as the POS rings it: the item (SKU, Department; both empty for
''' fill and labor), Qty at UnitPrice, and ExtPrice, their product in cents.
''' </summary>
Public Class PackagingCharges_Class
    Public Property SKU As String = String.Empty
    Public Property Description As String = String.Empty
    Public Property Department As String = String.Empty
    Public Property Qty As Double
    Public Property UnitPrice As Double
    Public Property ExtPrice As Double
End Class
