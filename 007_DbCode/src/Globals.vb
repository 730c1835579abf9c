''' <summary>
''' Holds the master setup database path; both build configurations use the same value.
''' </summary>
Public Module Globals
#If DEBUG Then
    Public gMasterSetupDb As String = "c:\Raldevia\RaldeviaSetup.mdb"
#Else
    Public gMasterSetupDb As String = "c:\Raldevia\RaldeviaSetup.mdb"
#End If
End Module
