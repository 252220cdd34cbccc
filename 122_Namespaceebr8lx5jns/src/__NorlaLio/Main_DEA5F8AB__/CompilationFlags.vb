' Holds one compile-time Boolean switch as a module constant.
Namespace __NorlaLio.Main_DEA5F8AB__

Public Module CompilationFlags

    ''' <summary>
    ''' Callers compile in this value, so changing it means rebuilding them.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True

End Module

End Namespace
