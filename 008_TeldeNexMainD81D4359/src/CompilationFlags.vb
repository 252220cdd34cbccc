''' <summary>
''' Holds one public Boolean constant, fixed at True when the code is compiled.
''' </summary>
Public Module CompilationFlags
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
