' Declares one compile-time Boolean constant, set to True, for other code to read.
Option Strict On
Option Explicit On
Option Infer Off

Namespace __CalvaLia.Main_7E74894E__
Public Module CompilationFlags
    ''' <summary>
    ''' Const values are compiled into callers, so changing this requires recompiling them.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
End Namespace
