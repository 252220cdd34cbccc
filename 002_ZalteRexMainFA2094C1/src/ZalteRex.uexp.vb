''' <summary>
''' Defines EnableCurrentDirectoryWrapper only when the NFWrapper compilation constant equals that
''' exact GUID string.
''' </summary>
Public Module CompilationFlags
    #If NFWrapper = "F5869BCF-F3BF-40F4-98F7-A170A9FA84BF"
    ''' <summary>
    ''' Otherwise the constant doesn't exist, so code referencing it won't compile.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper = True
    #End If
End Module
