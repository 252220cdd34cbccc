' Exposes one fixed Boolean switch through a module, currently turned on.
Imports System.Activities.Expressions

Namespace __CalvoLio.Main_728F4E81__
Public Module CompilationFlags
    ''' <summary>
    ''' Const values are built into callers, so changing this requires recompiling them.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
End Namespace
