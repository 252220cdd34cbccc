''' <summary>
''' Declares one public Boolean constant set to True, whose value is inlined at compile time into
''' any code that references it.
''' </summary>
Public Module CompilationFlags
    Public Const EnableCurrentDirectoryWrapper = True
End Module
