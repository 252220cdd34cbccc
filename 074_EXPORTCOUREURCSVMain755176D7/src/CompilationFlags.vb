' Defines one public Boolean constant, set True in both DEBUG and non-DEBUG builds.
Option Strict Off
Option Explicit Off

Public Module CompilationFlags

    '=== Compilation Flags ===
#If Not DEBUG Then
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
#Else
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
#End If

End Module
