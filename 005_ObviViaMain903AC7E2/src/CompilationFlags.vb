Option Strict On
Option Explicit On
Option Infer On

''' <summary>
''' Constant is compiled into any code that reads it, so rebuild after changing it.
''' </summary>
Public Module CompilationFlags
    ' Module to centralize all compilation flags for the project.

    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
