' Declares a public, project-wide Boolean constant, fixed at True at compile time.
Option Strict On
Option Explicit On
Public Module CompilationFlags
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
