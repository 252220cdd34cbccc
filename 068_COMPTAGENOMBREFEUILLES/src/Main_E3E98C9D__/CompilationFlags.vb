' Holds one public Boolean compile-time constant, set to True, for code in this namespace; Option
' Strict On rejects implicit narrowing conversions and late binding.
Option Strict On
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.Activities.Validation
Imports System.Activities.XamlIntegration
Imports System.ComponentModel.DataAnnotations
Imports System.Xml.Serialization

Imports UiPath.Excel
Imports UiPath.Excel.Activities
Imports UiPath.Excel.Activities.API
Imports UiPath.Excel.Activities.API.Models
Imports UiPath.Excel.Activities.Business

Namespace __COMPTAGE_NOMBRE_FEUILLES.Main_E3E98C9D__
Public Module CompilationFlags
  ''' <summary>
  ''' As a Const, its value is compiled into the code that references it, so those callers must be
  ''' rebuilt to see a change.
  ''' </summary>
  Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
End Namespace
