''' <summary>
''' Exposes one public Boolean constant, fixed at True, readable without any instance.
''' </summary>
Public Module CompilationFlags
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
