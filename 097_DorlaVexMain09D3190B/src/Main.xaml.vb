''' <summary>
''' Exposes one public Boolean constant, fixed to True at compile time.
''' </summary>
Public Module CompilationFlags
    Public Const EnableCurrentDirectoryWrapper As Boolean = True

End Module
