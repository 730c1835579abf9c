' Build step of the OleDb stand-in: writes a copy of a System.Data.dll whose System.Data.OleDb types
' are non-public, so that the compiler sees only the stand-in's OleDb types (VB reports BC30560 when
' two referenced assemblies both define System.Data.OleDb.X).
Imports Mono.Cecil

Module HideOleDb

    Function Main(ByVal args() As String) As Integer
        Dim asm As AssemblyDefinition = AssemblyDefinition.ReadAssembly(args(0))
        For Each t As TypeDefinition In asm.MainModule.Types
            If t.Namespace = "System.Data.OleDb" Then t.IsPublic = False
        Next
        Directory.CreateDirectory(Path.GetDirectoryName(Path.GetFullPath(args(1))))
        asm.Write(args(1))
        asm.Dispose()
        Return 0
    End Function

End Module
