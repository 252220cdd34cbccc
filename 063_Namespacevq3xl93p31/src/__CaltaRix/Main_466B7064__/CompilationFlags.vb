' Exposes a single public Boolean constant, set to True, as a compile-time switch.
Namespace __CaltaRix.Main_466B7064__
Public Module CompilationFlags
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
End Namespace
