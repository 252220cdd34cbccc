' Holds one public compile-time Boolean switch, with warning BC42376 suppressed.
#Disable Warning BC42376
#Disable Warning BC42376
Public Module CompilationFlags

''' <summary>
''' Const values are compiled into each caller, so changes need rebuilding.
''' </summary>
Public Const EnableCurrentDirectoryWrapper As Boolean = True

End Module
