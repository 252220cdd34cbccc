''' <summary>
''' Holds one public Boolean constant, fixed at True at compile time, visible project-wide.
''' </summary>
Public Module CompilationFlags
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
