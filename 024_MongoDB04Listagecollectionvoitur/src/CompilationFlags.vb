''' <summary>
''' Holds one Boolean switch fixed at compile time, readable project-wide without qualification.
''' </summary>
Public Module CompilationFlags

    ''' <summary>
    ''' As a Const, its value is baked into callers at compile time.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True

End Module
