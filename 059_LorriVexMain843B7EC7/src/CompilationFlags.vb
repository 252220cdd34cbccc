Public Module CompilationFlags
    ''' <summary>
    ''' Const value is inlined into referencing code; changing it requires recompiling them.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True '!!DO NOT REMOVE!! Automatic Code
End Module
