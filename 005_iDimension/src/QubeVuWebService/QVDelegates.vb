Imports System.Xml.Serialization

Namespace QubeVuWebService

    ''' <summary>
    ''' Handlers of the Completed events that the XxxAsync methods of QubeVuService and
    ''' ScaleService raise.
    ''' </summary>
    Public Delegate Sub RestartCompletedEventHandler(ByVal sender As Object, ByVal e As RestartCompletedEventArgs)
    Public Delegate Sub StatusCompletedEventHandler(ByVal sender As Object, ByVal e As StatusCompletedEventArgs)
    Public Delegate Sub CaptureCompletedEventHandler(ByVal sender As Object, ByVal e As CaptureCompletedEventArgs)
    Public Delegate Sub CaptureDefinitionListCompletedEventHandler(ByVal sender As Object, ByVal e As CaptureDefinitionListCompletedEventArgs)
    Public Delegate Sub CreateCaptureDefinitionCompletedEventHandler(ByVal sender As Object, ByVal e As CreateCaptureDefinitionCompletedEventArgs)
    Public Delegate Sub GetCaptureDefinitionCompletedEventHandler(ByVal sender As Object, ByVal e As GetCaptureDefinitionCompletedEventArgs)
    Public Delegate Sub DeleteCaptureDefinitionCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteCaptureDefinitionCompletedEventArgs)
    Public Delegate Sub SetZeroCompletedEventHandler(ByVal sender As Object, ByVal e As SetZeroCompletedEventArgs)
    Public Delegate Sub SetZeroHeightCompletedEventHandler(ByVal sender As Object, ByVal e As SetZeroHeightCompletedEventArgs)
    Public Delegate Sub DeviceInfoCompletedEventHandler(ByVal sender As Object, ByVal e As DeviceInfoCompletedEventArgs)
    Public Delegate Sub GetSystemTimeCompletedEventHandler(ByVal sender As Object, ByVal e As GetSystemTimeCompletedEventArgs)
    Public Delegate Sub SetSystemTimeCompletedEventHandler(ByVal sender As Object, ByVal e As SetSystemTimeCompletedEventArgs)
    Public Delegate Sub SetCurrentWeightCompletedEventHandler(ByVal sender As Object, ByVal e As SetCurrentWeightCompletedEventArgs)
    Public Delegate Sub GetCurrentWeightCompletedEventHandler(ByVal sender As Object, ByVal e As GetCurrentWeightCompletedEventArgs)
    Public Delegate Sub ZeroScaleCompletedEventHandler(ByVal sender As Object, ByVal e As ZeroScaleCompletedEventArgs)

    ''' <summary>
    ''' Barcode kinds a capture looks for (BarcodeCapture.BCTypes). The device's list is not in
    ''' these files and nothing here sends or reads one, so only the default stands.
    ''' </summary>
    <XmlType([Namespace]:="http://postea.com/WebServices/QubeVu")>
    Public Enum BCTypeEnum
        None
    End Enum

    ''' <summary>
    ''' Kinds of item a capture gives no dimensions for (CaptureDefinitionDetail.NoDimItems). As
    ''' with BCTypeEnum, only the default stands.
    ''' </summary>
    <XmlType([Namespace]:="http://postea.com/WebServices/QubeVu")>
    Public Enum ItemTypeEnum
        None
    End Enum

End Namespace
