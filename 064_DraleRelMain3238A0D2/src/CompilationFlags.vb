''' <summary>
''' Module holding one compile-time Boolean constant, currently True.
''' </summary>
Public Module CompilationFlags
''' <summary>
''' Const values are fixed at compile time, so changing this requires a rebuild.
''' </summary>
Public Const EnableCurrentDirectoryWrapper As Boolean = true
End Module
