' Holds a single InteropToolbox, created when the module initialises, and exposes it project-wide
' as My.InteropToolbox without a module prefix.
Imports Microsoft.InteropFormTools

Namespace My
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module MyInteropToolbox

        Private _toolbox As New InteropToolbox()

        Public ReadOnly Property InteropToolbox() As InteropToolbox
            Get
                Return _toolbox
            End Get
        End Property
    End Module
End Namespace
