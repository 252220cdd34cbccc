' Declares a module holding a single public compile-time Boolean constant set to True.
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Data.SqlClient
Imports System
Imports System.Diagnostics.CodeAnalysis
Imports System.Runtime.CompilerServices
Imports System.Windows.Markup
Public Module CompilationFlags
    ''' <summary>
    ''' As a Const, its value is copied into each referencing assembly at compile time, so changing
    ''' it requires rebuilding those assemblies.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
