''' <summary>
''' Holds a compile-time Boolean constant, set to True, for other code to read.
''' </summary>
Public Module CompilationFlags
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
