''' <summary>
''' Const values compile into callers, so changes need a full rebuild.
''' </summary>
Module CompilationFlags
'
' This file contains values calculated at compilation-time, and acting as
' compilation flags.
'
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
