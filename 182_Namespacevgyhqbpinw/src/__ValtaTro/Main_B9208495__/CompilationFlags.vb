' Declares a module that holds one public Boolean constant, fixed at True.
Option Strict Off
Option Explicit On

Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.Activities.XamlIntegration
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports UiPath.Excel.Activities.API
Imports UiPath.Excel.Activities.API.Models
Imports UiPath.Excel.Activities
Imports UiPath.Excel
Imports Microsoft.VisualBasic.ApplicationServices

Namespace __ValtaTro.Main_B9208495__
    Public Module CompilationFlags
        ''' <summary>
        ''' As a Const, this value is compiled into each place that reads it, so changing it only
        ''' takes effect after that code is rebuilt.
        ''' </summary>
        Public Const EnableCurrentDirectoryWrapper As Boolean = True
    End Module
End Namespace
