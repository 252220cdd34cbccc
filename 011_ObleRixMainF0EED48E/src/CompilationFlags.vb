' Defines one public constant Boolean switch, set to True.
Imports Studio.Generated.TypedDataTable4

Public Module CompilationFlags
    ''' <summary>
    ''' As a Const, its value is fixed when the code that uses it is compiled.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
