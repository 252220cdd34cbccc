Imports System.Linq.Expressions
Imports System.Web
Imports <xmlns:ui="http://schemas.uipath.com/workflow/activities">

''' <summary>
''' Const values compile into callers, so changing this flag takes effect only after rebuilding.
''' </summary>
Public Module CompilationFlags
    ''' <summary>
    ''' Make the project wrap Directory.GetCurrentDirectory() and suggests using it instead of the original one
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
