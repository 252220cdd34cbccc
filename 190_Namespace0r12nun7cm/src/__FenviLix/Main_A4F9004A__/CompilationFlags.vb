' Exposes one compile-time Boolean constant, set to True, for other code.
Option Strict On
Option Explicit On
Option Infer On

Namespace __FenviLix.Main_A4F9004A__
    Public Module CompilationFlags
        ''' <summary>
        ''' Being Const, callers get this value baked in when they compile.
        ''' </summary>
        Public Const EnableCurrentDirectoryWrapper As Boolean = True
    End Module
End Namespace
