' Holds one compile-time Boolean switch in a module, so other code can read it by name without
' creating any object.
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.Activities.Validation
Imports System.Activities.XamlIntegration
Imports System.Linq.Expressions
Imports System.Net.Mail
Imports System.Windows.Markup
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.CompilerServices

Module CompilationFlags
    ''' <summary>
    ''' As a Const, True is baked into each caller at compile time, so changing it takes a rebuild
    ''' of the code that reads it.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
