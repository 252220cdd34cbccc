' Declares one public Boolean constant, set to True, shared program-wide through a module.
Imports System.Runtime.CompilerServices

Public Module CompilationFlags
    ''' <summary>
    ''' As a Const, this value is fixed at compile time.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
