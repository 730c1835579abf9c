''' <summary>
''' Holds plain public fields with no behaviour of their own: account credentials, a test flag,
''' label type, subtype, size, image type and output path, plus a database path, all kept as
''' strings.
''' </summary>
Public Class _EndiciaSetup
    Public RequesterID As String
    Public AccountID As String
    Public PassPhrase As String
    Public PartnerCustomerID As String
    Public PartnerTransactionID As String
    Public Test As String
    Public LabelType As String
    Public LabelSubtype As String
    Public LabelSize As String
    Public LabelFilePath As String
    Public LabelImageType As String

    Public DbPath As String
End Class
''' <summary>
''' Holds the inputs for one postage request, including mail class, shape, quantity, weight in
''' ounces, ship date, destination country, and an optional user-supplied rate.
''' </summary>
Public Class _EndiciaStamps
    Public MailClass As String
    Public MailpieceShape As String
    Public Quantity As Int32
    Public TestPrint As Boolean
    Public WeightOz As Double
    Public ShipDate As Date
    Public ToCountryCode As String
    Public UseUserRate As Boolean
    Public UserRate As Double
End Class
