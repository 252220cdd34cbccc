' Declares one public compile-time Boolean flag, fixed at True, under strict typing.
Option Strict On : Option Explicit On : Option Infer Off
Imports System.Activities
Imports System.Activities.Statements
Imports System.Activities.Expressions
Imports System.Runtime.CompilerServices
Imports System.Xml.Serialization
Imports Newtonsoft.Json


Public Module CompilationFlags

''' <summary>
''' Being Const, the value is fixed when the code is compiled, so changing it requires rebuilding
''' the code that references it.
''' </summary>
Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
