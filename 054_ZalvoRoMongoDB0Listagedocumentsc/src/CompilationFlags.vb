' Exposes one project-wide Boolean constant, fixed at True when compiled.
Imports MongoDB.Driver

Public Module CompilationFlags
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
