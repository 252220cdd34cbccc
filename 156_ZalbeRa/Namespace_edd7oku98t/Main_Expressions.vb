Option Strict On
Option Explicit On
Option Infer Off

Imports System
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.XamlIntegration
Imports System.Collections
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Linq
Imports System.Linq.Expressions


Namespace Namespace_edd7oku98t
''' <summary>
''' Compiled form of the three expressions of ZalbeRa's Main, written for this repository (the first
''' commit has none). CanExecuteExpression maps an expression's text, type and direction to an id; the
''' other members evaluate that id or build its tree. Locations: critereDeTri of the outer Sequence, the
''' process scope's ExcelProcessScopeTag, then the workbook card's Excel.
''' </summary>
Public Class Main_Expressions
    Implements ICompiledExpressionRoot

    ''' <summary>
    ''' The workflow root these expressions belong to. The ActivityContext overload of
    ''' InvokeExpression passes it to the data-context cache lookup and to GetLocation, and
    ''' GetDataContextActivitiesHelper uses it to find the activities that own data contexts.
    ''' </summary>
    Private rootActivity As Activity
    ''' <summary>
    ''' Held as Object and filled lazily on the first call of the ActivityContext overload of
    ''' InvokeExpression, then reused for every later call on this instance. The Location overload
    ''' of InvokeExpression never reads it.
    ''' </summary>
    Private dataContextActivities As Object
    ''' <summary>
    ''' Nothing in this class changes it after construction, so every cache lookup and data-context
    ''' search made here receives True.
    ''' </summary>
    Private forImplementation As Boolean = True

    ''' <summary>
    ''' Each call of the ActivityContext overload of InvokeExpression hands the root on to the
    ''' helpers, so a null root is rejected here, before it could reach them.
    ''' </summary>
    Public Sub New(ByVal rootActivity As Activity)
        ' The parameter name given to the exception matches the constructor's parameter.
        If (rootActivity Is Nothing) Then
            Throw New ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub

    ''' <summary>
    ''' Reports the language of the expression texts that CanExecuteExpression compares against, so
    ''' the runtime knows these entries are Visual Basic expressions.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function GetLanguage() As String Implements ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function

    ''' <summary>
    ''' Evaluates ids 0, 1 and 2 at run time. It reuses data contexts from a per-context cache of
    ''' two slots rather than building a new context on each call.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext) As Object Implements ICompiledExpressionRoot.InvokeExpression
        ' Computed once per instance and kept in the field, so only the first evaluation pays for
        ' the search through the root.
        If (Me.dataContextActivities Is Nothing) Then
            Me.dataContextActivities = Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        ' The case values are the ids CanExecuteExpression hands out, so both methods must keep
        ' the same mapping.
        Select Case expressionId
            Case 0
                ' The cache is asked for two slots. Slot 0 holds the read-only context used by ids
                ' 0 and 2, and slot 1 holds the read-write context used by id 1. Every helper
                ' version forwards the same arguments to the same base method, so only the slot
                ' index keeps the two kinds apart.
                Dim cache As CompiledDataContext() = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                If (cache(0) Is Nothing) Then
                    ' Built only when the slot is empty. True makes the constructor set the offset
                    ' to locations.Count minus 3, the count that Validate last stored for this
                    ' class. With the locations [critereDeTri, ExcelProcessScopeTag, Excel], the
                    ' offset is 0 and Excel is read from index 2.
                    cache(0) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
                End If
                Dim dataContext As Main_Expressions_TypedDataContext4_ForReadOnly = CType(cache(0), Main_Expressions_TypedDataContext4_ForReadOnly)
                ' Value expression 0 is the sheet named COUREUR of the workbook in Excel. It is
                ' returned as the range reference itself, not its contents.
                Return dataContext.ValueType___Expr0Get
            Case 1
                ' Same base cache call as the other cases, reached through the read-write class's
                ' helper. The context it stores lands in slot 1.
                Dim cache As CompiledDataContext() = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                If (cache(1) Is Nothing) Then
                    cache(1) = New Main_Expressions_TypedDataContext4(locations, activityContext, True)
                End If
                Dim dataContext As Main_Expressions_TypedDataContext4 = CType(cache(1), Main_Expressions_TypedDataContext4)
                ' Id 1 was matched as a reference, so this returns a location built from the
                ' getter and setter pair, not a value. The caller can then both read and assign
                ' DataTableOutValue of the COUREUR sheet. The id, root and context go along with
                ' the two delegates.
                Return dataContext.GetLocation(Of DataTable)(AddressOf dataContext.ValueType___Expr1Get, AddressOf dataContext.ValueType___Expr1Set, expressionId, Me.rootActivity, activityContext)
            Case 2
                ' Shares slot 0 with id 0, so whichever of the two runs first builds the read-only
                ' context and the other one reuses it.
                Dim cache As CompiledDataContext() = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                If (cache(0) Is Nothing) Then
                    cache(0) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
                End If
                Dim dataContext As Main_Expressions_TypedDataContext4_ForReadOnly = CType(cache(0), Main_Expressions_TypedDataContext4_ForReadOnly)
                ' Value expression 2 is a fixed message text. It reads no variable, yet it still
                ' goes through the read-only context whose layout CanExecuteExpression accepted.
                Return dataContext.ValueType___Expr2Get
            Case Else
                ' Any id outside 0 to 2 yields Nothing rather than an exception.
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Overload that receives resolved Location objects instead of references plus an activity
    ''' context. It keeps no cache and builds a new data context on each call.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of Location)) As Object Implements ICompiledExpressionRoot.InvokeExpression
        ' Same id mapping as the other overload, so a change to one must be mirrored in the other.
        Select Case expressionId
            Case 0
                ' True again derives the offset from the list length minus the count left by the
                ' last Validate, exactly as in the cached path.
                Dim dataContext As New Main_Expressions_TypedDataContext4_ForReadOnly(locations, True)
                Return dataContext.ValueType___Expr0Get
            Case 1
                Dim dataContext As New Main_Expressions_TypedDataContext4(locations, True)
                ' This form of GetLocation receives only the getter and setter delegates, with no
                ' id, root or activity context.
                Return dataContext.GetLocation(Of DataTable)(AddressOf dataContext.ValueType___Expr1Get, AddressOf dataContext.ValueType___Expr1Set)
            Case 2
                Dim dataContext As New Main_Expressions_TypedDataContext4_ForReadOnly(locations, True)
                Return dataContext.ValueType___Expr2Get
            Case Else
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Maps an expression of the workflow to an id. It needs an exact match on direction (value or
    ''' reference), result type, full source text and the layout of the visible locations. The three
    ''' tests run in order and the first match wins. AndAlso stops at the first failing condition,
    ''' so Validate runs only after the cheaper checks have passed.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function CanExecuteExpression(ByVal type As Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As IList(Of LocationReference), ByRef expressionId As Integer) As Boolean Implements ICompiledExpressionRoot.CanExecuteExpression
        ' Id 0 is a value expression typed as the Excel range reference. Besides checking the
        ' layout, the Validate call writes the expected counts that the read-only constructors
        ' later subtract. So this call must happen before InvokeExpression builds a context.
        If ((Not isReference) AndAlso (type Is GetType(Global.UiPath.Excel.IReadWriteRangeRef)) AndAlso (expressionText = "Excel.Sheet(""COUREUR"")") AndAlso Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0)) Then
            expressionId = 0
            Return True
        End If
        ' Id 1 needs isReference to be true and the type to be DataTable. The same text asked for
        ' as a value, or with another type, matches no test and ends with False.
        If (isReference AndAlso (type Is GetType(DataTable)) AndAlso (expressionText = "Excel.Sheet(""COUREUR"").DataTableOutValue") AndAlso Main_Expressions_TypedDataContext4.Validate(locations, True, 0)) Then
            expressionId = 1
            Return True
        End If
        ' The doubled quotes make the expected text a quoted string literal, so only that exact
        ' literal, asked for as an Object value, maps to id 2.
        If ((Not isReference) AndAlso (type Is GetType(Object)) AndAlso (expressionText = """Import du fichier COUREUR.csv dans la feuille COUREUR terminé""") AndAlso Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0)) Then
            expressionId = 2
            Return True
        End If
        ' With no match, the out parameter is set to -1 alongside the False result, so callers
        ' must check the result before using the id.
        expressionId = -1
        Return False
    End Function

    ''' <summary>
    ''' Returns a new, empty list on each call whatever the id, so none of these expressions asks
    ''' for named locations beyond the ones passed in.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As IList(Of String) Implements ICompiledExpressionRoot.GetRequiredLocations
        Return New List(Of String)
    End Function

    ''' <summary>
    ''' Returns the expression tree for an id instead of evaluating it. The one-argument
    ''' constructors used here set no offset, because the tree goes through the base class's rewrite
    ''' rather than being read through location indexes.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As IList(Of LocationReference)) As Expression Implements ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' Same three ids as InvokeExpression; any other id gives Nothing.
        Select Case expressionId
            Case 0
                Return New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr0GetTree
            Case 1
                Return New Main_Expressions_TypedDataContext4(locationReferences).__Expr1GetTree
            Case 2
                Return New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr2GetTree
            Case Else
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' The Main's own arguments: none.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext0
        Inherits CompiledDataContext

        ''' <summary>
        ''' Offset of this level's variables within the location list. Each level of the chain keeps
        ''' its own copy, and SetLocationsOffset keeps the copies equal.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Shared by all instances and written only by Validate. The constructors read it, so
        ''' Validate must run before any constructor that computes an offset, or a stale or default
        ''' count is subtracted.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Computes the offset itself only when built directly. Derived constructors pass False
        ''' here so the offset is set once, from the most derived level.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Used when only an expression tree is wanted: there is no activity context and no offset
        ''' is set.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Asks the base class for the activities, under the given root, whose data contexts the
        ''' cache keeps.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' Forwards to the base cache lookup. compiledDataContextCount fixes how many slots the
        ''' returned array has, which is 2 in every call in this class.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Bottom of the offset chain: derived levels store the value in their own field and then
        ''' pass it down to here.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' This level holds no variables. A list count is never negative, so the test cannot fail,
        ''' and the method always returns True after setting the expected count to 0.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return False
            End If
            Main_Expressions_TypedDataContext0.expectedLocationsCount = 0
            Return True
        End Function
    End Class

    ''' <summary>
    ''' The Main's own arguments: none. Read-only twin.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits CompiledDataContext

        ''' <summary>
        ''' Same role as in the read-write chain. The read-only classes form a parallel chain that
        ''' exposes the variables through getters only.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Written by this class's own Validate, and separate from the read-write class's field of
        ''' the same name.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Computes the offset from this class's own expected count when asked to; derived
        ''' read-only constructors pass False.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' Same check as the read-write base level: it always succeeds and records an expected
        ''' count of 0.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return False
            End If
            Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
            Return True
        End Function
    End Class

    ''' <summary>
    ''' No variables of its own.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions_TypedDataContext0

        ''' <summary>
        ''' This level adds no variables, but it keeps its own offset copy like every level.
        ''' </summary>
        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False stops the base constructor from subtracting its own expected count. This level
            ' computes the offset from its own count and then pushes it down.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Declared Shadows, not Overrides. The call in this class's constructor binds to this
        ''' method, which stores the offset and then hands it to the base method. Every level from
        ''' here down ends up with the same value.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Adds no variables, so it records 0 and delegates to the level below with
        ''' validateLocationCount False, which keeps the offset the caller fixed.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return False
            End If
            Main_Expressions_TypedDataContext1.expectedLocationsCount = 0
            Return Main_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' No variables of its own. Read-only twin.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions_TypedDataContext0_ForReadOnly

        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            ' As in the read-write chain, the base constructor is told not to compute its own
            ' offset.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the offset and passes it down the read-only chain, just as the read-write version
        ''' does.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Records 0 and hands the unchanged offset to the read-only base level.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return False
            End If
            Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 0
            Return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Variables: critereDeTri
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1

        Private locationsOffset As Integer

        ''' <summary>
        ''' Set to 1 by Validate, the number of variables from the bottom of the chain up to this
        ''' level.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' critereDeTri lives at offset plus 0, so reads and writes go straight to that slot of the
        ''' location list. The getter casts the stored object to String.
        ''' </summary>
        Protected Property critereDeTri As String
            Get
                Return CType(Me.GetVariableValue((0 + Me.locationsOffset)), String)
            End Get
            Set
                Me.SetVariableValue((0 + Me.locationsOffset), value)
            End Set
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' When validateLocationCount is true, the offset is anchored at the end of the list, with
        ''' 1 being the variables counted up to this level. With four locations, for example, the
        ''' offset is 3 and the name check looks at index 3.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' A list shorter than the variables this level needs is rejected before any indexing,
            ' so the lookup below cannot go out of range on the low side.
            If (validateLocationCount AndAlso (locationReferences.Count < 1)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 1)
            End If
            Main_Expressions_TypedDataContext2.expectedLocationsCount = 1
            ' Both the name and the exact type must match. A String variable with another name, or
            ' a critereDeTri of another type, fails.
            If ((locationReferences((offset + 0)).Name <> "critereDeTri") OrElse (locationReferences((offset + 0)).Type IsNot GetType(String))) Then
                Return False
            End If
            ' Passes False so the lower level keeps this offset instead of recomputing it from its
            ' own count.
            Return Main_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Variables: critereDeTri Read-only twin.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions_TypedDataContext1_ForReadOnly

        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Getter only, so expressions evaluated through the read-only chain cannot assign the
        ''' variable.
        ''' </summary>
        Protected ReadOnly Property critereDeTri As String
            Get
                Return CType(Me.GetVariableValue((0 + Me.locationsOffset)), String)
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Same checks as the read-write version, so both chains accept the same names, types and
        ''' positions.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 1)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 1)
            End If
            Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 1
            If ((locationReferences((offset + 0)).Name <> "critereDeTri") OrElse (locationReferences((offset + 0)).Type IsNot GetType(String))) Then
                Return False
            End If
            Return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Variables: ExcelProcessScopeTag
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext3
        Inherits Main_Expressions_TypedDataContext2

        ''' <summary>
        ''' Offset copy for this level, kept equal to the others by SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext3.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext3.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Second variable of the layout, at offset plus 1, cast to the Excel process type that
        ''' Validate checked.
        ''' </summary>
        Protected Property ExcelProcessScopeTag As Global.UiPath.Excel.IExcelProcess
            Get
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)), Global.UiPath.Excel.IExcelProcess)
            End Get
            Set
                Me.SetVariableValue((1 + Me.locationsOffset), value)
            End Set
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Reached from level 4 with validateLocationCount False, so the offset passed in is kept.
        ''' Called on its own with True, it anchors two variables at the end of the list: a count of
        ''' 2 gives offset 0.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 2)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 2)
            End If
            Main_Expressions_TypedDataContext3.expectedLocationsCount = 2
            ' Checks only this level's own slot. critereDeTri at offset plus 0 is left to level 2,
            ' which the last line calls.
            If ((locationReferences((offset + 1)).Name <> "ExcelProcessScopeTag") OrElse (locationReferences((offset + 1)).Type IsNot GetType(Global.UiPath.Excel.IExcelProcess))) Then
                Return False
            End If
            Return Main_Expressions_TypedDataContext2.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Variables: ExcelProcessScopeTag Read-only twin.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext3_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly

        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Read-only counterpart of the same slot at offset plus 1.
        ''' </summary>
        Protected ReadOnly Property ExcelProcessScopeTag As Global.UiPath.Excel.IExcelProcess
            Get
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)), Global.UiPath.Excel.IExcelProcess)
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 2)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 2)
            End If
            Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount = 2
            ' Same slot check as the read-write level 3, before the check moves down to the
            ' read-only level 2.
            If ((locationReferences((offset + 1)).Name <> "ExcelProcessScopeTag") OrElse (locationReferences((offset + 1)).Type IsNot GetType(Global.UiPath.Excel.IExcelProcess))) Then
                Return False
            End If
            Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Variables: Excel
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext4
        Inherits Main_Expressions_TypedDataContext3

        ''' <summary>
        ''' Offset copy for the most derived read-write level. Its constructor is the one
        ''' InvokeExpression runs, and it starts the chain of SetLocationsOffset calls.
        ''' </summary>
        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext4.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext4.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Third variable of the layout, at offset plus 2. The cast expects the slot to hold the
        ''' workbook handle whose type Validate checked.
        ''' </summary>
        Protected Property Excel As Global.UiPath.Excel.IWorkbookQuickHandle
            Get
                Return CType(Me.GetVariableValue((2 + Me.locationsOffset)), Global.UiPath.Excel.IWorkbookQuickHandle)
            End Get
            Set
                Me.SetVariableValue((2 + Me.locationsOffset), value)
            End Set
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Wraps the same member access as __Expr1Get in a lambda, so the base class can rewrite it
        ''' into a tree. Me.Excel in the lambda refers to this context's variable.
        ''' </summary>
        Friend Function __Expr1GetTree() As Expression
            Dim expr As Expression(Of Func(Of DataTable)) = Function() Me.Excel.Sheet("COUREUR").DataTableOutValue
            Return MyBase.RewriteExpressionTree(expr)
        End Function

        ''' <summary>
        ''' Hidden from the debugger, so stepping passes over it.
        ''' </summary>
        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr1Get() As DataTable
            ' Each call reaches the workbook again; the DataTable is not cached in this class.
            Return Me.Excel.Sheet("COUREUR").DataTableOutValue
        End Function

        ''' <summary>
        ''' Loads the context's value-type values through the base class before the read, so the
        ''' getter sees the current state.
        ''' </summary>
        Public Function ValueType___Expr1Get() As DataTable
            Me.GetValueTypeValues()
            Return Me.__Expr1Get()
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Sub __Expr1Set(ByVal value As DataTable)
            ' Assigns the whole table to the sheet's DataTableOutValue, looking the COUREUR sheet
            ' up again for the write.
            Me.Excel.Sheet("COUREUR").DataTableOutValue = value
        End Sub

        ''' <summary>
        ''' Order matters here. Values are loaded first, the write happens, and SetValueTypeValues
        ''' then writes the context's copies back to their locations.
        ''' </summary>
        Public Sub ValueType___Expr1Set(ByVal value As DataTable)
            Me.GetValueTypeValues()
            Me.__Expr1Set(value)
            Me.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Example: the locations [critereDeTri, ExcelProcessScopeTag, Excel] have a count of 3,
        ''' giving offset 0. Index 2 must be Excel typed as the workbook handle, level 3 then checks
        ''' index 1 and level 2 checks index 0. With two other locations in front, a count of 5
        ''' gives offset 2, and the checks move to indexes 4, 3 and 2.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 3)
            End If
            ' Stored for the constructor, which subtracts it from the list length to get the same
            ' offset this method used.
            Main_Expressions_TypedDataContext4.expectedLocationsCount = 3
            If ((locationReferences((offset + 2)).Name <> "Excel") OrElse (locationReferences((offset + 2)).Type IsNot GetType(Global.UiPath.Excel.IWorkbookQuickHandle))) Then
                Return False
            End If
            Return Main_Expressions_TypedDataContext3.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Variables: Excel Read-only twin.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext4_ForReadOnly
        Inherits Main_Expressions_TypedDataContext3_ForReadOnly

        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Read-only counterpart of Excel at offset plus 2. Ids 0 and 2 only read, so they are
        ''' served from this chain.
        ''' </summary>
        Protected ReadOnly Property Excel As Global.UiPath.Excel.IWorkbookQuickHandle
            Get
                Return CType(Me.GetVariableValue((2 + Me.locationsOffset)), Global.UiPath.Excel.IWorkbookQuickHandle)
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Tree form of id 0: the lambda returns the COUREUR sheet reference, and the base class
        ''' rewrites it.
        ''' </summary>
        Friend Function __Expr0GetTree() As Expression
            Dim expr As Expression(Of Func(Of Global.UiPath.Excel.IReadWriteRangeRef)) = Function() Me.Excel.Sheet("COUREUR")
            Return MyBase.RewriteExpressionTree(expr)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr0Get() As Global.UiPath.Excel.IReadWriteRangeRef
            ' Returns the range reference for the sheet without reading its data.
            Return Me.Excel.Sheet("COUREUR")
        End Function

        ''' <summary>
        ''' Same load-then-evaluate step as the read-write getter, with no write-back, since nothing
        ''' is assigned.
        ''' </summary>
        Public Function ValueType___Expr0Get() As Global.UiPath.Excel.IReadWriteRangeRef
            Me.GetValueTypeValues()
            Return Me.__Expr0Get()
        End Function

        ''' <summary>
        ''' The lambda holds only a constant, so the tree carries no variable access to rewrite.
        ''' </summary>
        Friend Function __Expr2GetTree() As Expression
            Dim expr As Expression(Of Func(Of Object)) = Function() "Import du fichier COUREUR.csv dans la feuille COUREUR terminé"
            Return MyBase.RewriteExpressionTree(expr)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr2Get() As Object
            ' Fixed text; this class never changes it.
            Return "Import du fichier COUREUR.csv dans la feuille COUREUR terminé"
        End Function

        ''' <summary>
        ''' GetValueTypeValues still runs first, even though the literal reads no location.
        ''' </summary>
        Public Function ValueType___Expr2Get() As Object
            Me.GetValueTypeValues()
            Return Me.__Expr2Get()
        End Function

        ''' <summary>
        ''' Same layout check as the read-write level 4, but it records counts in the read-only
        ''' chain's fields, which the ForReadOnly constructors used for ids 0 and 2 read.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 3)
            End If
            Main_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount = 3
            If ((locationReferences((offset + 2)).Name <> "Excel") OrElse (locationReferences((offset + 2)).Type IsNot GetType(Global.UiPath.Excel.IWorkbookQuickHandle))) Then
                Return False
            End If
            Return Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class

End Class
End Namespace
