' Declares one compile-time Boolean constant, set to True, for other code to check.
Namespace __SolneTor.Main_B6F89214__
Public Module CompilationFlags
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
End Namespace
