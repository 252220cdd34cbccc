' Evaluates the fifteen expressions of one workflow without interpreting their text at run time: a
' read-write reference to the Int32 variable mois, a plain read of mois, and thirteen string
' literals returned as Object. CanExecuteExpression matches an expression's text, result type,
' reference flag and visible locations to an id from 0 to 14, and its Validate step records how
' many trailing locations each data context expects. InvokeExpression then uses that id to read or
' write mois through a typed data context, and GetExpressionTreeForExpression returns the same
' expression as a LINQ tree. The data contexts form two three-level chains, one read-write and one
' read-only, and each finds mois at the end of the location list through an offset handed down
' every level.
Namespace Namespace_fbb5
''' <summary>
''' Implements ICompiledExpressionRoot for a single root activity. The four interface lookups must
''' agree on ids: whatever id CanExecuteExpression assigns to a text must select the matching branch
''' in InvokeExpression and GetExpressionTreeForExpression. Adding an expression therefore means
''' adding a branch to all three, plus a getter and tree builder in the right data context class.
''' </summary>
Public Class Main_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    

    ''' <summary>
    ''' The root activity passed to the constructor, never Nothing after construction. It is passed
    ''' to every data context lookup and cache call, so the cached contexts belong to this root.
    ''' </summary>
    Dim rootActivity As System.Activities.Activity
    ''' <summary>
    ''' Held as a plain Object because it is passed straight back into the cache lookup. It stays
    ''' Nothing until the first InvokeExpression call that has an activity context, and is then
    ''' reused for the life of this instance.
    ''' </summary>
    Dim dataContextActivities As Object
    ''' <summary>
    ''' Passed unchanged to GetDataContextActivities and to every GetCompiledDataContextCache call,
    ''' so all of them are asked the same question. It is only assigned here.
    ''' </summary>
    Dim forImplementation As Boolean = True

    Public Sub New(rootActivity As System.Activities.Activity)
        ' Rejecting a missing root here means the failure surfaces at construction, not later
        ' inside the cache lookup on the first evaluation.
        If rootActivity Is Nothing Then
            Throw New System.ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub

    ''' <summary>
    ''' Returns the fixed string VB. The texts matched in CanExecuteExpression use VB syntax, for
    ''' example string literals wrapped in doubled quotes, so this value and those texts have to
    ''' stay consistent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.BrowsableAttribute(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function GetLanguage() As String _
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        GetLanguage = "VB"
    End Function

    ''' <summary>
    ''' Runtime entry point when an activity context is available. For a known id it fetches the
    ''' per-context cache array, creates the needed data context in its slot on first use, and then
    ''' either returns a location for the reference expression (id 0) or the boxed value of a
    ''' read-only expression (ids 1 to 14). An unknown id falls through to Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.BrowsableAttribute(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function InvokeExpression(expressionId As Integer, locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext) As Object _
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression

        ' Loaded lazily because the activity list depends only on rootActivity and
        ' forImplementation, which do not change, so one lookup per instance is enough for every
        ' later call.
        If dataContextActivities Is Nothing Then
            dataContextActivities = Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(rootActivity, forImplementation)
        End If

        ' Id 0 is the only reference expression, so it is the only branch that uses the read-write
        ' context and returns a location instead of a value.
        If expressionId = 0 Then
' The cache array has two slots, which is why 2 is passed as the count. Slot 0 holds the
' read-write context for id 0, and slot 1 holds the read-only context shared by ids 1 to 14.
' Changing the count without changing the slot indices would break one of the two.
dim _CompiledDataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)
' The context is created only when its slot is empty, so later calls on the same cache reuse the
' one built with the first call's locations and activity context.
if _CompiledDataContextCache(0) Is Nothing Then
' Passing True makes the constructor compute the offset from the location count minus the expected
' count. That expected count is the shared field set by Validate, so CanExecuteExpression must
' already have run. Otherwise the expected count is still 0 and, for example, three locations
' would give an offset of 3 instead of 2.
_CompiledDataContextCache(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
End If

            ' Passes both the getter and the setter delegates, plus the id, root and context, to
            ' the base class GetLocation. The caller therefore gets something it can both read and
            ' assign through ValueType___Expr0Get and ValueType___Expr0Set, rather than a snapshot
            ' of mois.
            Return DirectCast(_CompiledDataContextCache(0), Main_Expressions_TypedDataContext2).GetLocation(Of System.Int32)(AddressOf DirectCast(_CompiledDataContextCache(0), Main_Expressions_TypedDataContext2).ValueType___Expr0Get, AddressOf DirectCast(_CompiledDataContextCache(0), Main_Expressions_TypedDataContext2).ValueType___Expr0Set, expressionId, rootActivity, activityContext)

        ElseIf expressionId = 1 Then
' The read-only context type supplies the cache helper here, but it calls the same library cache
' with the same arguments. It therefore returns the same two-slot array as in the id 0 branch, and
' only slot 1 is touched.
dim _CompiledDataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)
if _CompiledDataContextCache(1) Is Nothing Then
_CompiledDataContextCache(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
End If

            ' The getter refreshes mois from its location before reading it, so the value returned
            ' reflects the variable at the moment of evaluation, boxed as Object.
            Return DirectCast(_CompiledDataContextCache(1), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr1Get()

        ElseIf expressionId = 2 Then
' Ids 2 to 14 return fixed literals, but they still go through a context whose getter first reads
' mois from its location. These expressions therefore still need a valid mois location in the
' list.
dim _CompiledDataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)
if _CompiledDataContextCache(1) Is Nothing Then
_CompiledDataContextCache(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
End If

            Return DirectCast(_CompiledDataContextCache(1), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr2Get()

        ElseIf expressionId = 3 Then
dim _CompiledDataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)
if _CompiledDataContextCache(1) Is Nothing Then
_CompiledDataContextCache(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
End If

            Return DirectCast(_CompiledDataContextCache(1), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr3Get()

        ElseIf expressionId = 4 Then
dim _CompiledDataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)
if _CompiledDataContextCache(1) Is Nothing Then
_CompiledDataContextCache(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
End If

            Return DirectCast(_CompiledDataContextCache(1), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr4Get()

        ElseIf expressionId = 5 Then
dim _CompiledDataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)
if _CompiledDataContextCache(1) Is Nothing Then
_CompiledDataContextCache(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
End If

            Return DirectCast(_CompiledDataContextCache(1), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr5Get()

        ElseIf expressionId = 6 Then
dim _CompiledDataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)
if _CompiledDataContextCache(1) Is Nothing Then
_CompiledDataContextCache(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
End If

            Return DirectCast(_CompiledDataContextCache(1), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr6Get()

        ElseIf expressionId = 7 Then
dim _CompiledDataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)
if _CompiledDataContextCache(1) Is Nothing Then
_CompiledDataContextCache(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
End If

            Return DirectCast(_CompiledDataContextCache(1), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr7Get()

        ElseIf expressionId = 8 Then
dim _CompiledDataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)
if _CompiledDataContextCache(1) Is Nothing Then
_CompiledDataContextCache(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
End If

            Return DirectCast(_CompiledDataContextCache(1), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr8Get()

        ElseIf expressionId = 9 Then
dim _CompiledDataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)
if _CompiledDataContextCache(1) Is Nothing Then
_CompiledDataContextCache(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
End If

            Return DirectCast(_CompiledDataContextCache(1), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr9Get()

        ElseIf expressionId = 10 Then
dim _CompiledDataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)
if _CompiledDataContextCache(1) Is Nothing Then
_CompiledDataContextCache(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
End If

            Return DirectCast(_CompiledDataContextCache(1), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr10Get()

        ElseIf expressionId = 11 Then
dim _CompiledDataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)
if _CompiledDataContextCache(1) Is Nothing Then
_CompiledDataContextCache(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
End If

            Return DirectCast(_CompiledDataContextCache(1), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr11Get()

        ElseIf expressionId = 12 Then
dim _CompiledDataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)
if _CompiledDataContextCache(1) Is Nothing Then
_CompiledDataContextCache(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
End If

            Return DirectCast(_CompiledDataContextCache(1), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr12Get()

        ElseIf expressionId = 13 Then
dim _CompiledDataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)
if _CompiledDataContextCache(1) Is Nothing Then
_CompiledDataContextCache(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
End If

            Return DirectCast(_CompiledDataContextCache(1), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr13Get()

        ElseIf expressionId = 14 Then
dim _CompiledDataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)
if _CompiledDataContextCache(1) Is Nothing Then
_CompiledDataContextCache(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
End If

            Return DirectCast(_CompiledDataContextCache(1), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr14Get()

        End If

        ' Any id outside 0 to 14, including the -1 that CanExecuteExpression gives for an
        ' unmatched text, yields Nothing rather than an exception.
        Return Nothing
    End Function

    ''' <summary>
    ''' Overload for callers that already hold resolved Location objects and no activity context.
    ''' Nothing is cached: every call builds a fresh context over the given list, so the offset is
    ''' recomputed from that list's count each time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.BrowsableAttribute(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function InvokeExpression(expressionId As Integer, locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object _
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression

        If expressionId = 0 Then
            ' The context is local to this call, so the location it returns keeps this context
            ' alive through its getter and setter delegates.
            Dim _Context = New Main_Expressions_TypedDataContext2(locations, True)
            ' Unlike the cached overload, GetLocation gets only the two delegates here, because
            ' there is no id, root or activity context to pass on.
            Return _Context.GetLocation(Of System.Int32)(AddressOf _Context.ValueType___Expr0Get, AddressOf _Context.ValueType___Expr0Set)

        ElseIf expressionId = 1 Then
            ' A new read-only context is built on every call, which costs one allocation per
            ' evaluation but keeps no state between calls.
            Dim _Context = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _Context.ValueType___Expr1Get()

        ElseIf expressionId = 2 Then
            Dim _Context = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _Context.ValueType___Expr2Get()

        ElseIf expressionId = 3 Then
            Dim _Context = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _Context.ValueType___Expr3Get()

        ElseIf expressionId = 4 Then
            Dim _Context = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _Context.ValueType___Expr4Get()

        ElseIf expressionId = 5 Then
            Dim _Context = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _Context.ValueType___Expr5Get()

        ElseIf expressionId = 6 Then
            Dim _Context = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _Context.ValueType___Expr6Get()

        ElseIf expressionId = 7 Then
            Dim _Context = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _Context.ValueType___Expr7Get()

        ElseIf expressionId = 8 Then
            Dim _Context = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _Context.ValueType___Expr8Get()

        ElseIf expressionId = 9 Then
            Dim _Context = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _Context.ValueType___Expr9Get()

        ElseIf expressionId = 10 Then
            Dim _Context = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _Context.ValueType___Expr10Get()

        ElseIf expressionId = 11 Then
            Dim _Context = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _Context.ValueType___Expr11Get()

        ElseIf expressionId = 12 Then
            Dim _Context = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _Context.ValueType___Expr12Get()

        ElseIf expressionId = 13 Then
            Dim _Context = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _Context.ValueType___Expr13Get()

        ElseIf expressionId = 14 Then
            Dim _Context = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _Context.ValueType___Expr14Get()

        End If

        ' An unknown id gives Nothing here as in the other overload.
        Return Nothing
    End Function

    ''' <summary>
    ''' Decides whether an expression can be served by this class. It tests the branches in order,
    ''' comparing reference flag, exact result type and exact text, and then lets Validate check the
    ''' location list. Example: isReference False, type Object and the text with quotes "Mars"
    ''' matches the branch for id 4. Anything unmatched sets the id to -1 and returns False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.BrowsableAttribute(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function CanExecuteExpression(type As System.Type, expressionText As String, isReference As Boolean, locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean _
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression

        ' AndAlso short-circuits, so Validate, which also writes the shared expected count, runs
        ' only after the flag, type and text already match. Type is compared by identity, so a
        ' request for Int64 or Object with the text mois does not match here.
        If isReference AndAlso type Is GetType(System.Int32) AndAlso expressionText = "mois" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            expressionId = 0
            Return True

        ElseIf False = isReference AndAlso type Is GetType(System.Int32) AndAlso expressionText = "mois" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 1
            Return True

        ElseIf False = isReference AndAlso type Is GetType(System.Object) AndAlso expressionText = """Janvier""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 2
            Return True

        ElseIf False = isReference AndAlso type Is GetType(System.Object) AndAlso expressionText = """Février""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 3
            Return True

        ElseIf False = isReference AndAlso type Is GetType(System.Object) AndAlso expressionText = """Mars""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 4
            Return True

        ElseIf False = isReference AndAlso type Is GetType(System.Object) AndAlso expressionText = """Avril""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 5
            Return True

        ElseIf False = isReference AndAlso type Is GetType(System.Object) AndAlso expressionText = """Mai""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 6
            Return True

        ElseIf False = isReference AndAlso type Is GetType(System.Object) AndAlso expressionText = """Juin""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 7
            Return True

        ElseIf False = isReference AndAlso type Is GetType(System.Object) AndAlso expressionText = """Juillet""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 8
            Return True

        ElseIf False = isReference AndAlso type Is GetType(System.Object) AndAlso expressionText = """Août""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 9
            Return True

        ElseIf False = isReference AndAlso type Is GetType(System.Object) AndAlso expressionText = """Septembre""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 10
            Return True

        ElseIf False = isReference AndAlso type Is GetType(System.Object) AndAlso expressionText = """Octobre""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 11
            Return True

        ElseIf False = isReference AndAlso type Is GetType(System.Object) AndAlso expressionText = """Novembre""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 12
            Return True

        ElseIf False = isReference AndAlso type Is GetType(System.Object) AndAlso expressionText = """Décembre""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 13
            Return True

        ElseIf False = isReference AndAlso type Is GetType(System.Object) AndAlso expressionText = """Mois inconnu""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 14
            Return True

        End If

        ' The id is reset to -1 before returning False, so a caller that ignores the result and
        ' passes the id on to InvokeExpression gets Nothing.
        expressionId = -1
        Return False
    End Function

    ''' <summary>
    ''' Returns a new empty list for every id, including unknown ones. The contexts instead find
    ''' mois by position at the end of the location list that the caller passes in.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.BrowsableAttribute(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function GetRequiredLocations(expressionId As Integer) As System.Collections.Generic.IList(Of System.String) _
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations

        Return New System.Collections.Generic.List(Of System.String)

    End Function

    ''' <summary>
    ''' Builds a context over the location references alone, using the constructor that leaves the
    ''' offset at 0, and returns the selected expression as a LINQ tree after the base class
    ''' rewrite. Unknown ids return Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.BrowsableAttribute(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function GetExpressionTreeForExpression(expressionId As Integer, locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression _
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression

        If expressionId = 0 Then
            ' Only id 0 uses the read-write context type, matching the split used in
            ' InvokeExpression.
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr0GetTree()

        ElseIf expressionId = 1 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr1GetTree()

        ElseIf expressionId = 2 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr2GetTree()

        ElseIf expressionId = 3 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr3GetTree()

        ElseIf expressionId = 4 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr4GetTree()

        ElseIf expressionId = 5 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr5GetTree()

        ElseIf expressionId = 6 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr6GetTree()

        ElseIf expressionId = 7 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr7GetTree()

        ElseIf expressionId = 8 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr8GetTree()

        ElseIf expressionId = 9 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr9GetTree()

        ElseIf expressionId = 10 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr10GetTree()

        ElseIf expressionId = 11 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr11GetTree()

        ElseIf expressionId = 12 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr12GetTree()

        ElseIf expressionId = 13 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr13GetTree()

        ElseIf expressionId = 14 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr14GetTree()

        End If

        ' An id outside 0 to 14 returns Nothing rather than throwing.
        Return Nothing
    End Function

    ''' <summary>
    ''' Base level of the read-write chain. It declares no workflow variables and only stores the
    ''' offset and its own expected count. The two Friend helpers are thin pass-throughs to the
    ''' static CompiledDataContext lookups.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.BrowsableAttribute(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext


        ''' <summary>
        ''' Private to this level. Each derived level declares its own field with the same name, so
        ''' the value reaches this one only through the chained SetLocationsOffset calls.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Shared across all instances of this level and written only by Validate. The constructor
        ''' reads it, so its value depends on the last Validate call rather than on the list being
        ''' constructed.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' When computelocationsOffset is True, the offset is the list count minus the expected
        ''' count. With an expected count of 0 and two locations the offset is 2. Derived levels
        ''' always pass False so that only the outermost level computes it.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext,
                ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                SetLocationsOffset((CType(locations, System.Collections.Generic.ICollection(Of System.Activities.LocationReference))).Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location),
                ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset((CType(locations, System.Collections.Generic.ICollection(Of System.Activities.Location))).Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
            ' if we are creating new data context, offset will be 0 from construction
        End Sub

        ''' <summary>
        ''' Delegates to the static library call. InvokeExpression calls it through this class once
        ''' and stores the result in dataContextActivities.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        ''' <summary>
        ''' Passes every argument through unchanged. The derived levels shadow this with an
        ''' identical body, so whichever level InvokeExpression names, the same cache is reached.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext,
                ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean,
                ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot,
            forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the offset for this level. At this level it is also the last link in the chain
        ''' that the derived SetLocationsOffset calls start.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue

        End Sub

        ''' <summary>
        ''' This level needs no locations of its own, so it checks no names or types and records an
        ''' expected count of 0. When called from a derived level, validateLocationCount is False
        ''' and it returns True.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference),
                ByVal validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso (CType(locationReferences, System.Collections.Generic.ICollection(Of System.Activities.LocationReference))).Count < 0 Then
                Return False
            End If
            expectedLocationsCount = 0
            Return True
        End Function

    End Class

    ''' <summary>
    ''' Base level of the read-only chain, mirroring the read-write base member for member. Keeping
    ''' two separate chains gives the read-only contexts their own shared expected counts and offset
    ''' fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.BrowsableAttribute(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext


        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext,
                ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                ' The same count-minus-expected rule as the read-write base, using this class's
                ' own shared expected count.
                SetLocationsOffset((CType(locations, System.Collections.Generic.ICollection(Of System.Activities.LocationReference))).Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location),
                ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset((CType(locations, System.Collections.Generic.ICollection(Of System.Activities.Location))).Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
            ' if we are creating new data context, offset will be 0 from construction
        End Sub

        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext,
                ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean,
                ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot,
            forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue

        End Sub

        ''' <summary>
        ''' It records its own expected count of 0, separate from the read-write chain's copy, and
        ''' accepts the list without inspecting any entry.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference),
                ByVal validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso (CType(locationReferences, System.Collections.Generic.ICollection(Of System.Activities.LocationReference))).Count < 0 Then
                Return False
            End If
            expectedLocationsCount = 0
            Return True
        End Function

    End Class

    ''' <summary>
    ''' Middle level of the read-write chain. It holds no variables, but it keeps its own offset and
    ''' expected count and forwards offset and validation calls to the base level.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.BrowsableAttribute(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions_TypedDataContext0


        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext,
                ByVal computelocationsOffset As Boolean)
            ' False stops the base from computing an offset from its own expected count of 0,
            ' which would give the full list count. The correct offset arrives later through
            ' SetLocationsOffset.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset((CType(locations, System.Collections.Generic.ICollection(Of System.Activities.LocationReference))).Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location),
                ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset((CType(locations, System.Collections.Generic.ICollection(Of System.Activities.Location))).Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
            ' if we are creating new data context, offset will be 0 from construction
        End Sub

        ''' <summary>
        ''' Shadows keeps the helper name available on this class with the same body, so cache
        ''' lookups can be written against any level.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext,
                ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean,
                ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot,
            forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Declared Overloads rather than Overrides, so it hides the base method instead of
        ''' replacing it. The explicit MyBase call is therefore what copies the same offset into the
        ''' base level's private field. Without it, the base level would keep 0.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue

            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        ''' <summary>
        ''' Resets this level's expected count to 0 and delegates to the base with
        ''' validateLocationCount False, so the offset chosen by the outer level is passed through
        ''' unchanged.
        ''' </summary>
        Public Overloads Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference),
                ByVal validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso (CType(locationReferences, System.Collections.Generic.ICollection(Of System.Activities.LocationReference))).Count < 0 Then
                Return False
            End If
            expectedLocationsCount = 0
            Return Main_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Middle level of the read-only chain, forwarding to the read-only base exactly as the
    ''' read-write middle level forwards to its own base.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.BrowsableAttribute(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions_TypedDataContext0_ForReadOnly


        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext,
                ByVal computelocationsOffset As Boolean)
            ' Passes False to the base for the same reason as in the read-write chain: only the
            ' outermost constructor knows the real expected count.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset((CType(locations, System.Collections.Generic.ICollection(Of System.Activities.LocationReference))).Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location),
                ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset((CType(locations, System.Collections.Generic.ICollection(Of System.Activities.Location))).Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
            ' if we are creating new data context, offset will be 0 from construction
        End Sub

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext,
                ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean,
                ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot,
            forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' The explicit MyBase call pushes the offset into the read-only base level's private
        ''' field, which this hiding declaration would otherwise leave at 0.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue

            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        Public Overloads Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference),
                ByVal validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso (CType(locationReferences, System.Collections.Generic.ICollection(Of System.Activities.LocationReference))).Count < 0 Then
                Return False
            End If
            expectedLocationsCount = 0
            Return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Outermost read-write context, used only for id 0. It keeps a local copy of mois, loads it
    ''' from the location at the offset before each access, and writes it back after each
    ''' assignment.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.BrowsableAttribute(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1


        ''' <summary>
        ''' This level's copy of the offset, the one used to index mois. It is set by the
        ''' constructor or stays 0 for the tree-only constructor.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Set to 1 by Validate, the single location this level needs. The constructor subtracts it
        ''' from the list count to find where mois sits.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Local copy of the workflow variable. The expression tree looks it up by reflection using
        ''' this exact name, so renaming it makes GetField return Nothing and building the tree
        ''' fails.
        ''' </summary>
        Protected mois As Integer

        ''' <summary>
        ''' With three location references and an expected count of 1, the offset becomes 3 - 1 = 2,
        ''' so mois is read from index 2, the last entry. This only holds if Validate has already
        ''' set the expected count.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext,
                ByVal computelocationsOffset As Boolean)
            ' False keeps the lower levels from computing their own offsets. The one computed here
            ' is pushed down by SetLocationsOffset.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset((CType(locations, System.Collections.Generic.ICollection(Of System.Activities.LocationReference))).Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location),
                ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset((CType(locations, System.Collections.Generic.ICollection(Of System.Activities.Location))).Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Only GetExpressionTreeForExpression uses this constructor. No offset is computed, since
        ''' the tree reads the field and no location value is loaded.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
            ' if we are creating new data context, offset will be 0 from construction
        End Sub

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext,
                ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean,
                ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot,
            forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the offset here and passes it down, so all three levels agree. Each level's
        ''' private field is reached only through this chain.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue

            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        ''' <summary>
        ''' Builds a parameterless lambda returning the mois field of this very instance, embedded
        ''' as a constant. The base rewrite then receives the lambda, not a raw field access.
        ''' </summary>
        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            Dim _Lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Integer))(
                System.Linq.Expressions.Expression.Field(
                    System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)),
                    GetType(Main_Expressions_TypedDataContext2).GetField("mois", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)),
                New System.Linq.Expressions.ParameterExpression() {}
            )
            Return MyBase.RewriteExpressionTree(_Lambda)
        End Function

        ''' <summary>
        ''' Reads the local copy only. Without a prior GetValueTypeValues call it returns whatever
        ''' the field last held, which is 0 for a new context.
        ''' </summary>
        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr0Get() As Integer
            Return mois
        End Function
        ''' <summary>
        ''' Loads mois from its location first, so the returned value is current even though the
        ''' cached context object is reused across calls.
        ''' </summary>
        Public Function ValueType___Expr0Get() As Integer
            GetValueTypeValues()
            Return __Expr0Get()
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Sub __Expr0Set(value As Integer)
            mois = value
        End Sub
        ''' <summary>
        ''' The order matters. It loads the current values, assigns the new one, and writes mois
        ''' back to its location. Skipping the final step would change only the local copy, leaving
        ''' the workflow variable unchanged.
        ''' </summary>
        Public Sub ValueType___Expr0Set(value As Integer)
            GetValueTypeValues()
            __Expr0Set(value)
            SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Loads every value-type variable this level owns, then lets the base class load its own.
        ''' Here that is only mois, taken from index 0 plus the offset.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            ' CType converts the stored object to Int32, and a Nothing value would become 0 under
            ' VB conversion rules.
            mois = CType(GetVariableValue(0 + locationsOffset), System.Int32)

            MyBase.GetValueTypeValues()
        End Sub

        ''' <summary>
        ''' The mirror of GetValueTypeValues: it writes the local mois back to the same index,
        ''' offset plus 0, and then lets the base class write its own values.
        ''' </summary>
        Protected Overrides Sub SetValueTypeValues()
            SetVariableValue(0 + locationsOffset, mois)

            MyBase.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Accepts the list only if its last entry is named mois and has type Int32 exactly. It
        ''' records 1 as the expected count and then lets the lower levels confirm the rest with
        ''' counting turned off.
        ''' </summary>
        Public Overloads Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference),
                ByVal validateLocationCount As Boolean, offset As Integer) As Boolean
            ' At least one location is required, because mois has to exist. An empty list is
            ' rejected here, before any index is used.
            If validateLocationCount AndAlso (CType(locationReferences, System.Collections.Generic.ICollection(Of System.Activities.LocationReference))).Count < 1 Then
                Return False
            End If
            If validateLocationCount Then
                ' The offset is count minus 1, so mois must be the last entry. With three
                ' references it checks index 2. Entries before it are ignored, and their names and
                ' types do not matter.
                offset = (CType(locationReferences, System.Collections.Generic.ICollection(Of System.Activities.LocationReference))).Count - 1
            End If
            expectedLocationsCount = 1
            ' The name comparison is exact and the type test uses identity, so a variable named
            ' mois of type Int64, or an Int32 under another name, makes the whole expression
            ' unavailable.
            If locationReferences(offset + 0).Name <> "mois" OrElse Not (locationReferences(offset + 0).Type Is GetType(System.Int32)) Then
                Return False
            End If
            ' Validation continues down the chain with the computed offset. The lower levels
            ' accept it and reset their own expected counts to 0.
            Return Main_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Outermost read-only context, serving ids 1 to 14. It loads mois the same way as the
    ''' read-write context but has no setter and no SetValueTypeValues override, so it never writes
    ''' a value back from this level.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.BrowsableAttribute(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions_TypedDataContext1_ForReadOnly


        ''' <summary>
        ''' Read-only counterpart of the offset field. It locates mois at the same index the
        ''' read-write context would use for the same list.
        ''' </summary>
        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Local copy read by id 1 and by the tree for id 1. It is looked up by name through
        ''' reflection, like the read-write field.
        ''' </summary>
        Protected mois As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext,
                ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                ' The same rule applies: count minus the expected count of 1. For example, two
                ' references give offset 1, and the single shared cached instance in slot 1 keeps
                ' that offset for ids 1 to 14.
                SetLocationsOffset((CType(locations, System.Collections.Generic.ICollection(Of System.Activities.LocationReference))).Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location),
                ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset((CType(locations, System.Collections.Generic.ICollection(Of System.Activities.Location))).Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
            ' if we are creating new data context, offset will be 0 from construction
        End Sub

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext,
                ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean,
                ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot,
            forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Passes the offset down through the read-only middle and base levels so their private
        ''' fields match this one.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue

            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        ''' <summary>
        ''' Same shape as the id 0 tree but bound to this class's field, so the lambda reads the
        ''' read-only context's copy of mois.
        ''' </summary>
        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            Dim _Lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Integer))(
                System.Linq.Expressions.Expression.Field(
                    System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)),
                    GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("mois", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)),
                New System.Linq.Expressions.ParameterExpression() {}
            )
            Return MyBase.RewriteExpressionTree(_Lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr1Get() As Integer
            Return mois
        End Function
        ''' <summary>
        ''' Loads mois from its location before returning it, so each call through the cached slot 1
        ''' context sees the current value.
        ''' </summary>
        Public Function ValueType___Expr1Get() As Integer
            GetValueTypeValues()
            Return __Expr1Get()
        End Function

        ''' <summary>
        ''' The literal is wrapped in a Convert to Object, so the lambda's return type is Object,
        ''' matching the Object type that CanExecuteExpression requires for this id.
        ''' </summary>
        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            Dim _Lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(
                System.Linq.Expressions.Expression.Convert(
                    System.Linq.Expressions.Expression.Constant("Janvier", GetType(String)),
                    GetType(Object)),
                New System.Linq.Expressions.ParameterExpression() {}
            )
            Return MyBase.RewriteExpressionTree(_Lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr2Get() As Object
            Return "Janvier"
        End Function
        ''' <summary>
        ''' Even though the literal does not depend on mois, the load still runs first, so a missing
        ''' or mistyped mois location would show up here too.
        ''' </summary>
        Public Function ValueType___Expr2Get() As Object
            GetValueTypeValues()
            Return __Expr2Get()
        End Function

        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            Dim _Lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(
                System.Linq.Expressions.Expression.Convert(
                    System.Linq.Expressions.Expression.Constant("Février", GetType(String)),
                    GetType(Object)),
                New System.Linq.Expressions.ParameterExpression() {}
            )
            Return MyBase.RewriteExpressionTree(_Lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr3Get() As Object
            Return "Février"
        End Function
        ''' <summary>
        ''' The value is the fixed literal without its quotes. The quoted form exists only in the
        ''' text matched by CanExecuteExpression for id 3.
        ''' </summary>
        Public Function ValueType___Expr3Get() As Object
            GetValueTypeValues()
            Return __Expr3Get()
        End Function

        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            Dim _Lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(
                System.Linq.Expressions.Expression.Convert(
                    System.Linq.Expressions.Expression.Constant("Mars", GetType(String)),
                    GetType(Object)),
                New System.Linq.Expressions.ParameterExpression() {}
            )
            Return MyBase.RewriteExpressionTree(_Lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr4Get() As Object
            Return "Mars"
        End Function
        ''' <summary>
        ''' The same pattern as id 2: a load followed by a fixed literal, returned boxed as Object
        ''' for id 4.
        ''' </summary>
        Public Function ValueType___Expr4Get() As Object
            GetValueTypeValues()
            Return __Expr4Get()
        End Function

        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            Dim _Lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(
                System.Linq.Expressions.Expression.Convert(
                    System.Linq.Expressions.Expression.Constant("Avril", GetType(String)),
                    GetType(Object)),
                New System.Linq.Expressions.ParameterExpression() {}
            )
            Return MyBase.RewriteExpressionTree(_Lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr5Get() As Object
            Return "Avril"
        End Function
        Public Function ValueType___Expr5Get() As Object
            GetValueTypeValues()
            Return __Expr5Get()
        End Function

        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            Dim _Lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(
                System.Linq.Expressions.Expression.Convert(
                    System.Linq.Expressions.Expression.Constant("Mai", GetType(String)),
                    GetType(Object)),
                New System.Linq.Expressions.ParameterExpression() {}
            )
            Return MyBase.RewriteExpressionTree(_Lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr6Get() As Object
            Return "Mai"
        End Function
        ''' <summary>
        ''' Serves id 6. The returned text is the literal without the surrounding quotes used in the
        ''' matched expression text.
        ''' </summary>
        Public Function ValueType___Expr6Get() As Object
            GetValueTypeValues()
            Return __Expr6Get()
        End Function

        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            Dim _Lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(
                System.Linq.Expressions.Expression.Convert(
                    System.Linq.Expressions.Expression.Constant("Juin", GetType(String)),
                    GetType(Object)),
                New System.Linq.Expressions.ParameterExpression() {}
            )
            Return MyBase.RewriteExpressionTree(_Lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr7Get() As Object
            Return "Juin"
        End Function
        Public Function ValueType___Expr7Get() As Object
            GetValueTypeValues()
            Return __Expr7Get()
        End Function

        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            Dim _Lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(
                System.Linq.Expressions.Expression.Convert(
                    System.Linq.Expressions.Expression.Constant("Juillet", GetType(String)),
                    GetType(Object)),
                New System.Linq.Expressions.ParameterExpression() {}
            )
            Return MyBase.RewriteExpressionTree(_Lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr8Get() As Object
            Return "Juillet"
        End Function
        ''' <summary>
        ''' Serves id 8. The loaded value of mois is not used in the result.
        ''' </summary>
        Public Function ValueType___Expr8Get() As Object
            GetValueTypeValues()
            Return __Expr8Get()
        End Function

        Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression
            Dim _Lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(
                System.Linq.Expressions.Expression.Convert(
                    System.Linq.Expressions.Expression.Constant("Août", GetType(String)),
                    GetType(Object)),
                New System.Linq.Expressions.ParameterExpression() {}
            )
            Return MyBase.RewriteExpressionTree(_Lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr9Get() As Object
            Return "Août"
        End Function
        Public Function ValueType___Expr9Get() As Object
            GetValueTypeValues()
            Return __Expr9Get()
        End Function

        Friend Function __Expr10GetTree() As System.Linq.Expressions.Expression
            Dim _Lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(
                System.Linq.Expressions.Expression.Convert(
                    System.Linq.Expressions.Expression.Constant("Septembre", GetType(String)),
                    GetType(Object)),
                New System.Linq.Expressions.ParameterExpression() {}
            )
            Return MyBase.RewriteExpressionTree(_Lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr10Get() As Object
            Return "Septembre"
        End Function
        ''' <summary>
        ''' Serves id 10. As with every literal getter, each call goes through the shared slot 1
        ''' context in the cached path.
        ''' </summary>
        Public Function ValueType___Expr10Get() As Object
            GetValueTypeValues()
            Return __Expr10Get()
        End Function

        Friend Function __Expr11GetTree() As System.Linq.Expressions.Expression
            Dim _Lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(
                System.Linq.Expressions.Expression.Convert(
                    System.Linq.Expressions.Expression.Constant("Octobre", GetType(String)),
                    GetType(Object)),
                New System.Linq.Expressions.ParameterExpression() {}
            )
            Return MyBase.RewriteExpressionTree(_Lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr11Get() As Object
            Return "Octobre"
        End Function
        Public Function ValueType___Expr11Get() As Object
            GetValueTypeValues()
            Return __Expr11Get()
        End Function

        Friend Function __Expr12GetTree() As System.Linq.Expressions.Expression
            Dim _Lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(
                System.Linq.Expressions.Expression.Convert(
                    System.Linq.Expressions.Expression.Constant("Novembre", GetType(String)),
                    GetType(Object)),
                New System.Linq.Expressions.ParameterExpression() {}
            )
            Return MyBase.RewriteExpressionTree(_Lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr12Get() As Object
            Return "Novembre"
        End Function
        ''' <summary>
        ''' Serves id 12, with the same load-then-return steps as the other literal getters.
        ''' </summary>
        Public Function ValueType___Expr12Get() As Object
            GetValueTypeValues()
            Return __Expr12Get()
        End Function

        Friend Function __Expr13GetTree() As System.Linq.Expressions.Expression
            Dim _Lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(
                System.Linq.Expressions.Expression.Convert(
                    System.Linq.Expressions.Expression.Constant("Décembre", GetType(String)),
                    GetType(Object)),
                New System.Linq.Expressions.ParameterExpression() {}
            )
            Return MyBase.RewriteExpressionTree(_Lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr13Get() As Object
            Return "Décembre"
        End Function
        Public Function ValueType___Expr13Get() As Object
            GetValueTypeValues()
            Return __Expr13Get()
        End Function

        ''' <summary>
        ''' Tree for id 14, the last literal. Its text contains a space, and it is embedded as a
        ''' single String constant converted to Object.
        ''' </summary>
        Friend Function __Expr14GetTree() As System.Linq.Expressions.Expression
            Dim _Lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(
                System.Linq.Expressions.Expression.Convert(
                    System.Linq.Expressions.Expression.Constant("Mois inconnu", GetType(String)),
                    GetType(Object)),
                New System.Linq.Expressions.ParameterExpression() {}
            )
            Return MyBase.RewriteExpressionTree(_Lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr14Get() As Object
            Return "Mois inconnu"
        End Function
        ''' <summary>
        ''' Serves id 14, the final branch in both InvokeExpression overloads. Any id above 14 gets
        ''' Nothing there instead.
        ''' </summary>
        Public Function ValueType___Expr14Get() As Object
            GetValueTypeValues()
            Return __Expr14Get()
        End Function

        ''' <summary>
        ''' Loads mois at index 0 plus the offset, then defers to the base class. There is no
        ''' write-back counterpart in this class.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            mois = CType(GetVariableValue(0 + locationsOffset), System.Int32)

            MyBase.GetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Applies the same rule as the read-write Validate but writes this chain's own shared
        ''' expected count. CanExecuteExpression calls this one for ids 1 to 14, so it is what
        ''' prepares the read-only constructor's offset.
        ''' </summary>
        Public Overloads Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference),
                ByVal validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso (CType(locationReferences, System.Collections.Generic.ICollection(Of System.Activities.LocationReference))).Count < 1 Then
                Return False
            End If
            If validateLocationCount Then
                ' mois must again be the last entry: with four references the offset is 3, and
                ' only index 3 is checked.
                offset = (CType(locationReferences, System.Collections.Generic.ICollection(Of System.Activities.LocationReference))).Count - 1
            End If
            expectedLocationsCount = 1
            If locationReferences(offset + 0).Name <> "mois" OrElse Not (locationReferences(offset + 0).Type Is GetType(System.Int32)) Then
                Return False
            End If
            ' The remaining levels are checked with counting off and the same offset, so they
            ' accept the list and reset their expected counts to 0.
            Return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
        End Function

    End Class

End Class
End Namespace
