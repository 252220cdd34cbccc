' Evaluates the ten expressions of a Windows Workflow Foundation activity tree against the
' workflow variables repertoireSelectionne, tableauFichiers, affichageNomsFichiers and item. The
' runtime first calls CanExecuteExpression with an expression's text, result type, reference flag
' and visible location references, and gets back a numeric id when a nested data-context class's
' Validate accepts the trailing locations. InvokeExpression then dispatches on that id to a
' data-context instance whose properties read and write variables by index plus an offset counted
' from the end of the location list. The nested classes form two parallel inheritance chains: a
' read-write chain for reference expressions that hand back a settable location, and a ForReadOnly
' chain for value expressions. Each class's Validate stores its expected location count in a
' shared field that its constructors later read, so Validate has to run before a constructor is
' asked to compute the offset.
Imports System.Activities
Imports System.Activities.XamlIntegration
Imports System.CodeDom.Compiler

''' <summary>
''' One instance serves one root activity. ICompiledExpressionRoot is the contract through which the
''' workflow runtime matches expression text to an id, evaluates it, and asks for an expression
''' tree, so every id used in one method must mean the same expression in all the others.
''' </summary>
Public Class Main_Expressions
    Implements ICompiledExpressionRoot

    ''' <summary>
    ''' The activity these expressions belong to. It is passed to every cache lookup and every
    ''' GetLocation call, and the constructor guarantees it is not Nothing.
    ''' </summary>
    Private rootActivity As System.Activities.Activity
    ''' <summary>
    ''' Held as Object because it is only handed back to the base helpers. It is filled on the first
    ''' InvokeExpression call that carries an ActivityContext and reused by every later call on this
    ''' instance.
    ''' </summary>
    Private dataContextActivities As Object
    ''' <summary>
    ''' This class never reassigns it, so every call to the base helpers passes True.
    ''' </summary>
    Private forImplementation As Boolean = True

    ''' <summary>
    ''' Rejects Nothing right away so that a missing root fails here with a clear parameter name
    ''' rather than later inside a cache lookup or a location build.
    ''' </summary>
    Public Sub New(rootActivity As System.Activities.Activity)
        If rootActivity Is Nothing Then
            Throw New ArgumentNullException("rootActivity")
        End If

        Me.rootActivity = rootActivity
    End Sub

    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Public Function GetLanguage() As String Implements ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function

    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Public Function InvokeExpression(expressionId As Integer, locations As System.Collections.Generic.IList(Of LocationReference), activityContext As System.Activities.ActivityContext) As Object Implements ICompiledExpressionRoot.InvokeExpression
        ' Computed lazily because it needs the root activity's tree, which is only fully usable
        ' once execution starts; after the first call the stored value is reused without
        ' recomputation.
        If dataContextActivities Is Nothing Then
            dataContextActivities = Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(rootActivity, forImplementation)
        End If
        ' repertoireSelectionne
        If expressionId = 0 Then
            ' The cache array has five slots, one per data-context type this method uses: 0 for
            ' TypedDataContext2 (ids 0 and 2), 1 for TypedDataContext2_ForReadOnly (ids 1, 3, 6, 7
            ' and 9), 2 for TypedDataContext3_ForReadOnly (id 4), 3 for TypedDataContext3 (id 5)
            ' and 4 for TypedDataContext4_ForReadOnly (id 8). The count 5 passed here must match
            ' that layout.
            Dim currentDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            ' A slot is filled only when empty, so later calls that receive the same cache array
            ' reuse the instance and its already computed locations offset instead of building a
            ' new one.
            If currentDataContext(0) Is Nothing Then
                currentDataContext(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            ' DirectCast works only because each slot is only ever given one type; putting a
            ' different data-context type into slot 0 for a new id would make this cast throw
            ' InvalidCastException.
            Dim currentContext = DirectCast(currentDataContext(0), Main_Expressions_TypedDataContext2)
            ' Id 0 is a reference expression, so it returns a location built from the getter and
            ' setter pair rather than the current value; an activity that assigns to
            ' repertoireSelectionne writes through the setter delegate.
            Return currentContext.GetLocation(Of String)(AddressOf currentContext.ValueType___Expr0Get, AddressOf currentContext.ValueType___Expr0Set, expressionId, rootActivity, activityContext)
        End If
        ' If(repertoireSelectionne Is Nothing, New String() {}, Directory.GetFiles(repertoireSelectionne))
        If expressionId = 1 Then
            ' Value expressions use the ForReadOnly chain, whose properties have no setters, and
            ' that chain gets its own slot, so the read-only and read-write instances never
            ' overwrite each other.
            Dim currentDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If currentDataContext(1) Is Nothing Then
                currentDataContext(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim currentContext = DirectCast(currentDataContext(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            ' The folder listing runs now, on every evaluation, so exceptions from
            ' Directory.GetFiles propagate straight to the calling activity.
            Return currentContext.ValueType___Expr1Get()
        End If
        ' tableauFichiers
        If expressionId = 2 Then
            ' Ids 0 and 2 share slot 0, so both reference expressions use the same instance and
            ' the same offset.
            Dim currentDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If currentDataContext(0) Is Nothing Then
                currentDataContext(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim currentContext = DirectCast(currentDataContext(0), Main_Expressions_TypedDataContext2)
            ' Same pattern as id 0, but typed as a String() location so the whole array can be
            ' assigned to tableauFichiers in one step.
            Return currentContext.GetLocation(Of String())(AddressOf currentContext.ValueType___Expr2Get, AddressOf currentContext.ValueType___Expr2Set, expressionId, rootActivity, activityContext)
        End If
        ' tableauFichiers
        If expressionId = 3 Then
            ' Id 3 reads the same variable as id 2, but as a value for a consumer that wants
            ' IEnumerable.
            Dim currentDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If currentDataContext(1) Is Nothing Then
                currentDataContext(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim currentContext = DirectCast(currentDataContext(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            ' The array object is returned unchanged, only typed as IEnumerable; if
            ' tableauFichiers is still Nothing, Nothing is returned.
            Return currentContext.ValueType___Expr3Get()
        End If
        ' affichageNomsFichiers + item.ToString + System.Environment.NewLine
        If expressionId = 4 Then
            ' This expression needs item as well as the three outer variables, so it uses a
            ' four-variable data context held in its own slot 2.
            Dim currentDataContext = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If currentDataContext(2) Is Nothing Then
                currentDataContext(2) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            End If
            Dim currentContext = DirectCast(currentDataContext(2), Main_Expressions_TypedDataContext3_ForReadOnly)
            ' Builds the running text by appending item and a line break; see __Expr4Get for what
            ' happens when item is Nothing.
            Return currentContext.ValueType___Expr4Get()
        End If
        ' affichageNomsFichiers
        If expressionId = 5 Then
            ' Assigning affichageNomsFichiers needs a reference-capable context that also knows
            ' item, so TypedDataContext3 is used here in slot 3 instead of TypedDataContext2 in
            ' slot 0.
            Dim currentDataContext = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If currentDataContext(3) Is Nothing Then
                currentDataContext(3) = New Main_Expressions_TypedDataContext3(locations, activityContext, True)
            End If
            Dim currentContext = DirectCast(currentDataContext(3), Main_Expressions_TypedDataContext3)
            ' Returns a location over affichageNomsFichiers whose index is shifted by the
            ' four-variable offset of TypedDataContext3, not the three-variable one.
            Return currentContext.GetLocation(Of String)(AddressOf currentContext.ValueType___Expr5Get, AddressOf currentContext.ValueType___Expr5Set, expressionId, rootActivity, activityContext)
        End If
        ' "Liste des fichiers : " & affichageNomsFichiers
        If expressionId = 6 Then
            ' Id 6 shares the read-only instance in slot 1 with ids 1, 3, 7 and 9.
            Dim currentDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If currentDataContext(1) Is Nothing Then
                currentDataContext(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim currentContext = DirectCast(currentDataContext(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Returned as Object because CanExecuteExpression matches id 6 only for a requested
            ' type of System.Object.
            Return currentContext.ValueType___Expr6Get()
        End If
        ' tableauFichiers
        If expressionId = 7 Then
            Dim currentDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If currentDataContext(1) Is Nothing Then
                currentDataContext(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim currentContext = DirectCast(currentDataContext(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Same evaluation as id 3: the tableauFichiers array returned as IEnumerable.
            Return currentContext.ValueType___Expr7Get()
        End If
        ' item.ToString
        If expressionId = 8 Then
            ' Only id 8 uses slot 4. It needs item but not the read-write properties, so it uses
            ' the read-only four-variable context.
            Dim currentDataContext = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If currentDataContext(4) Is Nothing Then
                currentDataContext(4) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
            End If
            Dim currentContext = DirectCast(currentDataContext(4), Main_Expressions_TypedDataContext4_ForReadOnly)
            ' Returns item's own text; a Nothing item throws NullReferenceException here.
            Return currentContext.ValueType___Expr8Get()
        End If
        ' "Suppression des fichiers terminée"
        If expressionId = 9 Then
            Dim currentDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If currentDataContext(1) Is Nothing Then
                currentDataContext(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim currentContext = DirectCast(currentDataContext(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            ' A constant message, still routed through the data context so all ids share one
            ' dispatch shape.
            Return currentContext.ValueType___Expr9Get()
        End If
        ' An unknown id gives Nothing rather than an exception, so a caller that passes a wrong id
        ' gets an empty result.
        Return Nothing
    End Function

    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Public Function InvokeExpression(expressionId As Integer, locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements ICompiledExpressionRoot.InvokeExpression
        ' repertoireSelectionne
        If expressionId = 0 Then
            ' This overload has no ActivityContext and no cache: it builds a new data context on
            ' every call. With True, the offset is locations.Count minus the expected count stored
            ' by the last TypedDataContext2.Validate; if no Validate has run yet, that count is
            ' still 0.
            Dim currentContext = New Main_Expressions_TypedDataContext2(locations, True)
            ' The two-argument GetLocation builds the settable location from the getter and setter
            ' alone, without the id, root or context used by the cached overload.
            Return currentContext.GetLocation(Of String)(AddressOf currentContext.ValueType___Expr0Get, AddressOf currentContext.ValueType___Expr0Set)
        End If
        ' If(repertoireSelectionne Is Nothing, New String() {}, Directory.GetFiles(repertoireSelectionne))
        If expressionId = 1 Then
            ' Example: with three locations and an expected count of 3, the offset is 0, so
            ' repertoireSelectionne is read from index 0 before the directory is listed.
            Dim currentContext = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return currentContext.ValueType___Expr1Get()
        End If
        ' tableauFichiers
        If expressionId = 2 Then
            Dim currentContext = New Main_Expressions_TypedDataContext2(locations, True)
            Return currentContext.GetLocation(Of String())(AddressOf currentContext.ValueType___Expr2Get, AddressOf currentContext.ValueType___Expr2Set)
        End If
        ' tableauFichiers
        If expressionId = 3 Then
            Dim currentContext = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return currentContext.ValueType___Expr3Get()
        End If
        ' affichageNomsFichiers + item.ToString + System.Environment.NewLine
        If expressionId = 4 Then
            ' Needs the four-variable context; with four locations the offset is 4 minus 4, so
            ' item is read from index 3.
            Dim currentContext = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            Return currentContext.ValueType___Expr4Get()
        End If
        ' affichageNomsFichiers
        If expressionId = 5 Then
            Dim currentContext = New Main_Expressions_TypedDataContext3(locations, True)
            ' Returns a location over affichageNomsFichiers from a fresh TypedDataContext3,
            ' mirroring id 5 in the cached overload.
            Return currentContext.GetLocation(Of String)(AddressOf currentContext.ValueType___Expr5Get, AddressOf currentContext.ValueType___Expr5Set)
        End If
        ' "Liste des fichiers : " & affichageNomsFichiers
        If expressionId = 6 Then
            Dim currentContext = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return currentContext.ValueType___Expr6Get()
        End If
        ' tableauFichiers
        If expressionId = 7 Then
            Dim currentContext = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return currentContext.ValueType___Expr7Get()
        End If
        ' item.ToString
        If expressionId = 8 Then
            ' Read-only four-variable context, as in the cached overload for id 8.
            Dim currentContext = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, True)
            Return currentContext.ValueType___Expr8Get()
        End If
        ' "Suppression des fichiers terminée"
        If expressionId = 9 Then
            Dim currentContext = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return currentContext.ValueType___Expr9Get()
        End If
        ' Unknown ids give Nothing, as in the cached overload.
        Return Nothing
    End Function

    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Public Function CanExecuteExpression(type As System.Type, expressionText As String, isReference As Boolean, locations As System.Collections.Generic.IList(Of LocationReference), ByRef expressionId As Integer) As Boolean Implements ICompiledExpressionRoot.CanExecuteExpression
        ' repertoireSelectionne
        If isReference AndAlso type Is GetType(System.String) AndAlso expressionText = "repertoireSelectionne" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            ' The id written to the ByRef parameter is the one InvokeExpression and
            ' GetExpressionTreeForExpression later dispatch on; all three methods must keep it
            ' consistent.
            expressionId = 0
            Return True
        End If
        ' If(repertoireSelectionne Is Nothing, New String() {}, Directory.GetFiles(repertoireSelectionne))
        If Not isReference AndAlso type Is GetType(System.String()) AndAlso expressionText = "If(repertoireSelectionne Is Nothing, New String() {}, Directory.GetFiles(repertoireSelectionne))" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 1
            Return True
        End If
        ' tableauFichiers
        If isReference AndAlso type Is GetType(System.String()) AndAlso expressionText = "tableauFichiers" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            expressionId = 2
            Return True
        End If
        ' tableauFichiers
        If Not isReference AndAlso type Is GetType(System.Collections.IEnumerable) AndAlso expressionText = "tableauFichiers" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 3
            Return True
        End If
        ' affichageNomsFichiers + item.ToString + System.Environment.NewLine
        If Not isReference AndAlso type Is GetType(System.String) AndAlso expressionText = "affichageNomsFichiers + item.ToString + System.Environment.NewLine" AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 4
            Return True
        End If
        ' affichageNomsFichiers
        If isReference AndAlso type Is GetType(System.String) AndAlso expressionText = "affichageNomsFichiers" AndAlso Main_Expressions_TypedDataContext3.Validate(locations, True, 0) Then
            expressionId = 5
            Return True
        End If
        ' "Liste des fichiers : " & affichageNomsFichiers
        If Not isReference AndAlso type Is GetType(System.Object) AndAlso expressionText = """Liste des fichiers : "" & affichageNomsFichiers" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 6
            Return True
        End If
        ' tableauFichiers
        If Not isReference AndAlso type Is GetType(System.Collections.IEnumerable) AndAlso expressionText = "tableauFichiers" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 7
            Return True
        End If
        ' item.ToString
        If Not isReference AndAlso type Is GetType(System.String) AndAlso expressionText = "item.ToString" AndAlso Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 8
            Return True
        End If
        ' "Suppression des fichiers terminée"
        If Not isReference AndAlso type Is GetType(System.Object) AndAlso expressionText = """Suppression des fichiers terminée""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 9
            Return True
        End If
        ' No match leaves -1 in the ByRef id and returns False.
        expressionId = -1
        Return False
    End Function

    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Public Function GetRequiredLocations(expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements ICompiledExpressionRoot.GetRequiredLocations
        ' Returns a new empty list for every id, including ids that do not exist.
        Return New System.Collections.Generic.List(Of String)
    End Function

    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Public Function GetExpressionTreeForExpression(expressionId As Integer, locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' repertoireSelectionne
        If expressionId = 0 Then
            ' The one-argument constructor sets no locations offset; the lambda's property
            ' accesses are handed to the base RewriteExpressionTree, which works on the location
            ' references rather than on runtime values.
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr0GetTree()
        End If
        ' If(repertoireSelectionne Is Nothing, New String() {}, Directory.GetFiles(repertoireSelectionne))
        If expressionId = 1 Then
            ' The tree mirrors __Expr1Get, including the fully qualified System.IO.Directory call.
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr1GetTree()
        End If
        ' tableauFichiers
        If expressionId = 2 Then
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr2GetTree()
        End If
        ' tableauFichiers
        If expressionId = 3 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr3GetTree()
        End If
        ' affichageNomsFichiers + item.ToString + System.Environment.NewLine
        If expressionId = 4 Then
            ' Tree for the concatenation used by id 4, built on the four-variable read-only
            ' context.
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr4GetTree()
        End If
        ' affichageNomsFichiers
        If expressionId = 5 Then
            Return New Main_Expressions_TypedDataContext3(locationReferences).__Expr5GetTree()
        End If
        ' "Liste des fichiers : " & affichageNomsFichiers
        If expressionId = 6 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr6GetTree()
        End If
        ' tableauFichiers
        If expressionId = 7 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr7GetTree()
        End If
        ' item.ToString
        If expressionId = 8 Then
            ' Tree for item.ToString(), built on the four-variable read-only context.
            Return New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr8GetTree()
        End If
        ' "Suppression des fichiers terminée"
        If expressionId = 9 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr9GetTree()
        End If
        ' Unknown ids give Nothing instead of a tree.
        Return Nothing
    End Function

    ''' <summary>
    ''' Root of the read-write chain. It declares no variables, so its expected location count is 0
    ''' and its Validate accepts any list; every deeper class ends its constructor and
    ''' SetLocationsOffset calls here.
    ''' </summary>
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class Main_Expressions_TypedDataContext0
        Inherits CompiledDataContext

        ''' <summary>
        ''' Private to this class, so each class in the chain holds its own copy; SetLocationsOffset
        ''' in the derived classes pushes the same value down to every level.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Shared across all instances of this class and written by Validate; constructors read it
        ''' to compute the offset.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Derived classes call this with False, so the offset is computed once, by the most
        ''' derived constructor, and then pushed down through SetLocationsOffset.
        ''' </summary>
        Public Sub New(locations As System.Collections.Generic.IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                ' The offset is how many locations precede this class's variables; here it equals
                ' the whole count, since the class expects 0.
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Location-based form used by the uncached InvokeExpression; the offset rule is the same.
        ''' </summary>
        Public Sub New(locations As System.Collections.Generic.IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Used only to build expression trees; no offset is set, so it stays 0.
        ''' </summary>
        Public Sub New(locationReferences As System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Thin wrapper so the outer class can reach the base shared method through a nested type.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As System.Activities.Activity, forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' Returns the per-activity cache array described in InvokeExpression;
        ''' compiledDataContextCount sets how many slots it has.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' End of the SetLocationsOffset chain: it stores the value and goes no further.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' Sets the expected count to 0 and accepts; deeper Validate methods call this with False,
        ''' so it never rechecks their count.
        ''' </summary>
        Public Shared Function Validate(locationReferences As System.Collections.Generic.IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 0 Then
                Return False
            End If
            expectedLocationsCount = 0
            Return True
        End Function
    End Class

    ''' <summary>
    ''' Read-only twin of TypedDataContext0, the root of the chain used for value expressions; it
    ''' behaves the same way.
    ''' </summary>
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits CompiledDataContext

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(locations As System.Collections.Generic.IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                ' Only reached with True if this class is constructed directly; derived read-only
                ' classes pass False.
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As System.Collections.Generic.IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locationReferences As System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As System.Activities.Activity, forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' Root check of the read-only chain: it resets its expected count to 0 and accepts.
        ''' </summary>
        Public Shared Function Validate(locationReferences As System.Collections.Generic.IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 0 Then
                Return False
            End If
            expectedLocationsCount = 0
            Return True
        End Function
    End Class

    ''' <summary>
    ''' Intermediate level with no variables of its own; it keeps the chain shape and forwards
    ''' offsets and validation to TypedDataContext0.
    ''' </summary>
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions_TypedDataContext0

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(locations As System.Collections.Generic.IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
            ' False stops the base constructor from computing its own offset; this level computes
            ' it, and its SetLocationsOffset hands the value down.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As System.Collections.Generic.IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locationReferences As System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Declared Shadows rather than Overrides, so each level has its own method; this one
        ''' stores the value and calls the parent's, which keeps every level's private
        ''' locationsOffset equal.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        ''' <summary>
        ''' Adds no variable checks; it resets its own count to 0 and delegates to TypedDataContext0
        ''' with the caller's offset.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As System.Collections.Generic.IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 0 Then
                Return False
            End If
            expectedLocationsCount = 0
            Return Main_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-only counterpart of TypedDataContext1, likewise adding no variables.
    ''' </summary>
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions_TypedDataContext0_ForReadOnly

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(locations As System.Collections.Generic.IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As System.Collections.Generic.IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locationReferences As System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the offset at this level and passes it down, as in the read-write chain.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        ''' <summary>
        ''' Resets this level's count and delegates to the read-only root with the same offset.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As System.Collections.Generic.IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 0 Then
                Return False
            End If
            expectedLocationsCount = 0
            Return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-write context for the three outer variables, at indexes offset+0, offset+1 and
    ''' offset+2. Ids 0 and 2 use it directly, and TypedDataContext3 and TypedDataContext4 build on
    ''' it.
    ''' </summary>
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(locations As System.Collections.Generic.IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
            ' Passes False so only this constructor computes the offset from this class's expected
            ' count of 3.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                ' Example: five locations and an expected count of 3 give offset 2, so
                ' repertoireSelectionne, tableauFichiers and affichageNomsFichiers map to indexes
                ' 2, 3 and 4.
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As System.Collections.Generic.IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locationReferences As System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected Property repertoireSelectionne As String
            Get
                ' CStr turns Nothing into Nothing, so an unset variable reads as Nothing, which
                ' __Expr1Get treats as no folder.
                Return CStr(MyBase.GetVariableValue(0 + locationsOffset))
            End Get
            Set(value As String)
                MyBase.SetVariableValue(0 + locationsOffset, value)
            End Set
        End Property

        Protected Property tableauFichiers As String()
            Get
                ' DirectCast requires the stored value to be exactly a String array or Nothing;
                ' any other type throws InvalidCastException.
                Return DirectCast(MyBase.GetVariableValue(1 + locationsOffset), String())
            End Get
            Set(value As String())
                MyBase.SetVariableValue(1 + locationsOffset, value)
            End Set
        End Property

        Protected Property affichageNomsFichiers As String
            Get
                ' Index 2 plus offset; shared by the read-write contexts of ids 0, 2 and 5.
                Return CStr(MyBase.GetVariableValue(2 + locationsOffset))
            End Get
            Set(value As String)
                MyBase.SetVariableValue(2 + locationsOffset, value)
            End Set
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Sets this level's offset first, then passes it up the chain so the inherited properties
        ''' use the same index base.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        ''' <summary>
        ''' Builds the lambda as a LINQ expression tree instead of running it; the base rewrite then
        ''' maps the property access onto the location references.
        ''' </summary>
        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of Func(Of String)) = Function() repertoireSelectionne
            Return MyBase.RewriteExpressionTree(tree)
        End Function

        ''' <summary>
        ''' DebuggerHidden keeps the debugger from stepping into this one-line accessor.
        ''' </summary>
        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr0Get() As String
            Return repertoireSelectionne
        End Function

        ''' <summary>
        ''' Calls the base GetValueTypeValues before reading, as each ValueType wrapper here does;
        ''' InvokeExpression uses these wrappers, not the bare accessors.
        ''' </summary>
        Public Function ValueType___Expr0Get() As String
            GetValueTypeValues()
            Return __Expr0Get()
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Sub __Expr0Set(value As String)
            repertoireSelectionne = value
        End Sub

        ''' <summary>
        ''' Order matters: fetch the values, assign through the property, then call
        ''' SetValueTypeValues so the base class writes the change back.
        ''' </summary>
        Public Sub ValueType___Expr0Set(value As String)
            GetValueTypeValues()
            __Expr0Set(value)
            SetValueTypeValues()
        End Sub

        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            ' Tree form of the tableauFichiers reference used by id 2.
            Dim tree As System.Linq.Expressions.Expression(Of Func(Of String())) = Function() tableauFichiers
            Return MyBase.RewriteExpressionTree(tree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr2Get() As String()
            Return tableauFichiers
        End Function

        Public Function ValueType___Expr2Get() As String()
            GetValueTypeValues()
            Return __Expr2Get()
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Sub __Expr2Set(value As String())
            tableauFichiers = value
        End Sub

        ''' <summary>
        ''' Same get, assign, write-back order as ValueType___Expr0Set, for the whole array.
        ''' </summary>
        Public Sub ValueType___Expr2Set(value As String())
            GetValueTypeValues()
            __Expr2Set(value)
            SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Checks that the last three location references are the three variables, by name and
        ''' exact type, before an id is granted.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As System.Collections.Generic.IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            ' Fewer than three references fails early, so the indexing below cannot go out of
            ' range when the count is checked.
            If validateLocationCount AndAlso locationReferences.Count < 3 Then
                Return False
            End If
            If validateLocationCount Then
                ' Counting from the end: with five references the offset is 2, so indexes 2, 3 and
                ' 4 are checked. Earlier references are ignored, so any number of them is
                ' accepted.
                offset = locationReferences.Count - 3
            End If
            ' Stored for the constructors, which later compute the same offset from the count.
            expectedLocationsCount = 3
            ' Name comparison is exact and the type test is by identity, so a variable declared as
            ' Object instead of String fails the check.
            If locationReferences(offset + 0).Name <> "repertoireSelectionne" OrElse locationReferences(offset + 0).Type IsNot GetType(String) Then
                Return False
            End If
            If locationReferences(offset + 1).Name <> "tableauFichiers" OrElse locationReferences(offset + 1).Type IsNot GetType(String()) Then
                Return False
            End If
            If locationReferences(offset + 2).Name <> "affichageNomsFichiers" OrElse locationReferences(offset + 2).Type IsNot GetType(String) Then
                Return False
            End If
            ' Passes False so the parent checks at the same offset without recounting; the chain
            ' ends in the root, which accepts.
            Return Main_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-only twin of TypedDataContext2 with the same three-variable layout; it serves ids 1, 3,
    ''' 6, 7 and 9, all value expressions.
    ''' </summary>
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions_TypedDataContext1_ForReadOnly

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(locations As System.Collections.Generic.IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As System.Collections.Generic.IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locationReferences As System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Read-only properties: value expressions can read the variables here but never assign
        ''' them.
        ''' </summary>
        Protected ReadOnly Property repertoireSelectionne As String
            Get
                Return CStr(MyBase.GetVariableValue(0 + locationsOffset))
            End Get
        End Property

        Protected ReadOnly Property tableauFichiers As String()
            Get
                Return DirectCast(MyBase.GetVariableValue(1 + locationsOffset), String())
            End Get
        End Property

        Protected ReadOnly Property affichageNomsFichiers As String
            Get
                Return CStr(MyBase.GetVariableValue(2 + locationsOffset))
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Same downward offset propagation as the read-write chain.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        ''' <summary>
        ''' Tree for id 1, mirroring __Expr1Get.
        ''' </summary>
        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of Func(Of String())) = Function() If(repertoireSelectionne Is Nothing, New String() {}, System.IO.Directory.GetFiles(repertoireSelectionne))
            Return MyBase.RewriteExpressionTree(tree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr1Get() As String()
            ' Nothing (a cancelled dialog) gives an empty array. Directory.GetFiles throws
            ' ArgumentException for an empty or blank path, and DirectoryNotFoundException when the
            ' folder does not exist. It returns full paths for files in that folder only, not in
            ' subfolders, in no guaranteed order. An empty folder gives an empty array.
            Return If(repertoireSelectionne Is Nothing, New String() {}, System.IO.Directory.GetFiles(repertoireSelectionne))
        End Function

        ''' <summary>
        ''' Wrapper used by both InvokeExpression overloads for id 1.
        ''' </summary>
        Public Function ValueType___Expr1Get() As String()
            GetValueTypeValues()
            Return __Expr1Get()
        End Function

        ''' <summary>
        ''' Tree for id 3, typed IEnumerable.
        ''' </summary>
        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of Func(Of System.Collections.IEnumerable)) = Function() tableauFichiers
            Return MyBase.RewriteExpressionTree(tree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr3Get() As System.Collections.IEnumerable
            Return tableauFichiers
        End Function

        ''' <summary>
        ''' Returns the array itself typed as IEnumerable; Nothing passes through as Nothing.
        ''' </summary>
        Public Function ValueType___Expr3Get() As System.Collections.IEnumerable
            GetValueTypeValues()
            Return __Expr3Get()
        End Function

        ''' <summary>
        ''' Tree for id 6's concatenation, typed Object.
        ''' </summary>
        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of Func(Of Object)) = Function() "Liste des fichiers : " & affichageNomsFichiers
            Return MyBase.RewriteExpressionTree(tree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr6Get() As Object
            ' VB's & treats a Nothing string as empty, so before any file names are added the
            ' result is "Liste des fichiers : " alone; with affichageNomsFichiers "a" it is "Liste
            ' des fichiers : a".
            Return "Liste des fichiers : " & affichageNomsFichiers
        End Function

        Public Function ValueType___Expr6Get() As Object
            GetValueTypeValues()
            Return __Expr6Get()
        End Function

        ''' <summary>
        ''' Tree for id 7, identical in shape to id 3's.
        ''' </summary>
        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of Func(Of System.Collections.IEnumerable)) = Function() tableauFichiers
            Return MyBase.RewriteExpressionTree(tree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr7Get() As System.Collections.IEnumerable
            Return tableauFichiers
        End Function

        Public Function ValueType___Expr7Get() As System.Collections.IEnumerable
            GetValueTypeValues()
            Return __Expr7Get()
        End Function

        ''' <summary>
        ''' Tree for the constant id 9 message.
        ''' </summary>
        Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of Func(Of Object)) = Function() "Suppression des fichiers terminée"
            Return MyBase.RewriteExpressionTree(tree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr9Get() As Object
            ' Returns the literal; no variable is read.
            Return "Suppression des fichiers terminée"
        End Function

        Public Function ValueType___Expr9Get() As Object
            GetValueTypeValues()
            Return __Expr9Get()
        End Function

        ''' <summary>
        ''' Same trailing three-variable check as TypedDataContext2.Validate, run on the read-only
        ''' chain and storing 3 in this class's own shared count.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As System.Collections.Generic.IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 3 Then
                Return False
            End If
            If validateLocationCount Then
                offset = locationReferences.Count - 3
            End If
            expectedLocationsCount = 3
            If locationReferences(offset + 0).Name <> "repertoireSelectionne" OrElse locationReferences(offset + 0).Type IsNot GetType(String) Then
                Return False
            End If
            If locationReferences(offset + 1).Name <> "tableauFichiers" OrElse locationReferences(offset + 1).Type IsNot GetType(String()) Then
                Return False
            End If
            If locationReferences(offset + 2).Name <> "affichageNomsFichiers" OrElse locationReferences(offset + 2).Type IsNot GetType(String) Then
                Return False
            End If
            ' Continues with the read-only parent at the same offset, which adds no checks.
            Return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-write context for four variables, item at offset+3 after the three inherited ones; id 5
    ''' uses it to assign affichageNomsFichiers where item is in scope.
    ''' </summary>
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class Main_Expressions_TypedDataContext3
        Inherits Main_Expressions_TypedDataContext2

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(locations As System.Collections.Generic.IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
            ' With four locations the offset is 4 minus 4, or 0; the parent constructor is told
            ' not to compute its own, which would use 3 and shift every index by one.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As System.Collections.Generic.IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locationReferences As System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Untyped Object, matching the Object type that Validate requires for the item reference.
        ''' </summary>
        Protected Property item As Object
            Get
                Return MyBase.GetVariableValue(3 + locationsOffset)
            End Get
            Set(value As Object)
                MyBase.SetVariableValue(3 + locationsOffset, value)
            End Set
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Pushing the same offset down means the inherited affichageNomsFichiers reads index 2
        ''' plus this offset, consistent with item at 3 plus it.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        ''' <summary>
        ''' Tree for id 5, built on this four-variable context.
        ''' </summary>
        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of Func(Of String)) = Function() affichageNomsFichiers
            Return MyBase.RewriteExpressionTree(tree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr5Get() As String
            Return affichageNomsFichiers
        End Function

        Public Function ValueType___Expr5Get() As String
            GetValueTypeValues()
            Return __Expr5Get()
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Sub __Expr5Set(value As String)
            affichageNomsFichiers = value
        End Sub

        ''' <summary>
        ''' Same get, assign, write-back sequence as the three-variable setters.
        ''' </summary>
        Public Sub ValueType___Expr5Set(value As String)
            GetValueTypeValues()
            __Expr5Set(value)
            SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Requires four trailing references: item last, checked here, and the three outer
        ''' variables before it, checked by the parent.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As System.Collections.Generic.IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 4 Then
                Return False
            End If
            If validateLocationCount Then
                ' Example: six references give offset 2, so item is at index 5 and the outer
                ' variables at 2, 3 and 4.
                offset = locationReferences.Count - 4
            End If
            expectedLocationsCount = 4
            If locationReferences(offset + 3).Name <> "item" OrElse locationReferences(offset + 3).Type IsNot GetType(Object) Then
                Return False
            End If
            ' The parent's Validate receives this offset with False, so it checks indexes offset+0
            ' to offset+2 instead of recounting from the end with three; it also sets the parent's
            ' shared count to 3.
            Return Main_Expressions_TypedDataContext2.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-only four-variable context used by id 4 to build the file list text.
    ''' </summary>
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class Main_Expressions_TypedDataContext3_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(locations As System.Collections.Generic.IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As System.Collections.Generic.IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locationReferences As System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Read-only access to item at offset+3.
        ''' </summary>
        Protected ReadOnly Property item As Object
            Get
                Return MyBase.GetVariableValue(3 + locationsOffset)
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Shadows Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            ' Tree for id 4's concatenation.
            Dim tree As System.Linq.Expressions.Expression(Of Func(Of String)) = Function() affichageNomsFichiers + item.ToString() + System.Environment.NewLine
            Return MyBase.RewriteExpressionTree(tree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr4Get() As String
            ' With Strict semantics off or on, + on two Strings concatenates, and a Nothing
            ' affichageNomsFichiers counts as empty. Example: text "a" plus item "b" gives "a",
            ' "b" and a line break; a Nothing item throws NullReferenceException before anything
            ' is joined.
            Return affichageNomsFichiers + item.ToString() + System.Environment.NewLine
        End Function

        Public Function ValueType___Expr4Get() As String
            GetValueTypeValues()
            Return __Expr4Get()
        End Function

        ''' <summary>
        ''' Same four-variable check as TypedDataContext3.Validate, on the read-only chain.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As System.Collections.Generic.IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 4 Then
                Return False
            End If
            If validateLocationCount Then
                offset = locationReferences.Count - 4
            End If
            expectedLocationsCount = 4
            If locationReferences(offset + 3).Name <> "item" OrElse locationReferences(offset + 3).Type IsNot GetType(Object) Then
                Return False
            End If
            Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-write four-variable context with the same layout as TypedDataContext3: item at offset+3
    ''' above the three inherited variables.
    ''' </summary>
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class Main_Expressions_TypedDataContext4
        Inherits Main_Expressions_TypedDataContext2

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(locations As System.Collections.Generic.IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As System.Collections.Generic.IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locationReferences As System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Settable item at index 3 plus the offset.
        ''' </summary>
        Protected Property item As Object
            Get
                Return MyBase.GetVariableValue(3 + locationsOffset)
            End Get
            Set(value As Object)
                MyBase.SetVariableValue(3 + locationsOffset, value)
            End Set
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Same downward offset propagation as TypedDataContext3.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        ''' <summary>
        ''' Same four-variable check as TypedDataContext3.Validate, storing 4 in this class's own
        ''' shared count.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As System.Collections.Generic.IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 4 Then
                Return False
            End If
            If validateLocationCount Then
                offset = locationReferences.Count - 4
            End If
            expectedLocationsCount = 4
            If locationReferences(offset + 3).Name <> "item" OrElse locationReferences(offset + 3).Type IsNot GetType(Object) Then
                Return False
            End If
            Return Main_Expressions_TypedDataContext2.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-only four-variable context serving id 8, kept in cache slot 4.
    ''' </summary>
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class Main_Expressions_TypedDataContext4_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(locations As System.Collections.Generic.IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As System.Collections.Generic.IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locationReferences As System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected ReadOnly Property item As Object
            Get
                Return MyBase.GetVariableValue(3 + locationsOffset)
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Shadows Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            ' Tree for id 8.
            Dim tree As System.Linq.Expressions.Expression(Of Func(Of String)) = Function() item.ToString()
            Return MyBase.RewriteExpressionTree(tree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr8Get() As String
            ' Reads item through the offset and calls its ToString; a Nothing item throws
            ' NullReferenceException.
            Return item.ToString()
        End Function

        Public Function ValueType___Expr8Get() As String
            GetValueTypeValues()
            Return __Expr8Get()
        End Function

        ''' <summary>
        ''' Checks item at the last position and then the three outer variables through the
        ''' read-only parent, at the same offset.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As System.Collections.Generic.IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 4 Then
                Return False
            End If
            If validateLocationCount Then
                offset = locationReferences.Count - 4
            End If
            expectedLocationsCount = 4
            If locationReferences(offset + 3).Name <> "item" OrElse locationReferences(offset + 3).Type IsNot GetType(Object) Then
                Return False
            End If
            Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class

End Class
