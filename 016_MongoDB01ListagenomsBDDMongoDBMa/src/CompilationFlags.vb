' Declares one public compile-time Boolean switch, set to True, for other code to read.
Option Explicit On

Imports System.Linq.Expressions
Imports System.CodeDom
Imports System.Reflection
Imports System.IO.Directory
Imports SC = System.Console
Imports Microsoft.VisualBasic.CompilerServices
Imports Microsoft.VisualBasic.Information
Imports MongoDB.Driver
Imports MongoDB.Bson


Public Module CompilationFlags

    ''' <summary>
    ''' As a Const, callers embed the value at build time, so changing it requires recompiling them.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
