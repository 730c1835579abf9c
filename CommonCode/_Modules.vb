''' <summary>
''' Modules the parts import but take nothing from.
''' </summary>
Public Module _Db_ConnectionStringCollectiom
End Module

Public Module _File
End Module

Public Module _Windows
End Module
