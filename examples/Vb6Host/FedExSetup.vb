''' <summary>
''' The store's FedEx setup as the front end keeps it; the Gateway's FedEx calls read these members
''' late-bound (FedExWeb.FedEx_Data2XML.Convert_VB6Setup2DotNetObject).
''' </summary>
Public Class FedExSetup
    Public AccountNumber As String = String.Empty
    Public MeterNumber As String = String.Empty
    Public UserKey As String = String.Empty
    Public UserPassword As String = String.Empty
    Public IsTest As Boolean
    Public LabelImageType As String = String.Empty
    Public LabelFilePath As String = String.Empty
    Public PaymentType As String = "SENDER"
End Class
