''' <summary>
''' Holds one compile-time Boolean constant, set to True; callers embed its value when compiled, so
''' changing it requires rebuilding them.
''' </summary>
Public Module CompilationFlags
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
