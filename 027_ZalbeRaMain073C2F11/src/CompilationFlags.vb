' Holds one public Boolean constant, fixed at True, for other code.
Option Strict Off

Public Module CompilationFlags
	''' <summary>
	''' Const values are compiled into referencing code, so changes need rebuilding.
	''' </summary>
	Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
