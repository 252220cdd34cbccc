' Exposes a single public Boolean constant, currently True, to other code.
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements

Public Module CompilationFlags
    ''' <summary>
    ''' Const values compile into callers, so rebuild them after changing this.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True

End Module
