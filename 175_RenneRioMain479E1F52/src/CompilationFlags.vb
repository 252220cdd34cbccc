' Holds one Boolean constant that other code can test as a compile-time switch.
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.XML.Linq
Imports UiPath.Shared.Activities
Imports UiPath.Shared.Activities.Utils

Public Module CompilationFlags
    ''' <summary>
    ''' Const values are inlined where used, so changing this requires recompiling the callers.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
