' Exposes one project-wide Boolean constant, always True, through a public module.
Option Strict On
Option Explicit On
Imports Microsoft.VisualBasic

Public Module CompilationFlags
    ''' <summary>
    ''' As a Const, its value is fixed at compile time.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True


End Module
