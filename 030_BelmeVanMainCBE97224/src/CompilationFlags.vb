' Enables strict compile checks and holds one fixed boolean switch.
Option Explicit On
Option Infer Off
Option Strict On

Public Module CompilationFlags

    ''' <summary>
    ''' As a Const, changing it requires recompiling its users.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True

End Module
