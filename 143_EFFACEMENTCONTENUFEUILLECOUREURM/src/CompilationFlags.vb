''' <summary>
''' Holds a Boolean constant that other code can test to switch behavior.
''' </summary>
Public Module CompilationFlags

    ''' <summary>
    ''' As a Const, its value is fixed at build time, so changing it requires recompiling.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True

End Module
