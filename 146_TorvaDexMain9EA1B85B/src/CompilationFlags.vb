' Declares a module-level Boolean constant, set to True, that turns on the current-directory
' wrapper.
Imports System.Activities.Expressions
Imports System.Linq.Expressions
Imports System.Windows.Markup
Imports UiPath.Studio.ExcelActivity.Exp
Public Module CompilationFlags
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
