''' <summary>
''' Const values are compiled into callers, so changing them requires rebuilding.
''' </summary>
Public Module CompilationFlags

    ''' <summary>
    ''' Specifies if current directory wrapper should be enabled.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True

End Module
