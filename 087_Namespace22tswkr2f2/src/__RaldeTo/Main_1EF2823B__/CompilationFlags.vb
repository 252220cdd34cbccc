' Defines a single module-level Boolean switch that is fixed at compile time.
Imports Python.Runtime
Imports UiPath.Python


Namespace __RaldeTo.Main_1EF2823B__
Public Module CompilationFlags
    ''' <summary>
    ''' Being Const, its True value is copied into code that references it, so changing it means
    ''' recompiling those callers.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
End Namespace
