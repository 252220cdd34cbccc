' Fixes one build-time switch, EnableCurrentDirectoryWrapper, chosen by whether the
' LEGACY_CURRENT_DIRECTORY_MODE symbol is defined when compiling.
Imports System.Linq.Expressions
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Validation
Imports System.Activities.XamlIntegration
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Xaml
Imports UiPath.Platform.ResourceHandling
Public Module CompilationFlags
        #If LEGACY_CURRENT_DIRECTORY_MODE Then
        ''' <summary>
        ''' Defining LEGACY_CURRENT_DIRECTORY_MODE selects False; otherwise it is True, and changing
        ''' it needs a rebuild.
        ''' </summary>
        Public Const EnableCurrentDirectoryWrapper As Boolean = False
        #Else
        Public Const EnableCurrentDirectoryWrapper As Boolean = True
        #End If
    End Module
