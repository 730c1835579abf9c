' Defines plain data holders for email notifications: a notification record shown by its subject,
' and a per-recipient group that carries several package items, each shown by its tracking number.
Imports DbCode.dbCode

Class _NotificationObject

    Public NotificationID As Long
    Public FileName As String
    Public EmailSubject As String

    Sub New()

    End Sub

    Overrides Function ToString() As String
        Return Me.EmailSubject
    End Function
End Class

Public Class _EmailMboxPackageItems

    Public CustomerName As String

    Public EmailTo As String
    Public HTMLBody As String
    ''' <summary>
    ''' Starts as Nothing; callers must assign a list before adding items.
    ''' </summary>
    Public PackageItems As List(Of _EmailMboxPackageItem)

    Overrides Function ToString() As String
        Return Me.EmailTo
    End Function

End Class

Public Class _EmailMboxPackageItem

    Public Carrier As String
    Public TrackingNo As String
    Public Notes As String
    Public Location As String

    Overrides Function ToString() As String
        Return Me.TrackingNo
    End Function
End Class
