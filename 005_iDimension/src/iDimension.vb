' Wraps a measuring device's SOAP web service in shared module state. init_iDimension points the
' shared proxy at a host and timeout, then polls once through CheckStatus. CheckStatus fetches a
' status object into the shared qvStatus, and every Get function reads only that cached object
' without contacting the device. Callers therefore call CheckStatus (or init_iDimension) before
' reading, and each Get returns False with the device's error message when the last status carried
' one.
Imports iDimension.QubeVuWebService
Imports CommonCode

Public Module iDimension
    Private qubeVuHost As String = "169.254.1.1"
    Private qubeVuHostURL As String = "http://" & qubeVuHost & "/WebServices/QubeVuService"
    Private qubeVuTimeOut As Long = 5000

    ''' <summary>
    ''' Shared proxy and last status reading; init_iDimension replaces both with fresh instances
    ''' before use.
    ''' </summary>
    Public qubeVuService As New QubeVuWebService.QubeVuService
    Public qvStatus As New QubeVuWebService.QVStatus

    Public Function init_iDimension(ByVal ip As String, ByVal tout As String, ByRef err As String) As Boolean
        err = "" 'clear last error description
        qubeVuService = New QubeVuWebService.QubeVuService
        qvStatus = New QubeVuWebService.QVStatus

        ' The service path is fixed; only the host part comes from the caller.
        qubeVuService.Url = "http://" & ip & "/WebServices/QubeVuService"
        ' The timeout string is converted implicitly to a number, so non-numeric text throws here
        ' rather than returning False.
        qubeVuService.Timeout = tout

        'check service 
        Dim resp As String = CheckStatus(err)
        ' An empty result covers both a thrown call and a device-reported error, and err says
        ' which; a blank Status with no error also counts as failure.
        If resp = "" Then Return False
        Return True
    End Function

    Public Function CheckStatus(Optional ByRef err As String = "") As String
        Try 'get status info
            ' On an exception the assignment never happens, so qvStatus keeps the previous
            ' reading, which the Get functions will still see.
            qvStatus = qubeVuService.Status() 'get status into object
        Catch ex As Exception
            err = ex.Message.ToString()
            _MsgBox.ErrorMessageReport(ex, "CheckStatus", "iDimension") 'accept null response so no handling needed
            Return ""
        End Try
        Dim response As String = qvStatus.Status

        ' A device-side failure still returns a status object, so its error text must be checked
        ' in addition to catching exceptions.
        If qvStatus.Error.Message.ToString <> "" Then
            err = qvStatus.Error.Message.ToString
            Return "" 'failed call
        End If
        Return response 'success
    End Function

    Public Function GetDimensions(ByRef length As String, ByRef width As String, ByRef height As String, Optional ByRef err As String = "") As Boolean
        ' Reads the cached status only; no network call is made here or in the other Get
        ' functions.
        If qvStatus.Error.Message.ToString = "" Then
            length = qvStatus.CapturedData.Dimensions.Length
            width = qvStatus.CapturedData.Dimensions.Width
            height = qvStatus.CapturedData.Dimensions.Height
        ElseIf qvStatus.Error.Message.ToString <> "" Then
            err = qvStatus.Error.Message.ToString
            Return False 'failed call
        End If
        Return True 'success
    End Function

    Public Function GetDimensionalUnits(ByRef length As String, ByRef width As String, ByRef height As String, Optional ByRef err As String = "") As Boolean
        If qvStatus.Error.Message.ToString = "" Then
            ' The device reports one unit for all three dimensions, so the same value is copied to
            ' each output.
            length = qvStatus.CapturedData.Dimensions.DimUnit
            width = qvStatus.CapturedData.Dimensions.DimUnit
            height = qvStatus.CapturedData.Dimensions.DimUnit
        ElseIf qvStatus.Error.Message.ToString <> "" Then
            err = qvStatus.Error.Message.ToString
            Return False 'failed call
        End If
        Return True 'success
    End Function

    '	Return the weight in ounces, string is formatted for export.
    Public Function GetWeightInOz(ByRef weight As String, Optional ByRef err As String = "") As Boolean
        If qvStatus.Error.Message.ToString = "" Then
            If qvStatus.CapturedData.Weight > 0 Then
                ' The raw value is divided by 100, e.g. a raw 1250 becomes "12.5"; zero or
                ' negative raw weights give "0".
                weight = qvStatus.CapturedData.Weight / 100
            Else : weight = 0
            End If
        ElseIf qvStatus.Error.Message.ToString <> "" Then
            err = qvStatus.Error.Message.ToString
            Return False 'failed call
        End If
        Return True 'success
    End Function

    '	Return the weight in ounces, string is formatted for export.
    Public Function GetScaleDisplayWeight(ByRef weight As String, Optional ByRef err As String = "") As Boolean
        If qvStatus.Error.Message.ToString = "" Then
            If qvStatus.CapturedData.Weight > 0 Then
                ' The display weight is passed through unchanged, but only when the raw weight is
                ' positive.
                weight = qvStatus.CapturedData.ScaleData.DisplayWeight   'already in ounces
            Else : weight = 0
            End If
        ElseIf qvStatus.Error.Message.ToString <> "" Then
            err = qvStatus.Error.Message.ToString
            Return False 'failed call
        End If
        Return True 'success
    End Function

    Public Function GetScaleWeightUnit(ByRef weight As String, Optional ByRef err As String = "") As Boolean
        If qvStatus.Error.Message.ToString = "" Then
            If qvStatus.CapturedData.Weight > 0 Then
                ' With no positive raw weight the unit is left blank instead of being read.
                weight = qvStatus.CapturedData.ScaleData.WeightUnit.ToString
            Else : weight = ""
            End If
        ElseIf qvStatus.Error.Message.ToString <> "" Then
            err = qvStatus.Error.Message.ToString
            Return False 'failed call
        End If
        Return True 'success
    End Function

    Public Function GetWeight_Raw(ByRef weight As String, Optional ByRef err As String = "") As Boolean
        If qvStatus.Error.Message.ToString = "" Then
            If qvStatus.CapturedData.Weight > 0 Then
                ' Unscaled counterpart of GetWeightInOz, with the same "0" fallback for
                ' non-positive weights.
                weight = qvStatus.CapturedData.Weight
            Else : weight = 0
            End If
        ElseIf qvStatus.Error.Message.ToString <> "" Then
            err = qvStatus.Error.Message.ToString
            Return False 'failed call
        End If
        Return True 'success
    End Function
End Module
