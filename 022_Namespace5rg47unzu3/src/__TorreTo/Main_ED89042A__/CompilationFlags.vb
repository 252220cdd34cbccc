' Holds one compile-time Boolean switch, set to enabled.
Namespace __TorreTo.Main_ED89042A__
Public Module CompilationFlags
    ''' <summary>
    ''' Being Const, its value is fixed at build time, so changing it needs recompiling.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
End Namespace
