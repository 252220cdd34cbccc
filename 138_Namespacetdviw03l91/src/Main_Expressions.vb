''' <summary>
''' Answers the workflow runtime's expression lookups for this workflow. It maps each expression
''' text to an id from 0 to 18, evaluates the expression by id, and builds an expression tree by id.
''' The same id must mean the same expression in CanExecuteExpression, both InvokeExpression
''' overloads and GetExpressionTreeForExpression.
''' </summary>
Public Class Main_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    ''' <summary>
    ''' Set only by the constructor and never reassigned. Every cache lookup, the data context
    ''' activities lookup and every GetLocation call in this class pass this same root, so they all
    ''' address one compiled workflow.
    ''' </summary>
    Private rootActivity As System.Activities.Activity
    ''' <summary>
    ''' Filled on the first InvokeExpression call that has an activity context, then reused for
    ''' every later call on this instance.
    ''' </summary>
    Private dataContextActivities As Object
    ''' <summary>
    ''' Passed to every data context lookup, so expressions resolve against the workflow's
    ''' implementation variables.
    ''' </summary>
    Private forImplementation As Boolean = true
    
    ''' <summary>
    ''' Stores the root and nothing else. The data context lookup is deferred to the first
    ''' InvokeExpression call that has an activity context, so building this object does no workflow
    ''' work.
    ''' </summary>
    Public Sub New(ByVal rootActivity As System.Activities.Activity)
        ' A root is required because every evaluation and cache lookup below is keyed on it.
        If (rootActivity Is Nothing) Then
            ' Thrown before any field is assigned, so a failed construction leaves no instance
            ' with a Nothing root behind.
            Throw New System.ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub
    
    ''' <summary>
    ''' The Browsable and EditorBrowsable attributes only hide these members from designers and
    ''' editor completion. They change nothing at run time, and the same trio is repeated on every
    ''' interface member below.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        ' Reports Visual Basic as the expression language. The texts matched in
        ' CanExecuteExpression are therefore VB syntax: ^ is power, = inside "delta = 0" is a
        ' comparison, and the string joins use +.
        Return "VB"
    End Function
    
    ''' <summary>
    ''' Dispatches on the id chosen by CanExecuteExpression. Reference ids return a location that
    ''' reads and writes through a writable context. Value ids return the computed value boxed as
    ''' Object. The context comes from the per-activity-context cache, so calls in the same scope
    ''' reuse it.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' Lazy one-time lookup. Later calls reuse the stored value, so a change to the root's data
        ' context activities after the first call is not seen.
        If (Me.dataContextActivities Is Nothing) Then
            ' The helper is declared identically on both base classes and only forwards to the
            ' shared library call. Reaching it through TypedDataContext0 therefore gives the same
            ' object the read-only chain would get, and that object is passed to every cache
            ' lookup below.
            Me.dataContextActivities = Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        ' Ids 0, 1, 2, 4, 11, 14 and 16 are reference expressions for a, b, c, delta, racine0,
        ' racine1 and racine2. They return a location with a getter and setter so an activity can
        ' assign to the variable. Every other id returns a plain value.
        If expressionId = 0 Then
            ' The next assignment replaces this array with the one returned by the cache helper,
            ' so the indexes used afterwards refer to the cached array, not to this declaration.
            Dim cachedDataContext(1) As System.Activities.XamlIntegration.CompiledDataContext
            ' The cache holds two contexts per activity context. Slot 0 is always the writable
            ' Main_Expressions_TypedDataContext2 and slot 1 is always the read-only one. A third
            ' context type would need a new slot and a count of 3.
            cachedDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            ' Build the context only when this activity context has none cached yet, so repeated
            ' evaluations in the same scope share one instance.
            If  (cachedDataContext(0) Is Nothing) Then
                ' The constructor receives True, so it computes its own offset as locations.Count
                ' minus TypedDataContext2's shared expected count. With exactly 7 locations the
                ' offset is 0, and a is read from index 0.
                cachedDataContext(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            ' The cast holds because this method fills slot 0 only with TypedDataContext2
            ' instances and slot 1 only with the read-only type.
            Dim dataContext As Main_Expressions_TypedDataContext2 = CType(cachedDataContext(0),Main_Expressions_TypedDataContext2)
            ' The getter and setter delegates are bound to this cached context, so every read and
            ' write through the returned location goes through this one instance's fields. Reads
            ' refresh all seven fields; writes refresh them, set a, then write all seven back.
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr0Get, AddressOf dataContext.ValueType___Expr0Set, expressionId, Me.rootActivity, activityContext)
        Else If expressionId = 1 Then
            ' Id 1 repeats id 0's steps for b. Only the getter and setter pair passed to
            ' GetLocation differs.
            Dim cachedDataContext(1) As System.Activities.XamlIntegration.CompiledDataContext
            ' Every branch asks for a count of 2 with the same data context activities. Reference
            ' and value expressions evaluated in one activity context therefore share a single
            ' two-slot array.
            cachedDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If  (cachedDataContext(0) Is Nothing) Then
                cachedDataContext(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2 = CType(cachedDataContext(0),Main_Expressions_TypedDataContext2)
            ' The returned location is typed Integer because b is declared Integer. Validate
            ' rejects any b reference of another type before this id can be chosen.
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr1Get, AddressOf dataContext.ValueType___Expr1Set, expressionId, Me.rootActivity, activityContext)
        Else If expressionId = 2 Then
            Dim cachedDataContext(1) As System.Activities.XamlIntegration.CompiledDataContext
            ' Id 2, for c, uses the same writable slot 0 as ids 0 and 1. A context built by any
            ' one of them serves the others.
            cachedDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If  (cachedDataContext(0) Is Nothing) Then
                cachedDataContext(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2 = CType(cachedDataContext(0),Main_Expressions_TypedDataContext2)
            ' Writes to this location change c and then store all seven fields back, so the
            ' workflow sees the new c and unchanged copies of the other six.
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr2Get, AddressOf dataContext.ValueType___Expr2Set, expressionId, Me.rootActivity, activityContext)
        Else If expressionId = 3 Then
            ' Value ids look up the same cache array as reference ids. They only differ in which
            ' slot they read and fill.
            Dim cachedDataContext(1) As System.Activities.XamlIntegration.CompiledDataContext
            ' Value expressions use the read-only context in slot 1, which never writes variables
            ' back.
            cachedDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            ' Slot 1 is filled independently of slot 0. A scope that first evaluated only
            ' reference ids still builds its read-only context here on first use.
            If  (cachedDataContext(1) Is Nothing) Then
                ' True makes the read-only constructor compute its offset from its own shared
                ' expected count. That count is set only by the read-only Validate, not by the
                ' writable one.
                cachedDataContext(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            ' The cast matches the type stored in slot 1 just above, or by an earlier call in the
            ' same scope.
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cachedDataContext(1),Main_Expressions_TypedDataContext2_ForReadOnly)
            ' delta is computed as (b*b)-(4*a*c) in Integer arithmetic. For a=1, b=-3, c=2 this
            ' gives 9-8 = 1.
            Return dataContext.ValueType___Expr3Get
        Else If expressionId = 4 Then
            ' Id 4 makes delta writable so the Integer produced by id 3 can be assigned to it.
            Dim cachedDataContext(1) As System.Activities.XamlIntegration.CompiledDataContext
            cachedDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If  (cachedDataContext(0) Is Nothing) Then
                cachedDataContext(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2 = CType(cachedDataContext(0),Main_Expressions_TypedDataContext2)
            ' The Integer location matches the Integer result of id 3, so assigning the
            ' discriminant to delta needs no conversion.
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr4Get, AddressOf dataContext.ValueType___Expr4Set, expressionId, Me.rootActivity, activityContext)
        Else If expressionId = 5 Then
            ' Ids 5 through 10, 12, 13, 15, 17 and 18 all follow this read-only pattern, differing
            ' only in the ValueType getter they call last.
            Dim cachedDataContext(1) As System.Activities.XamlIntegration.CompiledDataContext
            cachedDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If  (cachedDataContext(1) Is Nothing) Then
                cachedDataContext(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cachedDataContext(1),Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Returns a String in an Object. With delta = -16 the result is "Valeur du delta :
            ' -16".
            Return dataContext.ValueType___Expr5Get
        Else If expressionId = 6 Then
            Dim cachedDataContext(1) As System.Activities.XamlIntegration.CompiledDataContext
            cachedDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If  (cachedDataContext(1) Is Nothing) Then
                cachedDataContext(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cachedDataContext(1),Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Returns a boxed Boolean. For a=1, b=2, c=5 the stored delta is 4-20 = -16, so this
            ' gives True.
            Return dataContext.ValueType___Expr6Get
        Else If expressionId = 7 Then
            Dim cachedDataContext(1) As System.Activities.XamlIntegration.CompiledDataContext
            cachedDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If  (cachedDataContext(1) Is Nothing) Then
                cachedDataContext(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cachedDataContext(1),Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Returns the fixed message for the negative-delta case. The variables are still
            ' loaded first, like every other ValueType getter.
            Return dataContext.ValueType___Expr7Get
        Else If expressionId = 8 Then
            Dim cachedDataContext(1) As System.Activities.XamlIntegration.CompiledDataContext
            cachedDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If  (cachedDataContext(1) Is Nothing) Then
                cachedDataContext(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cachedDataContext(1),Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Returns the fixed message for the non-negative case; the text itself does not depend
            ' on delta.
            Return dataContext.ValueType___Expr8Get
        Else If expressionId = 9 Then
            Dim cachedDataContext(1) As System.Activities.XamlIntegration.CompiledDataContext
            cachedDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If  (cachedDataContext(1) Is Nothing) Then
                cachedDataContext(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cachedDataContext(1),Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Returns True only when the stored delta is exactly 0. For a=1, b=2, c=1 the
            ' discriminant is 0.
            Return dataContext.ValueType___Expr9Get
        Else If expressionId = 10 Then
            Dim cachedDataContext(1) As System.Activities.XamlIntegration.CompiledDataContext
            cachedDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If  (cachedDataContext(1) Is Nothing) Then
                cachedDataContext(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cachedDataContext(1),Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Returns a boxed Double computed from a and b only. For a=2, b=-4 the result is 4/4.0
            ' = 1.
            Return dataContext.ValueType___Expr10Get
        Else If expressionId = 11 Then
            Dim cachedDataContext(1) As System.Activities.XamlIntegration.CompiledDataContext
            cachedDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If  (cachedDataContext(0) Is Nothing) Then
                cachedDataContext(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            ' Reuses the writable context in slot 0, so racine0 shares its cached instance with
            ' the Integer variables a, b, c and delta.
            Dim dataContext As Main_Expressions_TypedDataContext2 = CType(cachedDataContext(0),Main_Expressions_TypedDataContext2)
            ' racine0 and the other root variables are Double, so they get Double locations even
            ' though the coefficients are Integer.
            Return dataContext.GetLocation(Of Double)(AddressOf dataContext.ValueType___Expr11Get, AddressOf dataContext.ValueType___Expr11Set, expressionId, Me.rootActivity, activityContext)
        Else If expressionId = 12 Then
            Dim cachedDataContext(1) As System.Activities.XamlIntegration.CompiledDataContext
            cachedDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If  (cachedDataContext(1) Is Nothing) Then
                cachedDataContext(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cachedDataContext(1),Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Formats racine0 after loading it, so the message reflects the value most recently
            ' stored into the workflow variable.
            Return dataContext.ValueType___Expr12Get
        Else If expressionId = 13 Then
            Dim cachedDataContext(1) As System.Activities.XamlIntegration.CompiledDataContext
            cachedDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If  (cachedDataContext(1) Is Nothing) Then
                cachedDataContext(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cachedDataContext(1),Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Returns the root that subtracts the square root. For a=1, b=-3, c=2 with delta 1
            ' this is (3-1)/2 = 1.
            Return dataContext.ValueType___Expr13Get
        Else If expressionId = 14 Then
            Dim cachedDataContext(1) As System.Activities.XamlIntegration.CompiledDataContext
            cachedDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If  (cachedDataContext(0) Is Nothing) Then
                cachedDataContext(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2 = CType(cachedDataContext(0),Main_Expressions_TypedDataContext2)
            ' Writes through this location store racine1 and write the other six variables back
            ' with their freshly loaded values.
            Return dataContext.GetLocation(Of Double)(AddressOf dataContext.ValueType___Expr14Get, AddressOf dataContext.ValueType___Expr14Set, expressionId, Me.rootActivity, activityContext)
        Else If expressionId = 15 Then
            Dim cachedDataContext(1) As System.Activities.XamlIntegration.CompiledDataContext
            cachedDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If  (cachedDataContext(1) Is Nothing) Then
                cachedDataContext(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cachedDataContext(1),Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Returns the root that adds the square root. For a=1, b=-3, c=2 this is (3+1)/2 = 2.
            Return dataContext.ValueType___Expr15Get
        Else If expressionId = 16 Then
            Dim cachedDataContext(1) As System.Activities.XamlIntegration.CompiledDataContext
            cachedDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If  (cachedDataContext(0) Is Nothing) Then
                cachedDataContext(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2 = CType(cachedDataContext(0),Main_Expressions_TypedDataContext2)
            ' Same writable pattern as racine0 and racine1, with the location typed Double.
            Return dataContext.GetLocation(Of Double)(AddressOf dataContext.ValueType___Expr16Get, AddressOf dataContext.ValueType___Expr16Set, expressionId, Me.rootActivity, activityContext)
        Else If expressionId = 17 Then
            Dim cachedDataContext(1) As System.Activities.XamlIntegration.CompiledDataContext
            cachedDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If  (cachedDataContext(1) Is Nothing) Then
                cachedDataContext(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cachedDataContext(1),Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Formats racine1. With racine1 = 2 the text is "Racine 1 : " followed by 2 in the
            ' current culture format.
            Return dataContext.ValueType___Expr17Get
        Else If expressionId = 18 Then
            Dim cachedDataContext(1) As System.Activities.XamlIntegration.CompiledDataContext
            cachedDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If  (cachedDataContext(1) Is Nothing) Then
                cachedDataContext(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cachedDataContext(1),Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Formats racine2 the same way as id 17.
            Return dataContext.ValueType___Expr18Get
        Else
            ' Any id outside 0 to 18 returns Nothing, including the -1 that CanExecuteExpression
            ' writes when no text matches.
            Return Nothing
        End If
    End Function
    
    ''' <summary>
    ''' Overload called with already-resolved locations and no activity context. It builds a fresh
    ''' context on every call instead of using the cache, so nothing carries over between calls.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' Builds a new writable context on every call. No activity context or cache is involved,
        ' so two calls with the same id share no fields.
        If expressionId = 0 Then
            ' Passing true makes the constructor work out where the seven variables sit in the
            ' list. It relies on expectedLocationsCount having been set by an earlier Validate
            ' call.
            Dim dataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, true)
            ' Only the getter and setter are passed here, with no id, root or activity context, so
            ' the location is bound only to this freshly built context over the given locations.
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr0Get, AddressOf dataContext.ValueType___Expr0Set)
        Else If expressionId = 1 Then
            ' The offset is computed from the current list length minus the shared count. A list
            ' of 9 gives offset 2, so b is read from index 3.
            Dim dataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr1Get, AddressOf dataContext.ValueType___Expr1Set)
        Else If expressionId = 2 Then
            Dim dataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, true)
            ' Same construction for c. A new context is allocated even when the previous call used
            ' the same list.
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr2Get, AddressOf dataContext.ValueType___Expr2Set)
        Else If expressionId = 3 Then
            ' The read-only constructor reads the read-only class's shared count. The two chains
            ' store their counts separately, so each must have been validated before its contexts
            ' are built from Location lists.
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            ' The value is computed right away from the loaded fields, and the context is then
            ' discarded.
            Return dataContext.ValueType___Expr3Get
        Else If expressionId = 4 Then
            Dim dataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, true)
            ' delta gets a writable Integer location, as in the cached overload.
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr4Get, AddressOf dataContext.ValueType___Expr4Set)
        Else If expressionId = 5 Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            ' Returns the joined message as Object. Nothing is written back to the locations.
            Return dataContext.ValueType___Expr5Get
        Else If expressionId = 6 Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            ' Returns the boxed result of delta < 0 for the values in the given locations.
            Return dataContext.ValueType___Expr6Get
        Else If expressionId = 7 Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            ' Constant message; the locations are still read before it is returned.
            Return dataContext.ValueType___Expr7Get
        Else If expressionId = 8 Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            ' Constant message for the other branch of the delta test.
            Return dataContext.ValueType___Expr8Get
        Else If expressionId = 9 Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            ' Returns the boxed result of delta = 0.
            Return dataContext.ValueType___Expr9Get
        Else If expressionId = 10 Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            ' Returns -b/(2*a) as a boxed Double. With a = 0 the Double division gives an infinity
            ' or NaN instead of an exception.
            Return dataContext.ValueType___Expr10Get
        Else If expressionId = 11 Then
            Dim dataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, true)
            ' racine0 gets a Double location over the given list.
            Return dataContext.GetLocation(Of Double)(AddressOf dataContext.ValueType___Expr11Get, AddressOf dataContext.ValueType___Expr11Set)
        Else If expressionId = 12 Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            ' The message uses whatever racine0 currently holds in the given locations.
            Return dataContext.ValueType___Expr12Get
        Else If expressionId = 13 Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            ' Root with the square root subtracted, computed from the given locations.
            Return dataContext.ValueType___Expr13Get
        Else If expressionId = 14 Then
            Dim dataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, true)
            ' racine1 gets a Double location.
            Return dataContext.GetLocation(Of Double)(AddressOf dataContext.ValueType___Expr14Get, AddressOf dataContext.ValueType___Expr14Set)
        Else If expressionId = 15 Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            ' Root with the square root added.
            Return dataContext.ValueType___Expr15Get
        Else If expressionId = 16 Then
            Dim dataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, true)
            ' racine2 gets a Double location.
            Return dataContext.GetLocation(Of Double)(AddressOf dataContext.ValueType___Expr16Get, AddressOf dataContext.ValueType___Expr16Set)
        Else If expressionId = 17 Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            ' Message built from racine1.
            Return dataContext.ValueType___Expr17Get
        Else If expressionId = 18 Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            ' Message built from racine2.
            Return dataContext.ValueType___Expr18Get
        Else
            ' Unknown ids return Nothing, matching the first overload.
            Return Nothing
        End If
    End Function
    
    ''' <summary>
    ''' Matches on the exact expression text, the requested type and whether a reference is wanted.
    ''' Text differing by so much as a space does not match. On a match the id is written to
    ''' expressionId; otherwise the result is -1 and False.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    Public Function CanExecuteExpression(ByVal type As System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' Validate also stores the expected location count of 7 in a shared field. The
        ' constructors read that field later, so this check must run before any context of that
        ' class is built.
        If isReference AndAlso type Is GetType(Integer) AndAlso expressionText = "a" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0) Then
            ' AndAlso evaluates left to right and stops at the first False. Validate, with its
            ' shared-count side effect, therefore runs only after the reference flag, the type and
            ' the exact text have all matched.
            expressionId = 0
            Return true
        Else If isReference AndAlso type Is GetType(Integer) AndAlso expressionText = "b" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0) Then
            ' The bare names a, b and c match only as references. A value request for "b" falls
            ' through every branch and ends with -1.
            expressionId = 1
            Return true
        Else If isReference AndAlso type Is GetType(Integer) AndAlso expressionText = "c" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0) Then
            ' Writable Validate is used for reference ids, so it sets TypedDataContext2's shared
            ' count, which the writable constructors read.
            expressionId = 2
            Return true
        Else If (Not isReference) AndAlso type Is GetType(Integer) AndAlso expressionText = "(b*b)-(4*a*c)" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
            ' The text must be exactly "(b*b)-(4*a*c)" with no spaces. The value Validate here
            ' sets the read-only class's count instead of the writable one.
            expressionId = 3
            Return true
        Else If isReference AndAlso type Is GetType(Integer) AndAlso expressionText = "delta" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0) Then
            ' delta as a reference needs type Integer. A Double request for "delta" does not
            ' match.
            expressionId = 4
            Return true
        Else If (Not isReference) AndAlso type Is GetType(Object) AndAlso expressionText = """Valeur du delta : "" + delta.ToString" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
            ' The message is requested as Object, not String, so a request typed String with the
            ' same text fails to match.
            expressionId = 5
            Return true
        Else If (Not isReference) AndAlso type Is GetType(Boolean) AndAlso expressionText = "delta < 0" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
            ' The comparison is requested as Boolean. The text "delta < 0" must contain exactly
            ' these spaces.
            expressionId = 6
            Return true
        Else If (Not isReference) AndAlso type Is GetType(Object) AndAlso expressionText = """Pas de solution""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
            ' Even a constant text with no variables must pass Validate, so a scope that lacks the
            ' seven variables cannot use this id.
            expressionId = 7
            Return true
        Else If (Not isReference) AndAlso type Is GetType(Object) AndAlso expressionText = """Une ou deux solutions""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
            ' Same rule as id 7 for the second message.
            expressionId = 8
            Return true
        Else If (Not isReference) AndAlso type Is GetType(Boolean) AndAlso expressionText = "delta = 0" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
            ' VB "=" here is the equality test that the Boolean result reflects.
            expressionId = 9
            Return true
        Else If (Not isReference) AndAlso type Is GetType(Double) AndAlso expressionText = "-b/(2*a)" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
            ' Requested as Double, because VB / between an Integer and a Double produces a Double.
            expressionId = 10
            Return true
        Else If isReference AndAlso type Is GetType(Double) AndAlso expressionText = "racine0" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0) Then
            ' racine0 as a reference must be requested as Double, matching its declared type.
            expressionId = 11
            Return true
        Else If (Not isReference) AndAlso type Is GetType(Object) AndAlso expressionText = """Racine unique : "" + racine0.ToString" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
            ' The concatenation text must match character for character, including the spaces
            ' around the colon.
            expressionId = 12
            Return true
        Else If (Not isReference) AndAlso type Is GetType(Double) AndAlso expressionText = "(-b-(delta^0.5))/(2*a)" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
            ' The text uses ^0.5 for the square root; "Math.Sqrt(delta)" would not match this
            ' branch.
            expressionId = 13
            Return true
        Else If isReference AndAlso type Is GetType(Double) AndAlso expressionText = "racine1" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0) Then
            ' Same reference rule for racine1.
            expressionId = 14
            Return true
        Else If (Not isReference) AndAlso type Is GetType(Double) AndAlso expressionText = "(-b+(delta^0.5))/(2*a)" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
            ' Same formula text as id 13 with + in place of the first -.
            expressionId = 15
            Return true
        Else If isReference AndAlso type Is GetType(Double) AndAlso expressionText = "racine2" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0) Then
            ' Same reference rule for racine2.
            expressionId = 16
            Return true
        Else If (Not isReference) AndAlso type Is GetType(Object) AndAlso expressionText = """Racine 1 : "" + racine1.ToString" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
            ' Message text over racine1, requested as Object.
            expressionId = 17
            Return true
        Else If (Not isReference) AndAlso type Is GetType(Object) AndAlso expressionText = """Racine 2 : "" + racine2.ToString" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
            ' Message text over racine2, requested as Object.
            expressionId = 18
            Return true
        Else
            ' -1 tells the caller that no compiled expression exists for this text.
            expressionId = -1
            ' Reached when no branch matched, or when a branch's text matched but Validate
            ' rejected the locations.
            Return false
        End If
    End Function
    
    ''' <summary>
    ''' No expression here needs locations beyond those already passed in, so the list is always
    ''' empty.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        ' A new empty list is built on each call, so a caller that adds to it cannot affect later
        ' calls.
        Return New System.Collections.Generic.List(Of String)
    End Function
    
    ''' <summary>
    ''' Each tree must compute the same value as the matching __ExprNGet. Changing one of them
    ''' without the other makes the tree path and the direct path disagree.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' Each call builds a new context over the location references only; no variable values are
        ' read at this point.
        If expressionId = 0 Then
            ' The one-argument constructor never calls SetLocationsOffset, so locationsOffset
            ' stays 0. The tree reads fields by name and does not use that offset.
            Return (New Main_Expressions_TypedDataContext2(locationReferences)).__Expr0GetTree
        Else If expressionId = 1 Then
            ' Tree for b; a new context is built each time and nothing is cached.
            Return (New Main_Expressions_TypedDataContext2(locationReferences)).__Expr1GetTree
        Else If expressionId = 2 Then
            ' Tree for c.
            Return (New Main_Expressions_TypedDataContext2(locationReferences)).__Expr2GetTree
        Else If expressionId = 3 Then
            ' Value ids use the read-only class, whose fields hold the same seven variables.
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr3GetTree
        Else If expressionId = 4 Then
            ' Tree for delta, built on the writable class like the other reference ids.
            Return (New Main_Expressions_TypedDataContext2(locationReferences)).__Expr4GetTree
        Else If expressionId = 5 Then
            ' Tree for the delta message.
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr5GetTree
        Else If expressionId = 6 Then
            ' Tree for delta < 0.
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr6GetTree
        Else If expressionId = 7 Then
            ' Tree for the fixed negative-case message.
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr7GetTree
        Else If expressionId = 8 Then
            ' Tree for the fixed non-negative message.
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr8GetTree
        Else If expressionId = 9 Then
            ' Tree for delta = 0.
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr9GetTree
        Else If expressionId = 10 Then
            ' Tree for the single root -b/(2*a).
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr10GetTree
        Else If expressionId = 11 Then
            ' Tree for the racine0 reference.
            Return (New Main_Expressions_TypedDataContext2(locationReferences)).__Expr11GetTree
        Else If expressionId = 12 Then
            ' Tree for the racine0 message.
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr12GetTree
        Else If expressionId = 13 Then
            ' Tree for the root with the square root subtracted.
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr13GetTree
        Else If expressionId = 14 Then
            ' Tree for the racine1 reference.
            Return (New Main_Expressions_TypedDataContext2(locationReferences)).__Expr14GetTree
        Else If expressionId = 15 Then
            ' Tree for the root with the square root added.
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr15GetTree
        Else If expressionId = 16 Then
            ' Tree for the racine2 reference.
            Return (New Main_Expressions_TypedDataContext2(locationReferences)).__Expr16GetTree
        Else If expressionId = 17 Then
            ' Tree for the racine1 message.
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr17GetTree
        Else If expressionId = 18 Then
            ' Tree for the racine2 message.
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr18GetTree
        Else
            ' Unknown ids give no tree, matching both InvokeExpression overloads.
            Return Nothing
        End If
    End Function
    
    ''' <summary>
    ''' Bottom of the writable context chain. It declares no variables, so its expected count is 0
    ''' and its offset is whatever the derived class passes down.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    Private Class Main_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' Index in the location list where this level's variables start.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Shared by every instance of this class. Validate sets it and the constructors read it.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' When this level is constructed directly with True, its offset is the full list length
        ''' minus 0.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' The library base receives the references and activity context; this level adds only
            ' the offset logic.
            MyBase.New(locations, activityContext)
            ' Derived classes pass False here, so only the most-derived class computes the offset
            ' from its own expected count. Without this, the base would compute Count - 0 and
            ' overwrite the right offset.
            If (computelocationsOffset) Then
                ' Offset = total locations minus this level's variables. With 9 locations and 7
                ' expected, the offset is 2, so the first variable sits at index 2.
                MyClass.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload over already-resolved Location objects, used by the InvokeExpression overload
        ''' that has no activity context.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If (computelocationsOffset) Then
                ' MyClass binds to this class's own SetLocationsOffset, not to a shadowing version
                ' in a derived class.
                MyClass.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Tree-building overload: no offset is computed here.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Passes the root and flag straight to the library. The result is stored once in the
        ''' owning class's field and reused.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' Thin wrapper so the caller can name the cache call through the class it is about to cast
        ''' to.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            ' Forwards all five arguments unchanged. Every caller in this file passes 2 as the
            ' count.
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' End of the writable offset chain: derived levels call this through MyBase after storing
        ''' the value themselves.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' Count is never negative, so this level accepts any list. Its only effect is setting the
        ''' expected count to 0.
        ''' </summary>
        Public Overloads Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' The count check runs only when validateLocationCount is True. Derived levels pass
            ' False, so it is skipped on those calls.
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            ' The write to the shared field happens on every call, whatever list is passed.
            Main_Expressions_TypedDataContext0.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only counterpart of Main_Expressions_TypedDataContext0, kept as a separate chain so
    ''' read-only contexts have their own cache slot and offset.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' Receives the value pushed down from the read-only SetLocationsOffset chain.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Shared by all read-only level-0 instances and independent of the writable level-0 count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' The library base stores the references and activity context, as in the writable
            ' chain.
            MyBase.New(locations, activityContext)
            If (computelocationsOffset) Then
                ' Same offset rule as the writable chain: list length minus this level's variable
                ' count.
                MyClass.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Location overload for the read-only chain; same offset rule.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If (computelocationsOffset) Then
                ' MyClass keeps this call on this level's own SetLocationsOffset.
                MyClass.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Tree-building overload; no offset is set.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            ' Same forwarding as the writable level-0 helper.
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            ' Same forwarding to the library cache as the writable chain. Both chains reach one
            ' shared cache array with two slots.
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' End of the read-only offset chain.
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' Accepts any list and sets this level's expected count to 0.
        ''' </summary>
        Public Overloads Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Skipped when called from the derived level with False.
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            ' Sets the read-only level-0 count to 0 on every call.
            Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Middle level of the writable chain. It adds no variables, so its expected count is also 0
    ''' and it only forwards offsets and validation.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions_TypedDataContext0
        
        ''' <summary>
        ''' Shadows the base's private field, so this level holds its own copy of the offset.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 0 by this level's Validate. It is read only when this level's constructor runs
        ''' with True.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Passing False to the base keeps level 0 from computing its own offset.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False stops the base from computing its own offset; the value set below is pushed
            ' down instead.
            MyBase.New(locations, activityContext, false)
            ' When True, the offset is Count minus 0, the full list length.
            If (computelocationsOffset) Then
                MyClass.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            ' Location overload, forwarding False for the same reason.
            MyBase.New(locations, false)
            If (computelocationsOffset) Then
                ' MyClass keeps this call bound to this level's SetLocationsOffset.
                MyClass.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Tree overload, passed straight to level 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Shadows the base helper with an identical body, so any level's name reaches the same
        ''' library cache.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Shadows rather than overrides, so each level keeps its own private locationsOffset.
        ''' Calling MyBase passes the same value to every level of the chain.
        ''' </summary>
        Public Shadows Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Stores the value for this level before passing it down.
            Me.locationsOffset = locationsOffsetValue
            ' After this call, level 0's field holds the same offset as this level.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Called from the derived Validate with validateLocationCount False and the
        ''' already-computed offset, so the count check here is skipped.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Skipped when TypedDataContext2.Validate calls with False.
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            ' Written on every call, whether the count check ran or not.
            Main_Expressions_TypedDataContext1.expectedLocationsCount = 0
            ' False stops level 0 from rechecking the count; the offset is passed through
            ' unchanged.
            Return Main_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Middle level of the read-only chain, mirroring Main_Expressions_TypedDataContext1 with no
    ''' variables of its own.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions_TypedDataContext0_ForReadOnly
        
        ''' <summary>
        ''' This level's own copy of the read-only offset.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 0 by this level's Validate; separate from the writable level-1 count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False keeps the read-only level 0 from computing its own offset.
            MyBase.New(locations, activityContext, false)
            If (computelocationsOffset) Then
                MyClass.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Location overload with the same forwarding.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If (computelocationsOffset) Then
                ' MyClass binds to this level's SetLocationsOffset.
                MyClass.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Tree overload, forwarded unchanged.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            ' Identical body to every other cache helper in this file.
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Pushes the offset down so every level of the read-only chain agrees on where the
        ''' variables start.
        ''' </summary>
        Public Shadows Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Stores the read-only offset at this level.
            Me.locationsOffset = locationsOffsetValue
            ' Pushes the same value to read-only level 0.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Skipped when called from the derived read-only Validate with False.
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            ' Written on every call.
            Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 0
            ' Forwards with False and the unchanged offset.
            Return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Writable context over the workflow's seven variables. Each variable is read into a field
    ''' before an expression runs, and written back after a field is assigned.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1
        
        ''' <summary>
        ''' Offset of variable a in the location list. racine2 sits at this offset plus 6.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Shared across all instances of this class. Validate writes 7 each time it runs, and the
        ''' constructors read it to place the variables.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' These fields hold value-type copies of the workflow variables. They are valid only right
        ''' after GetValueTypeValues has run.
        ''' </summary>
        Protected a As Integer
        
        ''' <summary>
        ''' Loaded from index offset+1. With offset 2 that is index 3.
        ''' </summary>
        Protected b As Integer
        
        ''' <summary>
        ''' Loaded from index offset+2.
        ''' </summary>
        Protected c As Integer
        
        ''' <summary>
        ''' Integer copy of delta, stored at index offset+3.
        ''' </summary>
        Protected delta As Integer
        
        ''' <summary>
        ''' Double copy of racine0, stored at index offset+4.
        ''' </summary>
        Protected racine0 As Double
        
        ''' <summary>
        ''' Double copy of racine1, stored at index offset+5.
        ''' </summary>
        Protected racine1 As Double
        
        ''' <summary>
        ''' Double copy of racine2, stored at the last index, offset+6.
        ''' </summary>
        Protected racine2 As Double
        
        ''' <summary>
        ''' Used by the cached InvokeExpression path, which always passes True.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False stops the parents from computing an offset based on an expected count of 0.
            MyBase.New(locations, activityContext, false)
            ' With 10 locations and a count of 7, the offset is 3, so a is read from index 3.
            If (computelocationsOffset) Then
                ' Uses this class's expected count of 7, set by Validate. If Validate never ran
                ' for this class, the count is 0 and the offset becomes the full list length.
                MyClass.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Used by the InvokeExpression overload without an activity context.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            ' False stops the parent levels from computing their own offsets.
            MyBase.New(locations, false)
            If (computelocationsOffset) Then
                ' Same Count minus 7 rule over Location objects.
                MyClass.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Tree-building overload; the fields stay at their default values.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            ' Parents receive only the references; no offset is computed.
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            ' Forwards unchanged; all callers in this file pass a count of 2.
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Shadows Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Stores the offset that GetValueTypeValues and SetValueTypeValues add to each index.
            Me.locationsOffset = locationsOffsetValue
            ' After this call, levels 1 and 0 hold the same offset.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Tree that reads field a on this instance. It serves reference expression 0;
        ''' RewriteExpressionTree maps the field to the workflow location.
        ''' </summary>
        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            ' Builds a lambda over the Protected field a. The flags include NonPublic so GetField
            ' can find a non-public field, and Func(Of Integer) matches a's Integer type.
            Dim expressionLambda As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Integer))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetField("a", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public)))))
            ' The tree is returned in rewritten form; the raw lambda over this instance is not
            ' returned.
            Return MyBase.RewriteExpressionTree(expressionLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr0Get() As Integer
            ' Returns the field as it stands without reloading. Only the ValueType wrapper
            ' guarantees a fresh value.
            Return Me.a
        End Function
        
        ''' <summary>
        ''' Refreshes all seven fields from the locations first, so a stale copy of a is never
        ''' returned.
        ''' </summary>
        Public Function ValueType___Expr0Get() As Integer
            ' Loads all seven variables, not only a, through the current offset.
            MyClass.GetValueTypeValues
            ' Returns the field just loaded.
            Return MyClass.__Expr0Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr0Set(ByVal value As Integer)
            ' Changes only the field; nothing reaches the workflow until SetValueTypeValues runs.
            Me.a = value
        End Sub
        
        ''' <summary>
        ''' Reads all seven variables before assigning one, then writes all seven back. Skipping the
        ''' read would write stale or default values into the other six variables.
        ''' </summary>
        Public Sub ValueType___Expr0Set(ByVal value As Integer)
            ' Loading first means the other six fields hold current values when they are written
            ' back.
            MyClass.GetValueTypeValues
            ' For value 5, a becomes 5 while b, c, delta and the roots keep their loaded values.
            MyClass.__Expr0Set(value)
            ' Writes every variable back, not only a, so any changed field in this context reaches
            ' the workflow.
            MyClass.SetValueTypeValues
        End Sub
        
        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            ' Same lambda shape as for a, over field b.
            Dim expressionLambda As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Integer))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetField("b", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public)))))
            ' Returns the rewritten tree for b.
            Return MyBase.RewriteExpressionTree(expressionLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr1Get() As Integer
            ' Unrefreshed read of b.
            Return Me.b
        End Function
        
        Public Function ValueType___Expr1Get() As Integer
            ' Reloads all seven fields before returning b.
            MyClass.GetValueTypeValues
            ' Returns b after the load.
            Return MyClass.__Expr1Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr1Set(ByVal value As Integer)
            ' Changes b locally only.
            Me.b = value
        End Sub
        
        ''' <summary>
        ''' Same read, assign, write-back order as for a, so b is the only variable whose value
        ''' changes.
        ''' </summary>
        Public Sub ValueType___Expr1Set(ByVal value As Integer)
            ' Loads first so the write-back keeps the other variables unchanged.
            MyClass.GetValueTypeValues
            ' Assigns b in this context.
            MyClass.__Expr1Set(value)
            ' Writes all seven fields back at offset+0 through offset+6.
            MyClass.SetValueTypeValues
        End Sub
        
        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            ' Lambda over field c.
            Dim expressionLambda As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Integer))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetField("c", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public)))))
            ' Returns the rewritten tree for c.
            Return MyBase.RewriteExpressionTree(expressionLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr2Get() As Integer
            ' Unrefreshed read of c.
            Return Me.c
        End Function
        
        Public Function ValueType___Expr2Get() As Integer
            ' Reloads before reading c.
            MyClass.GetValueTypeValues
            ' Returns c after the load.
            Return MyClass.__Expr2Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr2Set(ByVal value As Integer)
            ' Changes c locally only.
            Me.c = value
        End Sub
        
        ''' <summary>
        ''' Same read, assign, write-back order, applied to c.
        ''' </summary>
        Public Sub ValueType___Expr2Set(ByVal value As Integer)
            ' Loads first so the write-back keeps the other six values.
            MyClass.GetValueTypeValues
            ' Assigns c.
            MyClass.__Expr2Set(value)
            ' Writes all seven fields back.
            MyClass.SetValueTypeValues
        End Sub
        
        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            ' Lambda over the Integer field delta.
            Dim expressionLambda As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Integer))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetField("delta", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public)))))
            ' Returns the rewritten tree for delta.
            Return MyBase.RewriteExpressionTree(expressionLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr4Get() As Integer
            ' Unrefreshed read of delta.
            Return Me.delta
        End Function
        
        Public Function ValueType___Expr4Get() As Integer
            ' Reloads before reading delta.
            MyClass.GetValueTypeValues
            ' Returns delta after the load.
            Return MyClass.__Expr4Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr4Set(ByVal value As Integer)
            ' Changes delta locally only.
            Me.delta = value
        End Sub
        
        ''' <summary>
        ''' delta is stored back as Integer, matching the Integer discriminant computed by id 3.
        ''' </summary>
        Public Sub ValueType___Expr4Set(ByVal value As Integer)
            ' Loads first so a, b, c and the roots are written back unchanged.
            MyClass.GetValueTypeValues
            ' For an assigned discriminant of -16, delta holds -16 until the write-back.
            MyClass.__Expr4Set(value)
            ' Writes all seven fields back; delta goes to index offset+3.
            MyClass.SetValueTypeValues
        End Sub
        
        Friend Function __Expr11GetTree() As System.Linq.Expressions.Expression
            ' Func(Of Double) here because racine0 is a Double field; an Integer lambda type would
            ' not match the field.
            Dim expressionLambda As System.Linq.Expressions.Expression(Of System.Func(Of Double)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Double))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetField("racine0", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public)))))
            ' Returns the rewritten tree for racine0.
            Return MyBase.RewriteExpressionTree(expressionLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr11Get() As Double
            ' Unrefreshed read of racine0.
            Return Me.racine0
        End Function
        
        Public Function ValueType___Expr11Get() As Double
            ' Reloads before reading racine0.
            MyClass.GetValueTypeValues
            ' Returns racine0 after the load.
            Return MyClass.__Expr11Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr11Set(ByVal value As Double)
            ' Changes racine0 locally only.
            Me.racine0 = value
        End Sub
        
        ''' <summary>
        ''' racine0 is a Double variable; the same read, assign, write-back order protects the other
        ''' six.
        ''' </summary>
        Public Sub ValueType___Expr11Set(ByVal value As Double)
            ' Loads first, so the Integer variables are written back with their current values.
            MyClass.GetValueTypeValues
            ' For a=2, b=-4, c=2, assigning -b/(2*a) sets racine0 to 1.
            MyClass.__Expr11Set(value)
            ' Writes all seven fields back; racine0 goes to index offset+4.
            MyClass.SetValueTypeValues
        End Sub
        
        Friend Function __Expr14GetTree() As System.Linq.Expressions.Expression
            ' Double lambda over field racine1.
            Dim expressionLambda As System.Linq.Expressions.Expression(Of System.Func(Of Double)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Double))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetField("racine1", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public)))))
            ' Returns the rewritten tree for racine1.
            Return MyBase.RewriteExpressionTree(expressionLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr14Get() As Double
            ' Unrefreshed read of racine1.
            Return Me.racine1
        End Function
        
        Public Function ValueType___Expr14Get() As Double
            ' Reloads before reading racine1.
            MyClass.GetValueTypeValues
            ' Returns racine1 after the load.
            Return MyClass.__Expr14Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr14Set(ByVal value As Double)
            ' Changes racine1 locally only.
            Me.racine1 = value
        End Sub
        
        ''' <summary>
        ''' Same pattern for racine1.
        ''' </summary>
        Public Sub ValueType___Expr14Set(ByVal value As Double)
            ' Loads first to keep the other six values.
            MyClass.GetValueTypeValues
            ' Assigns racine1.
            MyClass.__Expr14Set(value)
            ' Writes all seven fields back; racine1 goes to offset+5.
            MyClass.SetValueTypeValues
        End Sub
        
        Friend Function __Expr16GetTree() As System.Linq.Expressions.Expression
            ' Double lambda over field racine2.
            Dim expressionLambda As System.Linq.Expressions.Expression(Of System.Func(Of Double)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Double))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetField("racine2", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public)))))
            ' Returns the rewritten tree for racine2.
            Return MyBase.RewriteExpressionTree(expressionLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr16Get() As Double
            ' Unrefreshed read of racine2.
            Return Me.racine2
        End Function
        
        Public Function ValueType___Expr16Get() As Double
            ' Reloads before reading racine2.
            MyClass.GetValueTypeValues
            ' Returns racine2 after the load.
            Return MyClass.__Expr16Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr16Set(ByVal value As Double)
            ' Changes racine2 locally only.
            Me.racine2 = value
        End Sub
        
        ''' <summary>
        ''' Same pattern for racine2.
        ''' </summary>
        Public Sub ValueType___Expr16Set(ByVal value As Double)
            ' Loads first to keep the other six values.
            MyClass.GetValueTypeValues
            ' Assigns racine2.
            MyClass.__Expr16Set(value)
            ' Writes all seven fields back; racine2 goes to offset+6.
            MyClass.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Index order a, b, c, delta, racine0, racine1, racine2 must match the order checked in
        ''' Validate. Reordering the variables means changing both places.
        ''' </summary>
        Overrides Protected Sub GetValueTypeValues()
            ' Each value is cast to the declared type; the cast fails if the location holds a
            ' value that cannot be converted to Integer or Double.
            Me.a = CType(MyBase.GetVariableValue((0+ MyClass.locationsOffset)),Integer)
            ' With offset 0, b is read from index 1.
            Me.b = CType(MyBase.GetVariableValue((1+ MyClass.locationsOffset)),Integer)
            ' c is read from index offset+2.
            Me.c = CType(MyBase.GetVariableValue((2+ MyClass.locationsOffset)),Integer)
            ' delta is read as Integer from index offset+3.
            Me.delta = CType(MyBase.GetVariableValue((3+ MyClass.locationsOffset)),Integer)
            ' racine0 is read as Double from index offset+4.
            Me.racine0 = CType(MyBase.GetVariableValue((4+ MyClass.locationsOffset)),Double)
            ' racine1 is read from index offset+5.
            Me.racine1 = CType(MyBase.GetVariableValue((5+ MyClass.locationsOffset)),Double)
            ' racine2 is read from the last slot, index offset+6.
            Me.racine2 = CType(MyBase.GetVariableValue((6+ MyClass.locationsOffset)),Double)
            ' Lets the base levels load their own variables; they declare none, so this adds
            ' nothing today.
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Writes in the same index order as GetValueTypeValues reads, so the round trip keeps each
        ''' value in its own slot.
        ''' </summary>
        Overrides Protected Sub SetValueTypeValues()
            ' a is written to index offset+0, the same slot it was read from.
            MyBase.SetVariableValue((0+ MyClass.locationsOffset), Me.a)
            ' b is written to offset+1.
            MyBase.SetVariableValue((1+ MyClass.locationsOffset), Me.b)
            ' c is written to offset+2.
            MyBase.SetVariableValue((2+ MyClass.locationsOffset), Me.c)
            ' delta is written to offset+3.
            MyBase.SetVariableValue((3+ MyClass.locationsOffset), Me.delta)
            ' racine0 is written to offset+4 as a Double.
            MyBase.SetVariableValue((4+ MyClass.locationsOffset), Me.racine0)
            ' racine1 is written to offset+5.
            MyBase.SetVariableValue((5+ MyClass.locationsOffset), Me.racine1)
            ' racine2 is written to offset+6.
            MyBase.SetVariableValue((6+ MyClass.locationsOffset), Me.racine2)
            ' Base levels declare no variables, so nothing more is written.
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Checks that the last seven location references are a, b, c, delta, racine0, racine1 and
        ''' racine2 with the exact types Integer or Double. Any other name, order or type rejects
        ''' the expression.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Rejects short lists before indexing, so fewer than seven references returns False
            ' instead of raising an index error.
            If (validateLocationCount AndAlso (locationReferences.Count < 7)) Then
                ' A list of 6 references returns here, and the shared count is left unchanged.
                Return false
            End If
            ' Every call in CanExecuteExpression passes True and offset 0, so the offset below
            ' always replaces that 0.
            If validateLocationCount Then
                ' The seven variables are taken as the last seven entries. With 10 references the
                ' offset is 3, and a must be at index 3.
                offset = (locationReferences.Count - 7)
            End If
            ' Side effect: later constructors of this class read this shared count to compute
            ' their offset.
            Main_Expressions_TypedDataContext2.expectedLocationsCount = 7
            ' Both name and exact type must match. An Integer racine0 or a Double a fails the
            ' check.
            If ((locationReferences(offset+ 0).Name <> "a")  _
                        OrElse (locationReferences(offset+ 0).Type IsNot GetType(Integer))) Then
                ' The shared count is already 7 by this point, so a failed name check still leaves
                ' it at 7.
                Return false
            End If
            If ((locationReferences(offset+ 1).Name <> "b")  _
                        OrElse (locationReferences(offset+ 1).Type IsNot GetType(Integer))) Then
                ' The b check uses the same rule: the exact name and exactly Integer.
                Return false
            End If
            If ((locationReferences(offset+ 2).Name <> "c")  _
                        OrElse (locationReferences(offset+ 2).Type IsNot GetType(Integer))) Then
                ' c must be Integer at offset+2.
                Return false
            End If
            If ((locationReferences(offset+ 3).Name <> "delta")  _
                        OrElse (locationReferences(offset+ 3).Type IsNot GetType(Integer))) Then
                ' delta must be Integer, not Double, at offset+3.
                Return false
            End If
            If ((locationReferences(offset+ 4).Name <> "racine0")  _
                        OrElse (locationReferences(offset+ 4).Type IsNot GetType(Double))) Then
                ' racine0 must be exactly Double at offset+4.
                Return false
            End If
            If ((locationReferences(offset+ 5).Name <> "racine1")  _
                        OrElse (locationReferences(offset+ 5).Type IsNot GetType(Double))) Then
                ' racine1 must be Double at offset+5.
                Return false
            End If
            If ((locationReferences(offset+ 6).Name <> "racine2")  _
                        OrElse (locationReferences(offset+ 6).Type IsNot GetType(Double))) Then
                ' racine2 must be Double at offset+6, the last reference in the list.
                Return false
            End If
            ' Validates the parent levels at the same offset without recounting, since they add no
            ' variables.
            Return Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only context over the same seven variables. It loads them before each expression and
    ''' never writes anything back, so it serves every value expression.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions_TypedDataContext1_ForReadOnly
        
        ''' <summary>
        ''' Offset of variable a in the location list for this chain; kept separately from the
        ''' writable chain's offset.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Shared count for the read-only class, set to 7 by its own Validate. The writable class
        ''' keeps a separate count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Copies of the workflow variables, valid only after GetValueTypeValues has run.
        ''' </summary>
        Protected a As Integer
        
        ''' <summary>
        ''' Read-only copy of b, loaded from offset+1.
        ''' </summary>
        Protected b As Integer
        
        ''' <summary>
        ''' Read-only copy of c, loaded from offset+2.
        ''' </summary>
        Protected c As Integer
        
        ''' <summary>
        ''' Integer copy of delta used by ids 5, 6, 9, 13 and 15.
        ''' </summary>
        Protected delta As Integer
        
        ''' <summary>
        ''' Double copy of racine0, used by the id 12 message.
        ''' </summary>
        Protected racine0 As Double
        
        ''' <summary>
        ''' Double copy of racine1, used by the id 17 message.
        ''' </summary>
        Protected racine1 As Double
        
        ''' <summary>
        ''' Double copy of racine2, used by the id 18 message.
        ''' </summary>
        Protected racine2 As Double
        
        ''' <summary>
        ''' Built by the cached InvokeExpression path into slot 1.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False stops the read-only parents from computing their own offsets.
            MyBase.New(locations, activityContext, false)
            If (computelocationsOffset) Then
                ' Same rule as the writable class: list length minus 7, using the count stored by
                ' this class's own Validate.
                MyClass.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Used by the InvokeExpression overload without an activity context.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If (computelocationsOffset) Then
                ' Count minus 7 over Location objects. A list of 7 gives offset 0.
                MyClass.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Tree overload; no offset is computed.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            ' Parents receive the references only.
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            ' Identical forwarding; it reaches the same cache array as the writable helper.
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Pushes the offset down the read-only chain so every level agrees.
        ''' </summary>
        Public Shadows Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Stores the offset that GetValueTypeValues adds to each index.
            Me.locationsOffset = locationsOffsetValue
            ' Read-only levels 1 and 0 receive the same value.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Tree for (b*b)-(4*a*c) using Integer multiply and subtract, matching __Expr3Get.
        ''' </summary>
        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            ' b appears as two separate Field nodes, and 4*a is multiplied first and then by c,
            ' matching the grouping in __Expr3Get.
            Dim expressionLambda As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Integer))(System.Linq.Expressions.Expression.Subtract(System.Linq.Expressions.Expression.Multiply(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("b", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public)))), System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("b", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public))))), System.Linq.Expressions.Expression.Multiply(System.Linq.Expressions.Expression.Multiply(System.Linq.Expressions.Expression.Constant(4, GetType(Integer)), System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("a", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public))))), System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("c", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public)))))))
            ' Returns the rewritten discriminant tree.
            Return MyBase.RewriteExpressionTree(expressionLambda)
        End Function
        
        ''' <summary>
        ''' DebuggerHidden keeps the debugger from stepping into this getter.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr3Get() As Integer
            ' All products are Integer. Coefficients big enough that b*b or 4*a*c leave the
            ' Integer range cannot produce a correct delta. For a=1, b=2, c=1: 4-4 = 0.
            Return ((Me.b * Me.b)  _
                        - ((4 * Me.a) _
                        * Me.c))
        End Function
        
        ''' <summary>
        ''' Wrapper used by InvokeExpression for id 3.
        ''' </summary>
        Public Function ValueType___Expr3Get() As Integer
            ' Loads a, b and c from the workflow before computing, so the result reflects the
            ' current values.
            MyClass.GetValueTypeValues
            ' Computes from the fields just loaded. For a=2, b=-4, c=2 this gives 16-16 = 0.
            Return MyClass.__Expr3Get
        End Function
        
        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            ' Calls String.Concat(String, String) with parameterless Integer.ToString on delta,
            ' then converts the String to Object to fit Func(Of Object).
            Dim expressionLambda As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Call(Nothing, GetType(String).GetMethod("Concat", (System.Reflection.BindingFlags.Public Or (System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.NonPublic)), Nothing, New System.Type() {GetType(String), GetType(String)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Constant("Valeur du delta : ", GetType(String)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("delta", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public)))), GetType(Integer).GetMethod("ToString", (System.Reflection.BindingFlags.Public Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic)), Nothing, New System.Type(-1) {}, Nothing), New System.Linq.Expressions.Expression(-1) {})}), GetType(Object)))
            ' Returns the rewritten message tree.
            Return MyBase.RewriteExpressionTree(expressionLambda)
        End Function
        
        ''' <summary>
        ''' Builds the message text directly; the result is typed Object.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr5Get() As Object
            ' The & operator joins the text with delta.ToString. With delta = 1 the message ends
            ' in "1".
            Return ("Valeur du delta : " & Me.delta.ToString)
        End Function
        
        ''' <summary>
        ''' Wrapper used by InvokeExpression for id 5.
        ''' </summary>
        Public Function ValueType___Expr5Get() As Object
            MyClass.GetValueTypeValues
            ' Returns the message built from the loaded delta.
            Return MyClass.__Expr5Get
        End Function
        
        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            ' Compares the Integer field with an Integer constant 0, matching the operand types of
            ' __Expr6Get.
            Dim expressionLambda As System.Linq.Expressions.Expression(Of System.Func(Of Boolean)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Boolean))(System.Linq.Expressions.Expression.LessThan(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("delta", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public)))), System.Linq.Expressions.Expression.Constant(0, GetType(Integer))))
            ' Returns the rewritten tree for delta < 0.
            Return MyBase.RewriteExpressionTree(expressionLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr6Get() As Boolean
            ' True only for a strictly negative discriminant; delta = 0 falls through to the other
            ' branch.
            Return (Me.delta < 0)
        End Function
        
        ''' <summary>
        ''' Wrapper used by InvokeExpression for id 6.
        ''' </summary>
        Public Function ValueType___Expr6Get() As Boolean
            MyClass.GetValueTypeValues
            ' For delta = 0 this returns False.
            Return MyClass.__Expr6Get
        End Function
        
        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            ' A constant String converted to Object; no field is referenced.
            Dim expressionLambda As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("Pas de solution", GetType(String)), GetType(Object)))
            ' Returns the rewritten constant tree.
            Return MyBase.RewriteExpressionTree(expressionLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr7Get() As Object
            ' Fixed message with no variable reads. The load before it still runs but does not
            ' affect the result.
            Return "Pas de solution"
        End Function
        
        ''' <summary>
        ''' Wrapper used by InvokeExpression for id 7.
        ''' </summary>
        Public Function ValueType___Expr7Get() As Object
            MyClass.GetValueTypeValues
            ' Returns the constant message.
            Return MyClass.__Expr7Get
        End Function
        
        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            ' Constant tree for the second message.
            Dim expressionLambda As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("Une ou deux solutions", GetType(String)), GetType(Object)))
            ' Returns the rewritten tree.
            Return MyBase.RewriteExpressionTree(expressionLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr8Get() As Object
            ' Same fixed text whether delta is 0 or positive.
            Return "Une ou deux solutions"
        End Function
        
        ''' <summary>
        ''' Wrapper used by InvokeExpression for id 8.
        ''' </summary>
        Public Function ValueType___Expr8Get() As Object
            MyClass.GetValueTypeValues
            ' Returns the constant message.
            Return MyClass.__Expr8Get
        End Function
        
        Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression
            ' Equal over the Integer field and an Integer 0, matching __Expr9Get.
            Dim expressionLambda As System.Linq.Expressions.Expression(Of System.Func(Of Boolean)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Boolean))(System.Linq.Expressions.Expression.Equal(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("delta", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public)))), System.Linq.Expressions.Expression.Constant(0, GetType(Integer))))
            ' Returns the rewritten tree for delta = 0.
            Return MyBase.RewriteExpressionTree(expressionLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr9Get() As Boolean
            ' Exact comparison is reliable here because delta is an Integer, not a Double.
            Return (Me.delta = 0)
        End Function
        
        ''' <summary>
        ''' Wrapper used by InvokeExpression for id 9.
        ''' </summary>
        Public Function ValueType___Expr9Get() As Boolean
            MyClass.GetValueTypeValues
            ' For a=1, b=2, c=1 the stored delta is 0, so this returns True.
            Return MyClass.__Expr9Get
        End Function
        
        Friend Function __Expr10GetTree() As System.Linq.Expressions.Expression
            ' The tree negates b as Integer and converts to Double, while __Expr10Get subtracts
            ' from 0. Both give the same value for every b except the lowest Integer value.
            Dim expressionLambda As System.Linq.Expressions.Expression(Of System.Func(Of Double)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Double))(System.Linq.Expressions.Expression.Divide(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Negate(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("b", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public))))), GetType(Double)), System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Multiply(System.Linq.Expressions.Expression.Constant(2, GetType(Integer)), System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("a", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public))))), GetType(Double))))
            ' Returns the rewritten tree for -b/(2*a).
            Return MyBase.RewriteExpressionTree(expressionLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr10Get() As Double
            ' 2*a is computed as Integer and then converted, so the division is in Double. When a
            ' is 0 the divisor is 0.0 and the result is an infinity or NaN instead of an
            ' exception. For a=2, b=4: -4/4.0 = -1.
            Return ((0 - Me.b)  _
                        / CType((2 * Me.a),Double))
        End Function
        
        ''' <summary>
        ''' Wrapper used by InvokeExpression for id 10.
        ''' </summary>
        Public Function ValueType___Expr10Get() As Double
            MyClass.GetValueTypeValues
            ' For a=1, b=-6 the result is 6/2.0 = 3.
            Return MyClass.__Expr10Get
        End Function
        
        Friend Function __Expr12GetTree() As System.Linq.Expressions.Expression
            ' Same Concat pattern as the delta message, but calls the parameterless
            ' Double.ToString on racine0.
            Dim expressionLambda As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Call(Nothing, GetType(String).GetMethod("Concat", (System.Reflection.BindingFlags.Public Or (System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.NonPublic)), Nothing, New System.Type() {GetType(String), GetType(String)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Constant("Racine unique : ", GetType(String)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("racine0", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public)))), GetType(Double).GetMethod("ToString", (System.Reflection.BindingFlags.Public Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic)), Nothing, New System.Type(-1) {}, Nothing), New System.Linq.Expressions.Expression(-1) {})}), GetType(Object)))
            ' Returns the rewritten tree for the racine0 message.
            Return MyBase.RewriteExpressionTree(expressionLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr12Get() As Object
            ' Double.ToString with no arguments uses the current culture, so the decimal separator
            ' in the message depends on the machine running the workflow.
            Return ("Racine unique : " & Me.racine0.ToString)
        End Function
        
        ''' <summary>
        ''' Wrapper used by InvokeExpression for id 12.
        ''' </summary>
        Public Function ValueType___Expr12Get() As Object
            MyClass.GetValueTypeValues
            ' Returns the message built from the loaded racine0.
            Return MyClass.__Expr12Get
        End Function
        
        Friend Function __Expr13GetTree() As System.Linq.Expressions.Expression
            ' Tree uses Math.Pow(delta, 0.5) for the square root, matching __Expr13Get.
            Dim expressionLambda As System.Linq.Expressions.Expression(Of System.Func(Of Double)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Double))(System.Linq.Expressions.Expression.Divide(System.Linq.Expressions.Expression.Subtract(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Negate(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("b", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public))))), GetType(Double)), System.Linq.Expressions.Expression.Power(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("delta", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public)))), GetType(Double)), System.Linq.Expressions.Expression.Constant(0.5, GetType(Double)), GetType(System.Math).GetMethod("Pow", (System.Reflection.BindingFlags.Public Or (System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.NonPublic)), Nothing, New System.Type() {GetType(Double), GetType(Double)}, Nothing))), System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Multiply(System.Linq.Expressions.Expression.Constant(2, GetType(Integer)), System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("a", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public))))), GetType(Double))))
            ' Returns the rewritten tree for the subtracting root.
            Return MyBase.RewriteExpressionTree(expressionLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr13Get() As Double
            ' Math.Pow of a negative delta returns NaN, so this root is meaningful only once delta
            ' < 0 has been ruled out. When a is 0 the Double division yields an infinity or NaN.
            ' For a=1, b=-5, c=6: delta = 1, (5-1)/2 = 2.
            Return ((0 - Me.b - Math.Pow(CType(Me.delta,Double), 0.5))  _
                        / CType((2 * Me.a),Double))
        End Function
        
        ''' <summary>
        ''' Wrapper used by InvokeExpression for id 13.
        ''' </summary>
        Public Function ValueType___Expr13Get() As Double
            MyClass.GetValueTypeValues
            ' For a=1, b=-3 and a stored delta of 1, the result is (3-1)/2.0 = 1.
            Return MyClass.__Expr13Get
        End Function
        
        Friend Function __Expr15GetTree() As System.Linq.Expressions.Expression
            ' Same tree as id 13 except that Add replaces the Subtract around the Power call.
            Dim expressionLambda As System.Linq.Expressions.Expression(Of System.Func(Of Double)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Double))(System.Linq.Expressions.Expression.Divide(System.Linq.Expressions.Expression.Add(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Negate(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("b", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public))))), GetType(Double)), System.Linq.Expressions.Expression.Power(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("delta", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public)))), GetType(Double)), System.Linq.Expressions.Expression.Constant(0.5, GetType(Double)), GetType(System.Math).GetMethod("Pow", (System.Reflection.BindingFlags.Public Or (System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.NonPublic)), Nothing, New System.Type() {GetType(Double), GetType(Double)}, Nothing))), System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Multiply(System.Linq.Expressions.Expression.Constant(2, GetType(Integer)), System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("a", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public))))), GetType(Double))))
            ' Returns the rewritten tree for the adding root.
            Return MyBase.RewriteExpressionTree(expressionLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr15Get() As Double
            ' Same formula with the square root added. For a=1, b=-5, c=6: (5+1)/2 = 3. With delta
            ' = 0 both root formulas equal -b/(2*a).
            Return ((0 - Me.b + Math.Pow(CType(Me.delta,Double), 0.5))  _
                        / CType((2 * Me.a),Double))
        End Function
        
        ''' <summary>
        ''' Wrapper used by InvokeExpression for id 15.
        ''' </summary>
        Public Function ValueType___Expr15Get() As Double
            MyClass.GetValueTypeValues
            ' For a=1, b=-3 and a stored delta of 1, the result is (3+1)/2.0 = 2.
            Return MyClass.__Expr15Get
        End Function
        
        Friend Function __Expr17GetTree() As System.Linq.Expressions.Expression
            ' Concat tree over racine1's parameterless Double.ToString.
            Dim expressionLambda As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Call(Nothing, GetType(String).GetMethod("Concat", (System.Reflection.BindingFlags.Public Or (System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.NonPublic)), Nothing, New System.Type() {GetType(String), GetType(String)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Constant("Racine 1 : ", GetType(String)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("racine1", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public)))), GetType(Double).GetMethod("ToString", (System.Reflection.BindingFlags.Public Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic)), Nothing, New System.Type(-1) {}, Nothing), New System.Linq.Expressions.Expression(-1) {})}), GetType(Object)))
            ' Returns the rewritten tree for the racine1 message.
            Return MyBase.RewriteExpressionTree(expressionLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr17Get() As Object
            ' Uses the current-culture Double format, like the other root messages.
            Return ("Racine 1 : " & Me.racine1.ToString)
        End Function
        
        ''' <summary>
        ''' Wrapper used by InvokeExpression for id 17.
        ''' </summary>
        Public Function ValueType___Expr17Get() As Object
            MyClass.GetValueTypeValues
            ' Returns the message built from the loaded racine1.
            Return MyClass.__Expr17Get
        End Function
        
        Friend Function __Expr18GetTree() As System.Linq.Expressions.Expression
            ' Concat tree over racine2's parameterless Double.ToString.
            Dim expressionLambda As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Call(Nothing, GetType(String).GetMethod("Concat", (System.Reflection.BindingFlags.Public Or (System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.NonPublic)), Nothing, New System.Type() {GetType(String), GetType(String)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Constant("Racine 2 : ", GetType(String)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("racine2", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public)))), GetType(Double).GetMethod("ToString", (System.Reflection.BindingFlags.Public Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic)), Nothing, New System.Type(-1) {}, Nothing), New System.Linq.Expressions.Expression(-1) {})}), GetType(Object)))
            ' Returns the rewritten tree for the racine2 message.
            Return MyBase.RewriteExpressionTree(expressionLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr18Get() As Object
            ' With racine2 = 2 the text is "Racine 2 : " followed by 2 in the current culture
            ' format.
            Return ("Racine 2 : " & Me.racine2.ToString)
        End Function
        
        ''' <summary>
        ''' Wrapper used by InvokeExpression for id 18.
        ''' </summary>
        Public Function ValueType___Expr18Get() As Object
            MyClass.GetValueTypeValues
            ' Returns the message built from the loaded racine2.
            Return MyClass.__Expr18Get
        End Function
        
        ''' <summary>
        ''' Same index order as the writable class and as Validate below; all three must change
        ''' together.
        ''' </summary>
        Overrides Protected Sub GetValueTypeValues()
            ' With offset 2 in a list of 9, a is read from index 2.
            Me.a = CType(MyBase.GetVariableValue((0+ MyClass.locationsOffset)),Integer)
            ' b is read from offset+1.
            Me.b = CType(MyBase.GetVariableValue((1+ MyClass.locationsOffset)),Integer)
            ' c is read from offset+2.
            Me.c = CType(MyBase.GetVariableValue((2+ MyClass.locationsOffset)),Integer)
            ' delta is read as Integer from offset+3.
            Me.delta = CType(MyBase.GetVariableValue((3+ MyClass.locationsOffset)),Integer)
            ' racine0 is read as Double from offset+4.
            Me.racine0 = CType(MyBase.GetVariableValue((4+ MyClass.locationsOffset)),Double)
            ' racine1 is read from offset+5.
            Me.racine1 = CType(MyBase.GetVariableValue((5+ MyClass.locationsOffset)),Double)
            ' racine2 is read from offset+6, the last slot.
            Me.racine2 = CType(MyBase.GetVariableValue((6+ MyClass.locationsOffset)),Double)
            ' Base levels declare no variables, so this call loads nothing extra.
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Same name, type and order check as the writable class, applied to the last seven
        ''' references.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Lists with fewer than seven references are rejected before any indexing.
            If (validateLocationCount AndAlso (locationReferences.Count < 7)) Then
                ' A short list returns here before the shared count is written.
                Return false
            End If
            ' Every caller in this file passes True with offset 0, so the offset is always
            ' recomputed from the list length.
            If validateLocationCount Then
                ' With 7 references the offset is 0; with 9 it is 2.
                offset = (locationReferences.Count - 7)
            End If
            ' Stored for the read-only constructors, which compute the offset as list length minus
            ' 7.
            Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 7
            ' The read-only count is already 7 when this first check runs.
            If ((locationReferences(offset+ 0).Name <> "a")  _
                        OrElse (locationReferences(offset+ 0).Type IsNot GetType(Integer))) Then
                Return false
            End If
            ' b must be exactly Integer at offset+1.
            If ((locationReferences(offset+ 1).Name <> "b")  _
                        OrElse (locationReferences(offset+ 1).Type IsNot GetType(Integer))) Then
                Return false
            End If
            ' c must be exactly Integer at offset+2.
            If ((locationReferences(offset+ 2).Name <> "c")  _
                        OrElse (locationReferences(offset+ 2).Type IsNot GetType(Integer))) Then
                Return false
            End If
            ' delta must be exactly Integer at offset+3.
            If ((locationReferences(offset+ 3).Name <> "delta")  _
                        OrElse (locationReferences(offset+ 3).Type IsNot GetType(Integer))) Then
                Return false
            End If
            ' racine0 must be exactly Double at offset+4.
            If ((locationReferences(offset+ 4).Name <> "racine0")  _
                        OrElse (locationReferences(offset+ 4).Type IsNot GetType(Double))) Then
                Return false
            End If
            ' racine1 must be exactly Double at offset+5.
            If ((locationReferences(offset+ 5).Name <> "racine1")  _
                        OrElse (locationReferences(offset+ 5).Type IsNot GetType(Double))) Then
                Return false
            End If
            ' racine2 must be exactly Double at offset+6.
            If ((locationReferences(offset+ 6).Name <> "racine2")  _
                        OrElse (locationReferences(offset+ 6).Type IsNot GetType(Double))) Then
                Return false
            End If
            ' Parent levels are validated at the same offset without a second count check.
            Return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
End Class
