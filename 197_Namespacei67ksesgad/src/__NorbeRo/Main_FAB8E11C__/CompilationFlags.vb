' Defines one compile-time Boolean switch that other code can read.
Namespace __NorbeRo.Main_FAB8E11C__
    Public Module CompilationFlags

        ''' <summary>
        ''' As a Const, its value is fixed when the project is compiled.
        ''' </summary>
        Public Const EnableCurrentDirectoryWrapper As Boolean = True

    End Module
End Namespace
