''' <summary>
''' Service codes (_baseCarrierService.ServiceABBR) by carrier.
''' </summary>
Public Module _Enums

    ''' <summary>
    ''' These codes are compared against ServiceABBR. Each one is "FEDEX-" followed by a short
    ''' suffix, so the carrier prefix is part of the code itself.
    ''' </summary>
    Public Class FEDEX
        Public Const Ground As String = "FEDEX-GND"
        Public Const CanadaGround As String = "FEDEX-CAGND"
        Public Const FirstOvernight As String = "FEDEX-1ST"
        Public Const Priority As String = "FEDEX-PRI"
        Public Const Standard As String = "FEDEX-STD"
        Public Const SecondDay As String = "FEDEX-2DY"
        Public Const SecondDayAM As String = "FEDEX-2DYAM"
        Public Const Saver As String = "FEDEX-SVR"
        Public Const Intl_First As String = "FEDEX-INTF"
        Public Const Intl_Priority As String = "FEDEX-INTP"
        Public Const Intl_Economy As String = "FEDEX-INTE"
        ''' <summary>
        ''' The freight services use the same prefix pattern, with the transit days in the suffix.
        ''' </summary>
        Public Const Freight_1Day As String = "FEDEX-1DYFRT"
        Public Const Freight_2Day As String = "FEDEX-2DYFRT"
        Public Const Freight_3Day As String = "FEDEX-3DYFRT"
    End Class

End Module

''' <summary>
''' Shared limits (only imported by the drop-off data layer).
''' </summary>
Public Module _Constant

    ''' <summary>
    ''' Declared inside the _Constant module, so callers reach it as _Constant._FieldLimit.
    ''' </summary>
    Public Class _FieldLimit
    End Class

End Module
