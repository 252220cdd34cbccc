Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.Activities.XamlIntegration
Imports System.Collections.Generic
Imports System.Diagnostics.CodeAnalysis
Imports System.Diagnostics.Contracts
Imports System.Linq
Imports System.Linq.Expressions
Imports System.Net.Mail
Imports System.Resources
Imports System.Runtime.CompilerServices
Imports System.Xml
Imports System.Xml.Serialization
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports UiPath.Core
Imports UiPath.Core.Activities
Imports UiPath.Excel
Imports UiPath.Excel.Activities
Imports UiPath.Excel.Activities.Design.Properties
Imports UiPath.Mail
Imports UiPath.Mail.Activities
Imports UiPath.Mail.Enums
Imports UiPath.Platform.ResourceHandling
Imports UiPath.Shared.Activities
Imports UiPath.Shared.Activities.FileDialogs
Imports UiPath.Shared.Activities.Utilities
Imports UiPath.UIAutomationNext.API.Contracts
Imports UiPath.UIAutomationNext.API.Models
Imports UiPath.UIAutomationNext.Enums
Imports UiPath.Web.Activities

Namespace Global.ZalraVik.Expressions

''' <summary>
''' Maps each VB expression text of the Main workflow to a numbered expression and evaluates it
''' against the workflow's variables. Reference ids return writable locations, and value ids return
''' results.
''' </summary>
Public Class Main_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    ''' <summary>
    ''' Holds the result of the data-context activity lookup as an untyped Object. It starts as
    ''' Nothing, is filled on the first call to the activity-context overload of InvokeExpression,
    ''' and is then handed unchanged to every cache fetch this instance makes.
    ''' </summary>
    Private dataContextActivities As Object
    
    ''' <summary>
    ''' This value is passed unchanged to every data-context lookup and cache call.
    ''' </summary>
    Private forImplementation As Boolean = true
    
    ''' <summary>
    ''' The workflow root this instance serves. It is assigned only in the constructor and is then
    ''' used in four places: the data-context lookup, each cache fetch, each location built for a
    ''' reference id, and each constructor argument list that needs the root.
    ''' </summary>
    Private _rootActivity As System.Activities.Activity
    
    ''' <summary>
    ''' The root is required: every data-context lookup and cache call below uses it.
    ''' </summary>
    Public Sub New(ByVal rootActivity As System.Activities.Activity)
        ' Object's constructor runs first. The guard below then rejects Nothing before the field
        ' is assigned, so no instance is ever left holding a null root.
        MyBase.New
        If (rootActivity Is Nothing) Then
            ' The parameter name is passed so the exception names the missing argument.
            Throw New System.ArgumentNullException("rootActivity")
        End If
        ' This is the only assignment to the field, so the root stays fixed for the life of the
        ' instance.
        Me._rootActivity = rootActivity
    End Sub
    
    ''' <summary>
    ''' Browsable False and EditorBrowsable Never hide this member from property grids and editor
    ''' completion. They have no effect at run time, and every interface member below carries the
    ''' same attributes.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        ' The expression texts matched in CanExecuteExpression are VB syntax.
        Return "VB"
    End Function
    
    ''' <summary>
    ''' Every branch follows the same three steps. It fetches the two-slot cache for this activity
    ''' context, creates the needed context if its slot is still empty, and then either reads a
    ''' value or wraps a getter and setter in a location. The ids 0 to 26 must agree with those
    ''' handed out by CanExecuteExpression.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext) As Object Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' The data-context activities are looked up once from the root and kept for every later
        ' call on this instance.
        If (Me.dataContextActivities Is Nothing) Then
            ' The TypedDataContext0 helper serves every id because this lookup depends only on the
            ' root and the forImplementation flag, not on which variables an expression reads.
            Me.dataContextActivities = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(Me._rootActivity, Me.forImplementation)
        End If
        ' Id 0 is the writable String reference to fluxJSON.
        If (expressionId = 0) Then
            ' The cache holds two contexts per activity context. Slot 0 is the read-write context
            ' used by the reference expressions 0, 2, 5, 7, 9, 11, 14, 16 and 18. Slot 1 is the read-only
            ' context used by the value expressions 1, 3, 4, 6, 8, 10, 12, 13, 15, 17, 19 to 26. The count argument 2
            ' must match the number of slots used.
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            ' A context is built once per slot and reused for later expressions in the same
            ' activity context. The True argument makes it compute its offset from the location
            ' count.
            If (compiledDataContexts(0) Is Nothing) Then
                ' The LocationReference list and the activity context go to the
                ' CompiledDataContext base. With True, this level subtracts the count of 9 stored
                ' by Validate from the list length to find where the nine variables start.
                compiledDataContexts(0) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            ' This method only ever fills slot 0 with a TypedDataContext2, so the cast matches
            ' whatever an earlier reference id stored there for the same activity context.
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2 = DirectCast(compiledDataContexts(0),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2)
            ' A reference expression returns a location with getter and setter delegates rather
            ' than a value, so an activity can assign fluxJSON through it.
            Return dataContext.GetLocation(Of System.String)(AddressOf dataContext.ValueType___Expr0Get, AddressOf dataContext.ValueType___Expr0Set, expressionId, Me._rootActivity, activityContext)
        End If
        ' Id 1 returns the text "Flux JSON : " followed by fluxJSON, typed Object.
        If (expressionId = 1) Then
            ' Value expressions share slot 1, so a read-only context created by one of them serves
            ' all the others.
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            ' A context keeps the offset it computed when it was created. Later value ids in the
            ' same activity context reuse that offset and do not recompute it from their own
            ' location list.
            If (compiledDataContexts(1) Is Nothing) Then
                ' This constructor reads the count stored by
                ' TypedDataContext2_ForReadOnly.Validate, not the one kept by the read-write
                ' class.
                compiledDataContexts(1) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            ' This method only fills slot 1 with TypedDataContext2_ForReadOnly instances, so this
            ' cast matches what was stored.
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = DirectCast(compiledDataContexts(1),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)
            ' A value expression returns the evaluated result itself, not a location.
            Return dataContext.ValueType___Expr1Get()
        End If
        ' Id 2 is the writable JArray reference to tableauPersonne. It shares the slot-0 context
        ' with the other reference ids, so within one activity context a single instance serves
        ' fluxJSON, tableauPersonne, the six field variables and requeteSQL.
        If (expressionId = 2) Then
            ' The count 2 is passed in every branch, read-write or read-only, so both kinds of
            ' context fit in the same array.
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(0) Is Nothing) Then
                compiledDataContexts(0) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2 = DirectCast(compiledDataContexts(0),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2)
            ' Through this location, an activity can store the parsed array in tableauPersonne.
            Return dataContext.GetLocation(Of Newtonsoft.Json.Linq.JArray)(AddressOf dataContext.ValueType___Expr2Get, AddressOf dataContext.ValueType___Expr2Set, expressionId, Me._rootActivity, activityContext)
        End If
        ' Id 3 reads fluxJSON as a plain String value, with no location around it.
        If (expressionId = 3) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = DirectCast(compiledDataContexts(1),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr3Get()
        End If
        ' Id 4 looks up the nom key of the first element of tableauPersonne and returns its text.
        If (expressionId = 4) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = DirectCast(compiledDataContexts(1),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr4Get()
        End If
        ' Id 5 returns a writable location over nom, typed String.
        If (expressionId = 5) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(0) Is Nothing) Then
                compiledDataContexts(0) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2 = DirectCast(compiledDataContexts(0),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2)
            Return dataContext.GetLocation(Of System.String)(AddressOf dataContext.ValueType___Expr5Get, AddressOf dataContext.ValueType___Expr5Set, expressionId, Me._rootActivity, activityContext)
        End If
        ' Id 6 looks up the prenom key of the first array element.
        If (expressionId = 6) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = DirectCast(compiledDataContexts(1),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr6Get()
        End If
        ' Id 7 returns a writable location over prenom.
        If (expressionId = 7) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(0) Is Nothing) Then
                compiledDataContexts(0) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2 = DirectCast(compiledDataContexts(0),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2)
            Return dataContext.GetLocation(Of System.String)(AddressOf dataContext.ValueType___Expr7Get, AddressOf dataContext.ValueType___Expr7Set, expressionId, Me._rootActivity, activityContext)
        End If
        ' Id 8 looks up the age key of the first array element and returns it as text.
        If (expressionId = 8) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = DirectCast(compiledDataContexts(1),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr8Get()
        End If
        ' Id 9 returns a writable location over age, which holds text, not a number.
        If (expressionId = 9) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(0) Is Nothing) Then
                compiledDataContexts(0) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2 = DirectCast(compiledDataContexts(0),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2)
            Return dataContext.GetLocation(Of System.String)(AddressOf dataContext.ValueType___Expr9Get, AddressOf dataContext.ValueType___Expr9Set, expressionId, Me._rootActivity, activityContext)
        End If
        ' Id 10 looks up the genre key of the first array element.
        If (expressionId = 10) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = DirectCast(compiledDataContexts(1),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr10Get()
        End If
        ' Id 11 returns a writable location over genre.
        If (expressionId = 11) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(0) Is Nothing) Then
                compiledDataContexts(0) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2 = DirectCast(compiledDataContexts(0),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2)
            Return dataContext.GetLocation(Of System.String)(AddressOf dataContext.ValueType___Expr11Get, AddressOf dataContext.ValueType___Expr11Set, expressionId, Me._rootActivity, activityContext)
        End If
        ' Id 12 builds the six-line summary from the String variables alone. It reads neither the
        ' JSON array nor fluxJSON.
        If (expressionId = 12) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = DirectCast(compiledDataContexts(1),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr12Get()
        End If
        ' Id 13 looks up the sport_favori key of the first array element.
        If (expressionId = 13) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = DirectCast(compiledDataContexts(1),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr13Get()
        End If
        ' Id 14 returns a writable location over sport_favori.
        If (expressionId = 14) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(0) Is Nothing) Then
                compiledDataContexts(0) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2 = DirectCast(compiledDataContexts(0),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2)
            Return dataContext.GetLocation(Of System.String)(AddressOf dataContext.ValueType___Expr14Get, AddressOf dataContext.ValueType___Expr14Set, expressionId, Me._rootActivity, activityContext)
        End If
        ' Id 15 looks up the sports_pratiques key of the first array element.
        If (expressionId = 15) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = DirectCast(compiledDataContexts(1),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr15Get()
        End If
        ' Id 16 returns a writable location over sports_pratiques.
        If (expressionId = 16) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(0) Is Nothing) Then
                compiledDataContexts(0) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2 = DirectCast(compiledDataContexts(0),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2)
            Return dataContext.GetLocation(Of System.String)(AddressOf dataContext.ValueType___Expr16Get, AddressOf dataContext.ValueType___Expr16Set, expressionId, Me._rootActivity, activityContext)
        End If
        ' Id 17 returns the constant insert statement. It still passes through the cache and the
        ' context like the other value ids, even though it reads no variable.
        If (expressionId = 17) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = DirectCast(compiledDataContexts(1),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr17Get()
        End If
        ' Id 18 returns a writable location over requeteSQL. It shares slot 0 with every other
        ' reference id.
        If (expressionId = 18) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(0) Is Nothing) Then
                compiledDataContexts(0) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2 = DirectCast(compiledDataContexts(0),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2)
            Return dataContext.GetLocation(Of System.String)(AddressOf dataContext.ValueType___Expr18Get, AddressOf dataContext.ValueType___Expr18Set, expressionId, Me._rootActivity, activityContext)
        End If
        ' Id 19 reads requeteSQL as a value. It uses slot 1, so it does not use the context that
        ' id 18 writes through.
        If (expressionId = 19) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = DirectCast(compiledDataContexts(1),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr19Get()
        End If
        ' Id 20 returns the constant confirmation text, typed Object.
        If (expressionId = 20) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = DirectCast(compiledDataContexts(1),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr20Get()
        End If
        ' Ids 21 to 26 read nom, prenom, age, genre, sport_favori and sports_pratiques as plain
        ' String values, in that order. This branch reads nom.
        If (expressionId = 21) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = DirectCast(compiledDataContexts(1),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr21Get()
        End If
        ' Id 22 reads prenom as a value.
        If (expressionId = 22) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = DirectCast(compiledDataContexts(1),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr22Get()
        End If
        ' Id 23 reads age as a value. The result is the stored text, with no conversion.
        If (expressionId = 23) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = DirectCast(compiledDataContexts(1),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr23Get()
        End If
        ' Id 24 reads genre as a value.
        If (expressionId = 24) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = DirectCast(compiledDataContexts(1),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr24Get()
        End If
        ' Id 25 reads sport_favori as a value.
        If (expressionId = 25) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = DirectCast(compiledDataContexts(1),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr25Get()
        End If
        ' Id 26 reads sports_pratiques as a value and is the highest id either overload knows.
        If (expressionId = 26) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me._rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = DirectCast(compiledDataContexts(1),Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr26Get()
        End If
        ' An id outside 0 to 26 yields Nothing rather than an error.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Each call creates a fresh context and drops it afterwards, so nothing is shared between
    ''' calls. The ids 0 to 26 mean the same expressions as in the activity-context overload.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location)) As Object Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' This overload receives resolved locations and no activity context. It builds a new data
        ' context on every call and uses no cache.
        If (expressionId = 0) Then
            ' With True, the context subtracts the stored expected count from locations.Count.
            ' Once Validate has stored 9, a list of 9 locations gives offset 0, and fluxJSON is
            ' read from index 0.
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2 = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locations, true)
            ' Unlike the cached overload, this GetLocation call receives only the getter and
            ' setter delegates, with no id, root or activity context.
            Return dataContext.GetLocation(Of System.String)(AddressOf dataContext.ValueType___Expr0Get, AddressOf dataContext.ValueType___Expr0Set)
        End If
        If (expressionId = 1) Then
            ' Value ids build the read-only context, which has no setters, so they can only return
            ' a result.
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr1Get()
        End If
        If (expressionId = 2) Then
            ' Id 2 yields a JArray location over tableauPersonne, built the same way as the String
            ' locations.
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2 = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of Newtonsoft.Json.Linq.JArray)(AddressOf dataContext.ValueType___Expr2Get, AddressOf dataContext.ValueType___Expr2Set)
        End If
        If (expressionId = 3) Then
            ' Id 3 returns fluxJSON itself, not a location.
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr3Get()
        End If
        If (expressionId = 4) Then
            ' This lookup raises the same errors as in the cached overload when the array is
            ' missing or empty or the key is absent, and nothing here catches them.
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr4Get()
        End If
        If (expressionId = 5) Then
            ' Id 5 yields a writable location over nom in a context built for this call only.
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2 = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of System.String)(AddressOf dataContext.ValueType___Expr5Get, AddressOf dataContext.ValueType___Expr5Set)
        End If
        If (expressionId = 6) Then
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr6Get()
        End If
        If (expressionId = 7) Then
            ' Id 7 yields a writable location over prenom.
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2 = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of System.String)(AddressOf dataContext.ValueType___Expr7Get, AddressOf dataContext.ValueType___Expr7Set)
        End If
        If (expressionId = 8) Then
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr8Get()
        End If
        If (expressionId = 9) Then
            ' Id 9 yields a writable location over age.
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2 = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of System.String)(AddressOf dataContext.ValueType___Expr9Get, AddressOf dataContext.ValueType___Expr9Set)
        End If
        If (expressionId = 10) Then
            ' Id 10 looks up genre in the first array element.
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr10Get()
        End If
        If (expressionId = 11) Then
            ' Id 11 yields a writable location over genre.
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2 = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of System.String)(AddressOf dataContext.ValueType___Expr11Get, AddressOf dataContext.ValueType___Expr11Set)
        End If
        If (expressionId = 12) Then
            ' Id 12 concatenates the six labelled lines exactly as the cached overload does.
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr12Get()
        End If
        ' An unknown id yields Nothing here as well.
        If (expressionId = 13) Then
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr13Get()
        End If
        If (expressionId = 14) Then
            ' Id 14 yields a writable location over sport_favori.
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2 = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of System.String)(AddressOf dataContext.ValueType___Expr14Get, AddressOf dataContext.ValueType___Expr14Set)
        End If
        If (expressionId = 15) Then
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr15Get()
        End If
        If (expressionId = 16) Then
            ' Id 16 yields a writable location over sports_pratiques.
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2 = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of System.String)(AddressOf dataContext.ValueType___Expr16Get, AddressOf dataContext.ValueType___Expr16Set)
        End If
        If (expressionId = 17) Then
            ' Id 17 returns the constant query text.
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr17Get()
        End If
        If (expressionId = 18) Then
            ' Id 18 yields a writable location over requeteSQL.
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2 = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of System.String)(AddressOf dataContext.ValueType___Expr18Get, AddressOf dataContext.ValueType___Expr18Set)
        End If
        If (expressionId = 19) Then
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr19Get()
        End If
        If (expressionId = 20) Then
            ' Id 20 returns the constant confirmation text.
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr20Get()
        End If
        If (expressionId = 21) Then
            ' Ids 21 to 26 return the six field variables as values. This branch returns nom.
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr21Get()
        End If
        If (expressionId = 22) Then
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr22Get()
        End If
        If (expressionId = 23) Then
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr23Get()
        End If
        If (expressionId = 24) Then
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr24Get()
        End If
        If (expressionId = 25) Then
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr25Get()
        End If
        If (expressionId = 26) Then
            ' Id 26 returns sports_pratiques, which is the last id handled.
            Dim dataContext As Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr26Get()
        End If
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Each candidate tests isReference, then the type, then the text, and calls Validate only
    ''' after those three pass, because AndAlso stops at the first False. A class's Validate, and so
    ''' its shared expected count, is therefore only reached once an expression has already matched
    ''' on the first three tests.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    Public Function CanExecuteExpression(ByVal type As Global.System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' An expression is matched by its exact text, the requested type and whether a reference
        ' is wanted. Any change to the text in the workflow, even in spacing, stops the match. The
        ' ids assigned here must stay in step with both InvokeExpression overloads and
        ' GetExpressionTreeForExpression.
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(System.String)) AndAlso ((expressionText = "fluxJSON")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))  Then
            ' A match is final. The method returns at once, so later candidates are never tried.
            expressionId = 0
            Return true
        End If
        ' The requested type must be Object. The same text requested as String would not match.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(Object)) AndAlso ((expressionText = """Flux JSON : "" + fluxJSON")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))  Then
            ' As in every candidate, the 0 offset handed to Validate is replaced, because
            ' validateLocationCount is True and Validate then derives the offset as
            ' locations.Count minus 9.
            expressionId = 1
            Return true
        End If
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(Newtonsoft.Json.Linq.JArray)) AndAlso ((expressionText = "tableauPersonne")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))  Then
            ' Is compares Type objects exactly, so tableauPersonne matches only when JArray itself
            ' is requested. A request for a base type such as JToken does not match.
            expressionId = 2
            Return true
        End If
        ' The text "fluxJSON" maps to id 0 when a reference is requested and to id 3 when a value
        ' is requested. Only isReference tells the two apart.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.String)) AndAlso ((expressionText = "fluxJSON")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))  Then
            ' Value id 3 goes through the read-only Validate, while reference id 0 used the
            ' read-write one. Each of the two classes keeps its own shared expected count.
            expressionId = 3
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.String)) AndAlso ((expressionText = "tableauPersonne(0)(""nom"").ToString")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))  Then
            ' The doubled quotes inside the VB literal stand for single quote characters, so the
            ' compared text contains the key nom between plain double quotes.
            expressionId = 4
            Return true
        End If
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(System.String)) AndAlso ((expressionText = "nom")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))  Then
            ' The same text nom also maps to value id 21 further down. Only isReference decides
            ' between them.
            expressionId = 5
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.String)) AndAlso ((expressionText = "tableauPersonne(0)(""prenom"").ToString")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))  Then
            ' Value id 6 holds the prenom lookup, and its counterpart reference id 7 follows.
            expressionId = 6
            Return true
        End If
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(System.String)) AndAlso ((expressionText = "prenom")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))  Then
            ' Reference id 7 pairs with value id 22 for the same text prenom.
            expressionId = 7
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.String)) AndAlso ((expressionText = "tableauPersonne(0)(""age"").ToString")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))  Then
            ' Value id 8 holds the age lookup, typed String even though JSON ages are often
            ' numbers.
            expressionId = 8
            Return true
        End If
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(System.String)) AndAlso ((expressionText = "age")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))  Then
            ' Reference id 9 pairs with value id 23 for the text age.
            expressionId = 9
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.String)) AndAlso ((expressionText = "tableauPersonne(0)(""genre"").ToString")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))  Then
            ' Value id 10 holds the genre lookup.
            expressionId = 10
            Return true
        End If
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(System.String)) AndAlso ((expressionText = "genre")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))  Then
            ' Reference id 11 pairs with value id 24 for the text genre.
            expressionId = 11
            Return true
        End If
        ' This text must match the workflow character for character, including the accented
        ' "Prénom" and the spaces around each colon.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Object)) AndAlso ((expressionText = """Nom : "" + nom + VbCrLf + ""Prénom : "" + prenom + VbCrLf + ""Age : "" + age + VbCrLf + ""Genre : "" + genre + VbCrLf + ""Sport favori : "" + sport_favori + VbCrLf + ""Sports pratiqués : "" + sports_pratiques")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))  Then
            ' Id 12 is typed Object, so a String request for the same text falls through to -1.
            expressionId = 12
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.String)) AndAlso ((expressionText = "tableauPersonne(0)(""sport_favori"").ToString")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))  Then
            ' Value id 13 holds the sport_favori lookup.
            expressionId = 13
            Return true
        End If
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(System.String)) AndAlso ((expressionText = "sport_favori")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))  Then
            ' Reference id 14 pairs with value id 25 for the text sport_favori.
            expressionId = 14
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.String)) AndAlso ((expressionText = "tableauPersonne(0)(""sports_pratiques"").ToString")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))  Then
            ' Value id 15 holds the sports_pratiques lookup.
            expressionId = 15
            Return true
        End If
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(System.String)) AndAlso ((expressionText = "sports_pratiques")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))  Then
            ' Reference id 16 pairs with value id 26 for the text sports_pratiques.
            expressionId = 16
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.String)) AndAlso ((expressionText = """insert into personnes (nom, prenom, age, genre, sport_favori, sports_pratiques) values (?, ?, ?, ?, ?, ?)""")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))  Then
            ' The expected text includes its own enclosing quotes, so expressionText must begin
            ' and end with a double quote character.
            expressionId = 17
            Return true
        End If
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(System.String)) AndAlso ((expressionText = "requeteSQL")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))  Then
            ' requeteSQL maps to id 18 when a reference is requested and to id 19 when a value is.
            expressionId = 18
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.String)) AndAlso ((expressionText = "requeteSQL")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))  Then
            ' Value id 19 reads back the query text that reference id 18 lets an activity store.
            expressionId = 19
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Object)) AndAlso ((expressionText = """Ajout enregistrement réalisé""")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))  Then
            ' Like ids 1 and 12, the confirmation text matches only when Object is requested.
            expressionId = 20
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.String)) AndAlso ((expressionText = "nom")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))  Then
            ' The six value candidates that follow repeat the texts of the reference ids, with
            ' isReference False and type String.
            expressionId = 21
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.String)) AndAlso ((expressionText = "prenom")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))  Then
            ' prenom as a value gets id 22.
            expressionId = 22
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.String)) AndAlso ((expressionText = "age")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))  Then
            ' age as a value gets id 23.
            expressionId = 23
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.String)) AndAlso ((expressionText = "genre")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))  Then
            ' genre as a value gets id 24.
            expressionId = 24
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.String)) AndAlso ((expressionText = "sport_favori")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))  Then
            ' sport_favori as a value gets id 25.
            expressionId = 25
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.String)) AndAlso ((expressionText = "sports_pratiques")  _
                    AndAlso Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))  Then
            ' sports_pratiques as a value gets id 26, the last id assigned.
            expressionId = 26
            Return true
        End If
        ' When nothing matches, the id is set to -1 and False is returned.
        expressionId = -1
        ' Neither InvokeExpression overload has a branch for -1, so passing the id on anyway
        ' yields Nothing.
        Return false
    End Function
    
    ''' <summary>
    ''' The id is not consulted, so every id, known or unknown, gets the same answer.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As Global.System.Collections.Generic.IList(Of Global.System.String) Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        ' Every id gets an empty list, so no expression declares required location names.
        Dim result As Global.System.Collections.Generic.IList(Of Global.System.String) = New Global.System.Collections.Generic.List(Of Global.System.String)
        ' A new list is built on each call, so a caller that adds to it changes nothing shared.
        Return result
    End Function
    
    ''' <summary>
    ''' Reference ids use the read-write class and value ids the read-only class, mirroring the
    ''' choice made in both InvokeExpression overloads.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference)) As Global.System.Linq.Expressions.Expression Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' Here the context is built from references only, with no offset computed, and returns the
        ' expression tree rewritten against those references. An unknown id falls through to
        ' Nothing.
        If (expressionId = 0) Then
            ' The tree for id 0 is a lambda reading fluxJSON through the read-write property.
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)).__Expr0GetTree
        End If
        If (expressionId = 1) Then
            ' The tree for id 1 is the Object-typed concatenation.
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr1GetTree
        End If
        If (expressionId = 2) Then
            ' The tree for id 2 is typed JArray.
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)).__Expr2GetTree
        End If
        If (expressionId = 3) Then
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr3GetTree
        End If
        If (expressionId = 4) Then
            ' The trees for the JSON lookup ids contain the same indexing chain as their
            ' evaluating methods.
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr4GetTree
        End If
        If (expressionId = 5) Then
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)).__Expr5GetTree
        End If
        If (expressionId = 6) Then
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr6GetTree
        End If
        If (expressionId = 7) Then
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)).__Expr7GetTree
        End If
        If (expressionId = 8) Then
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr8GetTree
        End If
        If (expressionId = 9) Then
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)).__Expr9GetTree
        End If
        If (expressionId = 10) Then
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr10GetTree
        End If
        If (expressionId = 11) Then
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)).__Expr11GetTree
        End If
        If (expressionId = 12) Then
            ' The tree for id 12 builds the six-line summary text.
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr12GetTree
        End If
        If (expressionId = 13) Then
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr13GetTree
        End If
        If (expressionId = 14) Then
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)).__Expr14GetTree
        End If
        If (expressionId = 15) Then
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr15GetTree
        End If
        If (expressionId = 16) Then
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)).__Expr16GetTree
        End If
        If (expressionId = 17) Then
            ' The tree for id 17 holds only the constant query text.
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr17GetTree
        End If
        If (expressionId = 18) Then
            ' The tree for id 18 reads requeteSQL through the read-write class.
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)).__Expr18GetTree
        End If
        If (expressionId = 19) Then
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr19GetTree
        End If
        If (expressionId = 20) Then
            ' The tree for id 20 holds only the constant confirmation text.
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr20GetTree
        End If
        If (expressionId = 21) Then
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr21GetTree
        End If
        If (expressionId = 22) Then
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr22GetTree
        End If
        If (expressionId = 23) Then
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr23GetTree
        End If
        If (expressionId = 24) Then
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr24GetTree
        End If
        If (expressionId = 25) Then
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr25GetTree
        End If
        If (expressionId = 26) Then
            ' The tree for id 26 is the last one. Any higher id returns Nothing below.
            Return (New Global.ZalraVik.Expressions.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr26GetTree
        End If
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Bottom of the chain. It holds no variables; it keeps an offset and wraps the
    ''' CompiledDataContext helpers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0
        Inherits Global.System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' This level's copy of the variable offset. It is set only through SetLocationsOffset and
        ''' stays 0 when the references-only constructor is used.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' The field is Shared, so one value serves every instance of this class. Validate writes
        ''' it and the constructors read it.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' TypedDataContext1 is the only caller and passes False in both constructors, so on that
        ''' path the branch below does not run.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                ' If the branch did run, the count of 0 stored by Validate would make the offset
                ' equal locations.Count.
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the same as above for resolved Location values, and the base class receives only
        ''' the list.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' This constructor serves expression-tree building. Only references are supplied, and no
        ''' offset is computed.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            ' The result is returned as Object and stored untyped by InvokeExpression.
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            ' The count 2 that InvokeExpression passes reaches the base call unchanged.
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' This is the end of the read-write offset chain. The value is stored here and passed no
        ''' further.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' TypedDataContext1 calls this with validateLocationCount False, so the list contents are
        ''' never examined at this level and the result is True.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            ' This level maps no variables, so its expected count is 0.
            Main_Expressions.Main_Expressions_TypedDataContext0.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Bottom of the read-only chain, parallel to TypedDataContext0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits Global.System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' This is separate from the read-write chain's field, and the two chains never share an
        ''' offset.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' This class's Validate writes this field and its constructors read it, independently of
        ''' TypedDataContext0's count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' TypedDataContext1_ForReadOnly calls this with False, so the offset arrives later through
        ''' SetLocationsOffset.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' The Location-list form is used by the uncached InvokeExpression path for value ids.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' On the tree-building path the offset keeps its default value.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' InvokeExpression looks up the data-context activities through TypedDataContext0 instead.
        ''' This copy makes the same base call.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' The body is the same base cache call as in the read-write chain.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' This is the end of the read-only offset chain.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' TypedDataContext1_ForReadOnly calls this with validateLocationCount False, so it returns
        ''' True once the count is stored.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            ' This level has no variables, so its expected count is 0.
            Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' This level has no variables of its own. Its Validate sets expectedLocationsCount to 0 and
    ''' forwards to TypedDataContext0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions_TypedDataContext0
        
        ''' <summary>
        ''' The field is private to this level, so TypedDataContext2's field of the same name is a
        ''' separate field. SetLocationsOffset copies the value into each one.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Like every level, this one keeps its own shared count, and it is only ever set to 0.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False stops level 0 from computing its own offset, and the value arrives later
            ' through SetLocationsOffset.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' TypedDataContext2 passes False, so this branch is skipped on that path. If it
                ' ran, the stored 0 would set the offset to the full count.
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            ' The same False passes down for the Location-list form.
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Tree-building path: only references, no offset.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base helper with the same signature. Code that names TypedDataContext1
        ''' gets this version, which makes the same base call.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Overloads with the base's exact signature hides the base method instead of overriding
        ''' it. A call through a TypedDataContext0-typed reference would therefore run only level
        ''' 0's version.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' Passing the value down keeps level 0's field equal to this level's.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' TypedDataContext2.Validate calls this with validateLocationCount False, so the count
        ''' check is skipped and the offset passes through unchanged.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            ' The count is reset to 0 on every call, even though this level reads no slots.
            Main_Expressions.Main_Expressions_TypedDataContext1.expectedLocationsCount = 0
            ' The offset is forwarded unchanged, and validateLocationCount False keeps
            ' TypedDataContext0 from checking the count again.
            Return Main_Expressions.Main_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' This level of the read-only chain has no variables of its own and only forwards the offset
    ''' and Validate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions_TypedDataContext0_ForReadOnly
        
        ''' <summary>
        ''' This field is separate from the read-write TypedDataContext1's offset.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' This count is only ever set to 0.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False here means only the top read-only level computes the offset.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' TypedDataContext2_ForReadOnly passes False, so this branch is skipped on that
                ' path.
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            ' The same False passes down for resolved locations.
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Shadows the level-0 helper, and the body makes the same base call.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Like the read-write chain, this hides rather than overrides the base method.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' Passing the value down keeps the level-0 read-only field equal to this level's.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' TypedDataContext2_ForReadOnly calls this with validateLocationCount False.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            ' This level reads no slots, so its count is 0.
            Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 0
            ' The offset passes down unchanged, with the count check switched off.
            Return Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-write view of the nine workflow variables fluxJSON, nom, prenom, age, genre,
    ''' tableauPersonne, sport_favori, sports_pratiques and requeteSQL. It serves the reference expressions, which return locations that can be
    ''' written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1
        
        ''' <summary>
        ''' This is the base of every index in the properties below: slot n is read at n plus this
        ''' value.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Validate sets this to 9. Until Validate has run for this class, it holds 0.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' The cached InvokeExpression path uses this constructor with the reference list and
        ''' activity context.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' The base constructors receive False so that only this level computes the offset.
            ' SetLocationsOffset then passes the same value down the chain.
            MyBase.New(locations, activityContext, false)
            ' For example, 12 references give an offset of 12 minus 9, which is 3. fluxJSON is
            ' then read at index 3 and requeteSQL at index 11.
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' The uncached InvokeExpression overload uses this form, with the same offset arithmetic
        ''' over a Location list.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' GetExpressionTreeForExpression uses this form, and the offset is not computed on this
        ''' path.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' The index is 0 plus the offset. Each property's index must match the slot that Validate
        ''' checks for the same name.
        ''' </summary>
        Protected Property fluxJSON() As Global.System.String
            Get
                ' fluxJSON is slot 0, so with offset 3 it reads index 3. A location holding
                ' Nothing gives Nothing.
                Return CType(MyBase.GetVariableValue((0 + Me.locationsOffset)),Global.System.String)
            End Get
            Set
                ' The setter writes the same index the getter reads, 0 plus the offset.
                Me.SetVariableValue((0 + Me.locationsOffset), value)
            End Set
        End Property
        
        Protected Property nom() As Global.System.String
            Get
                ' nom is slot 1, so with offset 3 it reads index 4.
                Return CType(MyBase.GetVariableValue((1 + Me.locationsOffset)),Global.System.String)
            End Get
            Set
                ' The setter targets 1 plus the offset, matching the getter.
                Me.SetVariableValue((1 + Me.locationsOffset), value)
            End Set
        End Property
        
        Protected Property prenom() As Global.System.String
            Get
                ' prenom is slot 2, index 5 when the offset is 3.
                Return CType(MyBase.GetVariableValue((2 + Me.locationsOffset)),Global.System.String)
            End Get
            Set
                Me.SetVariableValue((2 + Me.locationsOffset), value)
            End Set
        End Property
        
        Protected Property age() As Global.System.String
            Get
                ' age is slot 3 and holds text, so a numeric age passes through this context as a
                ' String.
                Return CType(MyBase.GetVariableValue((3 + Me.locationsOffset)),Global.System.String)
            End Get
            Set
                Me.SetVariableValue((3 + Me.locationsOffset), value)
            End Set
        End Property
        
        Protected Property genre() As Global.System.String
            Get
                ' genre is slot 4.
                Return CType(MyBase.GetVariableValue((4 + Me.locationsOffset)),Global.System.String)
            End Get
            Set
                Me.SetVariableValue((4 + Me.locationsOffset), value)
            End Set
        End Property
        
        Protected Property tableauPersonne() As Global.Newtonsoft.Json.Linq.JArray
            Get
                ' JArray sits at slot 5. A variable of any other type there is rejected by
                ' Validate, so this cast only sees a JArray or Nothing.
                Return CType(MyBase.GetVariableValue((5 + Me.locationsOffset)),Global.Newtonsoft.Json.Linq.JArray)
            End Get
            Set
                Me.SetVariableValue((5 + Me.locationsOffset), value)
            End Set
        End Property
        
        Protected Property sport_favori() As Global.System.String
            Get
                ' sport_favori is slot 6.
                Return CType(MyBase.GetVariableValue((6 + Me.locationsOffset)),Global.System.String)
            End Get
            Set
                Me.SetVariableValue((6 + Me.locationsOffset), value)
            End Set
        End Property
        
        Protected Property sports_pratiques() As Global.System.String
            Get
                ' sports_pratiques is slot 7.
                Return CType(MyBase.GetVariableValue((7 + Me.locationsOffset)),Global.System.String)
            End Get
            Set
                Me.SetVariableValue((7 + Me.locationsOffset), value)
            End Set
        End Property
        
        Protected Property requeteSQL() As Global.System.String
            Get
                ' requeteSQL is the last slot, 8. When the offset came from the count, offset plus
                ' 8 equals locations.Count minus 1, the final index.
                Return CType(MyBase.GetVariableValue((8 + Me.locationsOffset)),Global.System.String)
            End Get
            Set
                Me.SetVariableValue((8 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' InvokeExpression calls this helper for reference ids. The body is the same base call as
        ''' at the lower levels.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Each level keeps its own private locationsOffset, so the value has to reach MyBase
        ''' explicitly. Without this call the lower levels would keep 0.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' The tree for reference id 0 is a lambda reading fluxJSON. It is passed to
        ''' RewriteExpressionTree from the base class, and whatever that produces is returned.
        ''' </summary>
        Friend Function __Expr0GetTree() As Global.System.Linq.Expressions.Expression
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = function() Me.fluxJSON
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr0Get() As Global.System.String
            ' This is a plain read with no refresh. Callers outside this class use
            ' ValueType___Expr0Get, which refreshes first.
            Return Me.fluxJSON
        End Function
        
        ''' <summary>
        ''' This is the getter delegate handed to GetLocation for id 0.
        ''' </summary>
        Public Function ValueType___Expr0Get() As Global.System.String
            ' GetValueTypeValues runs before the read so the property sees the current values.
            MyBase.GetValueTypeValues()
            Return Me.__Expr0Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Sub __Expr0Set(ByVal value As Global.System.String)
            ' The assignment goes through the property, which writes slot 0 plus the offset.
            Me.fluxJSON = value
        End Sub
        
        ''' <summary>
        ''' This is the setter delegate handed to GetLocation for id 0.
        ''' </summary>
        Public Sub ValueType___Expr0Set(ByVal value As Global.System.String)
            ' The values are loaded before the assignment and written back afterwards by
            ' SetValueTypeValues, in that order. This is how the new value reaches the location.
            MyBase.GetValueTypeValues()
            Me.__Expr0Set(value)
            MyBase.SetValueTypeValues()
        End Sub
        
        ''' <summary>
        ''' The lambda is typed Func(Of JArray), so the tree's result type matches the JArray
        ''' location for id 2.
        ''' </summary>
        Friend Function __Expr2GetTree() As Global.System.Linq.Expressions.Expression
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of Newtonsoft.Json.Linq.JArray)) = function() Me.tableauPersonne
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr2Get() As Global.Newtonsoft.Json.Linq.JArray
            ' This reads slot 5 without a refresh.
            Return Me.tableauPersonne
        End Function
        
        ''' <summary>
        ''' This is the getter delegate behind the tableauPersonne location.
        ''' </summary>
        Public Function ValueType___Expr2Get() As Global.Newtonsoft.Json.Linq.JArray
            MyBase.GetValueTypeValues()
            Return Me.__Expr2Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Sub __Expr2Set(ByVal value As Global.Newtonsoft.Json.Linq.JArray)
            ' The JArray is stored through the property into slot 5 plus the offset.
            Me.tableauPersonne = value
        End Sub
        
        Public Sub ValueType___Expr2Set(ByVal value As Global.Newtonsoft.Json.Linq.JArray)
            ' The same load, assign and write-back order applies to tableauPersonne.
            MyBase.GetValueTypeValues()
            Me.__Expr2Set(value)
            MyBase.SetValueTypeValues()
        End Sub
        
        ''' <summary>
        ''' Ids 5, 7, 9, 11, 14, 16 and 18 follow the same pattern as id 0: a tree, a plain get, a
        ''' refreshing get and a refresh-assign-write-back set. Only the property differs.
        ''' </summary>
        Friend Function __Expr5GetTree() As Global.System.Linq.Expressions.Expression
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = function() Me.nom
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr5Get() As Global.System.String
            Return Me.nom
        End Function
        
        ''' <summary>
        ''' This is the getter delegate for the nom location.
        ''' </summary>
        Public Function ValueType___Expr5Get() As Global.System.String
            MyBase.GetValueTypeValues()
            Return Me.__Expr5Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Sub __Expr5Set(ByVal value As Global.System.String)
            Me.nom = value
        End Sub
        
        ''' <summary>
        ''' For id 5, the new value lands in nom at slot 1 plus the offset before SetValueTypeValues
        ''' runs.
        ''' </summary>
        Public Sub ValueType___Expr5Set(ByVal value As Global.System.String)
            MyBase.GetValueTypeValues()
            Me.__Expr5Set(value)
            MyBase.SetValueTypeValues()
        End Sub
        
        Friend Function __Expr7GetTree() As Global.System.Linq.Expressions.Expression
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = function() Me.prenom
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr7Get() As Global.System.String
            Return Me.prenom
        End Function
        
        ''' <summary>
        ''' This is the getter delegate for the prenom location.
        ''' </summary>
        Public Function ValueType___Expr7Get() As Global.System.String
            MyBase.GetValueTypeValues()
            Return Me.__Expr7Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Sub __Expr7Set(ByVal value As Global.System.String)
            Me.prenom = value
        End Sub
        
        ''' <summary>
        ''' For id 7, the value is written into prenom at slot 2 plus the offset.
        ''' </summary>
        Public Sub ValueType___Expr7Set(ByVal value As Global.System.String)
            MyBase.GetValueTypeValues()
            Me.__Expr7Set(value)
            MyBase.SetValueTypeValues()
        End Sub
        
        Friend Function __Expr9GetTree() As Global.System.Linq.Expressions.Expression
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = function() Me.age
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr9Get() As Global.System.String
            Return Me.age
        End Function
        
        ''' <summary>
        ''' This is the getter delegate for the age location.
        ''' </summary>
        Public Function ValueType___Expr9Get() As Global.System.String
            MyBase.GetValueTypeValues()
            Return Me.__Expr9Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Sub __Expr9Set(ByVal value As Global.System.String)
            Me.age = value
        End Sub
        
        ''' <summary>
        ''' For id 9, the value is written into age at slot 3 plus the offset.
        ''' </summary>
        Public Sub ValueType___Expr9Set(ByVal value As Global.System.String)
            MyBase.GetValueTypeValues()
            Me.__Expr9Set(value)
            MyBase.SetValueTypeValues()
        End Sub
        
        Friend Function __Expr11GetTree() As Global.System.Linq.Expressions.Expression
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = function() Me.genre
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr11Get() As Global.System.String
            Return Me.genre
        End Function
        
        ''' <summary>
        ''' This is the getter delegate for the genre location.
        ''' </summary>
        Public Function ValueType___Expr11Get() As Global.System.String
            MyBase.GetValueTypeValues()
            Return Me.__Expr11Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Sub __Expr11Set(ByVal value As Global.System.String)
            Me.genre = value
        End Sub
        
        ''' <summary>
        ''' For id 11, the value is written into genre at slot 4 plus the offset.
        ''' </summary>
        Public Sub ValueType___Expr11Set(ByVal value As Global.System.String)
            MyBase.GetValueTypeValues()
            Me.__Expr11Set(value)
            MyBase.SetValueTypeValues()
        End Sub
        
        Friend Function __Expr14GetTree() As Global.System.Linq.Expressions.Expression
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = function() Me.sport_favori
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr14Get() As Global.System.String
            Return Me.sport_favori
        End Function
        
        ''' <summary>
        ''' This is the getter delegate for the sport_favori location.
        ''' </summary>
        Public Function ValueType___Expr14Get() As Global.System.String
            MyBase.GetValueTypeValues()
            Return Me.__Expr14Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Sub __Expr14Set(ByVal value As Global.System.String)
            Me.sport_favori = value
        End Sub
        
        ''' <summary>
        ''' For id 14, the value is written into sport_favori at slot 6 plus the offset.
        ''' </summary>
        Public Sub ValueType___Expr14Set(ByVal value As Global.System.String)
            MyBase.GetValueTypeValues()
            Me.__Expr14Set(value)
            MyBase.SetValueTypeValues()
        End Sub
        
        Friend Function __Expr16GetTree() As Global.System.Linq.Expressions.Expression
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = function() Me.sports_pratiques
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr16Get() As Global.System.String
            Return Me.sports_pratiques
        End Function
        
        ''' <summary>
        ''' This is the getter delegate for the sports_pratiques location.
        ''' </summary>
        Public Function ValueType___Expr16Get() As Global.System.String
            MyBase.GetValueTypeValues()
            Return Me.__Expr16Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Sub __Expr16Set(ByVal value As Global.System.String)
            Me.sports_pratiques = value
        End Sub
        
        ''' <summary>
        ''' For id 16, the value is written into sports_pratiques at slot 7 plus the offset.
        ''' </summary>
        Public Sub ValueType___Expr16Set(ByVal value As Global.System.String)
            MyBase.GetValueTypeValues()
            Me.__Expr16Set(value)
            MyBase.SetValueTypeValues()
        End Sub
        
        ''' <summary>
        ''' The tree for id 18 reads requeteSQL.
        ''' </summary>
        Friend Function __Expr18GetTree() As Global.System.Linq.Expressions.Expression
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = function() Me.requeteSQL
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr18Get() As Global.System.String
            Return Me.requeteSQL
        End Function
        
        ''' <summary>
        ''' This is the getter delegate for the requeteSQL location.
        ''' </summary>
        Public Function ValueType___Expr18Get() As Global.System.String
            MyBase.GetValueTypeValues()
            Return Me.__Expr18Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Sub __Expr18Set(ByVal value As Global.System.String)
            Me.requeteSQL = value
        End Sub
        
        ''' <summary>
        ''' For id 18, the query text is written into slot 8 plus the offset, where value id 19
        ''' later reads it.
        ''' </summary>
        Public Sub ValueType___Expr18Set(ByVal value As Global.System.String)
            MyBase.GetValueTypeValues()
            Me.__Expr18Set(value)
            MyBase.SetValueTypeValues()
        End Sub
        
        ''' <summary>
        ''' This runs during CanExecuteExpression for each reference candidate whose text and type
        ''' already match. It checks the nine slots and stores the count 9 that later constructors
        ''' rely on.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' With fewer than nine references, at least one of the variables below cannot be
            ' present. Validate then returns False, and CanExecuteExpression does not claim the
            ' expression.
            If (validateLocationCount AndAlso (locationReferences.Count < 9)) Then
                ' For example, 8 references return False here before the shared count is written.
                ' A context built afterwards then still sees the count left by an earlier call.
                Return false
            End If
            If validateLocationCount Then
                ' The nine variables are taken from the end of the list. With 11 location references
                ' the offset is 2, so fluxJSON is checked at index 2 and requeteSQL at index 10.
                ' Entries before them are not examined here.
                offset = (locationReferences.Count - 9)
            End If
            ' Validate stores 9 in this shared field, and the constructors subtract it from the
            ' location count to find the offset. A context built with computelocationsOffset True
            ' therefore depends on Validate having run first for this class. If the field were
            ' still 0, the offset would equal the full count, and every variable index would point
            ' past the last location.
            Main_Expressions.Main_Expressions_TypedDataContext2.expectedLocationsCount = 9
            ' Each slot must match both the name and the exact type. The order fluxJSON, nom,
            ' prenom, age, genre, tableauPersonne, sport_favori, sports_pratiques, requeteSQL is the
            ' same order the properties use for indexes 0 to 8. Reordering the variables in one place means reordering them in the other.
            If ((locationReferences((offset + 0)).Name <> "fluxJSON")  _
                        OrElse (locationReferences((offset + 0)).Type IsNot GetType(System.String))) Then
                ' The first mismatch ends the check, and later slots are not examined. The count 9
                ' has already been stored by then.
                Return false
            End If
            If ((locationReferences((offset + 1)).Name <> "nom")  _
                        OrElse (locationReferences((offset + 1)).Type IsNot GetType(System.String))) Then
                ' The type must be exactly String, so a variable named nom but typed Object fails.
                Return false
            End If
            If ((locationReferences((offset + 2)).Name <> "prenom")  _
                        OrElse (locationReferences((offset + 2)).Type IsNot GetType(System.String))) Then
                ' This checks prenom at offset plus 2.
                Return false
            End If
            If ((locationReferences((offset + 3)).Name <> "age")  _
                        OrElse (locationReferences((offset + 3)).Type IsNot GetType(System.String))) Then
                ' This checks age at offset plus 3, and it must be String, not a numeric type.
                Return false
            End If
            If ((locationReferences((offset + 4)).Name <> "genre")  _
                        OrElse (locationReferences((offset + 4)).Type IsNot GetType(System.String))) Then
                ' This checks genre at offset plus 4.
                Return false
            End If
            If ((locationReferences((offset + 5)).Name <> "tableauPersonne")  _
                        OrElse (locationReferences((offset + 5)).Type IsNot GetType(Newtonsoft.Json.Linq.JArray))) Then
                ' tableauPersonne is the only slot not typed String. It must be exactly JArray.
                Return false
            End If
            If ((locationReferences((offset + 6)).Name <> "sport_favori")  _
                        OrElse (locationReferences((offset + 6)).Type IsNot GetType(System.String))) Then
                ' This checks sport_favori at offset plus 6.
                Return false
            End If
            If ((locationReferences((offset + 7)).Name <> "sports_pratiques")  _
                        OrElse (locationReferences((offset + 7)).Type IsNot GetType(System.String))) Then
                ' This checks sports_pratiques at offset plus 7.
                Return false
            End If
            If ((locationReferences((offset + 8)).Name <> "requeteSQL")  _
                        OrElse (locationReferences((offset + 8)).Type IsNot GetType(System.String))) Then
                ' This checks requeteSQL at offset plus 8, the last slot.
                Return false
            End If
            ' The offset found here is passed up with validateLocationCount False, so the lower
            ' levels keep it instead of recomputing it from the count.
            Return Main_Expressions.Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only counterpart of TypedDataContext2 over the same nine variables and slots. It serves
    ''' the value expressions, including the JSON lookups and the text built for display.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions_TypedDataContext1_ForReadOnly
        
        ''' <summary>
        ''' This field is independent of TypedDataContext2's. A read-only and a read-write context
        ''' in the same activity context each carry their own offset.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' This class's Validate stores 9 here.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' The cached path uses this constructor for value ids, and the result fills slot 1 of the
        ''' cache array.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' The subtraction uses the count that Validate of this class stored, so the
                ' read-only context also depends on Validate having run before it is built.
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' The uncached path uses this form. It builds a new context for each value evaluation.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Tree-building path, with no offset computed.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' This property has a getter only: value expressions can read the variables but cannot
        ''' assign them.
        ''' </summary>
        Protected ReadOnly Property fluxJSON() As Global.System.String
            Get
                Return CType(MyBase.GetVariableValue((0 + Me.locationsOffset)),Global.System.String)
            End Get
        End Property
        
        Protected ReadOnly Property nom() As Global.System.String
            Get
                ' nom is slot 1, the same position as in the read-write class.
                Return CType(MyBase.GetVariableValue((1 + Me.locationsOffset)),Global.System.String)
            End Get
        End Property
        
        Protected ReadOnly Property prenom() As Global.System.String
            Get
                ' prenom is slot 2.
                Return CType(MyBase.GetVariableValue((2 + Me.locationsOffset)),Global.System.String)
            End Get
        End Property
        
        Protected ReadOnly Property age() As Global.System.String
            Get
                ' age is slot 3 and is returned as stored text.
                Return CType(MyBase.GetVariableValue((3 + Me.locationsOffset)),Global.System.String)
            End Get
        End Property
        
        Protected ReadOnly Property genre() As Global.System.String
            Get
                ' genre is slot 4.
                Return CType(MyBase.GetVariableValue((4 + Me.locationsOffset)),Global.System.String)
            End Get
        End Property
        
        Protected ReadOnly Property tableauPersonne() As Global.Newtonsoft.Json.Linq.JArray
            Get
                ' This is a read-only view of slot 5. Value expressions can index into the array
                ' but cannot replace it.
                Return CType(MyBase.GetVariableValue((5 + Me.locationsOffset)),Global.Newtonsoft.Json.Linq.JArray)
            End Get
        End Property
        
        Protected ReadOnly Property sport_favori() As Global.System.String
            Get
                ' sport_favori is slot 6.
                Return CType(MyBase.GetVariableValue((6 + Me.locationsOffset)),Global.System.String)
            End Get
        End Property
        
        Protected ReadOnly Property sports_pratiques() As Global.System.String
            Get
                ' sports_pratiques is slot 7.
                Return CType(MyBase.GetVariableValue((7 + Me.locationsOffset)),Global.System.String)
            End Get
        End Property
        
        Protected ReadOnly Property requeteSQL() As Global.System.String
            Get
                ' requeteSQL is slot 8, read back by value id 19.
                Return CType(MyBase.GetVariableValue((8 + Me.locationsOffset)),Global.System.String)
            End Get
        End Property
        
        ''' <summary>
        ''' InvokeExpression calls this helper for value ids. It makes the same base cache call.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' The value is passed to MyBase so every level of the read-only chain holds the same
        ''' offset.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr1GetTree() As Global.System.Linq.Expressions.Expression
            ' This tree must stay identical to the body of __Expr1Get.
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = function() (("Flux JSON : " + Me.fluxJSON))
            ' The rewritten tree is typed Func(Of Object), matching the Object type that
            ' CanExecuteExpression requires for id 1.
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr1Get() As Global.System.Object
            ' If fluxJSON is Nothing, the result is just "Flux JSON : ".
            Return ("Flux JSON : " + Me.fluxJSON)
        End Function
        
        Public Function ValueType___Expr1Get() As Global.System.Object
            ' One refresh comes before the whole concatenation is evaluated.
            MyBase.GetValueTypeValues()
            Return Me.__Expr1Get
        End Function
        
        Friend Function __Expr3GetTree() As Global.System.Linq.Expressions.Expression
            ' The tree for id 3 is String-typed, unlike the Object-typed tree for id 1.
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = function() Me.fluxJSON
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr3Get() As Global.System.String
            ' This is the same read as reference id 0, but through the read-only property, and no
            ' setter exists for this id.
            Return Me.fluxJSON
        End Function
        
        Public Function ValueType___Expr3Get() As Global.System.String
            MyBase.GetValueTypeValues()
            Return Me.__Expr3Get
        End Function
        
        Friend Function __Expr4GetTree() As Global.System.Linq.Expressions.Expression
            ' The tree repeats the lookup chain of __Expr4Get, so a change to the key must be made
            ' in both.
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = function() Me.tableauPersonne.Item(0).Item("nom").ToString
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr4Get() As Global.System.String
            ' Item(0) throws when tableauPersonne is an empty array, and the whole line throws a
            ' NullReferenceException when tableauPersonne is Nothing. When the first element is an
            ' object without a "nom" key, Item gives Nothing, and ToString on it throws as well. A
            ' JSON string comes back without its quotes, and a JSON null gives an empty string.
            Return Me.tableauPersonne.Item(0).Item("nom").ToString
        End Function
        
        Public Function ValueType___Expr4Get() As Global.System.String
            MyBase.GetValueTypeValues()
            ' Any exception from the lookup passes straight out of InvokeExpression, because
            ' nothing here catches it.
            Return Me.__Expr4Get
        End Function
        
        Friend Function __Expr6GetTree() As Global.System.Linq.Expressions.Expression
            ' The tree must use the same key as __Expr6Get, "prenom".
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = function() Me.tableauPersonne.Item(0).Item("prenom").ToString
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr6Get() As Global.System.String
            ' The same failure cases as for "nom" apply: an empty array, a missing array, or a
            ' first element without "prenom".
            Return Me.tableauPersonne.Item(0).Item("prenom").ToString
        End Function
        
        Public Function ValueType___Expr6Get() As Global.System.String
            MyBase.GetValueTypeValues()
            ' The prenom lookup runs after a single refresh of the variable values.
            Return Me.__Expr6Get
        End Function
        
        Friend Function __Expr8GetTree() As Global.System.Linq.Expressions.Expression
            ' The tree must use the same key as __Expr8Get, "age".
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = function() Me.tableauPersonne.Item(0).Item("age").ToString
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr8Get() As Global.System.String
            ' The age is returned as text, not as a number. {"age": 30} gives "30", which fits the
            ' String variable age. The same failure cases as for "nom" apply.
            Return Me.tableauPersonne.Item(0).Item("age").ToString
        End Function
        
        Public Function ValueType___Expr8Get() As Global.System.String
            MyBase.GetValueTypeValues()
            ' The age lookup returns text, so it can be assigned to the String variable age
            ' without conversion.
            Return Me.__Expr8Get
        End Function
        
        Friend Function __Expr10GetTree() As Global.System.Linq.Expressions.Expression
            ' The tree must use the same key as __Expr10Get, "genre".
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = function() Me.tableauPersonne.Item(0).Item("genre").ToString
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr10Get() As Global.System.String
            ' The same failure cases as for "nom" apply to a missing "genre" key.
            Return Me.tableauPersonne.Item(0).Item("genre").ToString
        End Function
        
        Public Function ValueType___Expr10Get() As Global.System.String
            MyBase.GetValueTypeValues()
            ' The genre lookup runs after a single refresh.
            Return Me.__Expr10Get
        End Function
        
        Friend Function __Expr12GetTree() As Global.System.Linq.Expressions.Expression
            ' This tree must build the same text as __Expr12Get, including the labels and the
            ' vbCrLf separators.
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = function() ("Nom : " + Me.nom + vbCrLf + "Prénom : " + Me.prenom + vbCrLf + "Age : " + Me.age + vbCrLf + "Genre : " + Me.genre + vbCrLf + "Sport favori : " + Me.sport_favori + vbCrLf + "Sports pratiqués : " + Me.sports_pratiques)
            ' The rewritten tree is typed Func(Of Object), matching the Object type that
            ' CanExecuteExpression requires for id 12.
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr12Get() As Global.System.Object
            ' + between Strings treats Nothing as empty, so an unset variable leaves its label
            ' with nothing after it. With nom "A", prenom "B", age "30" and genre "F", the result
            ' is "Nom : A", CR LF, "Prénom : B", CR LF, "Age : 30", CR LF, "Genre : F", then the
            ' two sport lines. That is five line breaks and none at the end.
            Return ("Nom : " + Me.nom + vbCrLf + "Prénom : " + Me.prenom + vbCrLf + "Age : " + Me.age + vbCrLf + "Genre : " + Me.genre + vbCrLf + "Sport favori : " + Me.sport_favori + vbCrLf + "Sports pratiqués : " + Me.sports_pratiques)
        End Function
        
        Public Function ValueType___Expr12Get() As Global.System.Object
            MyBase.GetValueTypeValues()
            ' One refresh covers all six variables read by the summary.
            Return Me.__Expr12Get
        End Function
        
        Friend Function __Expr13GetTree() As Global.System.Linq.Expressions.Expression
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = function() Me.tableauPersonne.Item(0).Item("sport_favori").ToString
            ' The tree must use the same key as __Expr13Get, "sport_favori".
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr13Get() As Global.System.String
            ' The same failure cases as for "nom" apply to a missing "sport_favori" key.
            Return Me.tableauPersonne.Item(0).Item("sport_favori").ToString
        End Function
        
        Public Function ValueType___Expr13Get() As Global.System.String
            MyBase.GetValueTypeValues()
            ' When the value under sport_favori is a JSON string, its text comes back without
            ' quotes.
            Return Me.__Expr13Get
        End Function
        
        Friend Function __Expr15GetTree() As Global.System.Linq.Expressions.Expression
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = function() Me.tableauPersonne.Item(0).Item("sports_pratiques").ToString
            ' The tree must use the same key as __Expr15Get, "sports_pratiques".
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr15Get() As Global.System.String
            ' The same failure cases as for "nom" apply to a missing "sports_pratiques" key.
            Return Me.tableauPersonne.Item(0).Item("sports_pratiques").ToString
        End Function
        
        ''' <summary>
        ''' If the value under sports_pratiques is a JSON array or object, ToString returns its JSON
        ''' text spread over several lines, not a joined list.
        ''' </summary>
        Public Function ValueType___Expr15Get() As Global.System.String
            MyBase.GetValueTypeValues()
            Return Me.__Expr15Get
        End Function
        
        Friend Function __Expr17GetTree() As Global.System.Linq.Expressions.Expression
            ' The lambda reads no variable and only returns the constant query text.
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = function() "insert into personnes (nom, prenom, age, genre, sport_favori, sports_pratiques) values (?, ?, ?, ?, ?, ?)"
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr17Get() As Global.System.String
            ' The six values are bound by position to the query's parameters, in column order.
            Return "insert into personnes (nom, prenom, age, genre, sport_favori, sports_pratiques) values (?, ?, ?, ?, ?, ?)"
        End Function
        
        Public Function ValueType___Expr17Get() As Global.System.String
            MyBase.GetValueTypeValues()
            ' GetValueTypeValues still runs, even though the query text reads no variable.
            Return Me.__Expr17Get
        End Function
        
        Friend Function __Expr19GetTree() As Global.System.Linq.Expressions.Expression
            ' The tree for id 19 reads requeteSQL through the read-only property.
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = function() Me.requeteSQL
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr19Get() As Global.System.String
            ' This returns whatever reference id 18 last stored. If nothing was stored, the result
            ' is Nothing.
            Return Me.requeteSQL
        End Function
        
        Public Function ValueType___Expr19Get() As Global.System.String
            MyBase.GetValueTypeValues()
            Return Me.__Expr19Get
        End Function
        
        Friend Function __Expr20GetTree() As Global.System.Linq.Expressions.Expression
            ' The lambda is typed Func(Of Object) to match the Object request for id 20.
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = function() "Ajout enregistrement réalisé"
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr20Get() As Global.System.Object
            ' The constant text includes an accented character, so it must match the workflow
            ' exactly.
            Return "Ajout enregistrement réalisé"
        End Function
        
        Public Function ValueType___Expr20Get() As Global.System.Object
            MyBase.GetValueTypeValues()
            ' A refresh runs here too, though the result does not depend on it.
            Return Me.__Expr20Get
        End Function
        
        Friend Function __Expr21GetTree() As Global.System.Linq.Expressions.Expression
            ' Value id 21 reads nom, and its tree mirrors __Expr21Get.
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = function() Me.nom
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr21Get() As Global.System.String
            ' This returns nom as stored, or Nothing if it was never set.
            Return Me.nom
        End Function
        
        Public Function ValueType___Expr21Get() As Global.System.String
            MyBase.GetValueTypeValues()
            Return Me.__Expr21Get
        End Function
        
        Friend Function __Expr22GetTree() As Global.System.Linq.Expressions.Expression
            ' Value id 22 reads prenom.
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = function() Me.prenom
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr22Get() As Global.System.String
            ' This returns prenom as stored.
            Return Me.prenom
        End Function
        
        Public Function ValueType___Expr22Get() As Global.System.String
            MyBase.GetValueTypeValues()
            Return Me.__Expr22Get
        End Function
        
        Friend Function __Expr23GetTree() As Global.System.Linq.Expressions.Expression
            ' Value id 23 reads age.
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = function() Me.age
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr23Get() As Global.System.String
            ' This returns the age text as stored.
            Return Me.age
        End Function
        
        Public Function ValueType___Expr23Get() As Global.System.String
            MyBase.GetValueTypeValues()
            Return Me.__Expr23Get
        End Function
        
        Friend Function __Expr24GetTree() As Global.System.Linq.Expressions.Expression
            ' Value id 24 reads genre.
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = function() Me.genre
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr24Get() As Global.System.String
            ' This returns genre as stored.
            Return Me.genre
        End Function
        
        Public Function ValueType___Expr24Get() As Global.System.String
            MyBase.GetValueTypeValues()
            Return Me.__Expr24Get
        End Function
        
        Friend Function __Expr25GetTree() As Global.System.Linq.Expressions.Expression
            ' Value id 25 reads sport_favori.
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = function() Me.sport_favori
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr25Get() As Global.System.String
            ' This returns sport_favori as stored.
            Return Me.sport_favori
        End Function
        
        Public Function ValueType___Expr25Get() As Global.System.String
            MyBase.GetValueTypeValues()
            Return Me.__Expr25Get
        End Function
        
        Friend Function __Expr26GetTree() As Global.System.Linq.Expressions.Expression
            ' Value id 26 reads sports_pratiques.
            Dim _expression As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = function() Me.sports_pratiques
            Return MyBase.RewriteExpressionTree(_expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr26Get() As Global.System.String
            ' This returns sports_pratiques as stored.
            Return Me.sports_pratiques
        End Function
        
        Public Function ValueType___Expr26Get() As Global.System.String
            MyBase.GetValueTypeValues()
            ' Id 26 ends the read-only context's expressions. The highest id in any of the four
            ' dispatch methods is 26.
            Return Me.__Expr26Get
        End Function
        
        ''' <summary>
        ''' This runs for each value candidate whose text and type already match. It stores 9 in
        ''' this class's own shared count and leaves the read-write class's count untouched.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' With fewer than 9 references, for example 8, the result is False before anything is
            ' stored.
            If (validateLocationCount AndAlso (locationReferences.Count < 9)) Then
                Return false
            End If
            If validateLocationCount Then
                ' For example, exactly 9 references give offset 0, so fluxJSON must be the very
                ' first reference.
                offset = (locationReferences.Count - 9)
            End If
            ' This store happens before any slot is checked, so the count stays at 9 even if a
            ' check below fails.
            Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 9
            ' These slot checks repeat those of the read-write context. The read-only properties
            ' index the same nine positions, so the two lists must stay identical.
            If ((locationReferences((offset + 0)).Name <> "fluxJSON")  _
                        OrElse (locationReferences((offset + 0)).Type IsNot GetType(System.String))) Then
                ' A name match with the wrong type still fails, for example fluxJSON declared as
                ' Object.
                Return false
            End If
            If ((locationReferences((offset + 1)).Name <> "nom")  _
                        OrElse (locationReferences((offset + 1)).Type IsNot GetType(System.String))) Then
                ' This checks nom at offset plus 1.
                Return false
            End If
            If ((locationReferences((offset + 2)).Name <> "prenom")  _
                        OrElse (locationReferences((offset + 2)).Type IsNot GetType(System.String))) Then
                ' This checks prenom at offset plus 2.
                Return false
            End If
            If ((locationReferences((offset + 3)).Name <> "age")  _
                        OrElse (locationReferences((offset + 3)).Type IsNot GetType(System.String))) Then
                ' This checks age at offset plus 3 and requires String.
                Return false
            End If
            If ((locationReferences((offset + 4)).Name <> "genre")  _
                        OrElse (locationReferences((offset + 4)).Type IsNot GetType(System.String))) Then
                ' This checks genre at offset plus 4.
                Return false
            End If
            If ((locationReferences((offset + 5)).Name <> "tableauPersonne")  _
                        OrElse (locationReferences((offset + 5)).Type IsNot GetType(Newtonsoft.Json.Linq.JArray))) Then
                ' tableauPersonne must be exactly JArray here as well.
                Return false
            End If
            If ((locationReferences((offset + 6)).Name <> "sport_favori")  _
                        OrElse (locationReferences((offset + 6)).Type IsNot GetType(System.String))) Then
                ' This checks sport_favori at offset plus 6.
                Return false
            End If
            If ((locationReferences((offset + 7)).Name <> "sports_pratiques")  _
                        OrElse (locationReferences((offset + 7)).Type IsNot GetType(System.String))) Then
                ' This checks sports_pratiques at offset plus 7.
                Return false
            End If
            If ((locationReferences((offset + 8)).Name <> "requeteSQL")  _
                        OrElse (locationReferences((offset + 8)).Type IsNot GetType(System.String))) Then
                ' This checks requeteSQL at offset plus 8, the last slot.
                Return false
            End If
            ' The lower levels keep this offset because validateLocationCount is False.
            Return Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
End Class
End Namespace
