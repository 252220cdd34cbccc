' Exposes one public compile-time Boolean constant, fixed at True.
Namespace __JallaDor.Main_8B09BFFA__
Public Module CompilationFlags
    ''' <summary>
    ''' As a Const, its value is built into each caller when that caller compiles.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
End Namespace
