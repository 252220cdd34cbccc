''' <summary>
''' Holds one public Boolean constant; callers embed its value at compile time.
''' </summary>
Public Module CompilationFlags
    Public Const EnableCurrentDirectoryWrapper = True
End Module
