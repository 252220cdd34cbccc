Option Strict Off
Option Explicit On

Namespace Namespace_5rg47unzu3
''' <summary>
''' Maps each workflow expression text to an id from 0 to 16 and evaluates it against the workflow
''' variables. Variable slots are streamReader 0, nombrePages 1, repertoireTravail 2, listeFichiers
''' 3, nomFichierPDF 4, numeroFichier 5, cumulPages 6 and item 7.
''' </summary>
Public Class Main_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    ''' <summary>
    ''' Set once by the constructor and never reassigned. Every branch of the activity-context
    ''' overload passes it to the cache lookup and to GetLocation, so all of them resolve against
    ''' this one activity.
    ''' </summary>
    Private rootActivity As System.Activities.Activity
    
    ''' <summary>
    ''' Holds whatever GetDataContextActivities returned. It is typed Object because it is only
    ''' passed back into GetCompiledDataContextCache and is never inspected here. It stays Nothing
    ''' until the first call to the activity-context InvokeExpression, and the Location-list
    ''' overload never touches it.
    ''' </summary>
    Private dataContextActivities As Object
    
    ''' <summary>
    ''' Every cache and data-context lookup from this instance passes True here.
    ''' </summary>
    Private forImplementation As Boolean = true
    
    ''' <summary>
    ''' Only stores the root. The data-context lookup waits until the first InvokeExpression call
    ''' that has an activity context, so creating an instance does no workflow work.
    ''' </summary>
    Public Sub New(ByVal rootActivity As System.Activities.Activity)
        MyBase.New
        ' Without a root activity no data context can be found, so Nothing is rejected at once.
        If (rootActivity Is Nothing) Then
            Throw New System.ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub
    
    ''' <summary>
    ''' The Browsable and EditorBrowsable attributes on each public member hide it from property
    ''' grids and editor completion. They have no effect on how an expression is matched or
    ''' evaluated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        ' Expression text is VB. CanExecuteExpression compares it verbatim.
        Return "VB"
    End Function
    
    ''' <summary>
    ''' Evaluates an id chosen earlier by CanExecuteExpression. Each branch takes the same four
    ''' steps: fetch the cache array for this activity context, create the context in its fixed slot
    ''' if the slot is empty, cast the slot to its type, then return a result. Ids 0, 2, 5, 7, 9, 13
    ''' and 15 wrap a getter and setter in a location. Ids 1, 3, 4, 6, 8, 10, 11, 12, 14 and 16
    ''' return the computed value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression( _
                ByVal expressionId As Integer,  _
                ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference),  _
                ByVal activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' The data-context activities are looked up on the first call and reused for every later
        ' call on this instance.
        If (Me.dataContextActivities Is Nothing) Then
            ' The lookup is named on TypedDataContext0's helper, but every helper in this class
            ' forwards to the same CompiledDataContext method, so the class named here does not
            ' change the result. The stored value depends only on rootActivity, so later calls
            ' reuse it whatever activity context they pass.
            Me.dataContextActivities = Main_Expressions.Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        ' Ids are compared one after another down the ElseIf chain, so a late id such as 16 first
        ' fails every earlier test. Each id appears once, so the order affects only cost, not
        ' which branch runs.
        If (expressionId = 0) Then
            ' Each activity context has a cache of 4 data contexts. Slot 0 always holds
            ' TypedDataContext2, slot 1 TypedDataContext2_ForReadOnly, slot 2
            ' TypedDataContext3_ForReadOnly and slot 3 TypedDataContext3. Every CType in this
            ' method relies on that layout, so putting another type in a slot throws
            ' InvalidCastException. The count of 4 must match the number of distinct context types
            ' used here.
            Dim dataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            ' A context is built only when its slot is empty. Later evaluations in the same
            ' activity context reuse it along with its offset.
            If (dataContexts(0) Is Nothing) Then
                ' True makes the constructor subtract TypedDataContext2's shared expected count
                ' from locations.Count. That count is written by the Validate call inside the
                ' CanExecuteExpression that produced this id, so CanExecuteExpression must have
                ' run in this process before this branch builds the context.
                dataContexts(0) = New Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim typedDataContext As Main_Expressions.Main_Expressions_TypedDataContext2 = CType(dataContexts(0),Main_Expressions.Main_Expressions_TypedDataContext2)
            ' Reference ids return a location built from a getter and a setter, so the workflow
            ' can assign to the variable. Read-only ids return the evaluated value.
            Return typedDataContext.GetLocation(Of String)(AddressOf typedDataContext.ValueType___Expr0Get, AddressOf typedDataContext.ValueType___Expr0Set, expressionId, Me.rootActivity, activityContext)
        ElseIf (expressionId = 1) Then
            ' Read ids 1, 3 and 16 share slot 1. The helper is named on the ForReadOnly class, but
            ' it forwards to the same GetCompiledDataContextCache with the same count of 4. For
            ' the same activity context it therefore returns the same array that id 0 uses.
            Dim dataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(1) Is Nothing) Then
                ' This uses the read-only constructor chain, whose properties have no setters, so
                ' nothing evaluated through slot 1 can assign a workflow variable.
                dataContexts(1) = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim typedDataContext As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = CType(dataContexts(1),Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)
            ' ValueType___Expr1Get refreshes the two integer fields, then lists the folder. The
            ' array is returned as a plain value, not wrapped in a location.
            Return typedDataContext.ValueType___Expr1Get()
        ElseIf (expressionId = 2) Then
            Dim dataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(0) Is Nothing) Then
                dataContexts(0) = New Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim typedDataContext As Main_Expressions.Main_Expressions_TypedDataContext2 = CType(dataContexts(0),Main_Expressions.Main_Expressions_TypedDataContext2)
            ' listeFichiers as a reference of type String(). The location reads and writes slot 3,
            ' so assigning the result of id 1 through it replaces the whole array held by the
            ' workflow variable.
            Return typedDataContext.GetLocation(Of String())(AddressOf typedDataContext.ValueType___Expr2Get, AddressOf typedDataContext.ValueType___Expr2Set, expressionId, Me.rootActivity, activityContext)
        ElseIf (expressionId = 3) Then
            Dim dataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(1) Is Nothing) Then
                dataContexts(1) = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim typedDataContext As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = CType(dataContexts(1),Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Reads slot 3 as id 2 does, but the result is typed IEnumerable and is returned as a
            ' value rather than a location.
            Return typedDataContext.ValueType___Expr3Get()
        ElseIf (expressionId = 4) Then
            ' Ids 4, 6, 8, 10, 11, 12 and 14 belong to the item scope and share slot 2. In that
            ' scope the list has one more entry, item, at its end, so an expected count of 8
            ' instead of 7 keeps slots 0 to 6 on the same indices. Example: 9 outer entries give
            ' offset 2 and repertoireTravail at index 4. With item added there are 10 entries, the
            ' offset is still 2, repertoireTravail is still at index 4, and item is at index 9.
            Dim dataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(2) Is Nothing) Then
                dataContexts(2) = New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim typedDataContext As Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly = CType(dataContexts(2),Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly)
            ' The integer refresh inside ValueType___Expr4Get has no bearing on item.ToString, but
            ' it runs anyway because every read wrapper starts with it.
            Return typedDataContext.ValueType___Expr4Get()
        ElseIf (expressionId = 5) Then
            ' The writable item-scope ids 5, 7, 9, 13 and 15 share slot 3. Slot 0 holds a
            ' TypedDataContext2 and slot 3 a TypedDataContext3, so even though one class inherits
            ' from the other, neither slot is reused for the other's ids.
            Dim dataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(3) Is Nothing) Then
                dataContexts(3) = New Main_Expressions.Main_Expressions_TypedDataContext3(locations, activityContext, true)
            End If
            Dim typedDataContext As Main_Expressions.Main_Expressions_TypedDataContext3 = CType(dataContexts(3),Main_Expressions.Main_Expressions_TypedDataContext3)
            ' nomFichierPDF as a location. A write goes through ValueType___Expr5Set, which also
            ' writes numeroFichier and cumulPages back with the values it has just read.
            Return typedDataContext.GetLocation(Of String)(AddressOf typedDataContext.ValueType___Expr5Get, AddressOf typedDataContext.ValueType___Expr5Set, expressionId, Me.rootActivity, activityContext)
        ElseIf (expressionId = 6) Then
            Dim dataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(2) Is Nothing) Then
                dataContexts(2) = New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim typedDataContext As Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly = CType(dataContexts(2),Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly)
            ' Each evaluation opens a new reader on the path at index numeroFichier. Evaluating
            ' twice gives two separate readers, and each starts at the beginning of the file.
            Return typedDataContext.ValueType___Expr6Get()
        ElseIf (expressionId = 7) Then
            Dim dataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(3) Is Nothing) Then
                dataContexts(3) = New Main_Expressions.Main_Expressions_TypedDataContext3(locations, activityContext, true)
            End If
            Dim typedDataContext As Main_Expressions.Main_Expressions_TypedDataContext3 = CType(dataContexts(3),Main_Expressions.Main_Expressions_TypedDataContext3)
            ' streamReader as a location of type StreamReader. A reader produced by id 6 can be
            ' stored in slot 0 through it, and id 8 later reads from that reader.
            Return typedDataContext.GetLocation(Of System.IO.StreamReader)(AddressOf typedDataContext.ValueType___Expr7Get, AddressOf typedDataContext.ValueType___Expr7Set, expressionId, Me.rootActivity, activityContext)
        ElseIf (expressionId = 8) Then
            Dim dataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(2) Is Nothing) Then
                dataContexts(2) = New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim typedDataContext As Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly = CType(dataContexts(2),Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly)
            ' Reads the rest of the text from the reader in slot 0 and returns the matches. As a
            ' side effect, the reader's position moves to the end.
            Return typedDataContext.ValueType___Expr8Get()
        ElseIf (expressionId = 9) Then
            Dim dataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(3) Is Nothing) Then
                dataContexts(3) = New Main_Expressions.Main_Expressions_TypedDataContext3(locations, activityContext, true)
            End If
            Dim typedDataContext As Main_Expressions.Main_Expressions_TypedDataContext3 = CType(dataContexts(3),Main_Expressions.Main_Expressions_TypedDataContext3)
            ' nombrePages is assigned through this location. Ids 10, 11 and 12 then read the Count
            ' of whatever collection it holds.
            Return typedDataContext.GetLocation(Of  _
                    System.Text.RegularExpressions.MatchCollection)(AddressOf typedDataContext.ValueType___Expr9Get, AddressOf typedDataContext.ValueType___Expr9Set, expressionId, Me.rootActivity, activityContext)
        ElseIf (expressionId = 10) Then
            Dim dataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(2) Is Nothing) Then
                dataContexts(2) = New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim typedDataContext As Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly = CType(dataContexts(2),Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly)
            ' The test runs against the MatchCollection stored in slot 1 at the time of the call,
            ' not against a freshly computed one.
            Return typedDataContext.ValueType___Expr10Get()
        ElseIf (expressionId = 11) Then
            Dim dataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(2) Is Nothing) Then
                dataContexts(2) = New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim typedDataContext As Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly = CType(dataContexts(2),Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly)
            ' The message is rebuilt on every call, and nomFichierPDF and the match count are both
            ' read from their slots at that moment.
            Return typedDataContext.ValueType___Expr11Get()
        ElseIf (expressionId = 12) Then
            Dim dataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(2) Is Nothing) Then
                dataContexts(2) = New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim typedDataContext As Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly = CType(dataContexts(2),Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly)
            ' The sum uses cumulPages as refreshed just before, so it reflects the variable's
            ' value at this call and not an earlier snapshot.
            Return typedDataContext.ValueType___Expr12Get()
        ElseIf (expressionId = 13) Then
            Dim dataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(3) Is Nothing) Then
                dataContexts(3) = New Main_Expressions.Main_Expressions_TypedDataContext3(locations, activityContext, true)
            End If
            Dim typedDataContext As Main_Expressions.Main_Expressions_TypedDataContext3 = CType(dataContexts(3),Main_Expressions.Main_Expressions_TypedDataContext3)
            ' Integer is a value type, so this location cannot hand out the variable itself. Reads
            ' and writes go through the integer fields, and every set writes both integers back.
            Return typedDataContext.GetLocation(Of Integer)(AddressOf typedDataContext.ValueType___Expr13Get, AddressOf typedDataContext.ValueType___Expr13Set, expressionId, Me.rootActivity, activityContext)
        ElseIf (expressionId = 14) Then
            Dim dataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(2) Is Nothing) Then
                dataContexts(2) = New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim typedDataContext As Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly = CType(dataContexts(2),Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly)
            ' Returns the next index without storing it. The Integer result matches the type
            ' CanExecuteExpression required for id 14.
            Return typedDataContext.ValueType___Expr14Get()
        ElseIf (expressionId = 15) Then
            Dim dataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(3) Is Nothing) Then
                dataContexts(3) = New Main_Expressions.Main_Expressions_TypedDataContext3(locations, activityContext, true)
            End If
            Dim typedDataContext As Main_Expressions.Main_Expressions_TypedDataContext3 = CType(dataContexts(3),Main_Expressions.Main_Expressions_TypedDataContext3)
            ' Same shape as id 13 but over numeroFichier. A value given to the setter reaches slot
            ' 5 only through SetValueTypeValues.
            Return typedDataContext.GetLocation(Of Integer)(AddressOf typedDataContext.ValueType___Expr15Get, AddressOf typedDataContext.ValueType___Expr15Set, expressionId, Me.rootActivity, activityContext)
        ElseIf (expressionId = 16) Then
            Dim dataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(1) Is Nothing) Then
                dataContexts(1) = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim typedDataContext As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = CType(dataContexts(1),Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Id 16 is the only read id handled by the outer-scope read-only context in slot 1
            ' that builds text. It needs cumulPages but not item.
            Return typedDataContext.ValueType___Expr16Get()
        Else
            ' Ids outside 0 to 16 return Nothing, not an exception.
            Return Nothing
        End If
    End Function
    
    ''' <summary>
    ''' The Location-list overload has no activity context and no cache. Each branch builds a new
    ''' context from the given locations, computing the offset from that class's shared expected
    ''' count, and reference ids use the two-argument GetLocation. The pairing of ids to classes
    ''' matches the other overload branch for branch.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' This overload builds a new context on every call and caches nothing. True makes the
        ' offset come from the Location list count.
        If (expressionId = 0) Then
            ' No Validate runs here. The offset uses TypedDataContext2's shared count, written by
            ' an earlier CanExecuteExpression in this process. Example: 9 locations and a count of
            ' 7 give offset 2.
            Dim typedLocations As Main_Expressions.Main_Expressions_TypedDataContext2 = New Main_Expressions.Main_Expressions_TypedDataContext2(locations, true)
            ' This two-argument GetLocation takes no activity context or root, unlike the call in
            ' the activity-context overload.
            Return typedLocations.GetLocation(Of String)(AddressOf typedLocations.ValueType___Expr0Get, AddressOf typedLocations.ValueType___Expr0Set)
        ElseIf (expressionId = 1) Then
            Dim typedLocations As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            ' A new context is created on every call, so nothing built here is reused by later
            ' calls.
            Return typedLocations.ValueType___Expr1Get()
        ElseIf (expressionId = 2) Then
            Dim typedLocations As Main_Expressions.Main_Expressions_TypedDataContext2 = New Main_Expressions.Main_Expressions_TypedDataContext2(locations, true)
            Return typedLocations.GetLocation(Of String())(AddressOf typedLocations.ValueType___Expr2Get, AddressOf typedLocations.ValueType___Expr2Set)
        ElseIf (expressionId = 3) Then
            Dim typedLocations As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return typedLocations.ValueType___Expr3Get()
        ElseIf (expressionId = 4) Then
            ' The offset uses TypedDataContext3_ForReadOnly's own shared count, which only its
            ' Validate sets to 8. The count of 7 on the outer-scope classes plays no part here.
            Dim typedLocations As Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return typedLocations.ValueType___Expr4Get()
        ElseIf (expressionId = 5) Then
            Dim typedLocations As Main_Expressions.Main_Expressions_TypedDataContext3 = New Main_Expressions.Main_Expressions_TypedDataContext3(locations, true)
            Return typedLocations.GetLocation(Of String)(AddressOf typedLocations.ValueType___Expr5Get, AddressOf typedLocations.ValueType___Expr5Set)
        ElseIf (expressionId = 6) Then
            Dim typedLocations As Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return typedLocations.ValueType___Expr6Get()
        ElseIf (expressionId = 7) Then
            Dim typedLocations As Main_Expressions.Main_Expressions_TypedDataContext3 = New Main_Expressions.Main_Expressions_TypedDataContext3(locations, true)
            ' The returned location wraps the reader getter and setter of this fresh context only.
            ' Each call produces a new context and a new location.
            Return typedLocations.GetLocation(Of System.IO.StreamReader)(AddressOf typedLocations.ValueType___Expr7Get, AddressOf typedLocations.ValueType___Expr7Set)
        ElseIf (expressionId = 8) Then
            Dim typedLocations As Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return typedLocations.ValueType___Expr8Get()
        ElseIf (expressionId = 9) Then
            Dim typedLocations As Main_Expressions.Main_Expressions_TypedDataContext3 = New Main_Expressions.Main_Expressions_TypedDataContext3(locations, true)
            Return typedLocations.GetLocation(Of  _
                    System.Text.RegularExpressions.MatchCollection)(AddressOf typedLocations.ValueType___Expr9Get, AddressOf typedLocations.ValueType___Expr9Set)
        ElseIf (expressionId = 10) Then
            Dim typedLocations As Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return typedLocations.ValueType___Expr10Get()
        ElseIf (expressionId = 11) Then
            Dim typedLocations As Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return typedLocations.ValueType___Expr11Get()
        ElseIf (expressionId = 12) Then
            Dim typedLocations As Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return typedLocations.ValueType___Expr12Get()
        ElseIf (expressionId = 13) Then
            Dim typedLocations As Main_Expressions.Main_Expressions_TypedDataContext3 = New Main_Expressions.Main_Expressions_TypedDataContext3(locations, true)
            Return typedLocations.GetLocation(Of Integer)(AddressOf typedLocations.ValueType___Expr13Get, AddressOf typedLocations.ValueType___Expr13Set)
        ElseIf (expressionId = 14) Then
            Dim typedLocations As Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return typedLocations.ValueType___Expr14Get()
        ElseIf (expressionId = 15) Then
            Dim typedLocations As Main_Expressions.Main_Expressions_TypedDataContext3 = New Main_Expressions.Main_Expressions_TypedDataContext3(locations, true)
            Return typedLocations.GetLocation(Of Integer)(AddressOf typedLocations.ValueType___Expr15Get, AddressOf typedLocations.ValueType___Expr15Set)
        ElseIf (expressionId = 16) Then
            Dim typedLocations As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return typedLocations.ValueType___Expr16Get()
        Else
            ' Unknown ids return Nothing, as in the activity-context overload.
            Return Nothing
        End If
    End Function
    
    ''' <summary>
    ''' Returns True with the id of the first branch whose direction, type, text and variable layout
    ''' all match. AndAlso stops at the first failed test, so Validate runs only once the direction,
    ''' type and text agree. Its side effect, writing the shared expected counts that constructors
    ''' read later, therefore happens only for a candidate branch.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression( _
                ByVal type As System.Type,  _
                ByVal expressionText As String, _
                ByVal isReference As Boolean, _
                ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference),  _
                ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' Matching uses exact text, expected type and direction together. So "listeFichiers" is id
        ' 2 when asked as a writable String() and id 3 when read as an IEnumerable. Whitespace
        ' counts: "cumulPages +nombrePages.Count" must match character for character, or no id is
        ' found. Every id set here must pick the same branch in both InvokeExpression overloads
        ' and in GetExpressionTreeForExpression.
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(String))  _
                    AndAlso ((expressionText = "repertoireTravail")  _
                    AndAlso Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0)))) Then
            ' The TypedDataContext2 Validate that just passed has set the shared count of that
            ' class to 7 and the counts of TypedDataContext1 and TypedDataContext0 to 0. The
            ' context built later for id 0 reads that count of 7 to find its offset.
            expressionId = 0
            Return true
        ElseIf ((isReference = false)  _
                    AndAlso ((type Is GetType(String()))  _
                    AndAlso ((expressionText = "Directory.GetFiles(repertoireTravail)")  _
                    AndAlso Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            ' Read ids are checked against the read-only chain, which has the same 7-slot layout.
            ' This sets the count of TypedDataContext2_ForReadOnly, not the writable class's
            ' count.
            expressionId = 1
            Return true
        ElseIf ((isReference = true)  _
                    AndAlso ((type Is GetType(String()))  _
                    AndAlso ((expressionText = "listeFichiers")  _
                    AndAlso Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, true, 0)))) Then
            ' The text is not enough on its own. The same text appears in id 3, and only
            ' isReference True with type String() lands here.
            expressionId = 2
            Return true
        ElseIf ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Collections.IEnumerable))  _
                    AndAlso ((expressionText = "listeFichiers")  _
                    AndAlso Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            ' Type is compared with Is, so reading listeFichiers typed String() matches no branch.
            ' Only IEnumerable for reading and String() for reference have an id.
            expressionId = 3
            Return true
        ElseIf ((isReference = false)  _
                    AndAlso ((type Is GetType(String))  _
                    AndAlso ((expressionText = "item.ToString")  _
                    AndAlso Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)))) Then
            ' item.ToString needs the 8-location scope. A list of only 7 entries is rejected by
            ' count before any index is read.
            expressionId = 4
            Return true
        ElseIf ((isReference = true)  _
                    AndAlso ((type Is GetType(String))  _
                    AndAlso ((expressionText = "nomFichierPDF")  _
                    AndAlso Main_Expressions.Main_Expressions_TypedDataContext3.Validate(locations, true, 0)))) Then
            ' Checked through TypedDataContext3, so it is found only where item is the last
            ' location. Outside that scope, slot 7 holds cumulPages, the name check fails and no
            ' id is returned.
            expressionId = 5
            Return true
        ElseIf ((isReference = false)  _
                    AndAlso ((type Is GetType(System.IO.StreamReader))  _
                    AndAlso ((expressionText = "new StreamReader(listeFichiers(numeroFichier).Trim)")  _
                    AndAlso Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)))) Then
            ' VB names are case-insensitive, so "new StreamReader" in the text is the same
            ' construction the getter performs. The type must be StreamReader itself; a base type
            ' such as TextReader does not pass the Is comparison.
            expressionId = 6
            Return true
        ElseIf ((isReference = true)  _
                    AndAlso ((type Is GetType(System.IO.StreamReader))  _
                    AndAlso ((expressionText = "streamReader")  _
                    AndAlso Main_Expressions.Main_Expressions_TypedDataContext3.Validate(locations, true, 0)))) Then
            ' Of all the ids here, only this one has a setter that writes slot 0.
            expressionId = 7
            Return true
        ElseIf ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Text.RegularExpressions.MatchCollection))  _
                    AndAlso ((expressionText = "regex.Matches(streamReader.ReadToEnd(),""/Type\s*/Page[^s]"")")  _
                    AndAlso Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)))) Then
            ' The doubled quotes are VB escaping: the compared text has single quotes around the
            ' pattern, and the backslash in \s is literal because VB strings have no escape
            ' sequences. "regex" in lower case names the same Regex class, because VB names ignore
            ' case.
            expressionId = 8
            Return true
        ElseIf ((isReference = true)  _
                    AndAlso ((type Is GetType(System.Text.RegularExpressions.MatchCollection))  _
                    AndAlso ((expressionText = "nombrePages")  _
                    AndAlso Main_Expressions.Main_Expressions_TypedDataContext3.Validate(locations, true, 0)))) Then
            ' The reference for slot 1. Assigning the result of id 8 through it is how a new
            ' MatchCollection reaches nombrePages.
            expressionId = 9
            Return true
        ElseIf ((isReference = false)  _
                    AndAlso ((type Is GetType(Boolean))  _
                    AndAlso ((expressionText = "nombrePages.Count>0")  _
                    AndAlso Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)))) Then
            ' There are no spaces around ">" in the text. The same expression written with spaces
            ' would not match this branch.
            expressionId = 10
            Return true
        ElseIf ((isReference = false)  _
                    AndAlso ((type Is GetType(Object))  _
                    AndAlso ((expressionText = """Nombre de pages du fichier "" + nomFichierPDF + "" : "" + nombrePages.Count.ToString")  _
                    AndAlso Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)))) Then
            ' Type Object, not String. A request for the same text typed String finds no branch.
            expressionId = 11
            Return true
        ElseIf ((isReference = false)  _
                    AndAlso ((type Is GetType(Integer))  _
                    AndAlso ((expressionText = "cumulPages +nombrePages.Count")  _
                    AndAlso Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)))) Then
            ' Accepted only where the list ends with item, because it is checked through
            ' TypedDataContext3_ForReadOnly, even though it reads only cumulPages and nombrePages.
            expressionId = 12
            Return true
        ElseIf ((isReference = true)  _
                    AndAlso ((type Is GetType(Integer))  _
                    AndAlso ((expressionText = "cumulPages")  _
                    AndAlso Main_Expressions.Main_Expressions_TypedDataContext3.Validate(locations, true, 0)))) Then
            ' The integer reference ids, 13 and 15, return locations whose writes pass through the
            ' integer fields rather than straight to the slot.
            expressionId = 13
            Return true
        ElseIf ((isReference = false)  _
                    AndAlso ((type Is GetType(Integer))  _
                    AndAlso ((expressionText = "numeroFichier + 1")  _
                    AndAlso Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)))) Then
            ' Also checked in the item scope. The result is a plain Integer value, not a location.
            expressionId = 14
            Return true
        ElseIf ((isReference = true)  _
                    AndAlso ((type Is GetType(Integer))  _
                    AndAlso ((expressionText = "numeroFichier")  _
                    AndAlso Main_Expressions.Main_Expressions_TypedDataContext3.Validate(locations, true, 0)))) Then
            ' numeroFichier as a reference, validated in the item scope. Outside that scope, slot
            ' 7 is not item and Validate returns False.
            expressionId = 15
            Return true
        ElseIf ((isReference = false)  _
                    AndAlso ((type Is GetType(Object))  _
                    AndAlso ((expressionText = """Nombre de pages cumulé : "" + cumulPages.ToString")  _
                    AndAlso Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            ' Checked through the 7-slot read-only chain, so, like ids 0 to 3, it is found only
            ' where the list ends with cumulPages. Inside the item scope the last entry is item,
            ' the check at slot 6 fails, and the call falls through to -1.
            expressionId = 16
            Return true
        Else
            ' Any other text, type, direction or variable layout gives -1 and False.
            expressionId = -1
            Return false
        End If
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        ' No expression here declares extra required locations; every id, known or not, gets an
        ' empty list.
        Return New System.Collections.Generic.List(Of String)
    End Function
    
    ''' <summary>
    ''' Builds a LINQ expression tree for an id, using the same context class as the matching
    ''' InvokeExpression branch. The context is built from location references only, with no
    ''' activity context, so a tree can be produced without evaluating anything.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetExpressionTreeForExpression( _
                ByVal expressionId As Integer,  _
                ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' Contexts built from location references alone compute no offset. They are only used to
        ' build trees, never to evaluate.
        If (expressionId = 0) Then
            ' The lambda reads repertoireTravail through Me, so a context instance must exist even
            ' though no variable value is read.
            Return (New Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)).__Expr0GetTree
        ElseIf (expressionId = 1) Then
            ' Each tree id uses the same context type as its InvokeExpression branch, so ids and
            ' types must change together.
            Return (New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr1GetTree
        ElseIf (expressionId = 2) Then
            ' listeFichiers through the writable class, matching id 2's reference branch in both
            ' InvokeExpression overloads.
            Return (New Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)).__Expr2GetTree
        ElseIf (expressionId = 3) Then
            Return (New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr3GetTree
        ElseIf (expressionId = 4) Then
            ' The item-scope read-only class, matching slot 2 in the cached overload.
            Return (New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr4GetTree
        ElseIf (expressionId = 5) Then
            Return (New Main_Expressions.Main_Expressions_TypedDataContext3(locationReferences)).__Expr5GetTree
        ElseIf (expressionId = 6) Then
            Return (New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr6GetTree
        ElseIf (expressionId = 7) Then
            Return (New Main_Expressions.Main_Expressions_TypedDataContext3(locationReferences)).__Expr7GetTree
        ElseIf (expressionId = 8) Then
            Return (New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr8GetTree
        ElseIf (expressionId = 9) Then
            ' nombrePages through the writable item-scope class, matching id 9's reference branch.
            Return (New Main_Expressions.Main_Expressions_TypedDataContext3(locationReferences)).__Expr9GetTree
        ElseIf (expressionId = 10) Then
            Return (New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr10GetTree
        ElseIf (expressionId = 11) Then
            Return (New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr11GetTree
        ElseIf (expressionId = 12) Then
            Return (New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr12GetTree
        ElseIf (expressionId = 13) Then
            Return (New Main_Expressions.Main_Expressions_TypedDataContext3(locationReferences)).__Expr13GetTree
        ElseIf (expressionId = 14) Then
            Return (New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr14GetTree
        ElseIf (expressionId = 15) Then
            Return (New Main_Expressions.Main_Expressions_TypedDataContext3(locationReferences)).__Expr15GetTree
        ElseIf (expressionId = 16) Then
            Return (New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr16GetTree
        Else
            ' Unknown ids give Nothing, as in both InvokeExpression overloads.
            Return Nothing
        End If
    End Function
    
    ''' <summary>
    ''' Root of the writable chain. It declares no variables. It keeps its own offset and count and
    ''' supplies the cache helpers that forward to CompiledDataContext.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' Private to this level, so derived levels cannot see it. That is why each level keeps its
        ''' own copy and SetLocationsOffset passes the value down.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Shared across every instance of this class in the process, not kept per workflow.
        ''' Validate overwrites it; the constructors only read it.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Passes the references and activity context to CompiledDataContext. The base class uses
        ''' them when GetVariableValue and SetVariableValue resolve slot indices.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                ' expectedLocationsCount is a shared value written only by Validate. Validate must
                ' therefore run before any constructor called with computelocationsOffset True.
                ' Otherwise the count read here is 0 and the offset becomes the whole list length.
                ' This level's Validate always sets 0.
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' This Location-list form is reached in this class only from the InvokeExpression overload
        ''' that has no activity context.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' The reference-only form used to build expression trees. It sets no offset, so the offset
        ''' stays 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Forwards to CompiledDataContext.GetDataContextActivities. InvokeExpression calls it once
        ''' per instance and keeps the result.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' Forwards its arguments unchanged. Every call in this class passes 4, and
        ''' InvokeExpression indexes the returned array from 0 to 3.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper( _
                    ByVal dataContextActivities As Object,  _
                    ByVal activityContext As System.Activities.ActivityContext,  _
                    ByVal compiledRoot As System.Activities.Activity,  _
                    ByVal forImplementation As Boolean,  _
                    ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Overridable, so the most derived override runs first and passes the value down through
        ''' MyBase. This level is the end of that chain.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Count is never negative, so this level accepts any list. Its only effect is to reset
            ' expectedLocationsCount to 0.
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            Main_Expressions.Main_Expressions_TypedDataContext0.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Root of the read-only chain. It has the same shape as TypedDataContext0 but its own shared
    ''' count, so neither chain reads the other's value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Separate from TypedDataContext0's count. Validate on the writable chain does not change
        ''' it.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Same forwarding helper as in TypedDataContext0. Naming either class returns the same
        ''' data-context activities.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        Friend Shared Function GetCompiledDataContextCacheHelper( _
                    ByVal dataContextActivities As Object,  _
                    ByVal activityContext As System.Activities.ActivityContext,  _
                    ByVal compiledRoot As System.Activities.Activity,  _
                    ByVal forImplementation As Boolean,  _
                    ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' End of the read-only offset chain. Only TypedDataContext0_ForReadOnly's own copy of the
        ''' offset is set here.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' As in TypedDataContext0, this accepts any list and sets the expected count to 0.
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Middle level of the writable chain. It declares no variables, so its Validate accepts any
    ''' list and its offset is only stored and passed on.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions.Main_Expressions_TypedDataContext0
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Has the same name and signature as the helper in TypedDataContext0, so it hides that
        ''' helper by name. It forwards to the same CompiledDataContext method.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper( _
                    ByVal dataContextActivities As Object,  _
                    ByVal activityContext As System.Activities.ActivityContext,  _
                    ByVal compiledRoot As System.Activities.Activity,  _
                    ByVal forImplementation As Boolean,  _
                    ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the value at this level, then forwards it, so TypedDataContext0's copy ends up
        ''' with the same value.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Sets its own count to 0, then validates the base with validateLocationCount False so the
        ''' base keeps the offset it is given.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            Main_Expressions.Main_Expressions_TypedDataContext1.expectedLocationsCount = 0
            Return Main_Expressions.Main_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Middle level of the read-only chain, mirroring TypedDataContext1 with its own count and
    ''' offset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetCompiledDataContextCacheHelper( _
                    ByVal dataContextActivities As Object,  _
                    ByVal activityContext As System.Activities.ActivityContext,  _
                    ByVal compiledRoot As System.Activities.Activity,  _
                    ByVal forImplementation As Boolean,  _
                    ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the offset here, then passes it to TypedDataContext0_ForReadOnly.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Resets this level's count to 0 and hands the offset on unchanged.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 0
            Return Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Writable context for the seven outer variables. Reference-typed variables are read and
    ''' written through slot properties. The two integers are copied into fields before each access
    ''' and written back after each set. It also carries the getters, setters and trees for ids 0
    ''' and 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions.Main_Expressions_TypedDataContext1
        
        ''' <summary>
        ''' Receives the offset through SetLocationsOffset. Every property and the integer refresh
        ''' use it.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 7 by Validate and read by both offset-computing constructors of this class.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Copied in by GetValueTypeValues and back by SetValueTypeValues; it is not read through a
        ''' property.
        ''' </summary>
        Protected numeroFichier As Integer
        
        ''' <summary>
        ''' Maps to slot 6. Expressions read and write this field, not the slot, so it holds the
        ''' variable's value only right after a refresh.
        ''' </summary>
        Protected cumulPages As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' Passing False means the offset is computed only once, here at the most derived level
            ' with this level's expected count. Base levels get the value through
            ' SetLocationsOffset rather than working out their own from a count of 0.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' The offset counts slots from the end of the list, so entries from outer scopes
                ' can sit in front. Example: 9 locations and 7 expected give offset 2, so
                ' repertoireTravail (slot 2) is read at index 4 and cumulPages (slot 6) at index
                ' 8.
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Location-list constructor. It uses the same offset rule, with the count taken from the
        ''' Location list.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Reference-only constructor for building trees. The offset stays 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected Property streamReader() As System.IO.StreamReader
            Get
                ' Slot 0 is offset-relative; casting a value of another type throws
                ' InvalidCastException.
                Return CType(MyBase.GetVariableValue((0 + Me.locationsOffset)),System.IO.StreamReader)
            End Get
            Set
                MyBase.SetVariableValue((0 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 1. If the slot holds Nothing, CType also gives Nothing, and any later read of Count
        ''' on it fails.
        ''' </summary>
        Protected Property nombrePages() As System.Text.RegularExpressions.MatchCollection
            Get
                Return CType(MyBase.GetVariableValue((1 + Me.locationsOffset)),System.Text.RegularExpressions.MatchCollection)
            End Get
            Set
                MyBase.SetVariableValue((1 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Slots 2 to 4 follow the same pattern: each slot number is fixed, and only the offset
        ''' moves with the length of the list.
        ''' </summary>
        Protected Property repertoireTravail() As String
            Get
                Return CType(MyBase.GetVariableValue((2 + Me.locationsOffset)),String)
            End Get
            Set
                MyBase.SetVariableValue((2 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 3 holds the whole file array. The getter returns the slot's value cast to String().
        ''' </summary>
        Protected Property listeFichiers() As String()
            Get
                Return CType(MyBase.GetVariableValue((3 + Me.locationsOffset)),String())
            End Get
            Set
                MyBase.SetVariableValue((3 + Me.locationsOffset), value)
            End Set
        End Property
        
        Protected Property nomFichierPDF() As String
            Get
                Return CType(MyBase.GetVariableValue((4 + Me.locationsOffset)),String)
            End Get
            Set
                MyBase.SetVariableValue((4 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Hides the helper of the base levels by name. It forwards to the same CompiledDataContext
        ''' method with the caller's count.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper( _
                    ByVal dataContextActivities As Object,  _
                    ByVal activityContext As System.Activities.ActivityContext,  _
                    ByVal compiledRoot As System.Activities.Activity,  _
                    ByVal forImplementation As Boolean,  _
                    ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Every level has its own private locationsOffset. The value must be passed down, or the
        ''' base-level properties keep offset 0 and read the wrong slots.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Builds a lambda over the repertoireTravail property and hands it to the base class's
        ''' RewriteExpressionTree. The tree returned is what that rewrite produces, not this lambda.
        ''' </summary>
        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function ()  _
                    Me.repertoireTravail
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        ''' <summary>
        ''' DebuggerHidden on the raw getters and setters keeps the debugger from stopping inside
        ''' them. The ValueType wrappers carry no such attribute.
        ''' </summary>
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr0Get() As String
            Return Me.repertoireTravail
        End Function
        
        ''' <summary>
        ''' The wrapper that InvokeExpression calls for id 0. __Expr0Get itself never refreshes
        ''' anything.
        ''' </summary>
        Public Function ValueType___Expr0Get() As String
            ' Refresh the integer fields before any read, so expressions that use numeroFichier or
            ' cumulPages see the current workflow values.
            Me.GetValueTypeValues
            Return Me.__Expr0Get
        End Function
        
        ''' <summary>
        ''' Writes slot 2 directly and does not touch the integer fields.
        ''' </summary>
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr0Set(ByVal value As String)
            Me.repertoireTravail = value
        End Sub
        
        ''' <summary>
        ''' The order is refresh, write, write back. For a String variable, the refresh and
        ''' write-back only rewrite slots 5 and 6 with the values just read.
        ''' </summary>
        Public Sub ValueType___Expr0Set(ByVal value As String)
            Me.GetValueTypeValues
            Me.__Expr0Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Tree form of id 2. The lambda returns the listeFichiers property and is rewritten by the
        ''' base class.
        ''' </summary>
        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String())) = Function ()  _
                    Me.listeFichiers
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr2Get() As String()
            Return Me.listeFichiers
        End Function
        
        ''' <summary>
        ''' Read wrapper for id 2, used by the location's getter in both InvokeExpression overloads.
        ''' </summary>
        Public Function ValueType___Expr2Get() As String()
            Me.GetValueTypeValues
            Return Me.__Expr2Get
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr2Set(ByVal value As String())
            Me.listeFichiers = value
        End Sub
        
        ''' <summary>
        ''' Same refresh, write, write-back order as for id 0, with slot 3 as the variable written.
        ''' </summary>
        Public Sub ValueType___Expr2Set(ByVal value As String())
            Me.GetValueTypeValues
            Me.__Expr2Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Protected Overrides Sub GetValueTypeValues()
            ' Both integers are read once into fields. Reads made before the next refresh see this
            ' snapshot, not later changes to the variables.
            Me.numeroFichier = CType(MyBase.GetVariableValue((5 + Me.locationsOffset)),Integer)
            Me.cumulPages = CType(MyBase.GetVariableValue((6 + Me.locationsOffset)),Integer)
            ' TypedDataContext1 and TypedDataContext0 do not override this, so MyBase continues to
            ' CompiledDataContext's GetValueTypeValues.
            MyBase.GetValueTypeValues
        End Sub
        
        Protected Overrides Sub SetValueTypeValues()
            ' numeroFichier and cumulPages are held in fields while an expression runs. This
            ' writes both back to slots 5 and 6. Without it, an assignment made through a setter
            ' would never reach the workflow variable.
            MyBase.SetVariableValue((5 + Me.locationsOffset), Me.numeroFichier)
            MyBase.SetVariableValue((6 + Me.locationsOffset), Me.cumulPages)
            ' Continues to CompiledDataContext's SetValueTypeValues, since neither base level in
            ' this class overrides it.
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Checks that the seven entries starting at the offset are the outer variables, in this
        ''' order and with these types. This order is the slot order that every property uses.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 7)) Then
                Return false
            End If
            If validateLocationCount Then
                ' When Validate is called directly, the offset is counted from the end of the
                ' list. When TypedDataContext3 calls it with validateLocationCount False, the
                ' offset passed in (Count - 8) is kept, so slots 0 to 6 are checked just in front
                ' of item.
                offset = (locationReferences.Count - 7)
            End If
            ' Written before the name checks, so even a validation that fails leaves 7 here.
            Main_Expressions.Main_Expressions_TypedDataContext2.expectedLocationsCount = 7
            ' Every slot must carry exactly this name and type. Renaming, retyping or reordering a
            ' workflow variable makes Validate return False, and CanExecuteExpression then reports
            ' no id for every expression in this scope.
            If ((locationReferences.Item((offset + 0)).Name <> "streamReader")  _
                        OrElse (locationReferences.Item((offset + 0)).Type IsNot GetType(System.IO.StreamReader))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 1)).Name <> "nombrePages")  _
                        OrElse (locationReferences.Item((offset + 1)).Type IsNot GetType(System.Text.RegularExpressions.MatchCollection))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 2)).Name <> "repertoireTravail")  _
                        OrElse (locationReferences.Item((offset + 2)).Type IsNot GetType(String))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 3)).Name <> "listeFichiers")  _
                        OrElse (locationReferences.Item((offset + 3)).Type IsNot GetType(String()))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 4)).Name <> "nomFichierPDF")  _
                        OrElse (locationReferences.Item((offset + 4)).Type IsNot GetType(String))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 5)).Name <> "numeroFichier")  _
                        OrElse (locationReferences.Item((offset + 5)).Type IsNot GetType(Integer))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 6)).Name <> "cumulPages")  _
                        OrElse (locationReferences.Item((offset + 6)).Type IsNot GetType(Integer))) Then
                Return false
            End If
            ' TypedDataContext1 and TypedDataContext0 declare no variables, so this call only sets
            ' their expected counts to 0 and returns True.
            Return Main_Expressions.Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only counterpart for the outer variables. Its properties have getters only and it has
    ''' no SetValueTypeValues override, so its integer fields are refreshed but never written back.
    ''' It carries ids 1, 3 and 16.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' These integer fields belong to this class and are separate from TypedDataContext2's, so
        ''' the two chains share no instance state.
        ''' </summary>
        Protected numeroFichier As Integer
        
        Protected cumulPages As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' The read-only properties use the same slot numbers as TypedDataContext2, so both chains
        ''' resolve a name to the same index for the same offset.
        ''' </summary>
        Protected ReadOnly Property streamReader() As System.IO.StreamReader
            Get
                Return CType(MyBase.GetVariableValue((0 + Me.locationsOffset)),System.IO.StreamReader)
            End Get
        End Property
        
        Protected ReadOnly Property nombrePages() As System.Text.RegularExpressions.MatchCollection
            Get
                Return CType(MyBase.GetVariableValue((1 + Me.locationsOffset)),System.Text.RegularExpressions.MatchCollection)
            End Get
        End Property
        
        Protected ReadOnly Property repertoireTravail() As String
            Get
                Return CType(MyBase.GetVariableValue((2 + Me.locationsOffset)),String)
            End Get
        End Property
        
        Protected ReadOnly Property listeFichiers() As String()
            Get
                Return CType(MyBase.GetVariableValue((3 + Me.locationsOffset)),String())
            End Get
        End Property
        
        Protected ReadOnly Property nomFichierPDF() As String
            Get
                Return CType(MyBase.GetVariableValue((4 + Me.locationsOffset)),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Hides the base helper by name and forwards unchanged.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper( _
                    ByVal dataContextActivities As Object,  _
                    ByVal activityContext As System.Activities.ActivityContext,  _
                    ByVal compiledRoot As System.Activities.Activity,  _
                    ByVal forImplementation As Boolean,  _
                    ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the offset at this level, then passes it to TypedDataContext1_ForReadOnly and
        ''' below.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Tree form of id 1. The lambda calls Directory.GetFiles on the repertoireTravail property
        ''' and is rewritten by the base class.
        ''' </summary>
        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String())) = Function ()  _
                    System.IO.Directory.GetFiles(Me.repertoireTravail)
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr1Get() As String()
            ' GetFiles returns the full path of every file directly in the folder, whatever its
            ' extension. Subfolders are not searched. An empty folder gives an empty array. A
            ' Nothing path throws ArgumentNullException, and a missing folder throws
            ' DirectoryNotFoundException.
            Return System.IO.Directory.GetFiles(Me.repertoireTravail)
        End Function
        
        Public Function ValueType___Expr1Get() As String()
            Me.GetValueTypeValues
            Return Me.__Expr1Get
        End Function
        
        ''' <summary>
        ''' Returns listeFichiers typed IEnumerable. A non-generic enumeration yields each element
        ''' as Object, which fits item being declared Object.
        ''' </summary>
        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Collections.IEnumerable)) = Function ()  _
                    Me.listeFichiers
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr3Get() As System.Collections.IEnumerable
            Return Me.listeFichiers
        End Function
        
        Public Function ValueType___Expr3Get() As System.Collections.IEnumerable
            Me.GetValueTypeValues
            Return Me.__Expr3Get
        End Function
        
        ''' <summary>
        ''' Tree form of id 16. It reads the cumulPages field, as __Expr16Get does.
        ''' </summary>
        Friend Function __Expr16GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function ()  _
                    "Nombre de pages cumulé : " + Me.cumulPages.ToString
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr16Get() As Object
            ' Example: cumulPages 17 gives "Nombre de pages cumulé : 17". The field is current
            ' only because ValueType___Expr16Get refreshes it first.
            Return ("Nombre de pages cumulé : " + Me.cumulPages.ToString)
        End Function
        
        Public Function ValueType___Expr16Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr16Get
        End Function
        
        ''' <summary>
        ''' The read-only chain refreshes the same two integers. It has no write-back, so nothing
        ''' read here changes a variable.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            ' Slots 5 and 6 are read with this chain's own offset into this chain's own fields.
            Me.numeroFichier = CType(MyBase.GetVariableValue((5 + Me.locationsOffset)),Integer)
            Me.cumulPages = CType(MyBase.GetVariableValue((6 + Me.locationsOffset)),Integer)
            ' The ForReadOnly levels 1 and 0 do not override this, so MyBase continues to
            ' CompiledDataContext.
            MyBase.GetValueTypeValues
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' A list shorter than 7 cannot contain this scope, so no index is read.
            If (validateLocationCount AndAlso (locationReferences.Count < 7)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 7)
            End If
            ' Written before the name checks, so a failed check still leaves 7 here.
            Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 7
            ' Same slot layout as the writable chain: both chains must agree, because ids for one
            ' variable are split across them.
            If ((locationReferences.Item((offset + 0)).Name <> "streamReader")  _
                        OrElse (locationReferences.Item((offset + 0)).Type IsNot GetType(System.IO.StreamReader))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 1)).Name <> "nombrePages")  _
                        OrElse (locationReferences.Item((offset + 1)).Type IsNot GetType(System.Text.RegularExpressions.MatchCollection))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 2)).Name <> "repertoireTravail")  _
                        OrElse (locationReferences.Item((offset + 2)).Type IsNot GetType(String))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 3)).Name <> "listeFichiers")  _
                        OrElse (locationReferences.Item((offset + 3)).Type IsNot GetType(String()))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 4)).Name <> "nomFichierPDF")  _
                        OrElse (locationReferences.Item((offset + 4)).Type IsNot GetType(String))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 5)).Name <> "numeroFichier")  _
                        OrElse (locationReferences.Item((offset + 5)).Type IsNot GetType(Integer))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 6)).Name <> "cumulPages")  _
                        OrElse (locationReferences.Item((offset + 6)).Type IsNot GetType(Integer))) Then
                Return false
            End If
            ' Delegates with False so the base levels keep this offset. They only reset their own
            ' counts to 0.
            Return Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Writable context for the item scope. It adds item at slot 7 on top of the seven variables of
    ''' TypedDataContext2 and carries ids 5, 7, 9, 13 and 15. It has no integer fields of its own;
    ''' it uses TypedDataContext2's fields and refresh.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext3
        Inherits Main_Expressions.Main_Expressions_TypedDataContext2
        
        ''' <summary>
        ''' Receives the same offset as every base level through SetLocationsOffset. At this level
        ''' only item reads it.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' 8 after Validate. TypedDataContext2's count stays 7 and is not used when this class
        ''' computes its offset.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' Example for this scope: 11 locations and 8 expected give offset 3. Then item
                ' (slot 7) is read at index 10, always the last entry, and the inherited slots 0
                ' to 6 sit just before it.
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext3.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Location-list constructor, used by the InvokeExpression overload that has no activity
        ''' context.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext3.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' item is typed Object. Option Strict Off lets member calls on it bind at run time, so a
        ''' missing member fails only when evaluated.
        ''' </summary>
        Protected Property item() As Object
            Get
                ' No cast: item is returned as whatever object the slot holds, Nothing included.
                Return MyBase.GetVariableValue((7 + Me.locationsOffset))
            End Get
            Set
                MyBase.SetVariableValue((7 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Hides the base helper by name and forwards to the same CompiledDataContext method.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper( _
                    ByVal dataContextActivities As Object,  _
                    ByVal activityContext As System.Activities.ActivityContext,  _
                    ByVal compiledRoot As System.Activities.Activity,  _
                    ByVal forImplementation As Boolean,  _
                    ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' The most derived override on the writable chain. It stores the offset, then
        ''' TypedDataContext2, TypedDataContext1 and TypedDataContext0 each store the same value in
        ''' turn. Example: offset 3 ends up in all four private fields.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Tree form of id 5. The lambda reads nomFichierPDF, inherited from TypedDataContext2.
        ''' </summary>
        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function ()  _
                    Me.nomFichierPDF
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr5Get() As String
            Return Me.nomFichierPDF
        End Function
        
        Public Function ValueType___Expr5Get() As String
            ' TypedDataContext3 does not override GetValueTypeValues, so this runs the
            ' TypedDataContext2 version and refreshes slots 5 and 6 with the shared offset.
            MyBase.GetValueTypeValues
            Return Me.__Expr5Get
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr5Set(ByVal value As String)
            Me.nomFichierPDF = value
        End Sub
        
        ''' <summary>
        ''' The same refresh, write, write-back order as for id 0. Only slot 4 changes, plus the two
        ''' integers rewritten with the values just read.
        ''' </summary>
        Public Sub ValueType___Expr5Set(ByVal value As String)
            MyBase.GetValueTypeValues
            Me.__Expr5Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Tree form of id 7, reading the streamReader property of TypedDataContext2.
        ''' </summary>
        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.IO.StreamReader)) = Function ()  _
                    Me.streamReader
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr7Get() As System.IO.StreamReader
            Return Me.streamReader
        End Function
        
        Public Function ValueType___Expr7Get() As System.IO.StreamReader
            MyBase.GetValueTypeValues
            Return Me.__Expr7Get
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr7Set(ByVal value As System.IO.StreamReader)
            ' Stores the reader reference in slot 0. Later evaluations of id 8 read from this same
            ' reader.
            Me.streamReader = value
        End Sub
        
        Public Sub ValueType___Expr7Set(ByVal value As System.IO.StreamReader)
            MyBase.GetValueTypeValues
            Me.__Expr7Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Tree form of id 9, reading the nombrePages property.
        ''' </summary>
        Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Text.RegularExpressions.MatchCollection)) = Function ()  _
                    Me.nombrePages
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr9Get() As System.Text.RegularExpressions.MatchCollection
            Return Me.nombrePages
        End Function
        
        Public Function ValueType___Expr9Get() As System.Text.RegularExpressions.MatchCollection
            MyBase.GetValueTypeValues
            Return Me.__Expr9Get
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr9Set(ByVal value As System.Text.RegularExpressions.MatchCollection)
            ' Stores the collection in slot 1. Ids 10, 11 and 12 then read its Count.
            Me.nombrePages = value
        End Sub
        
        Public Sub ValueType___Expr9Set(ByVal value As System.Text.RegularExpressions.MatchCollection)
            MyBase.GetValueTypeValues
            Me.__Expr9Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' The tree reads the cumulPages field inherited from TypedDataContext2, not a slot
        ''' property.
        ''' </summary>
        Friend Function __Expr13GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = Function ()  _
                    Me.cumulPages
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr13Get() As Integer
            ' Returns the field as refreshed by ValueType___Expr13Get, not a fresh read of the
            ' slot.
            Return Me.cumulPages
        End Function
        
        Public Function ValueType___Expr13Get() As Integer
            MyBase.GetValueTypeValues
            Return Me.__Expr13Get
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr13Set(ByVal value As Integer)
            ' Writes only the field. Slot 6 keeps its old value until SetValueTypeValues runs.
            Me.cumulPages = value
        End Sub
        
        ''' <summary>
        ''' SetValueTypeValues writes both integer fields back. The refresh that comes first makes
        ''' sure the integer not being assigned is written back with its current value, not an older
        ''' one.
        ''' </summary>
        Public Sub ValueType___Expr13Set(ByVal value As Integer)
            MyBase.GetValueTypeValues
            Me.__Expr13Set(value)
            ' Only after this write-back does the new value of cumulPages show in the workflow
            ' variable.
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Tree form of id 15, reading the numeroFichier field.
        ''' </summary>
        Friend Function __Expr15GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = Function ()  _
                    Me.numeroFichier
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr15Get() As Integer
            ' Returns the field as refreshed by the wrapper. Example: slot 5 holding 2 gives 2.
            Return Me.numeroFichier
        End Function
        
        Public Function ValueType___Expr15Get() As Integer
            MyBase.GetValueTypeValues
            Return Me.__Expr15Get
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr15Set(ByVal value As Integer)
            ' Writes the field only. Example: with numeroFichier at 2, setting 3 leaves slot 5 at
            ' 2 until the write-back in ValueType___Expr15Set.
            Me.numeroFichier = value
        End Sub
        
        ''' <summary>
        ''' Same order as for cumulPages: refresh both integers, change one, then write both back,
        ''' so cumulPages is not overwritten with an old value.
        ''' </summary>
        Public Sub ValueType___Expr15Set(ByVal value As Integer)
            MyBase.GetValueTypeValues
            Me.__Expr15Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' A list shorter than 8 cannot contain this scope, so it is rejected before any index
            ' is read.
            If (validateLocationCount AndAlso (locationReferences.Count < 8)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 8)
            End If
            ' Written before the check on item, so a failed check still leaves 8 here.
            Main_Expressions.Main_Expressions_TypedDataContext3.expectedLocationsCount = 8
            ' Only item is checked at this level. Slots 0 to 6 are checked by TypedDataContext2
            ' using the same offset.
            If ((locationReferences.Item((offset + 7)).Name <> "item")  _
                        OrElse (locationReferences.Item((offset + 7)).Type IsNot GetType(Object))) Then
                Return false
            End If
            ' Passes the offset on with False, so TypedDataContext2 checks slots 0 to 6 from the
            ' same starting index. Example: 10 entries give offset 2. item is checked at index 9
            ' here; there, streamReader is checked at index 2 and cumulPages at index 8.
            Return Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only context for the item scope. It adds a getter for item and carries ids 4, 6, 8, 10,
    ''' 11, 12 and 14, all computed values with no setters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext3_ForReadOnly
        Inherits Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly
        
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' 8 after this class's Validate. The constructors of this class read only this count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Location-list constructor. The offset is the Location count minus this class's count.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Read-only version of slot 7, using the same index rule as TypedDataContext3.item.
        ''' </summary>
        Protected ReadOnly Property item() As Object
            Get
                Return MyBase.GetVariableValue((7 + Me.locationsOffset))
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper( _
                    ByVal dataContextActivities As Object,  _
                    ByVal activityContext As System.Activities.ActivityContext,  _
                    ByVal compiledRoot As System.Activities.Activity,  _
                    ByVal forImplementation As Boolean,  _
                    ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Top of the read-only offset chain. It passes the value to TypedDataContext2_ForReadOnly
        ''' and below.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Tree form of id 4. The lambda calls ToString on the item property.
        ''' </summary>
        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function ()  _
                    Me.item.ToString
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr4Get() As String
            ' If item is Nothing, this throws NullReferenceException. For a String element it
            ' returns the same text.
            Return Me.item.ToString
        End Function
        
        ''' <summary>
        ''' The refresh reads numeroFichier and cumulPages even though id 4 uses neither; it costs
        ''' two slot reads.
        ''' </summary>
        Public Function ValueType___Expr4Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr4Get
        End Function
        
        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            ' Must stay identical to __Expr6Get, including the Trim call.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.IO.StreamReader)) = Function ()  _
                    New System.IO.StreamReader(Me.listeFichiers(Me.numeroFichier).Trim)
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr6Get() As System.IO.StreamReader
            ' numeroFichier indexes listeFichiers directly, so it must stay within 0 to Length -
            ' 1, or IndexOutOfRangeException is thrown. Trim strips whitespace around the path
            ' before opening. A missing file throws FileNotFoundException, and a Nothing entry
            ' throws NullReferenceException.
            Return New System.IO.StreamReader(Me.listeFichiers(Me.numeroFichier).Trim)
        End Function
        
        ''' <summary>
        ''' Refreshes numeroFichier first, so the index used is the variable's value at this call.
        ''' Example: numeroFichier 0 with two paths opens the first path.
        ''' </summary>
        Public Function ValueType___Expr6Get() As System.IO.StreamReader
            MyBase.GetValueTypeValues
            Return Me.__Expr6Get
        End Function
        
        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            ' This tree and __Expr8Get are two separate copies of the same expression. Keep them
            ' identical, pattern text included, or the tree and the compiled path will count
            ' differently.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Text.RegularExpressions.MatchCollection)) = Function ()  _
                    System.Text.RegularExpressions.Regex.Matches(Me.streamReader.ReadToEnd,"/Type\s*/Page[^s]")
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr8Get() As System.Text.RegularExpressions.MatchCollection
            ' The pattern matches "/Type", optional whitespace, "/Page", then one character that
            ' is not "s". Each page object is counted once, and the "/Type /Pages" tree nodes are
            ' skipped. Example: text holding "/Type /Pages" once and "/Type/Page>>" three times
            ' gives 3 matches. ReadToEnd reads from the reader's current position, so a second
            ' evaluation on the same reader only sees what is left.
            Return System.Text.RegularExpressions.Regex.Matches(Me.streamReader.ReadToEnd,"/Type\s*/Page[^s]")
        End Function
        
        ''' <summary>
        ''' Each call reads from the reader again. Once the reader is at its end, the text is empty
        ''' and the result has 0 matches.
        ''' </summary>
        Public Function ValueType___Expr8Get() As System.Text.RegularExpressions.MatchCollection
            MyBase.GetValueTypeValues
            Return Me.__Expr8Get
        End Function
        
        ''' <summary>
        ''' Tree form of id 10, reading Count from the nombrePages property.
        ''' </summary>
        Friend Function __Expr10GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Boolean)) = Function ()  _
                    Me.nombrePages.Count > 0
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr10Get() As Boolean
            ' A file with no page marker gives False. If nombrePages is Nothing, this throws
            ' NullReferenceException.
            Return (Me.nombrePages.Count > 0)
        End Function
        
        ''' <summary>
        ''' Read wrapper for id 10. The refresh does not affect nombrePages, which is read straight
        ''' from slot 1.
        ''' </summary>
        Public Function ValueType___Expr10Get() As Boolean
            MyBase.GetValueTypeValues
            Return Me.__Expr10Get
        End Function
        
        ''' <summary>
        ''' Tree form of id 11. It joins the same parts in the same order as __Expr11Get.
        ''' </summary>
        Friend Function __Expr11GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function ()  _
                    "Nombre de pages du fichier " + Me.nomFichierPDF + " : " + Me.nombrePages.Count.ToString
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr11Get() As Object
            ' Example: nomFichierPDF "rapport.pdf" with 3 matches gives "Nombre de pages du
            ' fichier rapport.pdf : 3". The result is typed Object so it can be passed to any log
            ' message.
            Return ((((("Nombre de pages du fichier " + Me.nomFichierPDF) + " : ") + Me.nombrePages.Count.ToString)))
        End Function
        
        ''' <summary>
        ''' A Nothing nomFichierPDF adds no text to the message, because VB string concatenation
        ''' treats Nothing as empty.
        ''' </summary>
        Public Function ValueType___Expr11Get() As Object
            MyBase.GetValueTypeValues
            Return Me.__Expr11Get
        End Function
        
        ''' <summary>
        ''' Tree form of id 12. It reads the cumulPages field and nombrePages.Count.
        ''' </summary>
        Friend Function __Expr12GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = Function ()  _
                    (Me.cumulPages + Me.nombrePages.Count)
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr12Get() As Integer
            ' Example: cumulPages 12 and 5 matches give 17. This only computes the sum; the total
            ' changes only when the result is assigned through id 13.
            Return (Me.cumulPages + Me.nombrePages.Count)
        End Function
        
        ''' <summary>
        ''' The refresh just before makes cumulPages current. Example: slot 6 holding 12 and 5
        ''' matches gives 17.
        ''' </summary>
        Public Function ValueType___Expr12Get() As Integer
            MyBase.GetValueTypeValues
            Return Me.__Expr12Get
        End Function
        
        ''' <summary>
        ''' Tree form of id 14, reading the numeroFichier field.
        ''' </summary>
        Friend Function __Expr14GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = Function ()  _
                    (Me.numeroFichier + 1)
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr14Get() As Integer
            ' Example: numeroFichier 0 gives 1. The value is returned, not stored; the variable
            ' changes only through id 15.
            Return (Me.numeroFichier + 1)
        End Function
        
        ''' <summary>
        ''' The refresh makes numeroFichier current. Example: slot 5 holding 4 gives 5.
        ''' </summary>
        Public Function ValueType___Expr14Get() As Integer
            MyBase.GetValueTypeValues
            Return Me.__Expr14Get
        End Function
        
        ''' <summary>
        ''' The same checks as TypedDataContext3.Validate, but it sets only the read-only chain's
        ''' counts.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 8)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 8)
            End If
            ' Written before the check on item, so a failed check still leaves 8 here.
            Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount = 8
            ' Same single check as TypedDataContext3: item must be the last entry and typed
            ' Object.
            If ((locationReferences.Item((offset + 7)).Name <> "item")  _
                        OrElse (locationReferences.Item((offset + 7)).Type IsNot GetType(Object))) Then
                Return false
            End If
            ' Delegates with False and the same offset, so TypedDataContext2_ForReadOnly checks
            ' slots 0 to 6 directly in front of item.
            Return Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
End Class
End Namespace
