' Declares a compile-time Boolean constant, currently True, that switches on the current-directory
' wrapper.
Option Explicit On
Option Strict On
Option Infer On

Public Module CompilationFlags
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
