Namespace __Python_sample.Main_D67430B8__
''' <summary>
''' Class that holds hidden compilation flags.
''' </summary>
Public Module CompilationFlags
	''' <summary>
	''' Const value is inlined into callers, so changes require recompiling them.
	''' </summary>
	Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module

End Namespace
