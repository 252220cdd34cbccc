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


Namespace Namespace_1ix6ybsnk4
''' <summary>
''' Compiled form of the nine expressions of WelbeRo's Main, written for this repository (the first commit
''' has none). CanExecuteExpression maps an expression's text, type and direction to an id; the other
''' members evaluate that id or build its tree. Variables: sportPrefere, listeSports, listeSports_V2 and
''' tableSports of the outer Sequence, then sport, the ForEach body's argument.
''' </summary>
Public Class Main_Expressions
    Implements ICompiledExpressionRoot

    ''' <summary>
    ''' The workflow these expressions belong to. Every cache lookup and every GetLocation call
    ''' below passes it along, and the constructor refuses Nothing so those calls always have a
    ''' root.
    ''' </summary>
    Private rootActivity As Activity
    ''' <summary>
    ''' Filled on the first call of the context-taking InvokeExpression and reused on every later
    ''' call. Only CompiledDataContext's own helpers read it, which is why it is held as a plain
    ''' Object.
    ''' </summary>
    Private dataContextActivities As Object
    ''' <summary>
    ''' Passed as True to every data-context helper and never changed after construction.
    ''' </summary>
    Private forImplementation As Boolean = True

    ''' <summary>
    ''' Only stores the root. No data context and no cache exist until an expression is first
    ''' invoked.
    ''' </summary>
    Public Sub New(ByVal rootActivity As Activity)
        ' Failing here, at construction, keeps the later helper calls from ever receiving a null
        ' root.
        If (rootActivity Is Nothing) Then
            Throw New ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub

    ''' <summary>
    ''' Reports that the expression texts matched by CanExecuteExpression are Visual Basic source.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function GetLanguage() As String Implements ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function

    ''' <summary>
    ''' Evaluates an expression id for a running activity. Each case picks one of four typed
    ''' data-context classes, looks in the cache slot kept for that class, creates the instance
    ''' there on first use, and then answers in one of two ways. Reference ids 0, 3, 6 and 8 return
    ''' a Location that the caller can write through. Value ids 1, 2, 4, 5 and 7 return the current
    ''' value. Ids that are not handled give Nothing.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext) As Object Implements ICompiledExpressionRoot.InvokeExpression
        ' The activity list depends only on the root and on forImplementation, so it is computed
        ' once per instance and kept.
        If (Me.dataContextActivities Is Nothing) Then
            Me.dataContextActivities = Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        ' The slot map must be the same in every case: slot 0 holds TypedDataContext2, slot 1
        ' TypedDataContext2_ForReadOnly, slot 2 TypedDataContext3 and slot 3
        ' TypedDataContext3_ForReadOnly. If a case used another slot for a class, the CType below
        ' would meet an instance of the wrong class and fail.
        Select Case expressionId
            Case 0
                ' The last argument, 4, is the number of slots in the returned array, one per
                ' class in the slot map above.
                Dim cache As CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                ' Built with True, so the constructor takes the offset from locations.Count and
                ' the count that Validate recorded. Ids 0, 6 and 8 all share this one instance.
                If (cache(0) Is Nothing) Then
                    cache(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
                End If
                Dim dataContext As Main_Expressions_TypedDataContext2 = CType(cache(0), Main_Expressions_TypedDataContext2)
                ' Reference expression. Instead of a value it returns a Location whose reads and
                ' writes go through the ValueType___Expr0 getter and setter, so assigning to it
                ' stores a new String() in listeSports.
                Return dataContext.GetLocation(Of String())(AddressOf dataContext.ValueType___Expr0Get, AddressOf dataContext.ValueType___Expr0Set, expressionId, Me.rootActivity, activityContext)
            Case 1
                ' Value ids 1, 2, 5 and 7 all use the read-only class in slot 1, so they share one
                ' instance per cache.
                Dim cache As CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                If (cache(1) Is Nothing) Then
                    cache(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                End If
                Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cache(1), Main_Expressions_TypedDataContext2_ForReadOnly)
                ' Evaluated immediately: the first-column cell of each row of tableSports,
                ' converted to a string, in row order.
                Return dataContext.ValueType___Expr1Get
            Case 2
                Dim cache As CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                If (cache(1) Is Nothing) Then
                    cache(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                End If
                Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cache(1), Main_Expressions_TypedDataContext2_ForReadOnly)
                ' The same listeSports variable as id 0, but read as a value and typed
                ' IEnumerable, which is the form CanExecuteExpression matched for id 2.
                Return dataContext.ValueType___Expr2Get
            Case 3
                ' Id 3 needs the five-variable class because CanExecuteExpression validated it
                ' against a list that ends in sport, even though only listeSports_V2 is touched.
                Dim cache As CompiledDataContext() = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                If (cache(2) Is Nothing) Then
                    cache(2) = New Main_Expressions_TypedDataContext3(locations, activityContext, True)
                End If
                Dim dataContext As Main_Expressions_TypedDataContext3 = CType(cache(2), Main_Expressions_TypedDataContext3)
                ' Writes through this Location go to index 2 plus the offset. The offset comes
                ' from the five-entry layout, so with 5 references it is 0 and with 7 references
                ' it is 2.
                Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr3Get, AddressOf dataContext.ValueType___Expr3Set, expressionId, Me.rootActivity, activityContext)
            Case 4
                Dim cache As CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                ' Slot 3 is used only by id 4, the one value expression that reads sport.
                If (cache(3) Is Nothing) Then
                    cache(3) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
                End If
                Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = CType(cache(3), Main_Expressions_TypedDataContext3_ForReadOnly)
                ' Joins the running list, a semicolon and the current sport.
                Return dataContext.ValueType___Expr4Get
            Case 5
                Dim cache As CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                If (cache(1) Is Nothing) Then
                    cache(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                End If
                Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cache(1), Main_Expressions_TypedDataContext2_ForReadOnly)
                ' A plain read of listeSports_V2 at the outer Sequence's scope, validated against
                ' four variables, whereas id 3 is validated where sport is also in scope.
                Return dataContext.ValueType___Expr5Get
            Case 6
                Dim cache As CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                If (cache(0) Is Nothing) Then
                    cache(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
                End If
                Dim dataContext As Main_Expressions_TypedDataContext2 = CType(cache(0), Main_Expressions_TypedDataContext2)
                ' Location over sportPrefere, at index 0 plus the offset.
                Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr6Get, AddressOf dataContext.ValueType___Expr6Set, expressionId, Me.rootActivity, activityContext)
            Case 7
                Dim cache As CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                If (cache(1) Is Nothing) Then
                    cache(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                End If
                Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cache(1), Main_Expressions_TypedDataContext2_ForReadOnly)
                ' Builds the display string from sportPrefere. It is returned as Object because
                ' CanExecuteExpression matched this text with type Object.
                Return dataContext.ValueType___Expr7Get
            Case 8
                Dim cache As CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                If (cache(0) Is Nothing) Then
                    cache(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
                End If
                Dim dataContext As Main_Expressions_TypedDataContext2 = CType(cache(0), Main_Expressions_TypedDataContext2)
                ' Location over tableSports, at index 3 plus the offset, typed DataTable.
                Return dataContext.GetLocation(Of DataTable)(AddressOf dataContext.ValueType___Expr8Get, AddressOf dataContext.ValueType___Expr8Set, expressionId, Me.rootActivity, activityContext)
            ' CanExecuteExpression only ever hands out ids 0 to 8. Any other id gets Nothing here
            ' rather than an exception.
            Case Else
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Works from Location objects that are already resolved instead of from an activity context.
    ''' No cache is consulted, so every call builds a fresh data context. Ids and class choices are
    ''' the same as in the other overload, and reference ids again return a Location built from a
    ''' getter and setter pair.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of Location)) As Object Implements ICompiledExpressionRoot.InvokeExpression
        Select Case expressionId
            Case 0
                ' True makes the offset equal locations.Count minus the count last recorded by
                ' this class's Validate. Validate must therefore have run earlier, or the count is
                ' 0 and the offset equals the whole list length.
                Dim dataContext As New Main_Expressions_TypedDataContext2(locations, True)
                ' The two-delegate GetLocation takes only the getter and setter because no
                ' activity context is available here.
                Return dataContext.GetLocation(Of String())(AddressOf dataContext.ValueType___Expr0Get, AddressOf dataContext.ValueType___Expr0Set)
            Case 1
                Dim dataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                Return dataContext.ValueType___Expr1Get
            Case 2
                Dim dataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                Return dataContext.ValueType___Expr2Get
            Case 3
                ' Expects five locations, the last of them sport; for example, with 5 locations
                ' the offset is 0 and sport is at index 4.
                Dim dataContext As New Main_Expressions_TypedDataContext3(locations, True)
                Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr3Get, AddressOf dataContext.ValueType___Expr3Set)
            Case 4
                ' A fresh read-only instance on each call, so nothing carries over between
                ' evaluations.
                Dim dataContext As New Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
                Return dataContext.ValueType___Expr4Get
            Case 5
                Dim dataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                Return dataContext.ValueType___Expr5Get
            Case 6
                ' The same class as ids 0 and 8, but here it is not shared: each call gets its own
                ' instance.
                Dim dataContext As New Main_Expressions_TypedDataContext2(locations, True)
                Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr6Get, AddressOf dataContext.ValueType___Expr6Set)
            Case 7
                Dim dataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                Return dataContext.ValueType___Expr7Get
            Case 8
                Dim dataContext As New Main_Expressions_TypedDataContext2(locations, True)
                Return dataContext.GetLocation(Of DataTable)(AddressOf dataContext.ValueType___Expr8Get, AddressOf dataContext.ValueType___Expr8Set)
            ' Ids outside 0 to 8 give Nothing, as in the other overload.
            Case Else
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Maps an expression's text, result type and direction to an id. A rule matches only when
    ''' isReference, the exact Type object and the exact text all agree, and the chosen class's
    ''' Validate accepts the location list. Rules are tried in order and the first match wins.
    ''' Validate also records the expected location count that the constructors use later.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function CanExecuteExpression(ByVal type As Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As IList(Of LocationReference), ByRef expressionId As Integer) As Boolean Implements ICompiledExpressionRoot.CanExecuteExpression
        ' listeSports as a reference of type String(), that is, an assignment target. It goes to
        ' id 0 with the writable class.
        If (isReference AndAlso (type Is GetType(String())) AndAlso (expressionText = "listeSports") AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0)) Then
            expressionId = 0
            Return True
        End If
        ' The DataTable-to-array conversion. The text must include the lambda exactly as written,
        ' parameter name ligne included, or no rule matches.
        If ((Not isReference) AndAlso (type Is GetType(String())) AndAlso (expressionText = "tableSports.AsEnumerable().Select(Function(ligne) ligne(0).ToString).ToArray") AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)) Then
            expressionId = 1
            Return True
        End If
        ' Same text as the first rule, but as a value typed IEnumerable, which sends it to id 2
        ' instead of id 0.
        If ((Not isReference) AndAlso (type Is GetType(IEnumerable)) AndAlso (expressionText = "listeSports") AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)) Then
            expressionId = 2
            Return True
        End If
        ' listeSports_V2 as an assignment target, checked against the five-variable layout. It
        ' matches only when sport is the last reference and the four Sequence variables come right
        ' before it.
        If (isReference AndAlso (type Is GetType(String)) AndAlso (expressionText = "listeSports_V2") AndAlso Main_Expressions_TypedDataContext3.Validate(locations, True, 0)) Then
            expressionId = 3
            Return True
        End If
        ' The doubled quotes are VB escapes inside the string, so the text compared is
        ' listeSports_V2 + ";" + sport.
        If ((Not isReference) AndAlso (type Is GetType(String)) AndAlso (expressionText = "listeSports_V2 + "";"" + sport") AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0)) Then
            expressionId = 4
            Return True
        End If
        ' A value read of listeSports_V2, checked against the four-variable layout. A list whose
        ' last entry is sport fails this check, because the four names are looked for at the tail
        ' of the list.
        If ((Not isReference) AndAlso (type Is GetType(String)) AndAlso (expressionText = "listeSports_V2") AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)) Then
            expressionId = 5
            Return True
        End If
        ' sportPrefere as an assignment target, id 6.
        If (isReference AndAlso (type Is GetType(String)) AndAlso (expressionText = "sportPrefere") AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0)) Then
            expressionId = 6
            Return True
        End If
        ' Value of type Object. The doubled quotes are again VB escapes inside the compared text.
        If ((Not isReference) AndAlso (type Is GetType(Object)) AndAlso (expressionText = """Sport préféré : "" + sportPrefere.ToString") AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)) Then
            expressionId = 7
            Return True
        End If
        ' tableSports as an assignment target, id 8.
        If (isReference AndAlso (type Is GetType(DataTable)) AndAlso (expressionText = "tableSports") AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0)) Then
            expressionId = 8
            Return True
        End If
        ' -1 is written on failure so the ByRef id never keeps a value from a previous call.
        expressionId = -1
        Return False
    End Function

    ''' <summary>
    ''' Returns a new empty list for every id, known or not: no expression here asks for extra
    ''' locations by name.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As IList(Of String) Implements ICompiledExpressionRoot.GetRequiredLocations
        Return New List(Of String)
    End Function

    ''' <summary>
    ''' Builds a LINQ expression tree for an id from location references alone. The single-argument
    ''' constructor sets no offset, so the lambda is built with offset 0 and handed to the base
    ''' class's RewriteExpressionTree. The class chosen for each id is the same one InvokeExpression
    ''' uses for that id.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As IList(Of LocationReference)) As Expression Implements ICompiledExpressionRoot.GetExpressionTreeForExpression
        Select Case expressionId
            Case 0
                Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr0GetTree
            Case 1
                Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr1GetTree
            Case 2
                Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr2GetTree
            Case 3
                Return New Main_Expressions_TypedDataContext3(locationReferences).__Expr3GetTree
            Case 4
                Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr4GetTree
            Case 5
                Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr5GetTree
            Case 6
                Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr6GetTree
            Case 7
                Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr7GetTree
            Case 8
                Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr8GetTree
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
        ''' Where this level's first variable sits in the location list. The root level owns no
        ''' variables, so it only stores the value passed down from derived levels.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Shared by every instance. Only Validate writes it and the constructors read it, so an
        ''' offset computed before Validate has run uses 0.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Constructor for the cached, context-bound path. With True, the offset is the location
        ''' count minus the expected count. Derived classes call this constructor with False and set
        ''' the offset themselves.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Same rule for the path that works on resolved Location lists.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Used only for building expression trees. It leaves the offset at its default of 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Wraps the base method so InvokeExpression can reach it. It is called once per
        ''' Main_Expressions instance.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' Wraps the base cache lookup. compiledDataContextCount sets how many slots the returned
        ''' array has.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Overridable here but redeclared with Shadows in each derived level, so a call binds to
        ''' the version of the caller's static type. Each derived version stores its own copy and
        ''' then calls MyBase, which keeps every level's private field equal.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' This level has no variables, so it accepts the list, records an expected count of 0 and
        ''' ignores the offset argument.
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
        ''' The read-only chain's own copy of the offset. The read-only and writable chains share no
        ''' fields, only the CompiledDataContext base.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Written only by this class's Validate, independently of the writable chain's count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Derived read-only classes call this with False, so the subtraction here runs only when
        ''' this class is constructed directly.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Same as above, for resolved Location lists.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Constructor for tree building; the offset stays 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Forwards to CompiledDataContext.GetDataContextActivities with the same root and flag.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' Cache lookup for the read-only chain. InvokeExpression passes a slot count of 4.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' End of the read-only offset chain. The value that arrives here is the one the most
        ''' derived read-only class computed.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' Accepts the list and records 0, like the writable root.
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
        ''' Intermediate level with no variables. It keeps its own copy so the offset passes through
        ''' the chain unchanged.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Validate sets it to 0. With no variables at this level, nothing is indexed from it.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' False stops the root from computing an offset from its own count of 0. TypedDataContext2
        ''' also calls this constructor with False.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern for Location lists.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Constructor for tree building; no offset is set.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Shadows the root helper with an identical call, reached when code names this class.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the value, then forwards it so the root's field matches.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Records 0 and delegates to the root with False, passing the caller's offset on
        ''' unchanged.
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

        ''' <summary>
        ''' Read-only counterpart of the intermediate level; it owns no variables.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Validate sets it to 0.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Passes False so the read-only root does not compute an offset of its own.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Same for resolved Location lists.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Constructor for tree building.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Same cache lookup as the read-only root.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Keeps this level's copy and forwards it down the read-only chain.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Records 0, then lets the read-only root accept the list with the offset unchanged.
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
    ''' Variables: sportPrefere, listeSports, listeSports_V2, tableSports
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1

        ''' <summary>
        ''' Offset added to the fixed indices 0 to 3 of the four Sequence variables. When the
        ''' instance is a TypedDataContext3, this field holds the value that class computed as Count
        ''' minus 5.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Validate sets it to 4, and the constructors subtract it from the location count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Example: with 6 location references and 4 recorded by Validate, the offset is 2, so
        ''' sportPrefere is read from index 2 and tableSports from index 5.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Same offset rule for resolved Location lists. The list passed at run time must have the
        ''' layout that Validate checked.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Constructor for tree building; the indices used are 0 to 3 with no offset.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Each property reads or writes the location at a fixed index plus the offset. The CType
        ''' requires the stored value to be a String or Nothing.
        ''' </summary>
        Protected Property sportPrefere As String
            Get
                Return CType(Me.GetVariableValue((0 + Me.locationsOffset)), String)
            End Get
            Set
                Me.SetVariableValue((0 + Me.locationsOffset), value)
            End Set
        End Property

        ''' <summary>
        ''' Index 1 holds the array that id 0 stores and that ids 2 and 1 produce or read.
        ''' </summary>
        Protected Property listeSports As String()
            Get
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)), String())
            End Get
            Set
                Me.SetVariableValue((1 + Me.locationsOffset), value)
            End Set
        End Property

        ''' <summary>
        ''' Index 2 holds the semicolon-joined list that ids 3 to 5 read and write.
        ''' </summary>
        Protected Property listeSports_V2 As String
            Get
                Return CType(Me.GetVariableValue((2 + Me.locationsOffset)), String)
            End Get
            Set
                Me.SetVariableValue((2 + Me.locationsOffset), value)
            End Set
        End Property

        ''' <summary>
        ''' Index 3 holds the table whose first column feeds id 1.
        ''' </summary>
        Protected Property tableSports As DataTable
            Get
                Return CType(Me.GetVariableValue((3 + Me.locationsOffset)), DataTable)
            End Get
            Set
                Me.SetVariableValue((3 + Me.locationsOffset), value)
            End Set
        End Property

        ''' <summary>
        ''' Cache lookup that InvokeExpression uses for slot 0.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the offset, then forwards it so both parent levels hold the same value.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Tree for id 0: a lambda that reads listeSports, passed to the base rewrite.
        ''' </summary>
        Friend Function __Expr0GetTree() As Expression
            Dim expr As Expression(Of Func(Of String())) = Function() Me.listeSports
            Return MyBase.RewriteExpressionTree(expr)
        End Function

        ''' <summary>
        ''' Direct read. DebuggerHidden keeps the debugger from stepping into it.
        ''' </summary>
        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr0Get() As String()
            Return Me.listeSports
        End Function

        ''' <summary>
        ''' Calls GetValueTypeValues before the read. The Location that InvokeExpression returns for
        ''' id 0 reads through this method.
        ''' </summary>
        Public Function ValueType___Expr0Get() As String()
            Me.GetValueTypeValues()
            Return Me.__Expr0Get()
        End Function

        ''' <summary>
        ''' Direct write to the listeSports location.
        ''' </summary>
        <System.Diagnostics.DebuggerHidden()> _
        Public Sub __Expr0Set(ByVal value As String())
            Me.listeSports = value
        End Sub

        ''' <summary>
        ''' Calls GetValueTypeValues before the assignment and SetValueTypeValues after it. The
        ''' Location for id 0 calls this method on every write.
        ''' </summary>
        Public Sub ValueType___Expr0Set(ByVal value As String())
            Me.GetValueTypeValues()
            Me.__Expr0Set(value)
            Me.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Tree for id 6, reading sportPrefere.
        ''' </summary>
        Friend Function __Expr6GetTree() As Expression
            Dim expr As Expression(Of Func(Of String)) = Function() Me.sportPrefere
            Return MyBase.RewriteExpressionTree(expr)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr6Get() As String
            ' Read behind the id 6 Location.
            Return Me.sportPrefere
        End Function

        ''' <summary>
        ''' Getter that the id 6 Location uses.
        ''' </summary>
        Public Function ValueType___Expr6Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr6Get()
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Sub __Expr6Set(ByVal value As String)
            ' Write behind the id 6 Location.
            Me.sportPrefere = value
        End Sub

        ''' <summary>
        ''' Setter that the id 6 Location uses, with the same get-then-set order as the id 0 setter.
        ''' </summary>
        Public Sub ValueType___Expr6Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr6Set(value)
            Me.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Tree for id 8, reading tableSports.
        ''' </summary>
        Friend Function __Expr8GetTree() As Expression
            Dim expr As Expression(Of Func(Of DataTable)) = Function() Me.tableSports
            Return MyBase.RewriteExpressionTree(expr)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr8Get() As DataTable
            ' Read behind the id 8 Location.
            Return Me.tableSports
        End Function

        ''' <summary>
        ''' Getter that the id 8 Location uses.
        ''' </summary>
        Public Function ValueType___Expr8Get() As DataTable
            Me.GetValueTypeValues()
            Return Me.__Expr8Get()
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Sub __Expr8Set(ByVal value As DataTable)
            ' Replaces the whole table reference, not individual rows.
            Me.tableSports = value
        End Sub

        ''' <summary>
        ''' Setter that the id 8 Location uses.
        ''' </summary>
        Public Sub ValueType___Expr8Set(ByVal value As DataTable)
            Me.GetValueTypeValues()
            Me.__Expr8Set(value)
            Me.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Checks that the four Sequence variables sit at offset to offset+3, with these exact
        ''' names and types. Called directly with True, it takes the offset as Count minus 4, so
        ''' they must be the last four references. Called from TypedDataContext3 with False, it uses
        ''' the caller's offset. Example: 3 references return False before any indexing.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return False
            End If
            If validateLocationCount Then
                ' Example: 6 references give offset 2, so indices 2 to 5 are checked.
                offset = (locationReferences.Count - 4)
            End If
            ' Recorded before the name checks, so it stays 4 even when a check below fails.
            Main_Expressions_TypedDataContext2.expectedLocationsCount = 4
            ' Name and exact Type must both match, so a sportPrefere declared with any other type
            ' fails here.
            If ((locationReferences((offset + 0)).Name <> "sportPrefere") OrElse (locationReferences((offset + 0)).Type IsNot GetType(String))) Then
                Return False
            End If
            ' The array type must be exactly String().
            If ((locationReferences((offset + 1)).Name <> "listeSports") OrElse (locationReferences((offset + 1)).Type IsNot GetType(String()))) Then
                Return False
            End If
            If ((locationReferences((offset + 2)).Name <> "listeSports_V2") OrElse (locationReferences((offset + 2)).Type IsNot GetType(String))) Then
                Return False
            End If
            ' The last of the four must be a DataTable.
            If ((locationReferences((offset + 3)).Name <> "tableSports") OrElse (locationReferences((offset + 3)).Type IsNot GetType(DataTable))) Then
                Return False
            End If
            ' The parent levels own no variables. Passing False keeps them from recomputing the
            ' offset.
            Return Main_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Variables: sportPrefere, listeSports, listeSports_V2, tableSports Read-only twin.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions_TypedDataContext1_ForReadOnly

        ''' <summary>
        ''' Offset for the read-only view of the same four variables. It is kept apart from the
        ''' writable class's field.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Validate sets it to 4.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Example: 4 references give offset 0; 5 references give offset 1, read from indices 1 to
        ''' 4.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Same for resolved Location lists.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Constructor for tree building.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Read-only, so this class cannot be used for an assignment target. That is why every
        ''' reference id uses a writable class.
        ''' </summary>
        Protected ReadOnly Property sportPrefere As String
            Get
                Return CType(Me.GetVariableValue((0 + Me.locationsOffset)), String)
            End Get
        End Property

        ''' <summary>
        ''' Same array as the writable class's index 1.
        ''' </summary>
        Protected ReadOnly Property listeSports As String()
            Get
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)), String())
            End Get
        End Property

        ''' <summary>
        ''' Read by ids 5 and 4.
        ''' </summary>
        Protected ReadOnly Property listeSports_V2 As String
            Get
                Return CType(Me.GetVariableValue((2 + Me.locationsOffset)), String)
            End Get
        End Property

        ''' <summary>
        ''' Read by id 1.
        ''' </summary>
        Protected ReadOnly Property tableSports As DataTable
            Get
                Return CType(Me.GetVariableValue((3 + Me.locationsOffset)), DataTable)
            End Get
        End Property

        ''' <summary>
        ''' Cache lookup that InvokeExpression uses for slot 1.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Forwards the offset down the read-only chain.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Tree for id 1. It is the same lambda that __Expr1Get evaluates.
        ''' </summary>
        Friend Function __Expr1GetTree() As Expression
            Dim expr As Expression(Of Func(Of String())) = Function() Me.tableSports.AsEnumerable().Select(Function(ligne) ligne(0).ToString).ToArray
            Return MyBase.RewriteExpressionTree(expr)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr1Get() As String()
            ' Walks the rows in table order and takes ligne(0), the first column, as a string. An
            ' empty table gives an empty array, and a table with no columns throws on ligne(0).
            ' Example: rows whose first cells are "Foot" and "Tennis" give {"Foot", "Tennis"}.
            Return Me.tableSports.AsEnumerable().Select(Function(ligne) ligne(0).ToString).ToArray
        End Function

        ''' <summary>
        ''' Calls GetValueTypeValues, then evaluates the conversion.
        ''' </summary>
        Public Function ValueType___Expr1Get() As String()
            Me.GetValueTypeValues()
            Return Me.__Expr1Get()
        End Function

        Friend Function __Expr2GetTree() As Expression
            ' Tree for id 2. listeSports is exposed as IEnumerable, the type that
            ' CanExecuteExpression matched.
            Dim expr As Expression(Of Func(Of IEnumerable)) = Function() Me.listeSports
            Return MyBase.RewriteExpressionTree(expr)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr2Get() As IEnumerable
            ' The String() is returned as IEnumerable, with no conversion of its elements.
            Return Me.listeSports
        End Function

        ''' <summary>
        ''' Value read for id 2.
        ''' </summary>
        Public Function ValueType___Expr2Get() As IEnumerable
            Me.GetValueTypeValues()
            Return Me.__Expr2Get()
        End Function

        ''' <summary>
        ''' Tree for id 5.
        ''' </summary>
        Friend Function __Expr5GetTree() As Expression
            Dim expr As Expression(Of Func(Of String)) = Function() Me.listeSports_V2
            Return MyBase.RewriteExpressionTree(expr)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr5Get() As String
            ' Plain read of listeSports_V2.
            Return Me.listeSports_V2
        End Function

        ''' <summary>
        ''' Value read for id 5.
        ''' </summary>
        Public Function ValueType___Expr5Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr5Get()
        End Function

        ''' <summary>
        ''' Tree for id 7. The lambda is typed Object, to match the Type checked in
        ''' CanExecuteExpression.
        ''' </summary>
        Friend Function __Expr7GetTree() As Expression
            Dim expr As Expression(Of Func(Of Object)) = Function() ("Sport préféré : " + Me.sportPrefere.ToString)
            Return MyBase.RewriteExpressionTree(expr)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr7Get() As Object
            ' Example: sportPrefere "Tennis" gives "Sport préféré : Tennis". If sportPrefere is
            ' Nothing, the ToString call throws a NullReferenceException, so the variable must be
            ' set before this runs.
            Return ("Sport préféré : " + Me.sportPrefere.ToString)
        End Function

        ''' <summary>
        ''' Value read for id 7.
        ''' </summary>
        Public Function ValueType___Expr7Get() As Object
            Me.GetValueTypeValues()
            Return Me.__Expr7Get()
        End Function

        ''' <summary>
        ''' Same layout check as in the writable class, recording 4 in this class's own count. A
        ''' list of 5 references ending in sport gives offset 1 and fails the first name check.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return False
            End If
            If validateLocationCount Then
                ' The offset is taken from the end of the list, so the four variables must be the
                ' last four references.
                offset = (locationReferences.Count - 4)
            End If
            ' Written before the checks, so it stays 4 even when validation fails.
            Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 4
            If ((locationReferences((offset + 0)).Name <> "sportPrefere") OrElse (locationReferences((offset + 0)).Type IsNot GetType(String))) Then
                Return False
            End If
            If ((locationReferences((offset + 1)).Name <> "listeSports") OrElse (locationReferences((offset + 1)).Type IsNot GetType(String()))) Then
                Return False
            End If
            If ((locationReferences((offset + 2)).Name <> "listeSports_V2") OrElse (locationReferences((offset + 2)).Type IsNot GetType(String))) Then
                Return False
            End If
            If ((locationReferences((offset + 3)).Name <> "tableSports") OrElse (locationReferences((offset + 3)).Type IsNot GetType(DataTable))) Then
                Return False
            End If
            ' The read-only parents have no variables and accept the list.
            Return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Variables: sport
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext3
        Inherits Main_Expressions_TypedDataContext2

        ''' <summary>
        ''' Offset shared by the inherited Sequence variables and sport, equal to Count minus 5.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Validate sets it to 5.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Example: 7 references and a recorded 5 give offset 2. sport is then at index 6 and
        ''' sportPrefere at index 2, and the inherited properties use the same offset because
        ''' SetLocationsOffset forwards it.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext3.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Same rule for resolved Location lists.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext3.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Constructor for tree building.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Index 4, the entry that immediately follows the four Sequence variables.
        ''' </summary>
        Protected Property sport As String
            Get
                Return CType(Me.GetVariableValue((4 + Me.locationsOffset)), String)
            End Get
            Set
                Me.SetVariableValue((4 + Me.locationsOffset), value)
            End Set
        End Property

        ''' <summary>
        ''' Cache lookup that InvokeExpression uses for slot 2.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Forwards the five-entry offset to TypedDataContext2, so the inherited variables are read
        ''' at the same positions that Validate checked.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Tree for id 3, reading listeSports_V2 through the inherited property.
        ''' </summary>
        Friend Function __Expr3GetTree() As Expression
            Dim expr As Expression(Of Func(Of String)) = Function() Me.listeSports_V2
            Return MyBase.RewriteExpressionTree(expr)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr3Get() As String
            ' Read behind the id 3 Location.
            Return Me.listeSports_V2
        End Function

        ''' <summary>
        ''' Getter that the id 3 Location uses.
        ''' </summary>
        Public Function ValueType___Expr3Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr3Get()
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Sub __Expr3Set(ByVal value As String)
            ' Write behind the id 3 Location. It updates the same variable that id 4 reads.
            Me.listeSports_V2 = value
        End Sub

        ''' <summary>
        ''' Setter that the id 3 Location uses, calling GetValueTypeValues before the write and
        ''' SetValueTypeValues after it.
        ''' </summary>
        Public Sub ValueType___Expr3Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr3Set(value)
            Me.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Checks that sport is at offset+4 and then has TypedDataContext2 check offset to offset+3
        ''' with the same offset, so the five names must be consecutive. With True the offset is
        ''' Count minus 5; for example, 5 references give 0 and 4 return False.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 5)) Then
                Return False
            End If
            If validateLocationCount Then
                ' Example: 7 references give offset 2, so sport must be at index 6.
                offset = (locationReferences.Count - 5)
            End If
            ' Written before the checks, so it stays 5 even when validation fails.
            Main_Expressions_TypedDataContext3.expectedLocationsCount = 5
            ' Both name and exact type String are required.
            If ((locationReferences((offset + 4)).Name <> "sport") OrElse (locationReferences((offset + 4)).Type IsNot GetType(String))) Then
                Return False
            End If
            ' Passing False and the computed offset makes TypedDataContext2 check the four names
            ' just before sport instead of at the tail.
            Return Main_Expressions_TypedDataContext2.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Variables: sport Read-only twin.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext3_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly

        ''' <summary>
        ''' Read-only counterpart of the five-entry offset.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Validate sets it to 5.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Example: 5 references give offset 0, so sport is at index 4.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Same for resolved Location lists.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Constructor for tree building.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Read-only access to sport, used only by id 4.
        ''' </summary>
        Protected ReadOnly Property sport As String
            Get
                Return CType(Me.GetVariableValue((4 + Me.locationsOffset)), String)
            End Get
        End Property

        ''' <summary>
        ''' Cache lookup that InvokeExpression uses for slot 3.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Forwards the offset so the inherited read-only properties use it.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Friend Function __Expr4GetTree() As Expression
            ' Tree for id 4, with the same concatenation that __Expr4Get evaluates.
            Dim expr As Expression(Of Func(Of String)) = Function() (Me.listeSports_V2 + ";" + Me.sport)
            Return MyBase.RewriteExpressionTree(expr)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr4Get() As String
            ' Example: "Foot" and "Tennis" give "Foot;Tennis". VB's + on two Strings treats
            ' Nothing as empty, so a Nothing listeSports_V2 with "Tennis" gives ";Tennis".
            Return (Me.listeSports_V2 + ";" + Me.sport)
        End Function

        ''' <summary>
        ''' Value read for id 4.
        ''' </summary>
        Public Function ValueType___Expr4Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr4Get()
        End Function

        ''' <summary>
        ''' Same five-entry check as TypedDataContext3, recording 5 in this class's own count before
        ''' it defers to the read-only four-variable check.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 5)) Then
                Return False
            End If
            If validateLocationCount Then
                ' Counted from the end, so sport must be the last reference.
                offset = (locationReferences.Count - 5)
            End If
            ' Written before the checks, so it stays 5 even when validation fails.
            Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount = 5
            ' sport must be named exactly and typed String.
            If ((locationReferences((offset + 4)).Name <> "sport") OrElse (locationReferences((offset + 4)).Type IsNot GetType(String))) Then
                Return False
            End If
            ' Has the read-only parent check the four Sequence variables just before sport, using
            ' the same offset.
            Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class

End Class
End Namespace
