Option Strict On
Option Explicit On
Option Infer Off

Namespace Namespace_m6vw9l03qw
''' <summary>
''' Compiled form of the eleven expressions of FenmeVio's Main, written for this repository (the
''' first commit has no root for it). CanExecuteExpression maps an expression's text, type and
''' direction to an id; the other members evaluate that id or build its tree.
''' </summary>
Public Class Main_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot

    ''' <summary>
    ''' Root activity handed to the constructor; every cache and data-context lookup in the first
    ''' InvokeExpression overload passes it to the library.
    ''' </summary>
    Private rootActivity As System.Activities.Activity

    ''' <summary>
    ''' Starts as Nothing and is filled on the first context-aware InvokeExpression call, then
    ''' reused for every later call on this instance.
    ''' </summary>
    Private dataContextActivities As Object

    ''' <summary>
    ''' Set to True here and never reassigned in this class, so every library call that takes it
    ''' receives True.
    ''' </summary>
    Private forImplementation As Boolean = True

    ''' <summary>
    ''' The instance is only usable with a root activity, because the context-aware InvokeExpression
    ''' overload builds its data-context lookups from it.
    ''' </summary>
    Public Sub New(ByVal rootActivity As System.Activities.Activity)
        MyBase.New
        ' Fails at construction with ArgumentNullException rather than later, when a lookup would
        ' first touch rootActivity.
        If (rootActivity Is Nothing) Then
            Throw New System.ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub

    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(False)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        ' Tells the host that the expression texts matched in CanExecuteExpression are Visual
        ' Basic.
        Return "VB"
    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(False)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' Fetched once per instance because it depends only on the root activity and
        ' forImplementation, which do not change after construction.
        If (Me.dataContextActivities Is Nothing) Then
            Me.dataContextActivities = Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        ' Ids 0 and 6 are the two reference (l-value) expressions; every other id is a read-only
        ' value.
        If (expressionId = 0) Then
            ' Slot 0 of the cache holds the read/write context (the references), slot 1 the
            ' read-only one (the values).
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            ' A context is built only when the slot is empty, with offset computation on, so later
            ' calls sharing this cache reuse the same instance and its offset.
            If (compiledDataContexts(0) Is Nothing) Then
                compiledDataContexts(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            ' The cast cannot fail on a slot filled by the line above, since slot 0 is only ever
            ' filled with this read/write class here.
            Dim compiledDataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContexts(0), Main_Expressions_TypedDataContext2)
            ' Returns a location wrapping the getter and setter delegates rather than the table
            ' itself, so the caller can assign dataTableEntreeCSV through it.
            Return compiledDataContext.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr0Get, AddressOf compiledDataContext.ValueType___Expr0Set, expressionId, Me.rootActivity, activityContext)
        End If
        ' The value branches differ only in which getter they call; each fetches the cache through
        ' the read-only class's helper and uses slot 1.
        If (expressionId = 1) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Yields the concatenated message as an Object; when dataTableEntreeCSV is Nothing,
            ' reading its Rows throws NullReferenceException.
            Return compiledDataContext.ValueType___Expr1Get
        End If
        If (expressionId = 2) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            Return compiledDataContext.ValueType___Expr2Get
        End If
        ' Constant ids 3, 4 and 5 still go through the cached context, so their path matches the
        ' variable-reading ids.
        If (expressionId = 3) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            Return compiledDataContext.ValueType___Expr3Get
        End If
        If (expressionId = 4) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            Return compiledDataContext.ValueType___Expr4Get
        End If
        If (expressionId = 5) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            Return compiledDataContext.ValueType___Expr5Get
        End If
        ' Same pattern as id 0, but the location reads and writes dataTableSortieCSV at index
        ' offset + 1.
        If (expressionId = 6) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(0) Is Nothing) Then
                compiledDataContexts(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContexts(0), Main_Expressions_TypedDataContext2)
            Return compiledDataContext.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr6Get, AddressOf compiledDataContext.ValueType___Expr6Set, expressionId, Me.rootActivity, activityContext)
        End If
        ' Reads the fourth column of dataTableEntreeCSV; a table with fewer than four columns
        ' makes the indexer throw.
        If (expressionId = 7) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            Return compiledDataContext.ValueType___Expr7Get
        End If
        If (expressionId = 8) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            Return compiledDataContext.ValueType___Expr8Get
        End If
        If (expressionId = 9) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            Return compiledDataContext.ValueType___Expr9Get
        End If
        ' Returns the two-line message built from constant strings; no variable is read.
        If (expressionId = 10) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            Return compiledDataContext.ValueType___Expr10Get
        End If
        ' Any id other than 0 to 10 gives Nothing instead of throwing.
        Return Nothing
    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(False)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' This overload receives locations already resolved, so it uses no cache and builds a
        ' fresh context for every call.
        If (expressionId = 0) Then
            ' The offset comes from locations.Count minus the shared count that Validate stores;
            ' with 2 locations and a count of 2, the variables sit at indices 0 and 1.
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2(locations, True)
            ' The location built here carries only the getter and setter, without the id, root or
            ' activity context passed in the other overload.
            Return compiledDataContext.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr0Get, AddressOf compiledDataContext.ValueType___Expr0Set)
        End If
        ' Each value branch builds its own read-only context, so no state carries over from one
        ' call to the next.
        If (expressionId = 1) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr1Get
        End If
        If (expressionId = 2) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr2Get
        End If
        If (expressionId = 3) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr3Get
        End If
        If (expressionId = 4) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr4Get
        End If
        If (expressionId = 5) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr5Get
        End If
        ' Reference form of dataTableSortieCSV, mirroring id 0.
        If (expressionId = 6) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2(locations, True)
            Return compiledDataContext.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr6Get, AddressOf compiledDataContext.ValueType___Expr6Set)
        End If
        If (expressionId = 7) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr7Get
        End If
        If (expressionId = 8) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr8Get
        End If
        If (expressionId = 9) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr9Get
        End If
        If (expressionId = 10) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr10Get
        End If
        ' Unknown ids fall through to Nothing, as in the other overload.
        Return Nothing
    End Function

    ''' <summary>
    ''' Maps a request to an id only when direction, exact type, exact text and the variable layout
    ''' all match; the first matching block wins, and a matching Validate also stores the expected
    ''' count that the constructors later read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(False)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(ByVal type As System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' Each text is the workflow's expression exactly as written, with inner quotes doubled.
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(System.Data.DataTable)) _
                    AndAlso ((expressionText = "dataTableEntreeCSV") _
                    AndAlso (Main_Expressions_TypedDataContext2.Validate(locations, true, 0) = true)))) Then
            ' Id 0 is the only match for this text with isReference True; the Is test requires the
            ' exact DataTable type, not a subtype.
            expressionId = 0
            Return true
        End If
        ' The concatenation is requested as Object, so a request for the same text typed as String
        ' finds no id.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(Object)) _
                    AndAlso ((expressionText = """Nombre de personnes dans 'entree.csv' : "" + dataTableEntreeCSV.Rows.Count.ToString") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            expressionId = 1
            Return true
        End If
        ' Same text as id 0, but as a value it goes to the read-only context and returns the
        ' table, not a location.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Data.DataTable)) _
                    AndAlso ((expressionText = "dataTableEntreeCSV") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            expressionId = 2
            Return true
        End If
        ' Ids 3, 4 and 5 differ only in their literal; the text "0" with type Integer maps to 3,
        ' while a request for "0" as Long matches none.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(Integer)) _
                    AndAlso ((expressionText = "0") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            expressionId = 3
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(Integer)) _
                    AndAlso ((expressionText = "1") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            expressionId = 4
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(Integer)) _
                    AndAlso ((expressionText = "3") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            expressionId = 5
            Return true
        End If
        ' The second reference expression; its validator checks the same two-variable layout as id
        ' 0.
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(System.Data.DataTable)) _
                    AndAlso ((expressionText = "dataTableSortieCSV") _
                    AndAlso (Main_Expressions_TypedDataContext2.Validate(locations, true, 0) = true)))) Then
            expressionId = 6
            Return true
        End If
        ' Must be requested as String; the value is the text of the fourth column object of
        ' dataTableEntreeCSV.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(String)) _
                    AndAlso ((expressionText = "dataTableEntreeCSV.Columns(3).ToString") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            expressionId = 7
            Return true
        End If
        ' The text is three characters, a quoted F, and evaluates to the one-letter string F.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(String)) _
                    AndAlso ((expressionText = """F""") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            expressionId = 8
            Return true
        End If
        ' Value form of dataTableSortieCSV, paired with reference id 6 the way id 2 pairs with id
        ' 0.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Data.DataTable)) _
                    AndAlso ((expressionText = "dataTableSortieCSV") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            expressionId = 9
            Return true
        End If
        ' VbCrLf joins the two phrases with a carriage return and line feed, giving a two-line
        ' message typed as Object.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(Object)) _
                    AndAlso ((expressionText = """Le fichier CSV 'entree.csv' a été filtré"" + VbCrLf + ""dans le fichier 'sortie.csv' (genre F)""") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            expressionId = 10
            Return true
        End If
        ' A miss returns False with expressionId set to -1, which no evaluation branch handles.
        expressionId = -1
        Return false
    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(False)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        ' A new empty list is returned for every id, including ids that CanExecuteExpression never
        ' produces.
        Return New System.Collections.Generic.List(Of String)()
    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(False)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' Trees are built from the one-argument constructor, which takes neither an activity
        ' context nor a locations offset.
        If (expressionId = 0) Then
            ' The lambda's result passes through the base class's RewriteExpressionTree before it
            ' reaches the caller.
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr0GetTree
        End If
        If (expressionId = 1) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr1GetTree
        End If
        If (expressionId = 2) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr2GetTree
        End If
        If (expressionId = 3) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr3GetTree
        End If
        If (expressionId = 4) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr4GetTree
        End If
        If (expressionId = 5) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr5GetTree
        End If
        If (expressionId = 6) Then
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr6GetTree
        End If
        If (expressionId = 7) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr7GetTree
        End If
        If (expressionId = 8) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr8GetTree
        End If
        If (expressionId = 9) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr9GetTree
        End If
        If (expressionId = 10) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr10GetTree
        End If
        ' Ids outside 0 to 10 have no tree, and the caller gets Nothing.
        Return Nothing
    End Function

    ''' <summary>
    ''' Base of the read/write chain: the Main's own arguments, of which it has none.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(False)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext

        ''' <summary>
        ''' Offset of this level's variables within the locations list; it is set by
        ''' SetLocationsOffset and not read anywhere in this class.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Shared by every instance of this class and assigned only by Validate, which always
        ''' writes 0 here.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Only constructed as the base of the read/write chain, which passes False, so this level
        ''' never computes its own offset.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                ' If this ran with True, the offset would be locations.Count minus 0, which is
                ' past the last entry.
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Overload for an already-resolved list of locations, used by the second InvokeExpression
        ''' overload through the derived classes.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Used for expression trees only; no offset is set, so locationsOffset stays 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Called from the outer class through this base level; the derived levels do not redeclare
        ''' it.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' Every level has an identical helper that forwards the same five arguments to the same
        ''' library method.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' The end of the SetLocationsOffset chain: each derived level stores the value and then
        ''' passes it down to here.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' The bottom of the validation chain; this level has no variables, so there is nothing to
        ''' match by name or type.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' A list's Count is never below 0, so this test cannot reject a list.
            If ((validateLocationCount = true) _
                        AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            ' Recorded as the count for this level, which holds none of the variables.
            Main_Expressions_TypedDataContext0.expectedLocationsCount = 0
            Return true
        End Function
    End Class

    ''' <summary>
    ''' Base of the read-only chain. It declares no variables.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(False)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext

        ''' <summary>
        ''' Mirrors the read/write base: stores an offset that nothing at this level reads.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Written as 0 by this class's Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' The read-only chain also passes False here, leaving the offset to the most derived
        ''' class.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Same forwarding helper as the read/write base, over the same library method.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' Same acceptance rule as the read/write base: no list is rejected and the count is set to
        ''' 0.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true) _
                        AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            ' This shared field is separate from the read/write base's, because each Private
            ' Shared field belongs to its own class.
            Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
            Return true
        End Function
    End Class

    ''' <summary>
    ''' Intermediate read/write level with no variables of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(False)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions_TypedDataContext0

        ''' <summary>
        ''' Holds this level's copy of the offset before it is passed down to the base.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Always 0 once Validate has run, as this level adds no variables.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False keeps the base from computing an offset from its own count; only the most
            ' derived class works out the offset.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                ' Reached only if this class were the most derived one; in the shown chain the
                ' derived class passes False here.
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Shadows hides the base's shared helper of the same signature; all versions make the same
        ''' library call.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Shadows, not Overrides, so which version runs depends on the type the call is written
        ''' against; the derived class reaches this one through MyBase.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' Passes the same value down so that every level of the chain holds the same offset.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Runs only with validateLocationCount False when called from the derived class, so the
        ''' Count test is skipped and the given offset is kept.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true) _
                        AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            ' This level claims no locations, which is why it passes the offset through unchanged.
            Main_Expressions_TypedDataContext1.expectedLocationsCount = 0
            ' Passes False so the base does not check the count again.
            Return Main_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class

    ''' <summary>
    ''' Intermediate read-only level with no variables of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(False)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions_TypedDataContext0_ForReadOnly

        ''' <summary>
        ''' Read-only counterpart of the intermediate offset field.
        ''' </summary>
        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False again defers the offset to the most derived read-only class.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the value, then forwards it to the read-only base.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Same pass-through rule as the read/write intermediate level.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true) _
                        AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 0
            ' Continues the chain with False and the unchanged offset.
            Return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read/write context over the Sequence's variables (dataTableEntreeCSV, dataTableSortieCSV): the reference expressions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(False)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1

        ''' <summary>
        ''' Offset of dataTableEntreeCSV in the locations list; dataTableSortieCSV is at this offset
        ''' plus 1.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Set to 2 by Validate; the constructors read it, so Validate for this class must have run
        ''' before a context is built with computelocationsOffset True.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Used by the cached path in the first InvokeExpression overload, always with True.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' The base levels get False so that they do not compute a different offset from their
            ' own count of 0.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                ' Example: 5 locations and a count of 2 give an offset of 3, so dataTableEntreeCSV
                ' is index 3 and dataTableSortieCSV index 4.
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Same offset rule for an already-resolved list of locations.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' With no offset set, the properties would read indices 0 and 1; this constructor is used
        ''' only to build trees.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Read/write view of the first variable, which reference id 0 exposes as a location.
        ''' </summary>
        Protected Property dataTableEntreeCSV As System.Data.DataTable
            Get
                ' CType from Object fails with InvalidCastException if the stored value is not a
                ' DataTable; a stored Nothing comes back as Nothing.
                Return CType(Me.GetVariableValue((0 + Me.locationsOffset)), System.Data.DataTable)
            End Get
            Set
                ' Writes to the same index the getter reads, so a value assigned through id 0's
                ' location is seen by later reads.
                Me.SetVariableValue((0 + Me.locationsOffset), value)
            End Set
        End Property

        ''' <summary>
        ''' Second variable, one index past dataTableEntreeCSV.
        ''' </summary>
        Protected Property dataTableSortieCSV As System.Data.DataTable
            Get
                ' Index 1 + offset; with the example offset of 3 this reads entry 4.
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)), System.Data.DataTable)
            End Get
            Set
                Me.SetVariableValue((1 + Me.locationsOffset), value)
            End Set
        End Property

        ''' <summary>
        ''' Shadows the intermediate helper; the outer class calls it on this class for ids 0 and 6.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Sets this level's offset first, because its own properties read this level's private
        ''' field, not the base copies.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' Then pushes the same value down the chain.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Tree form of id 0: a parameterless lambda that reads the property.
        ''' </summary>
        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = (Function() dataTableEntreeCSV)
            ' RewriteExpressionTree from the base class processes the lambda, and its result is
            ' what the caller receives.
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        ''' <summary>
        ''' DebuggerHidden stops the debugger from stepping into this raw accessor; the ValueType
        ''' wrapper is what InvokeExpression calls.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr0Get() As System.Data.DataTable
            Return dataTableEntreeCSV
        End Function

        ''' <summary>
        ''' Getter delegate given to GetLocation for id 0.
        ''' </summary>
        Public Function ValueType___Expr0Get() As System.Data.DataTable
            ' The base class's GetValueTypeValues is called before the read, so the value returned
            ' comes after that refresh.
            Me.GetValueTypeValues
            Return Me.__Expr0Get
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr0Set(ByVal value As System.Data.DataTable)
            Me.dataTableEntreeCSV = value
        End Sub

        ''' <summary>
        ''' Setter delegate for id 0; the three steps run in a fixed order.
        ''' </summary>
        Public Sub ValueType___Expr0Set(ByVal value As System.Data.DataTable)
            Me.GetValueTypeValues
            Me.__Expr0Set(value)
            ' SetValueTypeValues comes last, after the assignment, so the value just set is
            ' included in it.
            Me.SetValueTypeValues
        End Sub

        ''' <summary>
        ''' Tree form of id 6, reading dataTableSortieCSV.
        ''' </summary>
        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = (Function() dataTableSortieCSV)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr6Get() As System.Data.DataTable
            Return dataTableSortieCSV
        End Function

        ''' <summary>
        ''' Getter delegate for id 6, with the same refresh before the read as id 0.
        ''' </summary>
        Public Function ValueType___Expr6Get() As System.Data.DataTable
            Me.GetValueTypeValues
            Return Me.__Expr6Get
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr6Set(ByVal value As System.Data.DataTable)
            Me.dataTableSortieCSV = value
        End Sub

        ''' <summary>
        ''' Setter delegate for id 6: refresh, assign, then SetValueTypeValues, the same order as id
        ''' 0.
        ''' </summary>
        Public Sub ValueType___Expr6Set(ByVal value As System.Data.DataTable)
            Me.GetValueTypeValues
            Me.__Expr6Set(value)
            Me.SetValueTypeValues
        End Sub

        ''' <summary>
        ''' The top of the read/write validation chain, and the only level that checks a variable's
        ''' name and type.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Fewer than two entries cannot hold both variables, so the check fails before any
            ' indexing.
            If ((validateLocationCount = true) _
                        AndAlso (locationReferences.Count < 2)) Then
                Return false
            End If
            ' A caller-supplied offset is used only when a derived level calls with
            ' validateLocationCount False.
            If (validateLocationCount = true) Then
                ' The variables are the last 2 entries of the list.
                offset = (locationReferences.Count - 2)
            End If
            ' Stored in the class, not the instance, so the constructors, which run later, can
            ' derive the offset from it.
            Main_Expressions_TypedDataContext2.expectedLocationsCount = 2
            ' The name must match and the type must be exactly DataTable; a subtype fails the Is
            ' test.
            If ((locationReferences((offset + 0)).Name <> "dataTableEntreeCSV")  _
                        OrElse (locationReferences((offset + 0)).Type IsNot GetType(System.Data.DataTable))) Then
                Return false
            End If
            ' The second variable must sit directly after the first; swapped entries fail here.
            If ((locationReferences((offset + 1)).Name <> "dataTableSortieCSV")  _
                        OrElse (locationReferences((offset + 1)).Type IsNot GetType(System.Data.DataTable))) Then
                Return false
            End If
            ' Continues down the chain with False, so the lower levels keep this offset and skip
            ' the Count test.
            Return Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-only context over the same variables: the value expressions. It never writes back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(False)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions_TypedDataContext1_ForReadOnly

        ''' <summary>
        ''' Offset for the read-only properties, set the same way as in the read/write class.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Set to 2 by this class's own Validate; the constructors rely on it as in the read/write
        ''' class.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Built for all nine value ids, through the cache in one overload and fresh in the other.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Getter only: this class exposes no way to write the variable.
        ''' </summary>
        Protected ReadOnly Property dataTableEntreeCSV As System.Data.DataTable
            Get
                ' Same index rule and cast as the read/write property.
                Return CType(Me.GetVariableValue((0 + Me.locationsOffset)), System.Data.DataTable)
            End Get
        End Property

        ''' <summary>
        ''' Reads the entry just after dataTableEntreeCSV.
        ''' </summary>
        Protected ReadOnly Property dataTableSortieCSV As System.Data.DataTable
            Get
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)), System.Data.DataTable)
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Same order as the read/write class: store this level's copy, then pass it down.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Tree form of id 1, whose lambda returns Object to match the type CanExecuteExpression
        ''' requires.
        ''' </summary>
        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = (Function() "Nombre de personnes dans 'entree.csv' : " + dataTableEntreeCSV.Rows.Count.ToString)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr1Get() As Object
            ' Example: a table with 12 rows gives "Nombre de personnes dans 'entree.csv' : 12",
            ' since both operands of + are strings.
            Return "Nombre de personnes dans 'entree.csv' : " + dataTableEntreeCSV.Rows.Count.ToString
        End Function

        ''' <summary>
        ''' Every value wrapper refreshes with GetValueTypeValues before calling its raw getter.
        ''' </summary>
        Public Function ValueType___Expr1Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr1Get
        End Function

        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = (Function() dataTableEntreeCSV)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr2Get() As System.Data.DataTable
            ' Returns the table object itself, the same one the property reads, with no copy made
            ' here.
            Return dataTableEntreeCSV
        End Function

        Public Function ValueType___Expr2Get() As System.Data.DataTable
            Me.GetValueTypeValues
            Return Me.__Expr2Get
        End Function

        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            ' Constant lambdas still pass through RewriteExpressionTree, like those that read
            ' variables.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = (Function() 0)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr3Get() As Integer
            ' The result does not depend on the context or its offset.
            Return 0
        End Function

        Public Function ValueType___Expr3Get() As Integer
            Me.GetValueTypeValues
            Return Me.__Expr3Get
        End Function

        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = (Function() 1)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr4Get() As Integer
            ' Constant 1, matched from the text "1" as id 4.
            Return 1
        End Function

        Public Function ValueType___Expr4Get() As Integer
            Me.GetValueTypeValues
            Return Me.__Expr4Get
        End Function

        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = (Function() 3)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr5Get() As Integer
            ' Constant 3, matched from the text "3" as id 5.
            Return 3
        End Function

        Public Function ValueType___Expr5Get() As Integer
            Me.GetValueTypeValues
            Return Me.__Expr5Get
        End Function

        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            ' Tree form of id 7; the index 3 is fixed in the lambda.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = (Function() dataTableEntreeCSV.Columns(3).ToString)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr7Get() As String
            ' Columns is zero-based, so 3 selects the fourth column, and ToString is called on
            ' that column object.
            Return dataTableEntreeCSV.Columns(3).ToString
        End Function

        Public Function ValueType___Expr7Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr7Get
        End Function

        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            ' Tree form of id 8, returning the one-letter string F.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = (Function() "F")
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr8Get() As String
            ' Matched from the quoted text, so the result is F without quotes.
            Return "F"
        End Function

        Public Function ValueType___Expr8Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr8Get
        End Function

        Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = (Function() dataTableSortieCSV)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr9Get() As System.Data.DataTable
            ' Value read of the second variable, with no location around it.
            Return dataTableSortieCSV
        End Function

        Public Function ValueType___Expr9Get() As System.Data.DataTable
            Me.GetValueTypeValues
            Return Me.__Expr9Get
        End Function

        Friend Function __Expr10GetTree() As System.Linq.Expressions.Expression
            ' Tree form of id 10, whose concatenation holds only constants and VbCrLf.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = (Function() "Le fichier CSV 'entree.csv' a été filtré" + VbCrLf + "dans le fichier 'sortie.csv' (genre F)")
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr10Get() As Object
            ' The result has two lines, split where VbCrLf is inserted.
            Return "Le fichier CSV 'entree.csv' a été filtré" + VbCrLf + "dans le fichier 'sortie.csv' (genre F)"
        End Function

        Public Function ValueType___Expr10Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr10Get
        End Function

        ''' <summary>
        ''' Same name and type checks as the read/write Validate; CanExecuteExpression calls this
        ''' one for every value id.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true) _
                        AndAlso (locationReferences.Count < 2)) Then
                Return false
            End If
            ' With validateLocationCount True any offset the caller gave is replaced; a list of
            ' exactly 2 entries gives offset 0.
            If (validateLocationCount = true) Then
                ' The variables are the last 2 entries of the list.
                offset = (locationReferences.Count - 2)
            End If
            ' Written on every call, including calls that go on to return False at the name checks
            ' below.
            Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 2
            ' A list whose last two entries have other names or types makes every value id fail to
            ' match.
            If ((locationReferences((offset + 0)).Name <> "dataTableEntreeCSV")  _
                        OrElse (locationReferences((offset + 0)).Type IsNot GetType(System.Data.DataTable))) Then
                Return false
            End If
            ' The entry after dataTableEntreeCSV must be dataTableSortieCSV of type DataTable.
            If ((locationReferences((offset + 1)).Name <> "dataTableSortieCSV")  _
                        OrElse (locationReferences((offset + 1)).Type IsNot GetType(System.Data.DataTable))) Then
                Return false
            End If
            ' Hands the same offset to the read-only intermediate level, with count checking off.
            Return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
End Class
End Namespace
