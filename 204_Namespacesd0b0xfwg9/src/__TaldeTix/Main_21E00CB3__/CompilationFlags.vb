' Defines a compile-time Boolean switch that other code can read.
Namespace __TaldeTix.Main_21E00CB3__
Public Module CompilationFlags
    ''' <summary>
    ''' Constant values are inlined, so other assemblies must recompile to see changes.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
End Namespace
