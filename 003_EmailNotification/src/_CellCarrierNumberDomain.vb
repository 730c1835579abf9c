''' <summary>
''' List item pairing a carrier name with its SMS email domain, displayed by name.
''' </summary>
Public Class _CellCarrierNumberDomain

    Public CellCarrier As String
    Public CellNumber As String
    Public CellDomain As String

    Public Overrides Function ToString() As String
        Return CellCarrier
    End Function

End Class
