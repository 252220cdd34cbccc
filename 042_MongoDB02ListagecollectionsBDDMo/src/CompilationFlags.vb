' Declares a public module holding a single compile-time Boolean flag, with strict and explicit
' typing enforced.
Option Strict On
Option Explicit On
Imports System
Imports System.Activities
Imports System.Activities.Statements
Imports System.Activities.Expressions
Imports System.Activities.Validation
Imports System.Activities.XamlIntegration
Imports Microsoft.VisualBasic.Activities
Imports System.Windows.Markup
Imports System.Xaml
Imports System.Collections.Immutable
Imports System.Data.Common
Imports System.Linq.Expressions
Imports System.Net.Mail
Imports MongoDB.Bson
Imports MongoDB.Bson.IO
Imports MongoDB.Driver
Imports MongoDB

Public Module CompilationFlags
  ''' <summary>
  ''' As a Const, this value is embedded into any code that reads it, so changing it requires
  ''' recompiling that code.
  ''' </summary>
  Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
