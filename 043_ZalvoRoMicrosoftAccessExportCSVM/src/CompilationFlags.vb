''' <summary>
''' Exposes one public Boolean constant, set to True, for other code to check.
''' </summary>
Public Module CompilationFlags
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
