Imports System.Activities.Expressions
Imports System.IO
Imports System.IO.File

''' <summary>
''' Const values are baked into callers, so changing this requires recompiling them.
''' </summary>
Public Module CompilationFlags
    'if True, enables the automatic wrapping of Directory.GetCurrentDirectory calls to handle the Studio/Robot ProjectName folder discrepancy '
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
