''' <summary>
''' Holds setup values as strings: account license numbers, username and password, shipper number
''' and payment type, plus label image type, stock height and width, and the label file path.
''' </summary>
Public Class UPSSetupData
    Public RaldeVia_AccessLicenseNumber As String
    Public RaldeVia_DeveloperLicenseNumber As String
    Public RaldeVia_AccessLicensingOnlyNumber As String
    Public RaldeVia_Username As String
    Public RaldeVia_Password As String
    Public RaldeVia_ShipperNumber As String
    Public RaldeVia_PaymentType As String
    Public LabelImageType As String
    Public LabelStockSize_Height As String
    Public LabelStockSize_Width As String
    Public LabelFilePath As String
End Class
