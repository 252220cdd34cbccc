' Supplies the System.Activities runtime, through ICompiledExpressionRoot, with compiled and
' strongly typed forms of six VB expressions over three Integer workflow variables: valeur2,
' valeur1 and monPGCD. The runtime first calls CanExecuteExpression, which matches an expression's
' text, result type and read/write mode and returns an id from 0 to 5. InvokeExpression and
' GetExpressionTreeForExpression then dispatch on that id. Ids 0, 1 and 4 are reference
' expressions served by a read-write data context whose Location getter and setter copy the
' variables in and back out; ids 2, 3 and 5 are value expressions served by a read-only context.
' Each data-context level keeps its own offset into the location list, equal to the list length
' minus a shared expected count that Validate sets, so Validate must run before a context is built
' with offset computation on.
Option Strict On
Option Explicit On

Namespace Namespace_wctorovly5
''' <summary>
''' The runtime holds this root for the workflow. It keeps the root activity and a lazily fetched
''' data-context-activity object, and all its dispatch methods key on the id that
''' CanExecuteExpression hands out.
''' </summary>
Public Class Main_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    ''' <summary>
    ''' Root activity of the workflow, required to be non-null. It is passed to every cache lookup
    ''' and every context-aware GetLocation call.
    ''' </summary>
    Private rootActivity As System.Activities.Activity
    
    ''' <summary>
    ''' Filled on the first InvokeExpression call that has an activity context, then reused for the
    ''' rest of this instance's life. The Location-list overload never reads it.
    ''' </summary>
    Private dataContextActivities As Object
    
    ''' <summary>
    ''' Always True here. It is passed unchanged to both GetDataContextActivities and
    ''' GetCompiledDataContextCache, so both calls work on the same view of the activity tree.
    ''' </summary>
    Private forImplementation As Boolean = true

    Public Sub New(ByVal rootActivity As System.Activities.Activity)
        ' Rejecting Nothing here means no later call can pass a null root into the cache and
        ' location helpers.
        If (rootActivity Is Nothing) Then
            Throw New System.ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub
    
    ''' <summary>
    ''' Reports the expression language as VB, so the runtime pairs this root with Visual Basic
    ''' expression text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function
    
    ''' <summary>
    ''' Evaluates a matched expression under a live activity context. Read-write ids (0, 1, 4)
    ''' return a Location built by GetLocation from a getter/setter pair. Read-only ids (2, 3, 5)
    ''' return the computed value directly. Any id outside 0 to 5 gives Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' The first call pays for GetDataContextActivities and later calls reuse the stored
        ' object. Reaching it through TypedDataContext0 works because each level's helper makes
        ' the same shared call.
        If (Me.dataContextActivities Is Nothing) Then
            Me.dataContextActivities = Main_Expressions.Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        If expressionId = 0 Then
            ' The cache is asked for two slots. Slot 0 holds the read-write context and slot 1 the
            ' read-only one, so ids 0, 1 and 4 share one context object from this array and ids 2,
            ' 3 and 5 share the other.
            Dim compiledDataContexts As System.Activities.XamlIntegration.CompiledDataContext() = [Main_Expressions].Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            ' The context is built only when the slot is empty. Passing True makes the constructor
            ' compute its offset from the location count, which relies on Validate having already
            ' set the expected count to 3.
            If compiledDataContexts(0) Is Nothing Then
                compiledDataContexts(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            ' CType is a checked cast: if slot 0 held a context of another class, this would throw
            ' InvalidCastException.
            Dim compiledDataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContexts(0),Main_Expressions_TypedDataContext2)
            ' The getter lambda reloads the variables before reading valeur1. The setter lambda
            ' writes valeur1 back to its location, so the returned Location stays tied to the
            ' workflow variable rather than to a field copy.
            Return compiledDataContext.GetLocation(Function() compiledDataContext.ValueType___Expr0Get, Sub(ByVal value As Integer) compiledDataContext.ValueType___Expr0Set(value), expressionId,  _
                Me.rootActivity,  _
                activityContext)
        Else
            ' Same path as id 0, but bound to valeur2 through the Expr1 getter and setter.
            If expressionId = 1 Then
                Dim compiledDataContexts As System.Activities.XamlIntegration.CompiledDataContext() = [Main_Expressions].Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                If compiledDataContexts(0) Is Nothing Then
                    compiledDataContexts(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
                End If
                Dim compiledDataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContexts(0),Main_Expressions_TypedDataContext2)
                Return compiledDataContext.GetLocation(Function() compiledDataContext.ValueType___Expr1Get, Sub(ByVal value As Integer) compiledDataContext.ValueType___Expr1Set(value), expressionId,  _
                    Me.rootActivity,  _
                    activityContext)
            Else
                If expressionId = 2 Then
                    ' Read-only ids use slot 1 of the same two-slot array, so a read-only context
                    ' never replaces the read-write one in slot 0.
                    Dim compiledDataContexts As System.Activities.XamlIntegration.CompiledDataContext() = [Main_Expressions].Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                    If compiledDataContexts(1) Is Nothing Then
                        compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                    End If
                    Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1),Main_Expressions_TypedDataContext2_ForReadOnly)
                    ' ValueType___Expr2Get refreshes the fields from the locations and returns
                    ' valeur1's current value, boxed to Object.
                    Return compiledDataContext.ValueType___Expr2Get
                Else
                    ' Value read of valeur2 through the shared read-only context.
                    If expressionId = 3 Then
                        Dim compiledDataContexts As System.Activities.XamlIntegration.CompiledDataContext() = [Main_Expressions].Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                        If compiledDataContexts(1) Is Nothing Then
                            compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                        End If
                        Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1),Main_Expressions_TypedDataContext2_ForReadOnly)
                        Return compiledDataContext.ValueType___Expr3Get
                    Else
                        ' Reference to monPGCD: writes through the returned Location update the
                        ' monPGCD variable.
                        If expressionId = 4 Then
                            Dim compiledDataContexts As System.Activities.XamlIntegration.CompiledDataContext() = [Main_Expressions].Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                            If compiledDataContexts(0) Is Nothing Then
                                compiledDataContexts(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
                            End If
                            Dim compiledDataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContexts(0),Main_Expressions_TypedDataContext2)
                            Return compiledDataContext.GetLocation(Function() compiledDataContext.ValueType___Expr4Get, Sub(ByVal value As Integer) compiledDataContext.ValueType___Expr4Set(value), expressionId,  _
                                Me.rootActivity,  _
                                activityContext)
                        Else
                            ' Builds display text from monPGCD; for example, monPGCD = 6 gives
                            ' "PGCD : 6".
                            If expressionId = 5 Then
                                Dim compiledDataContexts As System.Activities.XamlIntegration.CompiledDataContext() = [Main_Expressions].Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                                If compiledDataContexts(1) Is Nothing Then
                                    compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                End If
                                Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1),Main_Expressions_TypedDataContext2_ForReadOnly)
                                Return compiledDataContext.ValueType___Expr5Get
                            Else
                                ' An id this root never issued yields Nothing rather than an
                                ' exception.
                                Return Nothing
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Function
    
    ''' <summary>
    ''' Evaluates with a plain list of Location objects instead of an activity context. No cache is
    ''' used: each call builds a fresh context, so nothing carries over between calls and
    ''' dataContextActivities is untouched.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' The id-to-context mapping is the same as in the other overload: 0, 1 and 4 are
        ' read-write and 2, 3 and 5 are read-only.
        If expressionId = 0 Then
            ' This constructor with True computes the offset as count minus expected count; for
            ' example, five locations give offset 2.
            Dim compiledDataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, true)
            ' The two-argument GetLocation is used because there is no activity context or root to
            ' pass here.
            Return compiledDataContext.GetLocation(Function() compiledDataContext.ValueType___Expr0Get, Sub(ByVal value As Integer) compiledDataContext.ValueType___Expr0Set(value))
        Else
            If expressionId = 1 Then
                Dim compiledDataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, true)
                Return compiledDataContext.GetLocation(Function() compiledDataContext.ValueType___Expr1Get, Sub(ByVal value As Integer) compiledDataContext.ValueType___Expr1Set(value))
            Else
                If expressionId = 2 Then
                    Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                    ' Returns the value read from position offset+1 of the list, which holds
                    ' valeur1.
                    Return compiledDataContext.ValueType___Expr2Get
                Else
                    If expressionId = 3 Then
                        Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                        Return compiledDataContext.ValueType___Expr3Get
                    Else
                        If expressionId = 4 Then
                            Dim compiledDataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, true)
                            Return compiledDataContext.GetLocation(Function() compiledDataContext.ValueType___Expr4Get, Sub(ByVal value As Integer) compiledDataContext.ValueType___Expr4Set(value))
                        Else
                            If expressionId = 5 Then
                                Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                Return compiledDataContext.ValueType___Expr5Get
                            Else
                                ' Unknown ids give Nothing, as in the context-aware overload.
                                Return Nothing
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Function
    
    ''' <summary>
    ''' Maps an expression to an id by its exact text, its result type and whether a writable
    ''' reference is wanted. Validate must also confirm that the visible locations end with valeur2,
    ''' valeur1 and monPGCD, all Integer. Checks run in order and the first match wins; for example,
    ''' a value read of "valeur2" as Integer fails both reference tests and lands on id 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(ByVal type As System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' Validate is called with True. It checks the count, works the offset out from the tail of
        ' the list and, as a side effect, sets the shared expected count of 3 that the context
        ' constructors later subtract.
        If [isReference] AndAlso (type Is GetType(Integer)) AndAlso (expressionText = "valeur1") AndAlso Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0) Then
            expressionId = 0
            Return true
        Else
            ' Reference to valeur2, served by the read-write context.
            If [isReference] AndAlso (type Is GetType(Integer)) AndAlso (expressionText = "valeur2") AndAlso Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0) Then
                expressionId = 1
                Return true
            Else
                ' Same text as id 0 but requested as a value, so it goes to the read-only context.
                If Not [isReference] AndAlso (type Is GetType(Integer)) AndAlso (expressionText = "valeur1") AndAlso Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
                    expressionId = 2
                    Return true
                Else
                    If Not [isReference] AndAlso (type Is GetType(Integer)) AndAlso (expressionText = "valeur2") AndAlso Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
                        expressionId = 3
                        Return true
                    Else
                        ' monPGCD matches only as a reference; a value read of plain "monPGCD"
                        ' matches no branch and returns False.
                        If [isReference] AndAlso (type Is GetType(Integer)) AndAlso (expressionText = "monPGCD") AndAlso Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0) Then
                            expressionId = 4
                            Return true
                        Else
                            ' The text must match exactly, spacing included. The doubled quotes
                            ' are VB string escaping, and the result type must be Object, not
                            ' String.
                            If Not [isReference] AndAlso (type Is GetType(Object)) AndAlso (expressionText = """PGCD : "" + monPGCD.ToString") AndAlso Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
                                expressionId = 5
                                Return true
                            Else
                                ' -1 marks no match; callers should use expressionId only when the
                                ' result is True.
                                expressionId = -1
                                Return false
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Function
    
    ''' <summary>
    ''' Returns a new empty list whatever id is passed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        Return New System.Collections.Generic.List(Of String)()
    End Function
    
    ''' <summary>
    ''' Rebuilds the LINQ expression tree for an id, using the constructor that takes only location
    ''' references and computes no offset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        If expressionId = 0 Then
            ' Read-write ids use TypedDataContext2 and read-only ids use the ForReadOnly class,
            ' matching the split in InvokeExpression.
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr0GetTree
        Else
            If expressionId = 1 Then
                Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr1GetTree
            Else
                If expressionId = 2 Then
                    Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr2GetTree
                Else
                    If expressionId = 3 Then
                        Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr3GetTree
                    Else
                        If expressionId = 4 Then
                            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr4GetTree
                        Else
                            If expressionId = 5 Then
                                Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr5GetTree
                            Else
                                ' Unknown ids give Nothing here too.
                                Return Nothing
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Function
    
    ''' <summary>
    ''' Base of the read-write chain. It holds no variables of its own and requires none, so its
    ''' Validate accepts any list and sets its expected count to 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' Offset kept at this level. Derived SetLocationsOffset calls push the same value down, so
        ''' every level ends up holding the value computed by the most derived constructor.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Shared by all instances. It is set only by Validate and then subtracted from the
        ''' location count in the constructors.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            ' Derived classes pass False here, so this level does not compute an offset of its
            ' own.
            If computelocationsOffset Then
                ' Offset is the list count minus this level's expected count, which Validate
                ' leaves at 0.
                Me.SetLocationsOffset((CType(locations,System.Collections.Generic.ICollection(Of System.Activities.LocationReference)).Count - Main_Expressions.Main_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Location-list form of the previous constructor, with the same offset rule.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((CType(locations,System.Collections.Generic.ICollection(Of System.Activities.Location)).Count - Main_Expressions.Main_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Used only for tree building; no offset is computed, so it stays 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Passes straight through to CompiledDataContext.GetDataContextActivities so the outer
        ''' class can call it by naming this nested type.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' Passes through to GetCompiledDataContextCache; compiledDataContextCount sets how many
        ''' slots the returned array has, and callers in this file pass 2.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Overridable so each derived level can record the offset and forward it down the chain.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' Derived levels call this with validateLocationCount False, so AndAlso skips the count
        ''' test and the method only records its expected count and returns True.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso (CType(locationReferences,System.Collections.Generic.ICollection(Of System.Activities.LocationReference)).Count < 0) Then
                Return false
            End If
            ' Side effect: records that this level expects no locations of its own.
            Main_Expressions.Main_Expressions_TypedDataContext0.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only counterpart of TypedDataContext0 and base of the ForReadOnly chain. Its shared
    ''' expected count and its offset are separate from the read-write chain's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset((CType(locations,System.Collections.Generic.ICollection(Of System.Activities.LocationReference)).Count - Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((CType(locations,System.Collections.Generic.ICollection(Of System.Activities.Location)).Count - Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso (CType(locationReferences,System.Collections.Generic.ICollection(Of System.Activities.LocationReference)).Count < 0) Then
                Return false
            End If
            Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Middle level of the read-write chain. Like its base, it adds no variables, expects 0
    ''' locations and only forwards the offset and validation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions_TypedDataContext0
        
        ''' <summary>
        ''' Separate copy of the offset for this level, filled by the override below.
        ''' </summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False stops the base from computing an offset; the most derived constructor sets it
            ' once for all levels.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((CType(locations,System.Collections.Generic.ICollection(Of System.Activities.LocationReference)).Count - Main_Expressions.Main_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((CType(locations,System.Collections.Generic.ICollection(Of System.Activities.Location)).Count - Main_Expressions.Main_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the offset here and passes it to the base, so a single call from the most derived
        ''' class fills every level.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Declared Shadows because Shared methods cannot be overridden; callers pick the level by
        ''' naming the class.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso (CType(locationReferences,System.Collections.Generic.ICollection(Of System.Activities.LocationReference)).Count < 0) Then
                Return false
            End If
            Main_Expressions.Main_Expressions_TypedDataContext1.expectedLocationsCount = 0
            ' Passes False so the base does not recheck the count, and keeps the offset the caller
            ' chose.
            Return Main_Expressions.Main_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only middle level, with the same forwarding as TypedDataContext1 but on the ForReadOnly
    ''' chain.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions_TypedDataContext0_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((CType(locations,System.Collections.Generic.ICollection(Of System.Activities.LocationReference)).Count - Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((CType(locations,System.Collections.Generic.ICollection(Of System.Activities.Location)).Count - Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso (CType(locationReferences,System.Collections.Generic.ICollection(Of System.Activities.LocationReference)).Count < 0) Then
                Return false
            End If
            Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 0
            Return Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-write data context for the three Integer variables. Because Integer is a value type,
    ''' the variables live here as field copies. Each getter first loads them from the locations;
    ''' each setter loads all three, changes one field and writes all three back. It backs ids 0, 1
    ''' and 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1
        
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Validate sets this to 3 and the constructors subtract it from the location count. Before
        ''' Validate has run it is still 0, and the computed offset would then equal the full count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Field copies, current only right after GetValueTypeValues.
        ''' </summary>
        Protected valeur2 As Integer
        
        Protected valeur1 As Integer
        
        Protected monPGCD As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' Example: with 5 locations and an expected count of 3, offset = 2, so valeur2,
                ' valeur1 and monPGCD are read from positions 2, 3 and 4.
                Me.SetLocationsOffset((CType(locations,System.Collections.Generic.ICollection(Of System.Activities.LocationReference)).Count - Main_Expressions.Main_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Same offset rule for a plain Location list.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((CType(locations,System.Collections.Generic.ICollection(Of System.Activities.Location)).Count - Main_Expressions.Main_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Tree-building constructor. The offset stays 0 because the trees read fields and never
        ''' call GetVariableValue.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Same cache passthrough as the base; InvokeExpression calls it through this class with
        ''' two slots.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Last level of the forwarding chain. It stores the offset that GetValueTypeValues and
        ''' SetValueTypeValues add to each position, then hands it to the bases.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Tree for id 0: a lambda that reads field valeur1 of this object. The field is looked up
        ''' by name with NonPublic and Instance because it is Protected, so renaming it would make
        ''' GetField return Nothing. RewriteExpressionTree from the base then adapts the lambda.
        ''' </summary>
        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Integer))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2).GetField("valeur1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)))
            Return Me.RewriteExpressionTree(expressionTree)
        End Function
        
        ''' <summary>
        ''' Raw read of the field, without refreshing it from the location.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr0Get() As Integer
            Return Me.valeur1
        End Function
        
        ''' <summary>
        ''' Refreshes first, then reads, so the value reflects the variable at call time.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function ValueType___Expr0Get() As Integer
            ' A cached context is reused across calls, so without this refresh the field would
            ' hold whatever an earlier call loaded.
            Me.GetValueTypeValues
            Return Me.__Expr0Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr0Set(ByVal value As Integer)
            Me.valeur1 = value
        End Sub
        
        ''' <summary>
        ''' Order matters: load all three, change valeur1, then write all three back. Skipping the
        ''' write leaves the variable unchanged, and skipping the load would write stale values into
        ''' the other two.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub ValueType___Expr0Set(ByVal value As Integer)
            Me.GetValueTypeValues
            Me.__Expr0Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Tree for id 1, the same shape as id 0 but reading valeur2.
        ''' </summary>
        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Integer))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2).GetField("valeur2", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)))
            Return Me.RewriteExpressionTree(expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr1Get() As Integer
            Return Me.valeur2
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function ValueType___Expr1Get() As Integer
            Me.GetValueTypeValues
            Return Me.__Expr1Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr1Set(ByVal value As Integer)
            Me.valeur2 = value
        End Sub
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub ValueType___Expr1Set(ByVal value As Integer)
            Me.GetValueTypeValues
            Me.__Expr1Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Tree for id 4, the same shape but reading monPGCD.
        ''' </summary>
        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Integer))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2).GetField("monPGCD", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)))
            Return Me.RewriteExpressionTree(expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr4Get() As Integer
            Return Me.monPGCD
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function ValueType___Expr4Get() As Integer
            Me.GetValueTypeValues
            Return Me.__Expr4Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr4Set(ByVal value As Integer)
            Me.monPGCD = value
        End Sub
        
        ''' <summary>
        ''' Setter for monPGCD, with the same load, change and write-back order.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub ValueType___Expr4Set(ByVal value As Integer)
            Me.GetValueTypeValues
            Me.__Expr4Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Copies the variables into fields from positions offset+0, +1 and +2, in the order
        ''' valeur2, valeur1, monPGCD; this order must match what Validate checks. CType unboxes, so
        ''' a non-Integer value at any of these positions would throw.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.valeur2 = CType(MyBase.GetVariableValue((0 + Me.locationsOffset)),Integer)
            Me.valeur1 = CType(MyBase.GetVariableValue((1 + Me.locationsOffset)),Integer)
            Me.monPGCD = CType(MyBase.GetVariableValue((2 + Me.locationsOffset)),Integer)
            ' Lets the base levels load their own values; they declare none.
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Writes all three fields back to the same positions, so a setter for one variable also
        ''' rewrites the other two with the values just loaded.
        ''' </summary>
        Protected Overrides Sub SetValueTypeValues()
            MyBase.SetVariableValue((0 + Me.locationsOffset), (Me.valeur2))
            MyBase.SetVariableValue((1 + Me.locationsOffset), (Me.valeur1))
            MyBase.SetVariableValue((2 + Me.locationsOffset), (Me.monPGCD))
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Accepts the list only if its last three entries are valeur2, valeur1 and monPGCD, in
        ''' that order, each typed exactly Integer. Earlier entries are left to the base levels,
        ''' which accept anything.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Fewer than three references cannot hold the variables, so the list is rejected
            ' before any indexing.
            If validateLocationCount AndAlso (CType(locationReferences,System.Collections.Generic.ICollection(Of System.Activities.LocationReference)).Count < 3) Then
                Return false
            End If
            If validateLocationCount Then
                ' The variables are taken from the tail: with 7 references the offset becomes 4,
                ' and positions 4, 5 and 6 are checked. In this case the offset argument passed in
                ' is ignored.
                offset = (CType(locationReferences,System.Collections.Generic.ICollection(Of System.Activities.LocationReference)).Count - 3)
            End If
            ' Set even if a later check fails; the constructors read it afterwards.
            Main_Expressions.Main_Expressions_TypedDataContext2.expectedLocationsCount = 3
            ' Both name and exact type must match, so a variable with the same name but type Long
            ' or Integer? is rejected.
            If (locationReferences(offset + 0).Name <> "valeur2") OrElse (locationReferences(offset + 0).Type IsNot GetType(Integer)) Then
                Return false
            End If
            If (locationReferences(offset + 1).Name <> "valeur1") OrElse (locationReferences(offset + 1).Type IsNot GetType(Integer)) Then
                Return false
            End If
            If (locationReferences(offset + 2).Name <> "monPGCD") OrElse (locationReferences(offset + 2).Type IsNot GetType(Integer)) Then
                Return false
            End If
            ' The base levels are called with False and the same offset, so they do not recount.
            Return Main_Expressions.Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of TypedDataContext2, with the same fields, offset rule and Validate checks.
    ''' It has only getters and no SetValueTypeValues, so it never writes to the variables. It backs
    ''' ids 2, 3 and 5.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions_TypedDataContext1_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Loaded only through GetValueTypeValues; nothing in this class writes them back.
        ''' </summary>
        Protected valeur2 As Integer
        
        Protected valeur1 As Integer
        
        Protected monPGCD As Integer
        
        ''' <summary>
        ''' Same offset formula as the read-write class, using this class's own expected count.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((CType(locations,System.Collections.Generic.ICollection(Of System.Activities.LocationReference)).Count - Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((CType(locations,System.Collections.Generic.ICollection(Of System.Activities.Location)).Count - Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Tree for id 2: reads field valeur1 of this read-only context.
        ''' </summary>
        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Integer))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetField("valeur1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)))
            Return Me.RewriteExpressionTree(expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr2Get() As Integer
            Return Me.valeur1
        End Function
        
        ''' <summary>
        ''' Refreshes, then reads; this id has no setter.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function ValueType___Expr2Get() As Integer
            Me.GetValueTypeValues
            Return Me.__Expr2Get
        End Function
        
        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Integer))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetField("valeur2", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)))
            Return Me.RewriteExpressionTree(expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr3Get() As Integer
            Return Me.valeur2
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function ValueType___Expr3Get() As Integer
            Me.GetValueTypeValues
            Return Me.__Expr3Get
        End Function
        
        ''' <summary>
        ''' Tree for id 5: String.Concat(String, String) over the constant "PGCD : " and
        ''' monPGCD.ToString(), boxed to Object to fit Func(Of Object). Both methods are found by
        ''' their exact parameter types, so changing the parameter lists in the lookup would make
        ''' GetMethod return Nothing.
        ''' </summary>
        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Call(Nothing, GetType(String).GetMethod("Concat", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static, Nothing, New System.Type() {GetType(String), GetType(String)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Constant("PGCD : ", GetType(String)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetField("monPGCD", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)), GetType(Integer).GetMethod("ToString", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing), New System.Linq.Expressions.Expression(-1) {})}), GetType(Object)))
            Return Me.RewriteExpressionTree(expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr5Get() As Object
            ' + on two Strings concatenates them; for example, monPGCD = 12 gives "PGCD : 12".
            Return "PGCD : " + Me.monPGCD.ToString
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function ValueType___Expr5Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr5Get
        End Function
        
        ''' <summary>
        ''' Same load order as the read-write class: valeur2, valeur1, then monPGCD from offset+0 to
        ''' offset+2.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.valeur2 = CType(MyBase.GetVariableValue((0 + Me.locationsOffset)),Integer)
            Me.valeur1 = CType(MyBase.GetVariableValue((1 + Me.locationsOffset)),Integer)
            Me.monPGCD = CType(MyBase.GetVariableValue((2 + Me.locationsOffset)),Integer)
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Makes the same checks as TypedDataContext2.Validate, so a list that passes one passes
        ''' the other; it sets this class's own expected count.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso (CType(locationReferences,System.Collections.Generic.ICollection(Of System.Activities.LocationReference)).Count < 3) Then
                Return false
            End If
            If validateLocationCount Then
                ' Offset counted from the tail; for example, 3 references give offset 0.
                offset = (CType(locationReferences,System.Collections.Generic.ICollection(Of System.Activities.LocationReference)).Count - 3)
            End If
            Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 3
            If (locationReferences(offset + 0).Name <> "valeur2") OrElse (locationReferences(offset + 0).Type IsNot GetType(Integer)) Then
                Return false
            End If
            If (locationReferences(offset + 1).Name <> "valeur1") OrElse (locationReferences(offset + 1).Type IsNot GetType(Integer)) Then
                Return false
            End If
            If (locationReferences(offset + 2).Name <> "monPGCD") OrElse (locationReferences(offset + 2).Type IsNot GetType(Integer)) Then
                Return false
            End If
            ' Finishes on the read-only chain's base levels with the count check off.
            Return Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
End Class
End Namespace
