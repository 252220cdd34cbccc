#Region "Imports"

Imports System
Imports System.Activities
Imports System.Activities.XamlIntegration
Imports System.Linq.Expressions

Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.CompilerServices
Imports System.Collections.Generic
Imports UiPath.Python

#End Region


Namespace Namespace_cob93eb5qx
''' <summary>
''' Evaluates the 20 expressions of NorriTix's Main, ids 0 to 19. CanExecuteExpression maps a text to an
''' id; the other members evaluate that id, locate it, or describe it as a tree. Ids 0 to 12 see the
''' seven variables of the main sequence, ids 13 to 19 also the Python scope's session argument.
''' </summary>
Public Class Main_Expressions
    Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    ''' <summary>
    ''' Set once by the constructor and never Nothing afterwards. Every cache lookup in the
    ''' context-based InvokeExpression passes it, and so does each location built there for a
    ''' reference expression.
    ''' </summary>
    Private rootActivity As Activity
    
    ''' <summary>
    ''' Starts as Nothing and is filled on the first call of the context-based InvokeExpression,
    ''' then reused by every later call of that overload. It is typed Object because this class only
    ''' hands it back to the cache helper unchanged. The Location-list overload and the tree builder
    ''' never read it.
    ''' </summary>
    Private dataContextActivities As Object
    
    ''' <summary>
    ''' Stays True for the life of the object. It is passed unchanged both to the lookup that fills
    ''' dataContextActivities and to every cache lookup, so the two calls are made with the same
    ''' flag.
    ''' </summary>
    Private forImplementation As Boolean = true
    
    ''' <summary>
    ''' Rejecting Nothing here makes a missing root fail at construction. Otherwise the failure
    ''' would come only at the first expression evaluation, where rootActivity is handed to the
    ''' cache and location helpers.
    ''' </summary>
    Public Sub New(ByVal rootActivity As Activity)
        If (rootActivity Is Nothing) Then
            Throw New ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        ' Every expression text matched in CanExecuteExpression is Visual Basic source, for
        ' example the doubled quotes inside the log message texts.
        Return "VB"
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext) As Object Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' The first evaluation pays for gathering the data context activities. Later evaluations
        ' through this overload skip the call because the field is no longer Nothing.
        If dataContextActivities Is Nothing Then
             ' Only the two root classes declare GetDataContextActivitiesHelper, and it forwards
             ' straight to CompiledDataContext.GetDataContextActivities. Calling it through the
             ' read-only root therefore gives the same result as calling it through any level.
             dataContextActivities  = Main_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(rootActivity, forImplementation)
        End If
        ' Each branch takes three steps: fetch the cache array for this activity context, create
        ' the typed context in its fixed slot if that slot is empty, then evaluate. The slot map
        ' is 0 for Context2_ForReadOnly (ids 0, 2, 4, 7 to 12), 1 for Context2 (ids 1, 3, 5, 6), 2
        ' for Context3_ForReadOnly (ids 14, 15, 17, 19) and 3 for Context3 (ids 13, 16, 18).
        If (expressionId = 0) Then
            ' The last argument, 4, is the number of typed contexts kept in the cache, one for
            ' each slot of the map above. Every branch passes the same count, so they all work on
            ' an array of the same size.
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            ' A context is built only when its slot is empty. Later ids that map to slot 0 reuse
            ' this instance, so its offset is computed only once for the array that holds it.
            If dataContexts(0) Is Nothing Then
                ' The True flag makes the constructor compute the offset as the reference count
                ' minus the shared expected count. CanExecuteExpression's earlier call to Validate
                ' set that count to 7 for this class.
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            ' A value expression. The read-only context returns the folder path directly, as a
            ' String boxed into the Object result.
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr0Get()
        End If
        ' A reference expression. It uses the writable Context2 in slot 1, because the caller
        ' needs a location it can assign through, not a value.
        If (expressionId = 1) Then
            ' If a slot index here matched another chain's slot, the array could hold an instance
            ' of the other hierarchy. The CType below would then throw, since the read-only and
            ' writable chains do not inherit from each other.
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(1) Is Nothing Then
                dataContexts(1) = new Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(1), Main_Expressions_TypedDataContext2)
            ' GetLocation receives the ValueType getter and setter, not the plain ones. Each write
            ' through the returned location therefore reloads somme, stores
            ' racineApplicationsLocales at slot 1 plus offset, and writes somme back.
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr1Get, AddressOf dataContext.ValueType___Expr1Set, expressionId, rootActivity, activityContext)
        End If
        ' Reads racineApplicationsLocales and appends the Python folder suffix. It shares the slot
        ' 0 instance created by id 0 when both run against the same cache array.
        If (expressionId = 2) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr2Get()
        End If
        ' Same pattern as id 1, but the location's getter and setter target environnementPython312
        ' at slot 3 plus offset.
        If (expressionId = 3) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(1) Is Nothing Then
                dataContexts(1) = new Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(1), Main_Expressions_TypedDataContext2)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr3Get, AddressOf dataContext.ValueType___Expr3Set, expressionId, rootActivity, activityContext)
        End If
        ' Builds the DLL path from racineApplicationsLocales. Like ids 0 and 2, it needs only the
        ' read-only context.
        If (expressionId = 4) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr4Get()
        End If
        ' The location for librairiePython312, at slot 2 plus offset, reached through the slot 1
        ' writable context.
        If (expressionId = 5) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(1) Is Nothing Then
                dataContexts(1) = new Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(1), Main_Expressions_TypedDataContext2)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr5Get, AddressOf dataContext.ValueType___Expr5Set, expressionId, rootActivity, activityContext)
        End If
        ' The location for cheminProcessusUiPath, at slot 0 plus offset. It is the last id that
        ' uses the writable Context2.
        If (expressionId = 6) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(1) Is Nothing Then
                dataContexts(1) = new Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(1), Main_Expressions_TypedDataContext2)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr6Get, AddressOf dataContext.ValueType___Expr6Set, expressionId, rootActivity, activityContext)
        End If
        ' Ids 7 to 10 return log messages typed Object. Each one is a fixed prefix concatenated
        ' with one path variable, read through the shared slot 0 context.
        If (expressionId = 7) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr7Get()
        End If
        If (expressionId = 8) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr8Get()
        End If
        If (expressionId = 9) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr9Get()
        End If
        ' Combines the fixed prefix with cheminProcessusUiPath. A Nothing path adds nothing after
        ' the prefix, because String concatenation treats Nothing as empty.
        If (expressionId = 10) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr10Get()
        End If
        ' The value form of environnementPython312. Id 3 is its reference form; the two share the
        ' text and differ in isReference.
        If (expressionId = 11) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr11Get()
        End If
        ' The value form of librairiePython312, paired with reference id 5.
        If (expressionId = 12) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr12Get()
        End If
        ' From here on the contexts come from the third level, which needs eight references, the
        ' last one being the Python session. Slot 3 holds the writable Context3.
        If (expressionId = 13) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(3) Is Nothing Then
                dataContexts(3) = new Main_Expressions_TypedDataContext3(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(3), Main_Expressions_TypedDataContext3)
            ' The location is typed PythonObject. Writes go through ValueType___Expr13Set into
            ' Operations at slot 5 plus the Context3 offset.
            Return dataContext.GetLocation(Of Global.UiPath.Python.PythonObject)(AddressOf dataContext.ValueType___Expr13Get, AddressOf dataContext.ValueType___Expr13Set, expressionId, rootActivity, activityContext)
        End If
        ' The value read of Operations. It uses the read-only third-level context in slot 2, while
        ' id 13 writes the same variable through slot 3.
        If (expressionId = 14) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(2) Is Nothing Then
                dataContexts(2) = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(2), Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr14Get()
        End If
        ' The constant list of two boxed Integers. It still goes through the slot 2 context,
        ' although it reads no variable.
        If (expressionId = 15) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(2) Is Nothing Then
                dataContexts(2) = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(2), Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr15Get()
        End If
        ' The location for resultatPython at slot 4 plus offset. It shares the slot 3 instance
        ' with ids 13 and 18.
        If (expressionId = 16) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(3) Is Nothing Then
                dataContexts(3) = new Main_Expressions_TypedDataContext3(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(3), Main_Expressions_TypedDataContext3)
            Return dataContext.GetLocation(Of Global.UiPath.Python.PythonObject)(AddressOf dataContext.ValueType___Expr16Get, AddressOf dataContext.ValueType___Expr16Set, expressionId, rootActivity, activityContext)
        End If
        If (expressionId = 17) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(2) Is Nothing Then
                dataContexts(2) = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(2), Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr17Get()
        End If
        ' The only Integer location. Its setter goes through ValueType___Expr18Set, so an
        ' assignment updates the somme field and then writes it to slot 6 plus offset. Without
        ' that write-back the stored variable would keep its old value.
        If (expressionId = 18) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(3) Is Nothing Then
                dataContexts(3) = new Main_Expressions_TypedDataContext3(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(3), Main_Expressions_TypedDataContext3)
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr18Get, AddressOf dataContext.ValueType___Expr18Set, expressionId, rootActivity, activityContext)
        End If
        ' Formats somme. The read-only context reloads the field from slot 6 before reading it, so
        ' the text shows the current value.
        If (expressionId = 19) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(2) Is Nothing Then
                dataContexts(2) = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(2), Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr19Get()
        End If
        ' An unknown id gives Nothing, which looks the same as an expression whose value is
        ' Nothing, such as an unset path variable. Callers must therefore take ids only from
        ' CanExecuteExpression.
        Return  Nothing
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location)) As Object Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' This overload receives the Location objects themselves and has no activity context.
        ' Nothing is cached here, and every call builds a fresh typed context. The offset is
        ' computed in the constructor from the list count, exactly as in the other overload.
        If (expressionId = 0) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr0Get()
        End If
        ' For reference ids the two-argument GetLocation is used, so the location wraps only the
        ' getter and setter, with no id, root or activity context.
        If (expressionId = 1) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr1Get, AddressOf dataContext.ValueType___Expr1Set)
        End If
        If (expressionId = 2) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr2Get()
        End If
        If (expressionId = 3) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr3Get, AddressOf dataContext.ValueType___Expr3Set)
        End If
        If (expressionId = 4) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr4Get()
        End If
        If (expressionId = 5) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr5Get, AddressOf dataContext.ValueType___Expr5Set)
        End If
        ' The location for cheminProcessusUiPath, built the same way as ids 1, 3 and 5 but from a
        ' new Context2 on every call.
        If (expressionId = 6) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr6Get, AddressOf dataContext.ValueType___Expr6Set)
        End If
        If (expressionId = 7) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr7Get()
        End If
        If (expressionId = 8) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr8Get()
        End If
        If (expressionId = 9) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr9Get()
        End If
        If (expressionId = 10) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr10Get()
        End If
        If (expressionId = 11) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr11Get()
        End If
        If (expressionId = 12) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr12Get()
        End If
        ' Operations is reached through a new Context3, which computes its offset against eight
        ' expected references rather than seven.
        If (expressionId = 13) Then
            Dim dataContext = new Main_Expressions_TypedDataContext3(locations, true)
            Return dataContext.GetLocation(Of Global.UiPath.Python.PythonObject)(AddressOf dataContext.ValueType___Expr13Get, AddressOf dataContext.ValueType___Expr13Set)
        End If
        If (expressionId = 14) Then
            Dim dataContext = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr14Get()
        End If
        If (expressionId = 15) Then
            Dim dataContext = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr15Get()
        End If
        ' The location for resultatPython, again from a new Context3 per call.
        If (expressionId = 16) Then
            Dim dataContext = new Main_Expressions_TypedDataContext3(locations, true)
            Return dataContext.GetLocation(Of Global.UiPath.Python.PythonObject)(AddressOf dataContext.ValueType___Expr16Get, AddressOf dataContext.ValueType___Expr16Set)
        End If
        If (expressionId = 17) Then
            Dim dataContext = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr17Get()
        End If
        ' The Integer location for somme. Its setter writes the field to slot 6 plus offset
        ' immediately, because the ValueType setter always ends with SetValueTypeValues.
        If (expressionId = 18) Then
            Dim dataContext = new Main_Expressions_TypedDataContext3(locations, true)
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr18Get, AddressOf dataContext.ValueType___Expr18Set)
        End If
        ' The formatted sum, read through a new read-only third-level context.
        If (expressionId = 19) Then
            Dim dataContext = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr19Get()
        End If
        ' Unknown ids give Nothing here too, with no exception.
        Return  Nothing
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(ByVal type As Global.System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' A branch matches only when isReference, the exact requested Type, the expression text
        ' and the location check all agree, and the first matching branch wins. Validate is the
        ' last operand, so it runs only when the text already matches. It also sets the class's
        ' shared expected count, which the constructors later subtract from the location count.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            ' The id written here is the one the InvokeExpression overloads and
            ' GetExpressionTreeForExpression dispatch on. Renumbering a branch means renumbering
            ' the matching branches in all three.
            expressionId = 0
            Return true
        End If
        ' The text is only the variable name, and isReference is True. A request to read
        ' racineApplicationsLocales as a bare value matches no branch and falls through to -1.
        If ((isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "racineApplicationsLocales") _
                    AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 1
            Return true
        End If
        ' The expected text is the workflow's source with its quotes doubled. A change of spacing
        ' or quoting in the workflow stops this branch from matching, and the search then ends at
        ' -1.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "racineApplicationsLocales+""\Programs\Python\Python312\""") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 2
            Return true
        End If
        ' environnementPython312 appears twice. This branch takes the reference form and id 11 the
        ' value form, and the two are told apart only by isReference.
        If ((isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "environnementPython312") _
                    AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 3
            Return true
        End If
        ' The same root-plus-suffix pattern as id 2, with the DLL file name appended.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "racineApplicationsLocales+""\Programs\Python\Python312\python312.dll""") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 4
            Return true
        End If
        ' The reference form of librairiePython312. Its value form is id 12.
        If ((isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "librairiePython312") _
                    AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 5
            Return true
        End If
        ' The reference form of cheminProcessusUiPath. Only the log message reads it as a value,
        ' as part of its concatenation.
        If ((isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "cheminProcessusUiPath") _
                    AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 6
            Return true
        End If
        ' Ids 7 to 10 ask for GetType(Object), not String. The same text requested as String would
        ' match none of them.
        If ((Not isReference  _
                    AndAlso (type Is GetType(Object))  _
                    AndAlso (expressionText = """Chemin vers les applications locales : "" + racineApplicationsLocales") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 7
            Return true
        End If
        If ((Not isReference  _
                    AndAlso (type Is GetType(Object))  _
                    AndAlso (expressionText = """Répertoire environnement Python : "" + environnementPython312") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 8
            Return true
        End If
        If ((Not isReference  _
                    AndAlso (type Is GetType(Object))  _
                    AndAlso (expressionText = """Chemin DLL Python : "" + librairiePython312") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 9
            Return true
        End If
        If ((Not isReference  _
                    AndAlso (type Is GetType(Object))  _
                    AndAlso (expressionText = """Chemin de l'application Python : "" + cheminProcessusUiPath") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 10
            Return true
        End If
        ' The text equals that of id 3, but isReference is False, so this branch receives the
        ' plain reads.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "environnementPython312") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 11
            Return true
        End If
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "librairiePython312") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 12
            Return true
        End If
        ' Operations is validated against the third level. It matches only when the references end
        ' with PythonEngineSessionProperty, which limits it to expressions evaluated where that
        ' argument is in scope.
        If ((isReference  _
                    AndAlso (type Is GetType(Global.UiPath.Python.PythonObject))  _
                    AndAlso (expressionText = "Operations") _
                    AndAlso Main_Expressions_TypedDataContext3.Validate(locations, true, 0))) Then
            expressionId = 13
            Return true
        End If
        ' The value form of Operations, using the read-only third-level check.
        If ((Not isReference  _
                    AndAlso (type Is GetType(Global.UiPath.Python.PythonObject))  _
                    AndAlso (expressionText = "Operations") _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 14
            Return true
        End If
        ' The type test uses identity with IEnumerable(Of Object). A request for an Object array
        ' type, or for a list of another element type, does not match.
        If ((Not isReference  _
                    AndAlso (type Is GetType(Global.System.Collections.Generic.IEnumerable(Of Object)))  _
                    AndAlso (expressionText = "new Object() {2,3}") _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 15
            Return true
        End If
        ' The reference form of resultatPython, with PythonObject as the required type.
        If ((isReference  _
                    AndAlso (type Is GetType(Global.UiPath.Python.PythonObject))  _
                    AndAlso (expressionText = "resultatPython") _
                    AndAlso Main_Expressions_TypedDataContext3.Validate(locations, true, 0))) Then
            expressionId = 16
            Return true
        End If
        ' The value form of resultatPython. As with Operations, it needs the eight-reference
        ' scope.
        If ((Not isReference  _
                    AndAlso (type Is GetType(Global.UiPath.Python.PythonObject))  _
                    AndAlso (expressionText = "resultatPython") _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 17
            Return true
        End If
        ' somme is the only Integer variable. Its reference form lives in the third level,
        ' although the variable itself is declared in the second.
        If ((isReference  _
                    AndAlso (type Is GetType(Integer))  _
                    AndAlso (expressionText = "somme") _
                    AndAlso Main_Expressions_TypedDataContext3.Validate(locations, true, 0))) Then
            expressionId = 18
            Return true
        End If
        ' The text calls ToString on somme. The result is requested as Object, like the other log
        ' messages.
        If ((Not isReference  _
                    AndAlso (type Is GetType(Object))  _
                    AndAlso (expressionText = """Somme : "" + somme.ToString") _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 19
            Return true
        End If
        ' On no match the ByRef id is set to -1, so callers never see a leftover value from an
        ' earlier call.
        expressionId = -1
        Return false
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As Global.System.Collections.Generic.IList(Of String) Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        ' Every id, known or not, gets a new empty list, so no location is ever listed as
        ' required.
        Return  New Global.System.Collections.Generic.List(Of String)
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference)) As Global.System.Linq.Expressions.Expression Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' Each branch uses the reference-only constructor, which computes no offset, so every
        ' level's locationsOffset stays 0. The tree only wraps a call to the matching get method
        ' of that context, and no variable is read while it is built.
        If (expressionId = 0) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr0GetTree()
        End If
        If (expressionId = 1) Then
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr1GetTree()
        End If
        If (expressionId = 2) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr2GetTree()
        End If
        If (expressionId = 3) Then
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr3GetTree()
        End If
        If (expressionId = 4) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr4GetTree()
        End If
        If (expressionId = 5) Then
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr5GetTree()
        End If
        If (expressionId = 6) Then
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr6GetTree()
        End If
        If (expressionId = 7) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr7GetTree()
        End If
        If (expressionId = 8) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr8GetTree()
        End If
        If (expressionId = 9) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr9GetTree()
        End If
        If (expressionId = 10) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr10GetTree()
        End If
        If (expressionId = 11) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr11GetTree()
        End If
        If (expressionId = 12) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr12GetTree()
        End If
        ' From id 13 on, the trees are built on third-level contexts, matching the classes whose
        ' Validate checks those ids in CanExecuteExpression.
        If (expressionId = 13) Then
            Return New Main_Expressions_TypedDataContext3(locationReferences).__Expr13GetTree()
        End If
        If (expressionId = 14) Then
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr14GetTree()
        End If
        If (expressionId = 15) Then
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr15GetTree()
        End If
        If (expressionId = 16) Then
            Return New Main_Expressions_TypedDataContext3(locationReferences).__Expr16GetTree()
        End If
        If (expressionId = 17) Then
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr17GetTree()
        End If
        If (expressionId = 18) Then
            Return New Main_Expressions_TypedDataContext3(locationReferences).__Expr18GetTree()
        End If
        If (expressionId = 19) Then
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr19GetTree()
        End If
        ' Unknown ids give Nothing rather than an empty expression.
        Return  Nothing
    End Function
    
    ''' <summary>
    ''' Root of the chain. It declares no variables and expects no slots of its own.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0
        Inherits Global.System.Activities.XamlIntegration.CompiledDataContext
        
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Shared by every instance of this class. Validate sets it, and the constructors subtract
        ''' it from the location count. Before any Validate call it holds 0, so the computed offset
        ''' would equal the full count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' When computelocationsOffset is True, the offset is the count minus 0, which is the count
        ''' itself. Derived classes always pass False here and compute the offset themselves.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' The Location-list form, used by the second InvokeExpression overload. It keeps the same
        ''' offset rule as the context-based form.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Used only for expression trees. No offset is set, so locationsOffset keeps its default
        ''' of 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Forwards to the static CompiledDataContext method. Main_Expressions calls it only once
        ''' per instance, through the read-only root, and keeps the result in dataContextActivities.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
             Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' A plain forward to CompiledDataContext. Main_Expressions relies on the returned array
        ''' keeping the contexts it stores in it, since each branch fills an empty slot once and
        ''' reads it on later calls.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' The bottom of the SetLocationsOffset chain. Each derived level stores the value in its
        ''' own private field and then passes it here through MyBase.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' With no expected slots, the count test cannot fail, because a count is never below zero.
        ''' The method records 0 as the expected count and accepts.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                 Return false
            End If
            expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Root of the chain. It declares no variables and expects no slots of its own.
    ''' Read-only: no setters and no write-back of the value-type variables.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits Global.System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' Receives the same offset as the derived read-only levels, at the end of their
        ''' SetLocationsOffset chain.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 0 by this class's Validate and shared by all its instances. It is separate from
        ''' the writable chain's counter of the same name.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' A derived read-only level always passes False, so the offset is computed once, in the
        ''' most derived class.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' The Location-list form for the read-only chain, reached from the second InvokeExpression
        ''' overload.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' The tree-building form. It leaves the offset at 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' The helper Main_Expressions uses to gather the data context activities, forwarded
        ''' unchanged to CompiledDataContext.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
             Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' Forwards to the same cache method as every other level's helper, so the branch that
        ''' calls it gets the same array whichever class it names.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' The end of the read-only offset chain. It only stores the value.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' Accepts any reference list, since the count test cannot fail. It sets the shared
        ''' expected count to 0.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                 Return false
            End If
            expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Adds no variables. It only passes construction, the offset and validation down to Context0.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions_TypedDataContext0
        
        ''' <summary>
        ''' This level's own copy of the offset. It is filled by its SetLocationsOffset before the
        ''' value is passed on to Context0.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Validate sets it to 0, so a Context1 built directly with True would take the whole count
        ''' as its offset.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Passing False to the base stops Context0 from computing a second offset from its own
        ''' counter. This level then calls its own SetLocationsOffset, which also sets Context0's
        ''' field.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' The Location-list form. It follows the same False-then-chain pattern as the
        ''' context-based constructor.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Declared Shadows, so a call through Context1 or a class derived from it binds here. It
        ''' still reaches the same CompiledDataContext cache.
        ''' </summary>
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Shadows starts a new method rather than overriding Context0's, so each level's call
        ''' reaches its own version. MyBase then passes the value down, leaving every level's field
        ''' with the same offset.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
             MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Passes False to Context0, so the root neither recomputes the offset nor checks the
        ''' count. The offset received here is handed on unchanged.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                 Return false
            End If
            expectedLocationsCount = 0
            Return  Main_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds no variables. It only passes construction, the offset and validation down to Context0.
    ''' Read-only: no setters and no write-back of the value-type variables.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions_TypedDataContext0_ForReadOnly
        
        ''' <summary>
        ''' The read-only chain's copy of the offset at this level, kept in step with its base
        ''' through SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' False goes to the read-only root, so only the most derived class computes the offset.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' The read-only twin of Context1's cache helper, with the same forward.
        ''' </summary>
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the offset and passes it to Context0_ForReadOnly, keeping both read-only levels
        ''' in step.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
             MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Delegates to the read-only root with False, so the count test and offset computed above
        ''' it stay in force.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                 Return false
            End If
            expectedLocationsCount = 0
            Return  Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' The seven variables of the main sequence at slots 0 to 6 after the offset: the paths at 0 to 3,
    ''' the Python objects at 4 and 5, the Integer somme at 6.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1
        
        ''' <summary>
        ''' Read by all six properties and by the somme load and store. It holds 0 until
        ''' SetLocationsOffset runs, which happens in the constructor or through Context3's chain.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Validate sets it to 7. The context-based and Location-list constructors subtract it from
        ''' the count, so the seven variables are taken as the last seven locations.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' somme is an Integer, a value type. It lives in this field and is copied to and from slot
        ''' 6 plus offset by GetValueTypeValues and SetValueTypeValues, while the reference-typed
        ''' variables are read from their slots each time.
        ''' </summary>
        Protected somme As Integer
        
        ''' <summary>
        ''' With True, the offset is the count minus 7. For example, ten references give an offset
        ''' of 3, so cheminProcessusUiPath is read at index 3 and somme at index 9.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' The Location-list form, with the same offset rule. Seven locations give an offset of 0.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Used by the tree builder for ids 1, 3, 5 and 6. The offset stays 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Slot 0 plus offset. The getter casts the stored Object to String, and the setter writes
        ''' to that slot directly.
        ''' </summary>
        Protected Property cheminProcessusUiPath() As String
            Get
                Return  CType(Me.GetVariableValue((0 + locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((0 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 1 plus offset. Ids 2, 4 and 7 build their paths and message from it.
        ''' </summary>
        Protected Property racineApplicationsLocales() As String
            Get
                Return  CType(Me.GetVariableValue((1 + locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((1 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 2 plus offset, read by ids 9 and 12 and written through id 5.
        ''' </summary>
        Protected Property librairiePython312() As String
            Get
                Return  CType(Me.GetVariableValue((2 + locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((2 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 3 plus offset, written through id 3 and read by ids 8 and 11.
        ''' </summary>
        Protected Property environnementPython312() As String
            Get
                Return  CType(Me.GetVariableValue((3 + locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((3 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 4 plus offset. Only third-level ids use it, but it is declared here because the
        ''' variable belongs to the main sequence.
        ''' </summary>
        Protected Property resultatPython() As Global.UiPath.Python.PythonObject
            Get
                Return  CType(Me.GetVariableValue((4 + locationsOffset)),Global.UiPath.Python.PythonObject)
            End Get
            Set
                Me.SetVariableValue((4 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 5 plus offset, written through id 13 and read by id 14.
        ''' </summary>
        Protected Property Operations() As Global.UiPath.Python.PythonObject
            Get
                Return  CType(Me.GetVariableValue((5 + locationsOffset)),Global.UiPath.Python.PythonObject)
            End Get
            Set
                Me.SetVariableValue((5 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the Context1 helper. Main_Expressions calls it through this class for the slot 1
        ''' branches, and the result is the same cache array.
        ''' </summary>
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Context3 reaches this through MyBase, and Context2's own constructor calls it directly.
        ''' In both cases the value then goes on down to Context1 and Context0.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
             MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
         ''' <summary>
         ''' The tree calls __Expr1Get on this context held as a constant. GetMethod looks for a
         ''' non-public instance method with no parameters, so renaming __Expr1Get or giving it a
         ''' parameter makes GetMethod return Nothing, and building the call then fails.
         ''' </summary>
         Friend Function __Expr1GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("__Expr1Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         ''' <summary>
         ''' The plain getter reads the property and does not touch somme. The ValueType wrapper
         ''' below adds the somme refresh.
         ''' </summary>
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr1Get() As String
            Return Me.racineApplicationsLocales
        End Function
        
        ''' <summary>
        ''' Reloads somme from its slot before reading, so that every evaluation through the
        ''' ValueType getters starts with a current field.
        ''' </summary>
        Friend Function ValueType___Expr1Get() As String
            Me.GetValueTypeValues()
            Return __Expr1Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr1Set(ByVal value As String)
            Me.racineApplicationsLocales = value
        End Sub
        
        ''' <summary>
        ''' The order is load, assign, store. Storing somme without loading it first would write
        ''' this context's field value, 0 in a new context, over slot 6.
        ''' </summary>
        Friend Sub ValueType___Expr1Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr1Set(value)
            Me.SetValueTypeValues()
        End Sub
        
         ''' <summary>
         ''' The tree for the environnementPython312 reference, built the same way as the tree for
         ''' id 1.
         ''' </summary>
         Friend Function __Expr3GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("__Expr3Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr3Get() As String
            Return Me.environnementPython312
        End Function
        
        Friend Function ValueType___Expr3Get() As String
            Me.GetValueTypeValues()
            Return __Expr3Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr3Set(ByVal value As String)
            Me.environnementPython312 = value
        End Sub
        
        ''' <summary>
        ''' The same load, assign and store sequence as id 1, this time for environnementPython312.
        ''' </summary>
        Friend Sub ValueType___Expr3Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr3Set(value)
            Me.SetValueTypeValues()
        End Sub
        
         ''' <summary>
         ''' The tree for librairiePython312. The method name given to GetMethod must match
         ''' __Expr5Get exactly.
         ''' </summary>
         Friend Function __Expr5GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("__Expr5Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr5Get() As String
            Return Me.librairiePython312
        End Function
        
        Friend Function ValueType___Expr5Get() As String
            Me.GetValueTypeValues()
            Return __Expr5Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr5Set(ByVal value As String)
            Me.librairiePython312 = value
        End Sub
        
        ''' <summary>
        ''' The same write sequence, here for librairiePython312.
        ''' </summary>
        Friend Sub ValueType___Expr5Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr5Set(value)
            Me.SetValueTypeValues()
        End Sub
        
         ''' <summary>
         ''' The tree for cheminProcessusUiPath, the last reference id of this class.
         ''' </summary>
         Friend Function __Expr6GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("__Expr6Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr6Get() As String
            Return Me.cheminProcessusUiPath
        End Function
        
        Friend Function ValueType___Expr6Get() As String
            Me.GetValueTypeValues()
            Return __Expr6Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr6Set(ByVal value As String)
            Me.cheminProcessusUiPath = value
        End Sub
        
        ''' <summary>
        ''' The same write sequence as the other ValueType setters, for cheminProcessusUiPath.
        ''' </summary>
        Friend Sub ValueType___Expr6Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr6Set(value)
            Me.SetValueTypeValues()
        End Sub
        
         ''' <summary>
         ''' The slot's Object is cast to Integer. A slot holding Nothing gives 0, because CType of
         ''' Nothing to Integer yields the type's default. The base call then lets lower levels load
         ''' their own value types.
         ''' </summary>
         Protected Overrides Sub GetValueTypeValues()
            somme = CType(Me.GetVariableValue((6 + locationsOffset)),Integer)
             MyBase.GetValueTypeValues
        End Sub
        
         ''' <summary>
         ''' Writes the field back to slot 6 plus offset. Only the ValueType setters call this,
         ''' after their assignment.
         ''' </summary>
         Protected Overrides Sub SetValueTypeValues()
            Me.SetVariableValue((6 + locationsOffset), somme)
             MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' With validateLocationCount True, at least seven references are needed, and the offset is
        ''' recomputed so that the checks apply to the last seven. With False, as when Context3
        ''' calls in, the caller's offset is kept.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 7)) Then
                 Return false
            End If
            ' For example, nine references give an offset of 2, so the names are checked at
            ' indices 2 to 8.
            If validateLocationCount Then
                 offset = (locationReferences.Count - 7)
            End If
            ' Recorded before the name checks, so it changes even when a later check rejects the
            ' list.
            expectedLocationsCount = 7
            ' Each check needs both the exact name and identity with the declared type. A variable
            ' declared as Object under the right name still fails.
            If ((Not (locationReferences(offset + 0).Name = "cheminProcessusUiPath")  _
                        OrElse Not (locationReferences(offset + 0).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 1).Name = "racineApplicationsLocales")  _
                        OrElse Not (locationReferences(offset + 1).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 2).Name = "librairiePython312")  _
                        OrElse Not (locationReferences(offset + 2).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 3).Name = "environnementPython312")  _
                        OrElse Not (locationReferences(offset + 3).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 4).Name = "resultatPython")  _
                        OrElse Not (locationReferences(offset + 4).Type Is GetType(Global.UiPath.Python.PythonObject)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 5).Name = "Operations")  _
                        OrElse Not (locationReferences(offset + 5).Type Is GetType(Global.UiPath.Python.PythonObject)))) Then
                Return false
            End If
            ' somme must be declared exactly Integer, since GetValueTypeValues casts slot 6 plus
            ' offset to Integer.
            If ((Not (locationReferences(offset + 6).Name = "somme")  _
                        OrElse Not (locationReferences(offset + 6).Type Is GetType(Integer)))) Then
                Return false
            End If
            ' Passes False, so Context1 and Context0 neither reject on count nor move the offset.
            Return  Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' The seven variables of the main sequence at slots 0 to 6 after the offset: the paths at 0 to 3,
    ''' the Python objects at 4 and 5, the Integer somme at 6.
    ''' Read-only: no setters and no write-back of the value-type variables.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions_TypedDataContext1_ForReadOnly
        
        ''' <summary>
        ''' This level's offset copy for the read-only chain. The six read-only properties and the
        ''' somme load read it.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 7 by this class's Validate and subtracted in its constructors. It is independent
        ''' of Context2's counter.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Loaded from slot 6 plus offset like Context2's field. This class has no
        ''' SetValueTypeValues override, so a change to the field is never stored in the variable.
        ''' </summary>
        Protected somme As Integer
        
        ''' <summary>
        ''' The constructor used for slot 0 of the cache. With True, its offset is the count minus
        ''' 7.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Used by the tree builder for ids 0, 2, 4 and 7 to 12.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Read-only: the read-only chain gives this variable no setter, and only the get methods
        ''' below read it.
        ''' </summary>
        Protected ReadOnly Property cheminProcessusUiPath() As String
            Get
                Return  CType(Me.GetVariableValue((0 + locationsOffset)),String)
            End Get
        End Property
        
        ''' <summary>
        ''' The root folder variable, read by ids 2, 4 and 7.
        ''' </summary>
        Protected ReadOnly Property racineApplicationsLocales() As String
            Get
                Return  CType(Me.GetVariableValue((1 + locationsOffset)),String)
            End Get
        End Property
        
        Protected ReadOnly Property librairiePython312() As String
            Get
                Return  CType(Me.GetVariableValue((2 + locationsOffset)),String)
            End Get
        End Property
        
        Protected ReadOnly Property environnementPython312() As String
            Get
                Return  CType(Me.GetVariableValue((3 + locationsOffset)),String)
            End Get
        End Property
        
        ''' <summary>
        ''' resultatPython at slot 4 plus offset. The ids reading it are on the third level.
        ''' </summary>
        Protected ReadOnly Property resultatPython() As Global.UiPath.Python.PythonObject
            Get
                Return  CType(Me.GetVariableValue((4 + locationsOffset)),Global.UiPath.Python.PythonObject)
            End Get
        End Property
        
        Protected ReadOnly Property Operations() As Global.UiPath.Python.PythonObject
            Get
                Return  CType(Me.GetVariableValue((5 + locationsOffset)),Global.UiPath.Python.PythonObject)
            End Get
        End Property
        
        ''' <summary>
        ''' Used by most value branches in Main_Expressions, since eleven ids share slot 0.
        ''' </summary>
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Called directly by this class's constructor and through MyBase by the read-only third
        ''' level.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
             MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
         ''' <summary>
         ''' The tree for id 0. It wraps __Expr0Get, so renaming that method breaks the tree at run
         ''' time.
         ''' </summary>
         Friend Function __Expr0GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("__Expr0Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr0Get() As String
            ' No workflow variable is involved. The result depends only on the user's local
            ' application data folder.
            Return Global.System.Environment.GetFolderPath(Global.System.Environment.SpecialFolder.LocalApplicationData)
        End Function
        
        ''' <summary>
        ''' Loads somme even though the expression does not use it, because every ValueType getter
        ''' here follows the same load-then-read sequence.
        ''' </summary>
        Friend Function ValueType___Expr0Get() As String
            Me.GetValueTypeValues()
            Return __Expr0Get
        End Function
        
         Friend Function __Expr2GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("__Expr2Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr2Get() As String
            ' Plain concatenation with no separator check. A root of D:\Apps gives
            ' D:\Apps\Programs\Python\Python312\, and a root already ending in a backslash gives a
            ' doubled backslash. A Nothing root gives only the suffix.
            Return (Me.racineApplicationsLocales + "\Programs\Python\Python312\")
        End Function
        
        Friend Function ValueType___Expr2Get() As String
            Me.GetValueTypeValues()
            Return __Expr2Get
        End Function
        
         Friend Function __Expr4GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("__Expr4Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr4Get() As String
            ' The same concatenation with the DLL file name, so D:\Apps gives
            ' D:\Apps\Programs\Python\Python312\python312.dll.
            Return (Me.racineApplicationsLocales + "\Programs\Python\Python312\python312.dll")
        End Function
        
        Friend Function ValueType___Expr4Get() As String
            Me.GetValueTypeValues()
            Return __Expr4Get
        End Function
        
         Friend Function __Expr7GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Object))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("__Expr7Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr7Get() As Object
            ' The result is a String returned as Object, matching the Object type
            ' CanExecuteExpression requires for this id.
            Return ("Chemin vers les applications locales : " + Me.racineApplicationsLocales)
        End Function
        
        Friend Function ValueType___Expr7Get() As Object
            Me.GetValueTypeValues()
            Return __Expr7Get
        End Function
        
         Friend Function __Expr8GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Object))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("__Expr8Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr8Get() As Object
            ' The prefix text must stay in line with the text CanExecuteExpression compares.
            ' Changing one without the other makes the id unreachable or makes it evaluate
            ' different text.
            Return ("Répertoire environnement Python : " + Me.environnementPython312)
        End Function
        
        Friend Function ValueType___Expr8Get() As Object
            Me.GetValueTypeValues()
            Return __Expr8Get
        End Function
        
         Friend Function __Expr9GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Object))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("__Expr9Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr9Get() As Object
            ' The message for the DLL path, read from slot 2 plus offset.
            Return ("Chemin DLL Python : " + Me.librairiePython312)
        End Function
        
        Friend Function ValueType___Expr9Get() As Object
            Me.GetValueTypeValues()
            Return __Expr9Get
        End Function
        
         Friend Function __Expr10GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Object))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("__Expr10Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr10Get() As Object
            ' The message for cheminProcessusUiPath, read from slot 0 plus offset.
            Return ("Chemin de l'application Python : " + Me.cheminProcessusUiPath)
        End Function
        
        Friend Function ValueType___Expr10Get() As Object
            Me.GetValueTypeValues()
            Return __Expr10Get
        End Function
        
         Friend Function __Expr11GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("__Expr11Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr11Get() As String
            ' A plain read with no suffix, so it returns exactly what id 3's location last stored.
            Return Me.environnementPython312
        End Function
        
        Friend Function ValueType___Expr11Get() As String
            Me.GetValueTypeValues()
            Return __Expr11Get
        End Function
        
         Friend Function __Expr12GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("__Expr12Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr12Get() As String
            ' A plain read of the DLL path variable, returning what id 5's location last stored.
            Return Me.librairiePython312
        End Function
        
        Friend Function ValueType___Expr12Get() As String
            Me.GetValueTypeValues()
            Return __Expr12Get
        End Function
        
         ''' <summary>
         ''' The only value-type hook of the read-only chain. It loads somme and has no matching
         ''' store.
         ''' </summary>
         Protected Overrides Sub GetValueTypeValues()
            somme = CType(Me.GetVariableValue((6 + locationsOffset)),Integer)
             MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' The same seven-variable check as Context2.Validate, with the same offset rule, but it
        ''' continues down the read-only chain.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 7)) Then
                 Return false
            End If
            If validateLocationCount Then
                 offset = (locationReferences.Count - 7)
            End If
            ' Recorded even if a name check below fails. The next constructor then uses 7 whatever
            ' the outcome.
            expectedLocationsCount = 7
            If ((Not (locationReferences(offset + 0).Name = "cheminProcessusUiPath")  _
                        OrElse Not (locationReferences(offset + 0).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 1).Name = "racineApplicationsLocales")  _
                        OrElse Not (locationReferences(offset + 1).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 2).Name = "librairiePython312")  _
                        OrElse Not (locationReferences(offset + 2).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 3).Name = "environnementPython312")  _
                        OrElse Not (locationReferences(offset + 3).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 4).Name = "resultatPython")  _
                        OrElse Not (locationReferences(offset + 4).Type Is GetType(Global.UiPath.Python.PythonObject)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 5).Name = "Operations")  _
                        OrElse Not (locationReferences(offset + 5).Type Is GetType(Global.UiPath.Python.PythonObject)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 6).Name = "somme")  _
                        OrElse Not (locationReferences(offset + 6).Type Is GetType(Integer)))) Then
                Return false
            End If
            ' Continues with False, so the offset found here is passed down unchanged.
            Return  Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds slot 7, PythonEngineSessionProperty, the argument the Python scope hands to its body.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext3
        Inherits Main_Expressions_TypedDataContext2
        
        ''' <summary>
        ''' Filled from the constructor and then passed through the chain, so Context2 reads its
        ''' variables with this same offset.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 8 by Validate. The constructors subtract it, so the session argument is the last
        ''' reference and the seven variables come just before it.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' With True, the offset is the count minus 8. For example, eight references give 0,
        ''' putting the variables at 0 to 6 and the session at 7. Ten references give 2, putting
        ''' them at 2 to 8 and the session at 9.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' The Location-list form, with the same rule of the count minus 8.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Used by the tree builder for ids 13, 16 and 18.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Returned as Object with no cast, matching the Object type Validate requires at this
        ''' slot. None of the expressions shown reads it.
        ''' </summary>
        Protected Property PythonEngineSessionProperty() As Object
            Get
                Return  Me.GetVariableValue((7 + locationsOffset))
            End Get
            Set
                Me.SetVariableValue((7 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Main_Expressions calls this for the slot 3 branches. It forwards to the same cache
        ''' method.
        ''' </summary>
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' The start of the writable chain. A single call here sets the offset in Context3,
        ''' Context2, Context1 and Context0.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
             MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
         ''' <summary>
         ''' The tree for the Operations reference, typed Func of PythonObject.
         ''' </summary>
         Friend Function __Expr13GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.Python.PythonObject)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.UiPath.Python.PythonObject))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3)), GetType(Main_Expressions_TypedDataContext3).GetMethod("__Expr13Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr13Get() As Global.UiPath.Python.PythonObject
            ' Operations is declared on Context2 and read at slot 5 plus the offset this level
            ' passed down.
            Return Me.Operations
        End Function
        
        Friend Function ValueType___Expr13Get() As Global.UiPath.Python.PythonObject
            Me.GetValueTypeValues()
            Return __Expr13Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr13Set(ByVal value As Global.UiPath.Python.PythonObject)
            Me.Operations = value
        End Sub
        
        ''' <summary>
        ''' The same load, assign and store sequence. somme is reloaded and written back unchanged,
        ''' while Operations is set directly in its slot.
        ''' </summary>
        Friend Sub ValueType___Expr13Set(ByVal value As Global.UiPath.Python.PythonObject)
            Me.GetValueTypeValues()
            Me.__Expr13Set(value)
            Me.SetValueTypeValues()
        End Sub
        
         ''' <summary>
         ''' The tree for the resultatPython reference, built the same way as the tree for id 13.
         ''' </summary>
         Friend Function __Expr16GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.Python.PythonObject)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.UiPath.Python.PythonObject))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3)), GetType(Main_Expressions_TypedDataContext3).GetMethod("__Expr16Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr16Get() As Global.UiPath.Python.PythonObject
            Return Me.resultatPython
        End Function
        
        ''' <summary>
        ''' Reloads somme, then returns resultatPython. Only the plain getter is referenced by the
        ''' tree.
        ''' </summary>
        Friend Function ValueType___Expr16Get() As Global.UiPath.Python.PythonObject
            Me.GetValueTypeValues()
            Return __Expr16Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr16Set(ByVal value As Global.UiPath.Python.PythonObject)
            Me.resultatPython = value
        End Sub
        
        ''' <summary>
        ''' The write path for resultatPython. As with the other ValueType setters, it ends with the
        ''' somme store.
        ''' </summary>
        Friend Sub ValueType___Expr16Set(ByVal value As Global.UiPath.Python.PythonObject)
            Me.GetValueTypeValues()
            Me.__Expr16Set(value)
            Me.SetValueTypeValues()
        End Sub
        
         ''' <summary>
         ''' The tree for somme. It calls __Expr18Get, which reads the field rather than the slot.
         ''' </summary>
         Friend Function __Expr18GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Integer)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Integer))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3)), GetType(Main_Expressions_TypedDataContext3).GetMethod("__Expr18Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr18Get() As Integer
            ' Reads the field, not the slot. It is current only after GetValueTypeValues has run,
            ' as it does in ValueType___Expr18Get.
            Return Me.somme
        End Function
        
        Friend Function ValueType___Expr18Get() As Integer
            Me.GetValueTypeValues()
            ' For example, with 5 stored at slot 6 plus offset, the load sets the field to 5 and
            ' the method returns 5.
            Return __Expr18Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr18Set(ByVal value As Integer)
            ' Changes only the field. The stored variable changes only when SetValueTypeValues
            ' follows.
            Me.somme = value
        End Sub
        
        ''' <summary>
        ''' Assigning 7 loads the current value into somme, sets the field to 7, then stores 7 at
        ''' slot 6 plus offset. Without the final step, the variable would keep its old value.
        ''' </summary>
        Friend Sub ValueType___Expr18Set(ByVal value As Integer)
            Me.GetValueTypeValues()
            Me.__Expr18Set(value)
            Me.SetValueTypeValues()
        End Sub
        
        ''' <summary>
        ''' At least eight references are needed. The offset is recomputed from the count minus 8
        ''' and passed down unchanged, so Context2 checks the seven variables just before the
        ''' session slot.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 8)) Then
                 Return false
            End If
            If validateLocationCount Then
                 offset = (locationReferences.Count - 8)
            End If
            expectedLocationsCount = 8
            ' The session is the only slot this level adds. It must be named
            ' PythonEngineSessionProperty and typed exactly Object.
            If ((Not (locationReferences(offset + 7).Name = "PythonEngineSessionProperty")  _
                        OrElse Not (locationReferences(offset + 7).Type Is GetType(Object)))) Then
                Return false
            End If
            ' False keeps the offset just computed. Ten references give offset 2, so Context2
            ' checks indices 2 to 8 after index 9 was checked here.
            Return  Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds slot 7, PythonEngineSessionProperty, the argument the Python scope hands to its body.
    ''' Read-only: no setters and no write-back of the value-type variables.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext3_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly
        
        ''' <summary>
        ''' The read-only chain's offset at this level, passed down to Context2_ForReadOnly through
        ''' SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 8 by this class's Validate and used by its constructors in place of
        ''' Context2_ForReadOnly's 7.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' The slot 2 context. With True, eight references give an offset of 0 and nine give 1.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' A read-only view of the session argument at slot 7 plus offset, returned uncast.
        ''' </summary>
        Protected ReadOnly Property PythonEngineSessionProperty() As Object
            Get
                Return  Me.GetVariableValue((7 + locationsOffset))
            End Get
        End Property
        
        ''' <summary>
        ''' Used for the slot 2 branches. It forwards to the same cache method.
        ''' </summary>
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Sets the same offset in all three read-only levels through MyBase.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
             MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
         ''' <summary>
         ''' The tree for the read of Operations. It names __Expr14Get, which must keep no
         ''' parameters for GetMethod to find it.
         ''' </summary>
         Friend Function __Expr14GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.Python.PythonObject)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.UiPath.Python.PythonObject))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext3_ForReadOnly).GetMethod("__Expr14Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr14Get() As Global.UiPath.Python.PythonObject
            ' Operations at slot 5 plus offset, read with the offset this level passed down.
            Return Me.Operations
        End Function
        
        Friend Function ValueType___Expr14Get() As Global.UiPath.Python.PythonObject
            Me.GetValueTypeValues()
            Return __Expr14Get
        End Function
        
         Friend Function __Expr15GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Collections.Generic.IEnumerable(Of Object))) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.System.Collections.Generic.IEnumerable(Of Object)))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext3_ForReadOnly).GetMethod("__Expr15Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr15Get() As Global.System.Collections.Generic.IEnumerable(Of Object)
            ' Each call returns a new two-element array holding the boxed Integers 2 and 3. The
            ' array type meets the IEnumerable of Object that CanExecuteExpression requires.
            Return New Object() {2, 3}
        End Function
        
        Friend Function ValueType___Expr15Get() As Global.System.Collections.Generic.IEnumerable(Of Object)
            Me.GetValueTypeValues()
            ' Loads somme first, although the list does not use it, following the shared getter
            ' sequence.
            Return __Expr15Get
        End Function
        
         ''' <summary>
         ''' The tree for the read of resultatPython.
         ''' </summary>
         Friend Function __Expr17GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.Python.PythonObject)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.UiPath.Python.PythonObject))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext3_ForReadOnly).GetMethod("__Expr17Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr17Get() As Global.UiPath.Python.PythonObject
            ' resultatPython at slot 4 plus offset. Its value is whatever id 16's location last
            ' stored.
            Return Me.resultatPython
        End Function
        
        Friend Function ValueType___Expr17Get() As Global.UiPath.Python.PythonObject
            Me.GetValueTypeValues()
            Return __Expr17Get
        End Function
        
         ''' <summary>
         ''' The tree for the sum message. Its call target is __Expr19Get, which reads the somme
         ''' field.
         ''' </summary>
         Friend Function __Expr19GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Object))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext3_ForReadOnly).GetMethod("__Expr19Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr19Get() As Object
            ' Reads the field, so it is current only after the reload in ValueType___Expr19Get.
            ' For example, somme 5 gives Somme : 5, and a slot holding Nothing gives Somme : 0.
            Return ("Somme : " + Me.somme.ToString)
        End Function
        
        Friend Function ValueType___Expr19Get() As Object
            Me.GetValueTypeValues()
            Return __Expr19Get
        End Function
        
        ''' <summary>
        ''' The read-only form of the eight-reference check. A list of seven, without the session
        ''' argument, fails at the count test.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 8)) Then
                 Return false
            End If
            If validateLocationCount Then
                 offset = (locationReferences.Count - 8)
            End If
            expectedLocationsCount = 8
            ' The slot this level adds must hold the name PythonEngineSessionProperty with type
            ' Object. Any other last reference rejects Operations, resultatPython and somme
            ' expressions at this level.
            If ((Not (locationReferences(offset + 7).Name = "PythonEngineSessionProperty")  _
                        OrElse Not (locationReferences(offset + 7).Type Is GetType(Object)))) Then
                Return false
            End If
            ' Continues with False, so Context2_ForReadOnly checks the seven variables at the
            ' offset computed here rather than recomputing it from seven.
            Return  Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
End Class
End Namespace
