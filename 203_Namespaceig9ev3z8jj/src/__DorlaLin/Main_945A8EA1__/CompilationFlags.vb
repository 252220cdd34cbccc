' Exposes one Boolean constant flag, fixed to True.
Namespace __DorlaLin.Main_945A8EA1__
Public Module CompilationFlags
    ''' <summary>
    ''' As a Const, referencing code compiles this value in directly.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
End Namespace
