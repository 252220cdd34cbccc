Option Strict Off
Imports System.Activities
Imports System.Activities.XamlIntegration
Imports System.Reflection

''' <summary>
''' The workflow runtime calls this class, through ICompiledExpressionRoot, for the expressions
''' of the GCD component. CanExecuteExpression maps each expression text to an id, and the other
''' methods dispatch on that id. The ids are: 0 nombre1, 1 a as target, 2 nombre2, 3 b as
''' target, 4 a Mod b, 5 reste as target, 6 b, 7 a as target, 8 reste, 9 b as target, 10 a Mod
''' b, 11 reste as target, 12 reste &lt;&gt; 0, 13 b and 14 resultat as target.
''' </summary>
Public Class Composant_PGCD_Expressions
    Implements ICompiledExpressionRoot

    ''' <summary>
    ''' The root activity given to the constructor, set once there and never replaced. Every
    ''' data-context lookup, every cache fetch and every GetLocation call in the first
    ''' InvokeExpression overload is given this same object.
    ''' </summary>
    Private rootActivity As Activity
    ''' <summary>
    ''' Filled on first use by InvokeExpression. It is typed Object because it is only passed
    ''' back to the cache helper.
    ''' </summary>
    Private dataContextActivities As Object
    ''' <summary>
    ''' This is never changed after construction, so every lookup passes True.
    ''' </summary>
    Private forImplementation As Boolean = True

    ''' <summary>
    ''' One instance serves all fifteen ids, 0 to 14. The data-context activities it fetches later
    ''' are kept on the instance, so a newly built root object repeats that first lookup before it
    ''' can evaluate anything.
    ''' </summary>
    Public Sub New(ByVal rootActivity As Activity)
        ' The first InvokeExpression overload uses the root for every data-context lookup, so
        ' a null root is rejected here.
        If (rootActivity Is Nothing) Then
            Throw New ArgumentNullException("rootActivity")
        End If

        Me.rootActivity = rootActivity
    End Sub

    ''' <summary>
    ''' BrowsableAttribute(False) and EditorBrowsableAttribute(Never) hide this member and the
    ''' others like it from designers and editor lists. They do not change what any of these methods
    ''' return.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function GetLanguage() As String Implements ICompiledExpressionRoot.GetLanguage
        ' Expression texts such as "a Mod b" and "reste <> 0" are matched using VB syntax.
        Return "VB"
    End Function

    ''' <summary>
    ''' Each branch does the same four steps. It fetches the two-slot context array for this
    ''' activity context, creates the needed context in its slot if the slot is empty, and
    ''' evaluates. A value id returns the boxed result, and a reference id returns the Location from
    ''' GetLocation. The ids are compared one at a time in ascending order, but an id matches
    ''' exactly one branch, so the order does not change the result.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext) As Object Implements ICompiledExpressionRoot.InvokeExpression
        ' The data-context activities are looked up on the first call only and then reused by
        ' every later id on this instance.
        If (dataContextActivities Is Nothing) Then
            ' The ForReadOnly helper only forwards its two arguments to
            ' CompiledDataContext.GetDataContextActivities, so calling it for a writable target id
            ' gives the same result. If the lookup returns Nothing, the check above runs it again
            ' on the next call.
            dataContextActivities = Composant_PGCD_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(rootActivity, Me.forImplementation)
        End If

        ' The value ids are 0, 2, 4, 6, 8, 10, 12 and 13, and they use the read-only context.
        ' The assignment targets are 1, 3, 5, 7, 9, 11 and 14, and they use the writable
        ' context.
        If (0 = expressionId) Then
            ' Slot 0 of the two-entry cache always holds the read-only context and slot 1 the
            ' writable one, and every branch keeps this pairing. A context placed in the wrong
            ' slot would fail the DirectCast in a later branch.
            Dim dataContexts As CompiledDataContext() = Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, Me.forImplementation, 2)

            ' An empty slot is filled once and then reused by every later id that maps to the
            ' same slot.
            If dataContexts(0) Is Nothing Then
                ' True makes the constructor compute the offset as locations.Count minus the count
                ' of 6 that this class's Validate recorded. With 7 locations the offset is 1, so
                ' nombre1 is read from index 1 and a from index 6.
                dataContexts(0) = New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If

            ' The Int32 result is returned boxed as Object.
            Return DirectCast(dataContexts(0), Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr0Get()
        ElseIf (1 = expressionId) Then
            ' The class named on the helper does not affect which array comes back. Every
            ' GetCompiledDataContextCacheHelper in this file passes the same five arguments to
            ' CompiledDataContext.GetCompiledDataContextCache, and the count of 2 gives the array
            ' two slots, one per context kind.
            Dim dataContexts As CompiledDataContext() = Composant_PGCD_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, Me.forImplementation, 2)

            If dataContexts(1) Is Nothing Then
                ' Once created, this writable context stays in slot 1 and later target ids reuse
                ' it. Its values stay current because the ValueType wrappers reload before every
                ' read and write, not because a new instance is built.
                dataContexts(1) = New Composant_PGCD_Expressions_TypedDataContext2(locations, activityContext, True)
            End If

            ' Every branch in this method that fills slot 1 stores a TypedDataContext2, so this
            ' cast matches what the class itself places there.
            Dim dataContextTemp As Composant_PGCD_Expressions_TypedDataContext2 = DirectCast(dataContexts(1), Composant_PGCD_Expressions_TypedDataContext2)

            ' Reference ids return a Location built from the getter and setter pair, not a
            ' plain value. An assignment through that Location runs ValueType___Expr1Set and
            ' reaches the workflow variable.
            Return dataContextTemp.GetLocation(Of Integer)(AddressOf dataContextTemp.ValueType___Expr1Get, AddressOf dataContextTemp.ValueType___Expr1Set, expressionId, rootActivity, activityContext)
        ElseIf (2 = expressionId) Then
            Dim dataContexts As CompiledDataContext() = Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, Me.forImplementation, 2)

            If dataContexts(0) Is Nothing Then
                dataContexts(0) = New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If

            ' Id 2 reads nombre2. That field is declared on TypedDataContext1_ForReadOnly, and
            ' that level's GetValueTypeValues loads it from index 1 after the offset before the
            ' getter returns it.
            Return DirectCast(dataContexts(0), Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr2Get()
        ElseIf (3 = expressionId) Then
            Dim dataContexts As CompiledDataContext() = Composant_PGCD_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, Me.forImplementation, 2)

            If dataContexts(1) Is Nothing Then
                dataContexts(1) = New Composant_PGCD_Expressions_TypedDataContext2(locations, activityContext, True)
            End If

            Dim dataContextTemp As Composant_PGCD_Expressions_TypedDataContext2 = DirectCast(dataContexts(1), Composant_PGCD_Expressions_TypedDataContext2)

            ' Id 3 targets b, which sits at index 4 after the offset. A write through this
            ' Location therefore ends in SetVariableValue(4 + offset), while the other five
            ' indices are written back with the values just reloaded.
            Return dataContextTemp.GetLocation(Of Integer)(AddressOf dataContextTemp.ValueType___Expr3Get, AddressOf dataContextTemp.ValueType___Expr3Set, expressionId, rootActivity, activityContext)
        ElseIf (4 = expressionId) Then
            Dim dataContexts As CompiledDataContext() = Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, Me.forImplementation, 2)

            If dataContexts(0) Is Nothing Then
                dataContexts(0) = New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If

            ' Id 4 reloads a from index 5 and b from index 4 before taking the remainder. With a =
            ' 20 and b = 8, the boxed result is 4. A zero b makes the exception rise out of this
            ' call to the caller of InvokeExpression.
            Return DirectCast(dataContexts(0), Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr4Get()
        ElseIf (5 = expressionId) Then
            Dim dataContexts As CompiledDataContext() = Composant_PGCD_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, Me.forImplementation, 2)

            If dataContexts(1) Is Nothing Then
                dataContexts(1) = New Composant_PGCD_Expressions_TypedDataContext2(locations, activityContext, True)
            End If

            Dim dataContextTemp As Composant_PGCD_Expressions_TypedDataContext2 = DirectCast(dataContexts(1), Composant_PGCD_Expressions_TypedDataContext2)

            ' Id 5 targets reste at index 3 after the offset. Id 11 builds a Location over the
            ' same field with its own getter and setter pair, and only the id handed to
            ' GetLocation differs.
            Return dataContextTemp.GetLocation(Of Integer)(AddressOf dataContextTemp.ValueType___Expr5Get, AddressOf dataContextTemp.ValueType___Expr5Set, expressionId, rootActivity, activityContext)
        ElseIf (6 = expressionId) Then
            Dim dataContexts As CompiledDataContext() = Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, Me.forImplementation, 2)

            If dataContexts(0) Is Nothing Then
                dataContexts(0) = New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If

            ' Id 6 and id 13 both return b from the read-only context. Each reloads before
            ' reading, so for the same locations they return the same value.
            Return DirectCast(dataContexts(0), Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr6Get()
        ElseIf (7 = expressionId) Then
            Dim dataContexts As CompiledDataContext() = Composant_PGCD_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, Me.forImplementation, 2)

            If dataContexts(1) Is Nothing Then
                dataContexts(1) = New Composant_PGCD_Expressions_TypedDataContext2(locations, activityContext, True)
            End If

            Dim dataContextTemp As Composant_PGCD_Expressions_TypedDataContext2 = DirectCast(dataContexts(1), Composant_PGCD_Expressions_TypedDataContext2)

            ' Id 7 targets a, the same field as id 1, read and written at index 5 after the
            ' offset.
            Return dataContextTemp.GetLocation(Of Integer)(AddressOf dataContextTemp.ValueType___Expr7Get, AddressOf dataContextTemp.ValueType___Expr7Set, expressionId, rootActivity, activityContext)
        ElseIf (8 = expressionId) Then
            Dim dataContexts As CompiledDataContext() = Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, Me.forImplementation, 2)

            If dataContexts(0) Is Nothing Then
                dataContexts(0) = New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If

            ' Id 8 reads reste after a reload. It therefore sees what a target write has already
            ' stored in the location, not the separate reste field of the writable context in slot
            ' 1.
            Return DirectCast(dataContexts(0), Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr8Get()
        ElseIf (9 = expressionId) Then
            Dim dataContexts As CompiledDataContext() = Composant_PGCD_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, Me.forImplementation, 2)

            If dataContexts(1) Is Nothing Then
                dataContexts(1) = New Composant_PGCD_Expressions_TypedDataContext2(locations, activityContext, True)
            End If

            Dim dataContextTemp As Composant_PGCD_Expressions_TypedDataContext2 = DirectCast(dataContexts(1), Composant_PGCD_Expressions_TypedDataContext2)

            ' Id 9 writes b with the same getter and setter pattern as id 3. A write reloads all
            ' six values, changes b, and stores all six.
            Return dataContextTemp.GetLocation(Of Integer)(AddressOf dataContextTemp.ValueType___Expr9Get, AddressOf dataContextTemp.ValueType___Expr9Set, expressionId, rootActivity, activityContext)
        ElseIf (10 = expressionId) Then
            Dim dataContexts As CompiledDataContext() = Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, Me.forImplementation, 2)

            If dataContexts(0) Is Nothing Then
                dataContexts(0) = New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If

            ' Id 10 evaluates the same a Mod b as id 4, on the same cached read-only context, and
            ' reloads its values first.
            Return DirectCast(dataContexts(0), Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr10Get()
        ElseIf (11 = expressionId) Then
            Dim dataContexts As CompiledDataContext() = Composant_PGCD_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, Me.forImplementation, 2)

            If dataContexts(1) Is Nothing Then
                dataContexts(1) = New Composant_PGCD_Expressions_TypedDataContext2(locations, activityContext, True)
            End If

            Dim dataContextTemp As Composant_PGCD_Expressions_TypedDataContext2 = DirectCast(dataContexts(1), Composant_PGCD_Expressions_TypedDataContext2)

            ' Id 11 targets reste. Its setter stores the new remainder at index 3 after the
            ' offset, and the read-only context reads that index when it evaluates id 8 or id 12.
            Return dataContextTemp.GetLocation(Of Integer)(AddressOf dataContextTemp.ValueType___Expr11Get, AddressOf dataContextTemp.ValueType___Expr11Set, expressionId, rootActivity, activityContext)
        ElseIf (12 = expressionId) Then
            Dim dataContexts As CompiledDataContext() = Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, Me.forImplementation, 2)

            If dataContexts(0) Is Nothing Then
                dataContexts(0) = New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If

            ' The Boolean is returned boxed, matching the GetType(Boolean) that
            ' CanExecuteExpression requires for id 12.
            Return DirectCast(dataContexts(0), Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr12Get()
        ElseIf (13 = expressionId) Then
            Dim dataContexts As CompiledDataContext() = Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, Me.forImplementation, 2)

            If dataContexts(0) Is Nothing Then
                dataContexts(0) = New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If

            ' Id 13 reads b from slot 0. The writable context in slot 1 is not involved, even when
            ' a target has just written b through it.
            Return DirectCast(dataContexts(0), Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr13Get()
        ElseIf (14 = expressionId) Then
            Dim dataContexts As CompiledDataContext() = Composant_PGCD_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, Me.forImplementation, 2)

            If dataContexts(1) Is Nothing Then
                dataContexts(1) = New Composant_PGCD_Expressions_TypedDataContext2(locations, activityContext, True)
            End If

            Dim dataContextTemp As Composant_PGCD_Expressions_TypedDataContext2 = DirectCast(dataContexts(1), Composant_PGCD_Expressions_TypedDataContext2)

            ' resultat is loaded and stored at index 2 after the offset by TypedDataContext1, not
            ' by this class. A write through id 14 still passes through the full six-variable
            ' reload and store in TypedDataContext2.
            Return dataContextTemp.GetLocation(Of Integer)(AddressOf dataContextTemp.ValueType___Expr14Get, AddressOf dataContextTemp.ValueType___Expr14Set, expressionId, rootActivity, activityContext)
        End If

        ' An id outside 0 to 14 yields Nothing rather than an exception.
        Return Nothing
    End Function

    ''' <summary>
    ''' This overload takes Location objects directly instead of references plus an activity
    ''' context. Its ids and branch bodies match the first overload one for one, so a new id has to
    ''' be added to both.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of System.Activities.Location)) As Object Implements ICompiledExpressionRoot.InvokeExpression
        If (0 = expressionId) Then
            ' This overload builds a new context on every call and does no caching. The offset
            ' is still derived from the length of the location list.
            Dim dataContextTemp As New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locations, True)

            ' The context lives only for this call. Reading id 0 still loads all six variables,
            ' although only nombre1 is returned.
            Return dataContextTemp.ValueType___Expr0Get()
        ElseIf (1 = expressionId) Then
            ' This constructor hands the Location list to the CompiledDataContext base. Its offset
            ' is the list length minus the 6 recorded by this class's Validate.
            Dim dataContextTemp As New Composant_PGCD_Expressions_TypedDataContext2(locations, True)

            ' Without an activity context, the Location is built only from the getter and
            ' setter pair.
            Return dataContextTemp.GetLocation(Of Integer)(AddressOf dataContextTemp.ValueType___Expr1Get, AddressOf dataContextTemp.ValueType___Expr1Set)
        ElseIf (2 = expressionId) Then
            Dim dataContextTemp As New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locations, True)

            ' Id 2 returns nombre2, read from index 1 after the offset of this temporary context.
            Return dataContextTemp.ValueType___Expr2Get()
        ElseIf (3 = expressionId) Then
            Dim dataContextTemp As New Composant_PGCD_Expressions_TypedDataContext2(locations, True)

            ' The delegates made with AddressOf are bound to dataContextTemp. The returned
            ' Location therefore keeps this temporary context alive for as long as the Location is
            ' held.
            Return dataContextTemp.GetLocation(Of Integer)(AddressOf dataContextTemp.ValueType___Expr3Get, AddressOf dataContextTemp.ValueType___Expr3Set)
        ElseIf (4 = expressionId) Then
            Dim dataContextTemp As New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locations, True)

            ' A zero b throws from here, as in the first overload, because the same __Expr4Get
            ' body runs.
            Return dataContextTemp.ValueType___Expr4Get()
        ElseIf (5 = expressionId) Then
            Dim dataContextTemp As New Composant_PGCD_Expressions_TypedDataContext2(locations, True)

            Return dataContextTemp.GetLocation(Of Integer)(AddressOf dataContextTemp.ValueType___Expr5Get, AddressOf dataContextTemp.ValueType___Expr5Set)
        ElseIf (6 = expressionId) Then
            Dim dataContextTemp As New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locations, True)

            ' Id 6 returns b, loaded from index 4 after the offset.
            Return dataContextTemp.ValueType___Expr6Get()
        ElseIf (7 = expressionId) Then
            Dim dataContextTemp As New Composant_PGCD_Expressions_TypedDataContext2(locations, True)

            Return dataContextTemp.GetLocation(Of Integer)(AddressOf dataContextTemp.ValueType___Expr7Get, AddressOf dataContextTemp.ValueType___Expr7Set)
        ElseIf (8 = expressionId) Then
            Dim dataContextTemp As New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locations, True)

            ' Id 8 returns reste from index 3 after the offset, from a context built just now.
            Return dataContextTemp.ValueType___Expr8Get()
        ElseIf (9 = expressionId) Then
            Dim dataContextTemp As New Composant_PGCD_Expressions_TypedDataContext2(locations, True)

            Return dataContextTemp.GetLocation(Of Integer)(AddressOf dataContextTemp.ValueType___Expr9Get, AddressOf dataContextTemp.ValueType___Expr9Set)
        ElseIf (10 = expressionId) Then
            Dim dataContextTemp As New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locations, True)

            ' Id 10 computes a Mod b like id 4. With a = 12 and b = 6, it returns 0.
            Return dataContextTemp.ValueType___Expr10Get()
        ElseIf (11 = expressionId) Then
            Dim dataContextTemp As New Composant_PGCD_Expressions_TypedDataContext2(locations, True)

            Return dataContextTemp.GetLocation(Of Integer)(AddressOf dataContextTemp.ValueType___Expr11Get, AddressOf dataContextTemp.ValueType___Expr11Set)
        ElseIf (12 = expressionId) Then
            Dim dataContextTemp As New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locations, True)

            ' Id 12 returns a boxed Boolean, the only non-Int32 value in this overload.
            Return dataContextTemp.ValueType___Expr12Get()
        ElseIf (13 = expressionId) Then
            Dim dataContextTemp As New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locations, True)

            ' Id 13 returns b exactly as id 6 does.
            Return dataContextTemp.ValueType___Expr13Get()
        ElseIf (14 = expressionId) Then
            Dim dataContextTemp As New Composant_PGCD_Expressions_TypedDataContext2(locations, True)

            ' Id 14 returns a Location over resultat. Its setter stores all six variables through
            ' this temporary context.
            Return dataContextTemp.GetLocation(Of Integer)(AddressOf dataContextTemp.ValueType___Expr14Get, AddressOf dataContextTemp.ValueType___Expr14Set)
        End If

        ' As in the other overload, an unknown id returns Nothing.
        Return Nothing
    End Function

    ''' <summary>
    ''' Every condition is joined with AndAlso, so Validate runs only when the direction, type and
    ''' text already match. A text match with the wrong type, such as "b" asked for as Boolean,
    ''' reaches no branch and gives -1.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function CanExecuteExpression(ByVal type As Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As IList(Of LocationReference), ByRef expressionId As Integer) As Boolean Implements ICompiledExpressionRoot.CanExecuteExpression
        ' The branches are tried in order, and the first match on text, type, direction and
        ' location layout sets the id. The ids must stay in step with InvokeExpression and
        ' GetExpressionTreeForExpression, which dispatch on the same numbers. Reordering these
        ' branches changes which id those methods receive.
        If (Not isReference AndAlso
            type Is GetType(Integer) AndAlso
            expressionText = "nombre1" AndAlso
            Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)) Then

            ' Id 0 needs a value read of type Int32. Asking for nombre1 as a reference target
            ' matches no branch and gives -1.
            expressionId = 0
            Return True
        ElseIf (isReference AndAlso
            type Is GetType(Integer) AndAlso
            expressionText = "a" AndAlso
            Composant_PGCD_Expressions_TypedDataContext2.Validate(locations, True, 0)) Then

            ' A reference to a is checked against the writable context's Validate. That check
            ' needs the same six trailing variables, in the same order, as the read-only one.
            expressionId = 1
            Return True
        ElseIf (Not isReference AndAlso
            type Is GetType(Integer) AndAlso
            expressionText = "nombre2" AndAlso
            Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)) Then

            ' The text is compared as a whole string. "nombre2" with a trailing space does not
            ' match.
            expressionId = 2
            Return True
        ElseIf (isReference AndAlso
            type Is GetType(Integer) AndAlso
            expressionText = "b" AndAlso
            Composant_PGCD_Expressions_TypedDataContext2.Validate(locations, True, 0)) Then

            ' b as a reference is accepted only with type Int32. The writable Validate then checks
            ' that index 4 of the window is named b and typed Int32.
            expressionId = 3
            Return True
        ElseIf (Not isReference AndAlso
            type Is GetType(Integer) AndAlso
            expressionText = "a Mod b" AndAlso
            Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)) Then

            ' Extra spacing in the text, such as "a  Mod  b", matches no branch.
            expressionId = 4
            Return True
        ElseIf (isReference AndAlso
            type Is GetType(Integer) AndAlso
            expressionText = "reste" AndAlso
            Composant_PGCD_Expressions_TypedDataContext2.Validate(locations, True, 0)) Then

            ' reste as a target is accepted here. A later reference request for reste with the
            ' same locations also stops at this branch, because branches are tried in order.
            expressionId = 5
            Return True
        ElseIf (Not isReference AndAlso
            type Is GetType(Integer) AndAlso
            expressionText = "b" AndAlso
            Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)) Then

            ' The same text "b" maps to different ids depending on isReference: 3 for a target and
            ' 6 for a value.
            expressionId = 6
            Return True
        ElseIf (isReference AndAlso
            type Is GetType(Integer) AndAlso
            expressionText = "a" AndAlso
            Composant_PGCD_Expressions_TypedDataContext2.Validate(locations, True, 0)) Then

            ' This branch uses the same text, type, direction and Validate call as the branch that
            ' sets id 1.
            expressionId = 7
            Return True
        ElseIf (Not isReference AndAlso
            type Is GetType(Integer) AndAlso
            expressionText = "reste" AndAlso
            Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)) Then

            ' Reading reste as a value uses the read-only Validate. That Validate also records 6
            ' as the expected count for the read-only constructors.
            expressionId = 8
            Return True
        ElseIf (isReference AndAlso
            type Is GetType(Integer) AndAlso
            expressionText = "b" AndAlso
            Composant_PGCD_Expressions_TypedDataContext2.Validate(locations, True, 0)) Then

            ' This branch uses the same text, type, direction and Validate call as the branch that
            ' sets id 3.
            expressionId = 9
            Return True
        ElseIf (Not isReference AndAlso
            type Is GetType(Integer) AndAlso
            expressionText = "a Mod b" AndAlso
            Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)) Then

            ' This branch uses the same text, type, direction and Validate call as the branch that
            ' sets id 4.
            expressionId = 10
            Return True
        ElseIf (isReference AndAlso
            type Is GetType(Integer) AndAlso
            expressionText = "reste" AndAlso
            Composant_PGCD_Expressions_TypedDataContext2.Validate(locations, True, 0)) Then

            ' This branch uses the same text, type, direction and Validate call as the branch that
            ' sets id 5.
            expressionId = 11
            Return True
        ElseIf (Not isReference AndAlso
            type Is GetType(Boolean) AndAlso
            expressionText = "reste <> 0" AndAlso
            Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)) Then

            ' Id 12 is the only branch that requires GetType(Boolean). The same text asked for as
            ' Int32 gives -1.
            expressionId = 12
            Return True
        ElseIf (Not isReference AndAlso
            type Is GetType(Integer) AndAlso
            expressionText = "b" AndAlso
            Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)) Then

            ' This branch uses the same text, type, direction and Validate call as the branch that
            ' sets id 6.
            expressionId = 13
            Return True
        ElseIf (isReference AndAlso
            type Is GetType(Integer) AndAlso
            expressionText = "resultat" AndAlso
            Composant_PGCD_Expressions_TypedDataContext2.Validate(locations, True, 0)) Then

            ' resultat is the only target here that names a variable from the first three indices
            ' of the six-entry window. The targets a, b and reste all sit in indices 3 to 5.
            expressionId = 14
            Return True
        Else
            ' -1 signals that no expression matched. The dispatch methods return Nothing for
            ' it.
            expressionId = -1
            Return False
        End If
    End Function

    ''' <summary>
    ''' This overload has no Implements clause, so calls made through ICompiledExpressionRoot never
    ''' reach it. Only a direct call on this class can.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As IList(Of LocationReference), ByRef expressionId As Integer) As Boolean
        ' Matching always needs the expected result type, and this overload always throws
        ' NotImplementedException.
        Throw New NotImplementedException()
    End Function

    ''' <summary>
    ''' The contexts in this class find their variables by index in the location list that Validate
    ''' checked, not through names returned from here.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As IList(Of String) Implements ICompiledExpressionRoot.GetRequiredLocations
        ' Every id gets an empty list.
        Return New List(Of String)
    End Function


    ''' <summary>
    ''' Each id builds a new context from the reference list alone and asks it for a tree of the
    ''' same expression that InvokeExpression evaluates. Value ids use the ForReadOnly class and
    ''' target ids use the writable one, the same split as in InvokeExpression.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As IList(Of LocationReference)) As System.Linq.Expressions.Expression Implements ICompiledExpressionRoot.GetExpressionTreeForExpression
        If (0 = expressionId) Then
            Return New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr0GetTree()
        End If

        If (1 = expressionId) Then
            ' A target's tree is a lambda that returns the field, not an assignment. The tree for
            ' id 1 returns a.
            Return New Composant_PGCD_Expressions_TypedDataContext2(locationReferences).__Expr1GetTree()
        End If

        If (2 = expressionId) Then
            Return New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr2GetTree()
        End If

        If (3 = expressionId) Then
            Return New Composant_PGCD_Expressions_TypedDataContext2(locationReferences).__Expr3GetTree()
        End If

        If (4 = expressionId) Then
            ' The tree for id 4 is a Modulo node over the a and b fields, the same operation that
            ' __Expr4Get runs.
            Return New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr4GetTree()
        End If

        If (5 = expressionId) Then
            Return New Composant_PGCD_Expressions_TypedDataContext2(locationReferences).__Expr5GetTree()
        End If

        If (6 = expressionId) Then
            Return New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr6GetTree()
        End If

        If (7 = expressionId) Then
            Return New Composant_PGCD_Expressions_TypedDataContext2(locationReferences).__Expr7GetTree()
        End If

        If (8 = expressionId) Then
            Return New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr8GetTree()
        End If

        If (9 = expressionId) Then
            Return New Composant_PGCD_Expressions_TypedDataContext2(locationReferences).__Expr9GetTree()
        End If

        If (10 = expressionId) Then
            Return New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr10GetTree()
        End If

        If (11 = expressionId) Then
            Return New Composant_PGCD_Expressions_TypedDataContext2(locationReferences).__Expr11GetTree()
        End If

        If (12 = expressionId) Then
            ' The tree for id 12 returns a Boolean lambda. All the other trees return Int32
            ' lambdas.
            Return New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr12GetTree()
        End If

        If (13 = expressionId) Then
            Return New Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr13GetTree()
        End If

        If (14 = expressionId) Then
            ' The tree for id 14 reads resultat through the field declared on TypedDataContext1.
            Return New Composant_PGCD_Expressions_TypedDataContext2(locationReferences).__Expr14GetTree()
        End If

        ' An id with no tree returns Nothing.
        Return Nothing
    End Function

    ''' <summary>
    ''' Base of the writable chain. It declares no workflow variables. It forwards the data-context
    ''' and cache calls to CompiledDataContext and sits at the end of the SetLocationsOffset and
    ''' Validate chains.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Composant_PGCD_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext

        ''' <summary>
        ''' Each class in the chain declares its own private locationsOffset. Setting the value at
        ''' one level leaves the others unchanged until the chained SetLocationsOffset calls reach
        ''' them.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' This shared count belongs to this class alone. Each derived class declares its own, so a
        ''' value that one level's Validate sets is not seen by another level.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' In this file the derived constructors always pass False here, so this level gets its
        ''' offset only from the chained SetLocationsOffset call.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)

            If (computelocationsOffset) Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)

            If (computelocationsOffset) Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' This constructor leaves the offset at its default of zero.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Passes both arguments through unchanged. The caller treats the result as opaque and only
        ''' hands it back to GetCompiledDataContextCacheHelper.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' compiledDataContextCount sets the length of the returned array. Every caller in this
        ''' file passes 2, one slot for the read-only context and one for the writable context.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' End of the chain that every derived SetLocationsOffset calls into. It stores the value
        ''' and calls nothing further.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' Last step of the Validate chain, reached from TypedDataContext1 with
        ''' validateLocationCount False. It records that this level owns no locations and returns
        ''' True.
        ''' </summary>
        Public Overloads Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso
                locationReferences.Count < 0) Then

                Return False
            End If

            expectedLocationsCount = 0

            Return True
        End Function

    End Class

    ''' <summary>
    ''' Read-only twin of TypedDataContext0 with the same members. Keeping the two chains as
    ''' separate types means each cache slot holds a type that its branch's DirectCast can tell
    ''' apart from the other.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Composant_PGCD_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext

        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' The read-only parent passes False here, so this level's offset also comes only from the
        ''' chained SetLocationsOffset call.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)

            If (computelocationsOffset) Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)

            If (computelocationsOffset) Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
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

        ''' <summary>
        ''' End of the read-only SetLocationsOffset chain. It stores the value and calls nothing
        ''' further.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' Reached from TypedDataContext1_ForReadOnly with the count check off. It sets this
        ''' level's expected count to zero.
        ''' </summary>
        Public Overloads Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso
                locationReferences.Count < 0) Then

                Return False
            End If

            expectedLocationsCount = 0

            Return True
        End Function

    End Class

    ''' <summary>
    ''' Middle level of the writable chain. It holds nombre1, nombre2 and resultat, which sit at
    ''' indices 0 to 2 of the six-entry window.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Composant_PGCD_Expressions_TypedDataContext1
        Inherits Composant_PGCD_Expressions_TypedDataContext0

        ''' <summary>
        ''' This private copy shadows the base's field of the same name. This class's
        ''' GetValueTypeValues and SetValueTypeValues read this copy.
        ''' </summary>
        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer


        ''' <summary>
        ''' These fields are Protected so that derived code can use them. TypedDataContext2 reads
        ''' and writes resultat for id 14.
        ''' </summary>
        Protected nombre1 As Global.System.Int32

        Protected nombre2 As Global.System.Int32

        Protected resultat As Global.System.Int32

        ''' <summary>
        ''' This constructor computes an offset only when asked. As the parent of TypedDataContext2
        ''' it always receives False, and it takes its offset from the chained SetLocationsOffset
        ''' call.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)

            If (computelocationsOffset) Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)

            If (computelocationsOffset) Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' This helper shadows the base helper with the same body, so a call through either class
        ''' name returns the same array.
        ''' </summary>
        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores this level's copy of the offset, then passes it on to the base level.
        ''' </summary>
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue

            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        ''' <summary>
        ''' Loads indices 0 to 2 after this level's offset, and CType converts each boxed value to
        ''' Int32. With offset 1, nombre1 comes from index 1 and resultat from index 3.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            nombre1 = CType(MyBase.GetVariableValue(0 + locationsOffset), Global.System.Int32)

            nombre2 = CType(MyBase.GetVariableValue(1 + locationsOffset), Global.System.Int32)

            resultat = CType(MyBase.GetVariableValue(2 + locationsOffset), Global.System.Int32)

            MyBase.GetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Writes the three fields back, nombre1 and nombre2 included. No setter in this file
        ''' changes those two, so they return to their locations with the values that were just
        ''' reloaded.
        ''' </summary>
        Protected Overrides Sub SetValueTypeValues()
            MyBase.SetVariableValue(0 + locationsOffset, nombre1)

            MyBase.SetVariableValue(1 + locationsOffset, nombre2)

            MyBase.SetVariableValue(2 + locationsOffset, resultat)

            MyBase.SetValueTypeValues()
        End Sub

        Public Overloads Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' When called directly, the three variables must be the last three entries. When
            ' TypedDataContext2 calls, the count check is skipped and the offset passed in is
            ' used.
            If (validateLocationCount AndAlso
                locationReferences.Count < 3) Then

                ' A list with fewer than three references fails here, before any index is read.
                Return False
            End If

            If (validateLocationCount) Then
                offset = locationReferences.Count - 3
            End If

            ' This is set even when TypedDataContext2.Validate calls in. The derived
            ' constructors pass False for the offset, so this 3 only matters when this class
            ' computes its own offset.
            expectedLocationsCount = 3

            ' Indices 0, 1 and 2 after the offset must be nombre1, nombre2 and resultat, typed
            ' exactly Int32. The field loads at the same indices depend on this order.
            If (Not locationReferences(offset + 0).Name = "nombre1" OrElse Not locationReferences(offset + 0).Type Is GetType(Global.System.Int32) _
                OrElse Not locationReferences(offset + 1).Name = "nombre2" OrElse Not locationReferences(offset + 1).Type Is GetType(Global.System.Int32) _
                OrElse Not locationReferences(offset + 2).Name = "resultat" OrElse Not locationReferences(offset + 2).Type Is GetType(Global.System.Int32)) Then

                Return False
            End If

            ' Passes the same offset to the base level, which checks no names or types.
            Return Composant_PGCD_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Read-only counterpart of TypedDataContext1, with the same fields and index layout but no
    ''' SetValueTypeValues override.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Composant_PGCD_Expressions_TypedDataContext1_ForReadOnly
        Inherits Composant_PGCD_Expressions_TypedDataContext0_ForReadOnly

        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer


        Protected nombre1 As Global.System.Int32

        Protected nombre2 As Global.System.Int32

        Protected resultat As Global.System.Int32

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)

            If (computelocationsOffset) Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)

            If (computelocationsOffset) Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores this level's copy, then passes it down so that the base chain carries the same
        ''' offset.
        ''' </summary>
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue

            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        ''' <summary>
        ''' Uses the same loads as the writable level. The read-only chain has no write path, so
        ''' these fields are only ever refreshed, never stored.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            nombre1 = CType(MyBase.GetVariableValue(0 + locationsOffset), Global.System.Int32)

            nombre2 = CType(MyBase.GetVariableValue(1 + locationsOffset), Global.System.Int32)

            resultat = CType(MyBase.GetVariableValue(2 + locationsOffset), Global.System.Int32)

            MyBase.GetValueTypeValues()
        End Sub

        Public Overloads Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso
                locationReferences.Count < 3) Then

                Return False
            End If

            If (validateLocationCount) Then
                offset = locationReferences.Count - 3
            End If

            ' Set on every call, including calls from TypedDataContext2_ForReadOnly.Validate. The
            ' derived constructor passes False, so this 3 is subtracted only when this class
            ' computes its own offset.
            expectedLocationsCount = 3

            If (Not locationReferences(offset + 0).Name = "nombre1" OrElse Not locationReferences(offset + 0).Type Is GetType(Global.System.Int32) _
                OrElse Not locationReferences(offset + 1).Name = "nombre2" OrElse Not locationReferences(offset + 1).Type Is GetType(Global.System.Int32) _
                OrElse Not locationReferences(offset + 2).Name = "resultat" OrElse Not locationReferences(offset + 2).Type Is GetType(Global.System.Int32)) Then

                Return False
            End If

            ' Passes the same window offset to the read-only base, which checks no positions.
            Return Composant_PGCD_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Top of the writable chain, used for every target id. It adds reste, b and a at window
    ''' indices 3 to 5. A target read reloads all six values. A target write reloads them, changes
    ''' one field and stores all six.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Composant_PGCD_Expressions_TypedDataContext2
        Inherits Composant_PGCD_Expressions_TypedDataContext1

        ''' <summary>
        ''' The copy that this level's GetValueTypeValues and SetValueTypeValues add to indices 3, 4
        ''' and 5.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Set to 6 by this class's Validate. The constructors subtract it from the list length, so
        ''' 6 locations give offset 0 and 9 give offset 3.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' The declaration order of reste, b and a does not decide their indices. The constants 3,
        ''' 4 and 5 in the load and store methods do.
        ''' </summary>
        Protected reste As Global.System.Int32

        Protected b As Global.System.Int32

        Protected a As Global.System.Int32

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            ' Parents receive False, so only the most derived level computes the offset.
            ' SetLocationsOffset then passes that value down to each level.
            MyBase.New(locations, activityContext, False)

            If (computelocationsOffset) Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Used by the second InvokeExpression overload. The offset is the Location list's length
        ''' minus the recorded 6.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)

            If (computelocationsOffset) Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' In this file only GetExpressionTreeForExpression uses this constructor. No offset is
        ''' computed, so locationsOffset keeps its default of zero.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' This helper has the same body as the other helpers, so the array that comes back does
        ''' not depend on which class is named.
        ''' </summary>
        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Each level keeps its own private locationsOffset, so the value is stored here and
        ''' then handed to the parent. Without the MyBase call, the parent would read nombre1,
        ''' nombre2 and resultat at offset zero.
        ''' </summary>
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue

            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            ' The tree reads the field from this instance and does not reload the variables
            ' first.
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Int32)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Global.System.Int32))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Composant_PGCD_Expressions_TypedDataContext2)), GetType(Composant_PGCD_Expressions_TypedDataContext2).GetField("a", BindingFlags.NonPublic Or BindingFlags.Instance)))

            ' RewriteExpressionTree comes from CompiledDataContext. The lambda passes through it
            ' before returning to GetExpressionTreeForExpression.
            Return RewriteExpressionTree(expr)
        End Function

        ''' <summary>
        ''' DebuggerHidden keeps the debugger from stepping into this accessor. It returns the field
        ''' as last loaded and does not reload.
        ''' </summary>
        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr1Get() As Global.System.Int32
            Return a
        End Function

        ''' <summary>
        ''' The context may come back from the cache slot on later calls, so the fields are
        ''' reloaded before every read. Without the reload, a read could return a value left
        ''' over from an earlier evaluation.
        ''' </summary>
        Public Function ValueType___Expr1Get() As Global.System.Int32
            GetValueTypeValues()

            Return __Expr1Get()
        End Function

        ''' <summary>
        ''' Changes only the field. Nothing reaches the location until SetValueTypeValues runs in
        ''' the wrapper.
        ''' </summary>
        <System.Diagnostics.DebuggerHidden()>
        Public Sub __Expr1Set(ByVal value As Global.System.Int32)
            a = value
        End Sub

        ''' <summary>
        ''' The current values are loaded before the field changes because SetValueTypeValues
        ''' writes all six variables back. Without the load, stale field values would overwrite
        ''' the other five locations.
        ''' </summary>
        Public Sub ValueType___Expr1Set(ByVal value As Global.System.Int32)
            GetValueTypeValues()

            __Expr1Set(value)

            SetValueTypeValues()
        End Sub

        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Int32)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Global.System.Int32))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Composant_PGCD_Expressions_TypedDataContext2)), GetType(Composant_PGCD_Expressions_TypedDataContext2).GetField("b", BindingFlags.NonPublic Or BindingFlags.Instance)))

            Return RewriteExpressionTree(expr)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr3Get() As Global.System.Int32
            Return b
        End Function

        ''' <summary>
        ''' Reloads first, so id 3's getter returns the b now stored at index 4 after the offset.
        ''' </summary>
        Public Function ValueType___Expr3Get() As Global.System.Int32
            GetValueTypeValues()

            Return __Expr3Get()
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Sub __Expr3Set(ByVal value As Global.System.Int32)
            b = value
        End Sub

        ''' <summary>
        ''' With offset 2, writing 6 through id 3 ends in SetVariableValue(6, 6). Indices 2 to 5 and
        ''' index 7 are stored back with their reloaded values.
        ''' </summary>
        Public Sub ValueType___Expr3Set(ByVal value As Global.System.Int32)
            GetValueTypeValues()

            __Expr3Set(value)

            SetValueTypeValues()
        End Sub

        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Int32)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Global.System.Int32))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Composant_PGCD_Expressions_TypedDataContext2)), GetType(Composant_PGCD_Expressions_TypedDataContext2).GetField("reste", BindingFlags.NonPublic Or BindingFlags.Instance)))

            Return RewriteExpressionTree(expr)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr5Get() As Global.System.Int32
            Return reste
        End Function

        ''' <summary>
        ''' The getter for id 5 reloads all six values before returning reste.
        ''' </summary>
        Public Function ValueType___Expr5Get() As Global.System.Int32
            GetValueTypeValues()

            Return __Expr5Get()
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Sub __Expr5Set(ByVal value As Global.System.Int32)
            reste = value
        End Sub

        ''' <summary>
        ''' With offset 0, writing 12 through id 5 stores 12 at index 3. Indices 0 to 2, 4 and 5 get
        ''' their reloaded values back.
        ''' </summary>
        Public Sub ValueType___Expr5Set(ByVal value As Global.System.Int32)
            GetValueTypeValues()

            __Expr5Set(value)

            SetValueTypeValues()
        End Sub

        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Int32)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Global.System.Int32))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Composant_PGCD_Expressions_TypedDataContext2)), GetType(Composant_PGCD_Expressions_TypedDataContext2).GetField("a", BindingFlags.NonPublic Or BindingFlags.Instance)))

            Return RewriteExpressionTree(expr)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr7Get() As Global.System.Int32
            Return a
        End Function

        ''' <summary>
        ''' The getter for id 7 reloads before returning a, so it matches the value at index 5 after
        ''' the offset.
        ''' </summary>
        Public Function ValueType___Expr7Get() As Global.System.Int32
            GetValueTypeValues()

            Return __Expr7Get()
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Sub __Expr7Set(ByVal value As Global.System.Int32)
            a = value
        End Sub

        ''' <summary>
        ''' Writing 18 through id 7 with offset 1 stores 18 at index 6. The other five values are
        ''' reloaded and written back unchanged.
        ''' </summary>
        Public Sub ValueType___Expr7Set(ByVal value As Global.System.Int32)
            GetValueTypeValues()

            __Expr7Set(value)

            SetValueTypeValues()
        End Sub

        Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Int32)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Global.System.Int32))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Composant_PGCD_Expressions_TypedDataContext2)), GetType(Composant_PGCD_Expressions_TypedDataContext2).GetField("b", BindingFlags.NonPublic Or BindingFlags.Instance)))

            Return RewriteExpressionTree(expr)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr9Get() As Global.System.Int32
            Return b
        End Function

        ''' <summary>
        ''' Reloads before returning b, like the getter for id 3.
        ''' </summary>
        Public Function ValueType___Expr9Get() As Global.System.Int32
            GetValueTypeValues()

            Return __Expr9Get()
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Sub __Expr9Set(ByVal value As Global.System.Int32)
            b = value
        End Sub

        ''' <summary>
        ''' Follows the same reload, change and store order as the setter for id 3.
        ''' </summary>
        Public Sub ValueType___Expr9Set(ByVal value As Global.System.Int32)
            GetValueTypeValues()

            __Expr9Set(value)

            SetValueTypeValues()
        End Sub

        Friend Function __Expr11GetTree() As System.Linq.Expressions.Expression
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Int32)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Global.System.Int32))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Composant_PGCD_Expressions_TypedDataContext2)), GetType(Composant_PGCD_Expressions_TypedDataContext2).GetField("reste", BindingFlags.NonPublic Or BindingFlags.Instance)))

            Return RewriteExpressionTree(expr)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr11Get() As Global.System.Int32
            Return reste
        End Function

        ''' <summary>
        ''' Reloads before returning reste, like the getter for id 5.
        ''' </summary>
        Public Function ValueType___Expr11Get() As Global.System.Int32
            GetValueTypeValues()

            Return __Expr11Get()
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Sub __Expr11Set(ByVal value As Global.System.Int32)
            reste = value
        End Sub

        ''' <summary>
        ''' Follows the same reload, change and store order as the setter for id 5, so the remainder
        ''' is stored at index 3 after the offset.
        ''' </summary>
        Public Sub ValueType___Expr11Set(ByVal value As Global.System.Int32)
            GetValueTypeValues()

            __Expr11Set(value)

            SetValueTypeValues()
        End Sub

        Friend Function __Expr14GetTree() As System.Linq.Expressions.Expression
            ' resultat is declared on TypedDataContext1, so the field is looked up there while
            ' the constant keeps this class's type.
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Int32)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Global.System.Int32))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Composant_PGCD_Expressions_TypedDataContext2)), GetType(Composant_PGCD_Expressions_TypedDataContext1).GetField("resultat", BindingFlags.NonPublic Or BindingFlags.Instance)))

            Return RewriteExpressionTree(expr)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr14Get() As Global.System.Int32
            ' resultat is inherited from TypedDataContext1. This accessor returns that level's
            ' field as last loaded.
            Return resultat
        End Function

        ''' <summary>
        ''' The reload also runs TypedDataContext1's loads, which is what refreshes resultat from
        ''' index 2 after the offset.
        ''' </summary>
        Public Function ValueType___Expr14Get() As Global.System.Int32
            GetValueTypeValues()

            Return __Expr14Get()
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Sub __Expr14Set(ByVal value As Global.System.Int32)
            resultat = value
        End Sub

        ''' <summary>
        ''' The new resultat reaches index 2 after the offset only because SetLocationsOffset passed
        ''' this level's offset down to TypedDataContext1, whose SetValueTypeValues stores it.
        ''' </summary>
        Public Sub ValueType___Expr14Set(ByVal value As Global.System.Int32)
            GetValueTypeValues()

            __Expr14Set(value)

            SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Reads indices 3 to 5 after the offset into the fields, and the parent then reads
        ''' indices 0 to 2. This layout must match the one checked in Validate.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            reste = CType(MyBase.GetVariableValue(3 + locationsOffset), Global.System.Int32)

            b = CType(MyBase.GetVariableValue(4 + locationsOffset), Global.System.Int32)

            a = CType(MyBase.GetVariableValue(5 + locationsOffset), Global.System.Int32)

            ' Calling the parent after this level's three loads completes all six fields.
            MyBase.GetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Writes reste, b and a back at indices 3 to 5 after the offset, then the parent
        ''' writes nombre1, nombre2 and resultat. One assignment through this context therefore
        ''' stores all six locations.
        ''' </summary>
        Protected Overrides Sub SetValueTypeValues()
            MyBase.SetVariableValue(3 + locationsOffset, reste)

            MyBase.SetVariableValue(4 + locationsOffset, b)

            MyBase.SetVariableValue(5 + locationsOffset, a)

            ' The parent stores index 2, resultat, after this level has stored indices 3 to 5.
            MyBase.SetValueTypeValues()
        End Sub

        Public Overloads Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso
                locationReferences.Count < 6) Then

                ' A list shorter than six gives False here instead of an index error below.
                Return False
            End If

            If (validateLocationCount) Then
                ' The six variables are always the last six entries of the list, whatever
                ' comes before them. With 8 references the offset is 2: nombre1 is at index 2,
                ' nombre2 at 3, resultat at 4, reste at 5, b at 6 and a at 7.
                offset = locationReferences.Count - 6
            End If

            ' This shared count is the only way the constructors learn how many trailing
            ' locations belong to this context. It is set only here, so a constructor that
            ' runs before any Validate call sees zero and takes the full list length as the
            ' offset.
            expectedLocationsCount = 6

            ' Indices 3, 4 and 5 after the offset must be reste, b and a, in that order, each
            ' typed exactly Int32. GetValueTypeValues and SetValueTypeValues read and write
            ' the same indices, so the order here and there must change together.
            If (Not locationReferences(offset + 3).Name = "reste" OrElse Not locationReferences(offset + 3).Type Is GetType(Global.System.Int32) _
                OrElse Not locationReferences(offset + 4).Name = "b" OrElse Not locationReferences(offset + 4).Type Is GetType(Global.System.Int32) _
                OrElse Not locationReferences(offset + 5).Name = "a" OrElse Not locationReferences(offset + 5).Type Is GetType(Global.System.Int32)) Then

                Return False
            End If

            ' The parent check reuses this offset with count validation turned off. The offset
            ' is therefore derived once, from the full list, and both levels check the same
            ' six-entry window.
            Return Composant_PGCD_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Top of the read-only chain, used for every value id. It reloads all six variables before
    ''' each evaluation and has no write path, which fits expressions such as a Mod b and reste
    ''' &lt;&gt; 0.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly
        Inherits Composant_PGCD_Expressions_TypedDataContext1_ForReadOnly

        ''' <summary>
        ''' The copy that this class's GetValueTypeValues adds to indices 3, 4 and 5.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Set to 6 only by this class's Validate. The writable class keeps its own count, set by
        ''' its own Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        Protected reste As Global.System.Int32

        Protected b As Global.System.Int32

        Protected a As Global.System.Int32

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            ' Parents receive False, so the offset comes from this level's expected count of 6
            ' and is then passed down.
            MyBase.New(locations, activityContext, False)

            If (computelocationsOffset) Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Used by the second InvokeExpression overload for every value id.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)

            If (computelocationsOffset) Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Same as the writable context: only tree building uses this constructor, and the
        ''' offset stays zero.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Uses the same chaining as the writable class. The read-only parent needs the offset to
        ''' read nombre1, nombre2 and resultat at the right indices.
        ''' </summary>
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue

            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            ' The field is looked up on TypedDataContext1_ForReadOnly, where nombre1 is
            ' declared, while the constant stays typed as this class.
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Int32)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Global.System.Int32))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly)), GetType(Composant_PGCD_Expressions_TypedDataContext1_ForReadOnly).GetField("nombre1", BindingFlags.NonPublic Or BindingFlags.Instance)))

            Return RewriteExpressionTree(expr)
        End Function

        ''' <summary>
        ''' Returns nombre1 as last loaded. ValueType___Expr0Get reloads before calling it.
        ''' </summary>
        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr0Get() As Global.System.Int32
            Return nombre1
        End Function

        ''' <summary>
        ''' Reloads all six variables first, so the value read comes from the current locations
        ''' and not from an earlier evaluation on a cached context.
        ''' </summary>
        Public Function ValueType___Expr0Get() As Global.System.Int32
            GetValueTypeValues()

            Return __Expr0Get()
        End Function

        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            ' As with nombre1, the lookup names the class that declares nombre2.
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Int32)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Global.System.Int32))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly)), GetType(Composant_PGCD_Expressions_TypedDataContext1_ForReadOnly).GetField("nombre2", BindingFlags.NonPublic Or BindingFlags.Instance)))

            Return RewriteExpressionTree(expr)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr2Get() As Global.System.Int32
            Return nombre2
        End Function

        ''' <summary>
        ''' Reloads, then returns nombre2 from index 1 after the offset.
        ''' </summary>
        Public Function ValueType___Expr2Get() As Global.System.Int32
            GetValueTypeValues()

            Return __Expr2Get()
        End Function

        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            ' The tree applies Modulo to the a and b fields of this instance, mirroring
            ' __Expr4Get.
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Int32)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Global.System.Int32))(System.Linq.Expressions.Expression.Modulo(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly)), GetType(Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly).GetField("a", BindingFlags.NonPublic Or BindingFlags.Instance)), System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly)), GetType(Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly).GetField("b", BindingFlags.NonPublic Or BindingFlags.Instance))))

            Return RewriteExpressionTree(expr)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr4Get() As Global.System.Int32
            ' Integer Mod throws DivideByZeroException when b is 0. The result takes the sign
            ' of a: 48 Mod 18 is 12, -7 Mod 3 is -1, and 7 Mod -3 is 1.
            Return a Mod b
        End Function

        ''' <summary>
        ''' Both operands come from the locations, so a value written through id 7 or id 9 before
        ''' this call is the one used.
        ''' </summary>
        Public Function ValueType___Expr4Get() As Global.System.Int32
            GetValueTypeValues()

            Return __Expr4Get()
        End Function

        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Int32)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Global.System.Int32))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly)), GetType(Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly).GetField("b", BindingFlags.NonPublic Or BindingFlags.Instance)))

            Return RewriteExpressionTree(expr)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr6Get() As Global.System.Int32
            Return b
        End Function

        ''' <summary>
        ''' Reloads, then returns b from index 4 after the offset.
        ''' </summary>
        Public Function ValueType___Expr6Get() As Global.System.Int32
            GetValueTypeValues()

            Return __Expr6Get()
        End Function

        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Int32)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Global.System.Int32))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly)), GetType(Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly).GetField("reste", BindingFlags.NonPublic Or BindingFlags.Instance)))

            Return RewriteExpressionTree(expr)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr8Get() As Global.System.Int32
            Return reste
        End Function

        ''' <summary>
        ''' Reloads, then returns reste. A value that id 5 or id 11 stored is visible here.
        ''' </summary>
        Public Function ValueType___Expr8Get() As Global.System.Int32
            GetValueTypeValues()

            Return __Expr8Get()
        End Function

        Friend Function __Expr10GetTree() As System.Linq.Expressions.Expression
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Int32)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Global.System.Int32))(System.Linq.Expressions.Expression.Modulo(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly)), GetType(Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly).GetField("a", BindingFlags.NonPublic Or BindingFlags.Instance)), System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly)), GetType(Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly).GetField("b", BindingFlags.NonPublic Or BindingFlags.Instance))))

            Return RewriteExpressionTree(expr)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr10Get() As Global.System.Int32
            ' Follows the same rules as the first remainder: a zero b throws, and the sign
            ' follows a.
            Return a Mod b
        End Function

        ''' <summary>
        ''' Reloads, then computes the remainder again with the same rules as id 4.
        ''' </summary>
        Public Function ValueType___Expr10Get() As Global.System.Int32
            GetValueTypeValues()

            Return __Expr10Get()
        End Function

        Friend Function __Expr12GetTree() As System.Linq.Expressions.Expression
            ' The tree compares the reste field with an Int32 constant 0 to match the compiled
            ' body below.
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Boolean)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Global.System.Boolean))(System.Linq.Expressions.Expression.NotEqual(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly)), GetType(Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly).GetField("reste", BindingFlags.NonPublic Or BindingFlags.Instance)), System.Linq.Expressions.Expression.Constant(0, GetType(Global.System.Int32))))

            Return RewriteExpressionTree(expr)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr12Get() As Global.System.Boolean
            ' True while a remainder is left. For example, a = 48 and b = 18 give reste 12.
            ' After a = 18 and b = 12 it is 6. After a = 12 and b = 6 it is 0, this becomes
            ' false, and b holds 6. A negative remainder such as -1 also counts as nonzero.
            Return reste <> 0
        End Function

        ''' <summary>
        ''' Returns the loop condition as a Boolean, and it is the only value id that does not
        ''' return Int32.
        ''' </summary>
        Public Function ValueType___Expr12Get() As Global.System.Boolean
            ' Reloads so that the test runs against the reste last stored by a target. A context
            ' reused from slot 0 could otherwise answer from an earlier value.
            GetValueTypeValues()

            Return __Expr12Get()
        End Function

        Friend Function __Expr13GetTree() As System.Linq.Expressions.Expression
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Int32)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Global.System.Int32))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly)), GetType(Composant_PGCD_Expressions_TypedDataContext2_ForReadOnly).GetField("b", BindingFlags.NonPublic Or BindingFlags.Instance)))

            Return RewriteExpressionTree(expr)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr13Get() As Global.System.Int32
            Return b
        End Function

        ''' <summary>
        ''' Reads b through the read-only context, unlike the targets that write b.
        ''' </summary>
        Public Function ValueType___Expr13Get() As Global.System.Int32
            ' Reloads, then returns b, the same value that id 6 returns.
            GetValueTypeValues()

            Return __Expr13Get()
        End Function

        ''' <summary>
        ''' Uses the same index layout as the writable context. This class has no
        ''' SetValueTypeValues, so nothing read through it is ever written back.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            reste = CType(MyBase.GetVariableValue(3 + locationsOffset), Global.System.Int32)

            b = CType(MyBase.GetVariableValue(4 + locationsOffset), Global.System.Int32)

            a = CType(MyBase.GetVariableValue(5 + locationsOffset), Global.System.Int32)

            ' The parent then loads nombre1, nombre2 and resultat at indices 0 to 2, which ids 0
            ' and 2 read.
            MyBase.GetValueTypeValues()
        End Sub

        Public Overloads Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso
                locationReferences.Count < 6) Then

                ' A list shorter than six gives False here, before any index is read.
                Return False
            End If

            If (validateLocationCount) Then
                ' Same window rule as the writable context. With 6 references the offset is 0,
                ' and with 10 it is 4.
                offset = locationReferences.Count - 6
            End If

            ' Set here so that the next ForReadOnly constructor given True subtracts 6 from the
            ' list length.
            expectedLocationsCount = 6

            If (Not locationReferences(offset + 3).Name = "reste" OrElse Not locationReferences(offset + 3).Type Is GetType(Global.System.Int32) _
                OrElse Not locationReferences(offset + 4).Name = "b" OrElse Not locationReferences(offset + 4).Type Is GetType(Global.System.Int32) _
                OrElse Not locationReferences(offset + 5).Name = "a" OrElse Not locationReferences(offset + 5).Type Is GetType(Global.System.Int32)) Then

                Return False
            End If

            ' Count validation is off here, so the parent checks indices 0 to 2 of the window
            ' found above instead of recomputing its own.
            Return Composant_PGCD_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
        End Function

    End Class
End Class
