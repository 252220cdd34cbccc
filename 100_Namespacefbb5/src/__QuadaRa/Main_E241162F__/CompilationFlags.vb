' Holds one module-level Boolean constant, set to True, for other code to read.
Option Strict On

Imports System
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.XamlIntegration
Imports System.Net.Mail
Imports System.Xml.Serialization


Namespace __QuadaRa.Main_E241162F__
Public Module CompilationFlags
    ''' <summary>
    ''' As a Const, its value is fixed at compile time, so changing it requires recompiling code
    ''' that reads it.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
End Namespace
