' Supplies the workflow runtime with ready-built Visual Basic versions of seven expressions that
' read, write or combine the string members nomPersonne, prenomPersonne, agePersonne,
' genrePersonne and fichePersonne of GlobalVariablesNamespace.GlobalVariables. The runtime first
' calls CanExecuteExpression with an expression's text, result type and read/write kind to get an
' id from 0 to 6. It then passes that id to InvokeExpression to get a value or an assignable
' location, or to GetExpressionTreeForExpression to get a LINQ tree. Ids 0 to 3 and 5 are
' references served by Main_Expressions_TypedDataContext1, whose getter and setter pairs each
' touch one member. Ids 4 and 6 are read-only values built by
' Main_Expressions_TypedDataContext1_ForReadOnly. When an activity context is given, both context
' kinds are kept in one two-slot cache, and each derived context forwards the locations offset it
' computes to its base class.
Namespace FenviLix_Expressions
''' <summary>
''' Implements ICompiledExpressionRoot, the interface through which the activity runtime looks up
''' and runs these expressions without parsing their text. One instance is tied to one root
''' activity. The data context activities derived from that root are kept for the life of the
''' instance once they are first needed.
''' </summary>
Public Class Main_Expressions
   Implements System.Activities.XamlIntegration.ICompiledExpressionRoot

   ''' <summary>
   ''' Root activity used for every cached evaluation, both to find data context activities and to
   ''' reach the compiled-data-context cache. It is set once in the constructor and never replaced.
   ''' </summary>
   Private rootActivity As Global.System.Activities.Activity
   ''' <summary>
   ''' Stays Nothing until the first InvokeExpression call that has an ActivityContext, then holds
   ''' the root's data context activities so later calls skip that lookup.
   ''' </summary>
   Private dataContextActivities As Object
   ''' <summary>
   ''' Passed to both GetDataContextActivities and GetCompiledDataContextCache. It starts as True
   ''' and nothing in this class changes it, so both calls see the same flag.
   ''' </summary>
   Private forImplementation As Boolean = True

   ''' <summary>
   ''' Throws ArgumentNullException when rootActivity is Nothing, so later InvokeExpression calls
   ''' can hand it to the cache helpers without checking it again.
   ''' </summary>
   Public Sub New(rootActivity As Global.System.Activities.Activity)
      If (rootActivity Is Nothing) Then Throw New Global.System.ArgumentNullException("rootActivity")
      Me.rootActivity = rootActivity
   End Sub

   ''' <summary>
   ''' Reports VB as the language of every expression this root can execute.
   ''' </summary>
   <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(False), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>
   Public Function GetLanguage() As String Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
      Return "VB"
   End Function

   ''' <summary>
   ''' Evaluates the expression chosen earlier by CanExecuteExpression, reusing typed data contexts
   ''' cached for the given activityContext. Reference ids 0, 1, 2, 3 and 5 return the result of
   ''' GetLocation, built from a getter and a setter delegate, so the caller can both read and
   ''' assign the global member. Ids 4 and 6 return the computed value itself. Any other id yields
   ''' Nothing. For example, id 2 returns a location whose getter reads agePersonne and whose setter
   ''' writes it.
   ''' </summary>
   <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(False), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>
   Public Function InvokeExpression(expressionId As Integer, locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), activityContext As Global.System.Activities.ActivityContext) As Object Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
      ' Only the first call does this lookup; the result is kept in the field for all later calls.
      If (dataContextActivities Is Nothing) Then dataContextActivities = Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(rootActivity, forImplementation)
      If (expressionId = 0) Then
         ' A count of 2 asks for a cache array with two slots. Slot 0 holds the read/write
         ' Main_Expressions_TypedDataContext1 and slot 1 holds
         ' Main_Expressions_TypedDataContext1_ForReadOnly, so both context kinds for this activity
         ' context sit side by side.
         Dim cachedCompiledDataContexts = Main_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)
         ' Builds the read/write context only when slot 0 is empty, passing True so its
         ' constructor computes the locations offset. Later requests for ids 0 to 3 and 5 against
         ' the same cache reuse this object.
         If (cachedCompiledDataContexts(0) Is Nothing) Then cachedCompiledDataContexts(0) = New Main_Expressions_TypedDataContext1(locations, activityContext, True)
         ' The cache slot is typed as the base CompiledDataContext, so this cast restores access
         ' to the expression-specific getter and setter methods.
         Dim compiledDataContext = DirectCast(cachedCompiledDataContexts(0), Main_Expressions_TypedDataContext1)
         ' Binds the ValueType_ wrappers rather than the plain __Expr0 methods. Reads through the
         ' location therefore run GetValueTypeValues first, and writes also run SetValueTypeValues
         ' after nomPersonne is assigned.
         Return compiledDataContext.GetLocation(Of System.String)(New System.Func(Of System.String)(AddressOf compiledDataContext.ValueType___Expr0Get), New System.Action(Of System.String)(AddressOf compiledDataContext.ValueType___Expr0Set), expressionId, rootActivity, activityContext)
      ElseIf (expressionId = 1) Then
         Dim cachedCompiledDataContexts = Main_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)
         If (cachedCompiledDataContexts(0) Is Nothing) Then cachedCompiledDataContexts(0) = New Main_Expressions_TypedDataContext1(locations, activityContext, True)
         Dim compiledDataContext = DirectCast(cachedCompiledDataContexts(0), Main_Expressions_TypedDataContext1)
         Return compiledDataContext.GetLocation(Of System.String)(New System.Func(Of System.String)(AddressOf compiledDataContext.ValueType___Expr1Get), New System.Action(Of System.String)(AddressOf compiledDataContext.ValueType___Expr1Set), expressionId, rootActivity, activityContext)
      ElseIf (expressionId = 2) Then
         Dim cachedCompiledDataContexts = Main_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)
         If (cachedCompiledDataContexts(0) Is Nothing) Then cachedCompiledDataContexts(0) = New Main_Expressions_TypedDataContext1(locations, activityContext, True)
         Dim compiledDataContext = DirectCast(cachedCompiledDataContexts(0), Main_Expressions_TypedDataContext1)
         Return compiledDataContext.GetLocation(Of System.String)(New System.Func(Of System.String)(AddressOf compiledDataContext.ValueType___Expr2Get), New System.Action(Of System.String)(AddressOf compiledDataContext.ValueType___Expr2Set), expressionId, rootActivity, activityContext)
      ElseIf (expressionId = 3) Then
         Dim cachedCompiledDataContexts = Main_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)
         If (cachedCompiledDataContexts(0) Is Nothing) Then cachedCompiledDataContexts(0) = New Main_Expressions_TypedDataContext1(locations, activityContext, True)
         Dim compiledDataContext = DirectCast(cachedCompiledDataContexts(0), Main_Expressions_TypedDataContext1)
         Return compiledDataContext.GetLocation(Of System.String)(New System.Func(Of System.String)(AddressOf compiledDataContext.ValueType___Expr3Get), New System.Action(Of System.String)(AddressOf compiledDataContext.ValueType___Expr3Set), expressionId, rootActivity, activityContext)
      ElseIf (expressionId = 4) Then
         ' Read-only ids fetch the same two-slot cache but use slot 1, which keeps the read-only
         ' context apart from the read/write one in slot 0.
         Dim cachedCompiledDataContexts = Main_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)
         If (cachedCompiledDataContexts(1) Is Nothing) Then cachedCompiledDataContexts(1) = New Main_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
         ' Returns the composed string itself rather than a location, because id 4 is matched only
         ' as a value expression.
         Return (DirectCast(cachedCompiledDataContexts(1), Main_Expressions_TypedDataContext1_ForReadOnly)).ValueType___Expr4Get()
      ElseIf (expressionId = 5) Then
         Dim cachedCompiledDataContexts = Main_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)
         If (cachedCompiledDataContexts(0) Is Nothing) Then cachedCompiledDataContexts(0) = New Main_Expressions_TypedDataContext1(locations, activityContext, True)
         Dim compiledDataContext = DirectCast(cachedCompiledDataContexts(0), Main_Expressions_TypedDataContext1)
         Return compiledDataContext.GetLocation(Of System.String)(New System.Func(Of System.String)(AddressOf compiledDataContext.ValueType___Expr5Get), New System.Action(Of System.String)(AddressOf compiledDataContext.ValueType___Expr5Set), expressionId, rootActivity, activityContext)
      ElseIf (expressionId = 6) Then
         Dim cachedCompiledDataContexts = Main_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)
         If (cachedCompiledDataContexts(1) Is Nothing) Then cachedCompiledDataContexts(1) = New Main_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
         ' Returns the heading plus fichePersonne typed as Object, which matches the Object type
         ' CanExecuteExpression checks for id 6.
         Return (DirectCast(cachedCompiledDataContexts(1), Main_Expressions_TypedDataContext1_ForReadOnly)).ValueType___Expr6Get()
      Else
         ' An id outside 0 to 6 produces Nothing rather than an exception. CanExecuteExpression
         ' hands out -1 with False when nothing matches.
         Return Nothing
      End If
   End Function

   ''' <summary>
   ''' Overload for when only concrete Location objects are available and there is no activity
   ''' context. Every call builds a fresh data context from the locations list, so nothing is cached
   ''' between calls. Ids map to the same getters, setters and values as in the other overload, and
   ''' any other id yields Nothing.
   ''' </summary>
   <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(False), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>
   Public Function InvokeExpression(expressionId As Integer, locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location)) As Object Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
      If (expressionId = 0) Then
         ' True makes the constructor set the offset to locations.Count minus the expected count.
         ' With the expected count of 0 recorded by Validate, a list of 3 locations gives an
         ' offset of 3.
         Dim contextVariable As New Main_Expressions_TypedDataContext1(locations, True)
         ' This GetLocation overload takes only the two delegates, with no expression id, root
         ' activity or activity context.
         Return contextVariable.GetLocation(Of System.String)(New System.Func(Of System.String)(AddressOf contextVariable.ValueType___Expr0Get), New System.Action(Of System.String)(AddressOf contextVariable.ValueType___Expr0Set))
      ElseIf (expressionId = 1) Then
         Dim contextVariable As New Main_Expressions_TypedDataContext1(locations, True)
         Return contextVariable.GetLocation(Of System.String)(New System.Func(Of System.String)(AddressOf contextVariable.ValueType___Expr1Get), New System.Action(Of System.String)(AddressOf contextVariable.ValueType___Expr1Set))
      ElseIf (expressionId = 2) Then
         Dim contextVariable As New Main_Expressions_TypedDataContext1(locations, True)
         Return contextVariable.GetLocation(Of System.String)(New System.Func(Of System.String)(AddressOf contextVariable.ValueType___Expr2Get), New System.Action(Of System.String)(AddressOf contextVariable.ValueType___Expr2Set))
      ElseIf (expressionId = 3) Then
         Dim contextVariable As New Main_Expressions_TypedDataContext1(locations, True)
         Return contextVariable.GetLocation(Of System.String)(New System.Func(Of System.String)(AddressOf contextVariable.ValueType___Expr3Get), New System.Action(Of System.String)(AddressOf contextVariable.ValueType___Expr3Set))
      ElseIf (expressionId = 4) Then
         ' Builds a throwaway read-only context and returns the composed identity text directly.
         Return (New Main_Expressions_TypedDataContext1_ForReadOnly(locations, True)).ValueType___Expr4Get()
      ElseIf (expressionId = 5) Then
         Dim contextVariable As New Main_Expressions_TypedDataContext1(locations, True)
         Return contextVariable.GetLocation(Of System.String)(New System.Func(Of System.String)(AddressOf contextVariable.ValueType___Expr5Get), New System.Action(Of System.String)(AddressOf contextVariable.ValueType___Expr5Set))
      ElseIf (expressionId = 6) Then
         Return (New Main_Expressions_TypedDataContext1_ForReadOnly(locations, True)).ValueType___Expr6Get()
      Else
         Return Nothing
      End If
   End Function

   ''' <summary>
   ''' Maps an expression to the id used by InvokeExpression and GetExpressionTreeForExpression. The
   ''' expression is identified by its whole text, its result type and whether it is a reference
   ''' (assignable) or a value, and all three must agree. For example,
   ''' GlobalVariablesNamespace.GlobalVariables.agePersonne with isReference True and type String
   ''' gives id 2, but the same text with isReference False matches nothing. A match also runs the
   ''' context class's Validate, which records the expected location count.
   ''' </summary>
   <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(False), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>
   Public Function CanExecuteExpression(type As Global.System.Type, expressionText As String, isReference As Boolean, locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
      ' Ids 0 to 3 and 5 are references to a single String member. They are validated through
      ' Main_Expressions_TypedDataContext1 because that class holds their setters.
      If (isReference AndAlso type Is GetType(System.String) AndAlso expressionText = "GlobalVariablesNamespace.GlobalVariables.nomPersonne" AndAlso Main_Expressions_TypedDataContext1.Validate(locations, True, 0)) Then
         expressionId = 0
         Return True
      ElseIf (isReference AndAlso type Is GetType(System.String) AndAlso expressionText = "GlobalVariablesNamespace.GlobalVariables.prenomPersonne" AndAlso Main_Expressions_TypedDataContext1.Validate(locations, True, 0)) Then
         expressionId = 1
         Return True
      ElseIf (isReference AndAlso type Is GetType(System.String) AndAlso expressionText = "GlobalVariablesNamespace.GlobalVariables.agePersonne" AndAlso Main_Expressions_TypedDataContext1.Validate(locations, True, 0)) Then
         expressionId = 2
         Return True
      ElseIf (isReference AndAlso type Is GetType(System.String) AndAlso expressionText = "GlobalVariablesNamespace.GlobalVariables.genrePersonne" AndAlso Main_Expressions_TypedDataContext1.Validate(locations, True, 0)) Then
         expressionId = 3
         Return True
      ElseIf (Not isReference AndAlso type Is GetType(System.String) AndAlso expressionText = """Nom : "" + nomPersonne + VbCrLf + ""Prénom : "" + prenomPersonne + VbCrLf + ""Age : "" + GlobalVariablesNamespace.GlobalVariables.agePersonne + VbCrLf + ""Genre : "" + genrePersonne" AndAlso Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0)) Then
         expressionId = 4
         Return True
      ElseIf (isReference AndAlso type Is GetType(System.String) AndAlso expressionText = "GlobalVariablesNamespace.GlobalVariables.fichePersonne" AndAlso Main_Expressions_TypedDataContext1.Validate(locations, True, 0)) Then
         expressionId = 5
         Return True
      ElseIf (Not isReference AndAlso type Is GetType(System.Object) AndAlso expressionText = """Fiche d'identité : "" + VbCrLf + GlobalVariablesNamespace.GlobalVariables.fichePersonne" AndAlso Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0)) Then
         expressionId = 6
         Return True
      End If
      ' No entry matched. Writing -1 back through the ByRef parameter before returning False means
      ' the caller never keeps an id left over from an earlier call.
      expressionId = -1
      Return False
   End Function

   <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(False), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>
   Public Function CanExecuteExpression(expressionText As String, isReference As Boolean, locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean
      Throw New Global.System.NotImplementedException()
   End Function

   ''' <summary>
   ''' Returns a new empty list for every id. Each expression here reads or writes only shared
   ''' members of GlobalVariables, so none needs a workflow variable or argument location.
   ''' </summary>
   <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(False), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>
   Public Function GetRequiredLocations(expressionId As Integer) As Global.System.Collections.Generic.IList(Of System.String) Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
      Return New Global.System.Collections.Generic.List(Of System.String)()
   End Function

   ''' <summary>
   ''' Returns a LINQ expression tree for the given id, or Nothing for an unknown id. The read-only
   ''' context class supplies the trees for ids 4 and 6, and the read/write class supplies the rest.
   ''' </summary>
   <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(False), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>
   Public Function GetExpressionTreeForExpression(expressionId As Integer, locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference)) As Global.System.Linq.Expressions.Expression Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
      ' Each tree request builds a fresh context from locationReferences, with no offset and no
      ' caching, and the tree it returns has already passed through the base class's
      ' RewriteExpressionTree.
      If (expressionId = 0) Then
         Dim tree As Global.System.Linq.Expressions.Expression = New Main_Expressions_TypedDataContext1(locationReferences).__Expr0GetTree()
         Return tree
      ElseIf (expressionId = 1) Then
         Dim tree As Global.System.Linq.Expressions.Expression = New Main_Expressions_TypedDataContext1(locationReferences).__Expr1GetTree()
         Return tree
      ElseIf (expressionId = 2) Then
         Dim tree As Global.System.Linq.Expressions.Expression = New Main_Expressions_TypedDataContext1(locationReferences).__Expr2GetTree()
         Return tree
      ElseIf (expressionId = 3) Then
         Dim tree As Global.System.Linq.Expressions.Expression = New Main_Expressions_TypedDataContext1(locationReferences).__Expr3GetTree()
         Return tree
      ElseIf (expressionId = 4) Then
         Dim tree As Global.System.Linq.Expressions.Expression = New Main_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr4GetTree()
         Return tree
      ElseIf (expressionId = 5) Then
         Dim tree As Global.System.Linq.Expressions.Expression = New Main_Expressions_TypedDataContext1(locationReferences).__Expr5GetTree()
         Return tree
      ElseIf (expressionId = 6) Then
         Dim tree As Global.System.Linq.Expressions.Expression = New Main_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr6GetTree()
         Return tree
      Else
         Return Nothing
      End If
   End Function

   ''' <summary>
   ''' Base of the read/write context: a CompiledDataContext that stores the locations offset and
   ''' offers shared helpers for the data context activities and the compiled-data-context cache. It
   ''' holds no expressions of its own.
   ''' </summary>
   <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(False), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>
   Private Class Main_Expressions_TypedDataContext0
      Inherits Global.System.Activities.XamlIntegration.CompiledDataContext

      ''' <summary>
      ''' Shared by all instances of this class and set by Validate. The constructors subtract it
      ''' from the locations count to get the offset.
      ''' </summary>
      Private Shared expectedLocationsCount As System.Int32

      Private Dim locationsOffset As System.Int32

      ''' <summary>
      ''' Given True, sets the offset to locations.Count minus expectedLocationsCount. Derived
      ''' classes pass False, so the offset is set once by the derived constructor and then
      ''' forwarded down.
      ''' </summary>
      Public Sub New(locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), activityContext As Global.System.Activities.ActivityContext, computelocationsOffset As System.Boolean)
         MyBase.New(locations, activityContext)
         If (computelocationsOffset) Then SetLocationsOffset(locations.Count - expectedLocationsCount)
      End Sub

      Public Sub New(locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), computelocationsOffset As System.Boolean)
         MyBase.New(locations)
         If (computelocationsOffset) Then SetLocationsOffset(locations.Count - expectedLocationsCount)
      End Sub

      ''' <summary>
      ''' Used when building expression trees, where no offset is computed.
      ''' </summary>
      Public Sub New(locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
         MyBase.New(locationReferences)
      End Sub

      ''' <summary>
      ''' Lets callers reach CompiledDataContext.GetDataContextActivities through this class name.
      ''' </summary>
      Friend Overloads Shared Function GetDataContextActivitiesHelper(compiledRoot As Global.System.Activities.Activity, forImplementation As Global.System.Boolean) As Global.System.Object
         Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
      End Function

      ''' <summary>
      ''' Returns the cache of data contexts for activityContext with room for
      ''' compiledDataContextCount entries. The caller fills empty slots itself.
      ''' </summary>
      Friend Overloads Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Global.System.Object, activityContext As Global.System.Activities.ActivityContext, compiledRoot As Global.System.Activities.Activity, forImplementation As Global.System.Boolean, compiledDataContextCount As Global.System.Int32) As Global.System.Activities.XamlIntegration.CompiledDataContext()
         Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
      End Function

      ''' <summary>
      ''' Stores the offset at this level. Derived classes call it from their own
      ''' SetLocationsOffset, so each level of the hierarchy ends up holding the same value.
      ''' </summary>
      Overloads Public Overridable Sub SetLocationsOffset(locationsOffsetValue As System.Int32)
         locationsOffset = locationsOffsetValue
      End Sub

      ' validate the locations count
      Public Overloads Shared Function Validate(locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), validateLocationCount As System.Boolean, offset As System.Int32) As System.Boolean
         ' Records 0 as the number of locations this context expects and accepts the list. The
         ' offset computed later therefore equals the full count of locations passed to the
         ' constructor.
         If (validateLocationCount AndAlso locationReferences.Count < 0) Then Return False
         expectedLocationsCount = 0
         Return True
      End Function
   End Class

   ''' <summary>
   ''' Base of the read-only context, with the same members as Main_Expressions_TypedDataContext0.
   ''' As a separate class it keeps its own shared expectedLocationsCount.
   ''' </summary>
   <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(False), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>
   Private Class Main_Expressions_TypedDataContext0_ForReadOnly
      Inherits Global.System.Activities.XamlIntegration.CompiledDataContext

      ''' <summary>
      ''' Separate from the read/write base's shared count, so Validate on one hierarchy does not
      ''' touch the other's offset arithmetic.
      ''' </summary>
      Private Shared expectedLocationsCount As System.Int32

      Private Dim locationsOffset As System.Int32

      Public Sub New(locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), activityContext As Global.System.Activities.ActivityContext, computelocationsOffset As System.Boolean)
         MyBase.New(locations, activityContext)
         If (computelocationsOffset) Then SetLocationsOffset(locations.Count - expectedLocationsCount)
      End Sub

      Public Sub New(locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), computelocationsOffset As System.Boolean)
         MyBase.New(locations)
         If (computelocationsOffset) Then SetLocationsOffset(locations.Count - expectedLocationsCount)
      End Sub

      Public Sub New(locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
         MyBase.New(locationReferences)
      End Sub

      Friend Overloads Shared Function GetDataContextActivitiesHelper(compiledRoot As Global.System.Activities.Activity, forImplementation As Global.System.Boolean) As Global.System.Object
         Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
      End Function

      Friend Overloads Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Global.System.Object, activityContext As Global.System.Activities.ActivityContext, compiledRoot As Global.System.Activities.Activity, forImplementation As Global.System.Boolean, compiledDataContextCount As Global.System.Int32) As Global.System.Activities.XamlIntegration.CompiledDataContext()
         Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
      End Function

      Overloads Public Overridable Sub SetLocationsOffset(locationsOffsetValue As System.Int32)
         locationsOffset = locationsOffsetValue
      End Sub

      ' validate the locations count
      Public Overloads Shared Function Validate(locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), validateLocationCount As System.Boolean, offset As System.Int32) As System.Boolean
         If (validateLocationCount AndAlso locationReferences.Count < 0) Then Return False
         expectedLocationsCount = 0
         Return True
      End Function
   End Class

   ''' <summary>
   ''' Read/write context for the five reference expressions, ids 0, 1, 2, 3 and 5. For each it has
   ''' a tree builder, a plain getter and setter for one GlobalVariables member, and ValueType_
   ''' wrappers that surround those calls with the base class's value-type steps. InvokeExpression
   ''' binds the wrappers, not the plain methods, into locations.
   ''' </summary>
   <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(False), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>
   Private Class Main_Expressions_TypedDataContext1
      Inherits Main_Expressions_TypedDataContext0

      ''' <summary>
      ''' Despite the shared name, this count is distinct from the one in
      ''' Main_Expressions_TypedDataContext0. This class's constructors read this one.
      ''' </summary>
      Private Shared expectedLocationsCount As Global.System.Int32

      Private Dim locationsOffset As System.Int32

      Public Sub New(locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), activityContext As Global.System.Activities.ActivityContext, computelocationsOffset As System.Boolean)
         ' False stops the base from computing the offset itself. This constructor computes it
         ' next and pushes it down: with 0 expected and 3 locations, SetLocationsOffset stores 3
         ' here and in the base.
         MyBase.New(locations, activityContext, False)
         If (computelocationsOffset) Then SetLocationsOffset(locations.Count - expectedLocationsCount)
      End Sub

      Public Sub New(locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), computelocationsOffset As System.Boolean)
         MyBase.New(locations, False)
         If (computelocationsOffset) Then SetLocationsOffset(locations.Count - expectedLocationsCount)
      End Sub

      Public Sub New(locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
         MyBase.New(locationReferences)
      End Sub

      ''' <summary>
      ''' Same cache lookup as the base helper. InvokeExpression calls it through this class with a
      ''' count of 2.
      ''' </summary>
      Friend Overloads Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Global.System.Object, activityContext As Global.System.Activities.ActivityContext, compiledRoot As Global.System.Activities.Activity, forImplementation As Global.System.Boolean, compiledDataContextCount As Global.System.Int32) As Global.System.Activities.XamlIntegration.CompiledDataContext()
         Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
      End Function

      ''' <summary>
      ''' Stores the offset here and then forwards it to Main_Expressions_TypedDataContext0, so
      ''' after one call both levels hold the same number.
      ''' </summary>
      Overloads Public Overridable Sub SetLocationsOffset(locationsOffsetValue As System.Int32)
         locationsOffset = locationsOffsetValue
         MyBase.SetLocationsOffset(locationsOffset)
      End Sub

      ' expression: "GlobalVariablesNamespace.GlobalVariables.nomPersonne"
      Friend Function __Expr0GetTree() As Global.System.Linq.Expressions.Expression
         ' Built as an Expression(Of Func(Of String)), so the caller receives inspectable data
         ' rather than a compiled delegate. Its body must stay in step with __Expr0Get.
         Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.String)) = Function() GlobalVariablesNamespace.GlobalVariables.nomPersonne
         Return MyBase.RewriteExpressionTree(tree)
      End Function


      ''' <summary>
      ''' DebuggerHidden keeps the debugger from stepping into this one-line read.
      ''' </summary>
      <Global.System.Diagnostics.DebuggerHiddenAttribute()>
      Public Function __Expr0Get() As Global.System.String
         Return GlobalVariablesNamespace.GlobalVariables.nomPersonne
      End Function

      ''' <summary>
      ''' Calls GetValueTypeValues before reading, following the same order as the setter wrapper:
      ''' load the context's values first, then evaluate.
      ''' </summary>
      Public Function ValueType___Expr0Get() As Global.System.String
         GetValueTypeValues()
         Return __Expr0Get()
      End Function


      <Global.System.Diagnostics.DebuggerHiddenAttribute()>
      Public Sub __Expr0Set(value As Global.System.String)
         GlobalVariablesNamespace.GlobalVariables.nomPersonne = value
      End Sub


      ''' <summary>
      ''' Order matters here. GetValueTypeValues loads the context's value-type data, the assignment
      ''' runs, and SetValueTypeValues then stores that data back. Each ValueType_ setter in this
      ''' class follows this three-step order.
      ''' </summary>
      Public Sub ValueType___Expr0Set(value As Global.System.String)
         GetValueTypeValues()
         __Expr0Set(value)
         SetValueTypeValues()
      End Sub

      ' expression: "GlobalVariablesNamespace.GlobalVariables.prenomPersonne"
      Friend Function __Expr1GetTree() As Global.System.Linq.Expressions.Expression
         Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.String)) = Function() GlobalVariablesNamespace.GlobalVariables.prenomPersonne
         Return MyBase.RewriteExpressionTree(tree)
      End Function


      <Global.System.Diagnostics.DebuggerHiddenAttribute()>
      Public Function __Expr1Get() As Global.System.String
         Return GlobalVariablesNamespace.GlobalVariables.prenomPersonne
      End Function

      Public Function ValueType___Expr1Get() As Global.System.String
         GetValueTypeValues()
         Return __Expr1Get()
      End Function


      <Global.System.Diagnostics.DebuggerHiddenAttribute()>
      Public Sub __Expr1Set(value As Global.System.String)
         GlobalVariablesNamespace.GlobalVariables.prenomPersonne = value
      End Sub


      Public Sub ValueType___Expr1Set(value As Global.System.String)
         GetValueTypeValues()
         __Expr1Set(value)
         SetValueTypeValues()
      End Sub

      ' expression: "GlobalVariablesNamespace.GlobalVariables.agePersonne"
      Friend Function __Expr2GetTree() As Global.System.Linq.Expressions.Expression
         ' agePersonne is read and written as a String, so the age is held as text, which is also
         ' how id 4 joins it into its output.
         Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.String)) = Function() GlobalVariablesNamespace.GlobalVariables.agePersonne
         Return MyBase.RewriteExpressionTree(tree)
      End Function


      <Global.System.Diagnostics.DebuggerHiddenAttribute()>
      Public Function __Expr2Get() As Global.System.String
         Return GlobalVariablesNamespace.GlobalVariables.agePersonne
      End Function

      Public Function ValueType___Expr2Get() As Global.System.String
         GetValueTypeValues()
         Return __Expr2Get()
      End Function


      <Global.System.Diagnostics.DebuggerHiddenAttribute()>
      Public Sub __Expr2Set(value As Global.System.String)
         GlobalVariablesNamespace.GlobalVariables.agePersonne = value
      End Sub


      Public Sub ValueType___Expr2Set(value As Global.System.String)
         GetValueTypeValues()
         __Expr2Set(value)
         SetValueTypeValues()
      End Sub

      ' expression: "GlobalVariablesNamespace.GlobalVariables.genrePersonne"
      Friend Function __Expr3GetTree() As Global.System.Linq.Expressions.Expression
         Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.String)) = Function() GlobalVariablesNamespace.GlobalVariables.genrePersonne
         Return MyBase.RewriteExpressionTree(tree)
      End Function


      <Global.System.Diagnostics.DebuggerHiddenAttribute()>
      Public Function __Expr3Get() As Global.System.String
         Return GlobalVariablesNamespace.GlobalVariables.genrePersonne
      End Function

      Public Function ValueType___Expr3Get() As Global.System.String
         GetValueTypeValues()
         Return __Expr3Get()
      End Function


      <Global.System.Diagnostics.DebuggerHiddenAttribute()>
      Public Sub __Expr3Set(value As Global.System.String)
         GlobalVariablesNamespace.GlobalVariables.genrePersonne = value
      End Sub


      Public Sub ValueType___Expr3Set(value As Global.System.String)
         GetValueTypeValues()
         __Expr3Set(value)
         SetValueTypeValues()
      End Sub

      ' expression: "GlobalVariablesNamespace.GlobalVariables.fichePersonne"
      Friend Function __Expr5GetTree() As Global.System.Linq.Expressions.Expression
         ' fichePersonne is the member that id 6 prefixes with its heading; this id lets the
         ' workflow assign it.
         Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.String)) = Function() GlobalVariablesNamespace.GlobalVariables.fichePersonne
         Return MyBase.RewriteExpressionTree(tree)
      End Function


      <Global.System.Diagnostics.DebuggerHiddenAttribute()>
      Public Function __Expr5Get() As Global.System.String
         Return GlobalVariablesNamespace.GlobalVariables.fichePersonne
      End Function

      Public Function ValueType___Expr5Get() As Global.System.String
         GetValueTypeValues()
         Return __Expr5Get()
      End Function


      <Global.System.Diagnostics.DebuggerHiddenAttribute()>
      Public Sub __Expr5Set(value As Global.System.String)
         GlobalVariablesNamespace.GlobalVariables.fichePersonne = value
      End Sub


      Public Sub ValueType___Expr5Set(value As Global.System.String)
         GetValueTypeValues()
         __Expr5Set(value)
         SetValueTypeValues()
      End Sub

      ' validate the locations count
      Overloads Public Shared Function Validate(locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), validateLocationCount As System.Boolean, offset As System.Int32) As System.Boolean
         If (validateLocationCount AndAlso locationReferences.Count < 0) Then Return False
         ' Records 0 for this class, then has the base record 0 in its own shared count. Passing
         ' False means the base skips its count check.
         expectedLocationsCount = 0
         Return Main_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
      End Function
   End Class

   ''' <summary>
   ''' Read-only context for the two value expressions, ids 4 and 6. It has getters and tree
   ''' builders but no setters, so InvokeExpression returns their results directly instead of
   ''' locations.
   ''' </summary>
   <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(False), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>
   Private Class Main_Expressions_TypedDataContext1_ForReadOnly
      Inherits Main_Expressions_TypedDataContext0_ForReadOnly

      Private Shared expectedLocationsCount As Global.System.Int32

      Private Dim locationsOffset As System.Int32

      Public Sub New(locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), activityContext As Global.System.Activities.ActivityContext, computelocationsOffset As System.Boolean)
         MyBase.New(locations, activityContext, False)
         If (computelocationsOffset) Then SetLocationsOffset(locations.Count - expectedLocationsCount)
      End Sub

      Public Sub New(locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), computelocationsOffset As System.Boolean)
         MyBase.New(locations, False)
         If (computelocationsOffset) Then SetLocationsOffset(locations.Count - expectedLocationsCount)
      End Sub

      Public Sub New(locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
         MyBase.New(locationReferences)
      End Sub

      Friend Overloads Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Global.System.Object, activityContext As Global.System.Activities.ActivityContext, compiledRoot As Global.System.Activities.Activity, forImplementation As Global.System.Boolean, compiledDataContextCount As Global.System.Int32) As Global.System.Activities.XamlIntegration.CompiledDataContext()
         Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
      End Function

      ''' <summary>
      ''' Same store-then-forward step as in Main_Expressions_TypedDataContext1, here passing the
      ''' offset to Main_Expressions_TypedDataContext0_ForReadOnly.
      ''' </summary>
      Overloads Public Overridable Sub SetLocationsOffset(locationsOffsetValue As System.Int32)
         locationsOffset = locationsOffsetValue
         MyBase.SetLocationsOffset(locationsOffset)
      End Sub

      ' expression: "Nom : " + nomPersonne + VbCrLf + "Prénom : " + prenomPersonne + VbCrLf + "Age : " + GlobalVariablesNamespace.GlobalVariables.agePersonne + VbCrLf + "Genre : " + genrePersonne
      Friend Function __Expr4GetTree() As Global.System.Linq.Expressions.Expression
         ' Tree form of __Expr4Get; both must build the same text in the same order.
         Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.String)) = Function() "Nom : " + GlobalVariablesNamespace.GlobalVariables.nomPersonne + vbCrLf + "Prénom : " + GlobalVariablesNamespace.GlobalVariables.prenomPersonne + vbCrLf + "Age : " + GlobalVariablesNamespace.GlobalVariables.agePersonne + vbCrLf + "Genre : " + GlobalVariablesNamespace.GlobalVariables.genrePersonne
         Return MyBase.RewriteExpressionTree(tree)
      End Function


      <Global.System.Diagnostics.DebuggerHiddenAttribute()>
      Public Function __Expr4Get() As Global.System.String
         ' Joins four labelled lines with vbCrLf. With nomPersonne = X, prenomPersonne = Y,
         ' agePersonne = 30 and genrePersonne = F, it returns "Nom : X", CRLF, "Prénom : Y", CRLF,
         ' "Age : 30", CRLF, "Genre : F". Every operand is a String, so + concatenates, and a
         ' member left as Nothing adds no text.
         Return "Nom : " + GlobalVariablesNamespace.GlobalVariables.nomPersonne + vbCrLf + "Prénom : " + GlobalVariablesNamespace.GlobalVariables.prenomPersonne + vbCrLf + "Age : " + GlobalVariablesNamespace.GlobalVariables.agePersonne + vbCrLf + "Genre : " + GlobalVariablesNamespace.GlobalVariables.genrePersonne
      End Function

      ''' <summary>
      ''' Loads value-type data before evaluating. Having no setter, it never writes that data back.
      ''' </summary>
      Public Function ValueType___Expr4Get() As Global.System.String
         GetValueTypeValues()
         Return __Expr4Get()
      End Function


      ' expression: "Fiche d'identité : " + VbCrLf + GlobalVariablesNamespace.GlobalVariables.fichePersonne
      Friend Function __Expr6GetTree() As Global.System.Linq.Expressions.Expression
         ' Typed Func(Of Object), matching the Object return of __Expr6Get and the Object result
         ' type under which CanExecuteExpression accepts id 6.
         Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Object)) = Function() "Fiche d'identité : " + vbCrLf + GlobalVariablesNamespace.GlobalVariables.fichePersonne
         Return MyBase.RewriteExpressionTree(tree)
      End Function


      <Global.System.Diagnostics.DebuggerHiddenAttribute()>
      Public Function __Expr6Get() As Global.System.Object
         ' Puts the heading and a line break before fichePersonne. If fichePersonne holds the
         ' four-line text from id 4, the result is the heading line followed by those four lines.
         ' The String result is returned as Object.
         Return "Fiche d'identité : " + vbCrLf + GlobalVariablesNamespace.GlobalVariables.fichePersonne
      End Function

      Public Function ValueType___Expr6Get() As Global.System.Object
         GetValueTypeValues()
         Return __Expr6Get()
      End Function

      ' validate the locations count
      Overloads Public Shared Function Validate(locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), validateLocationCount As System.Boolean, offset As System.Int32) As System.Boolean
         ' Records 0 expected locations for this class, then validates against the read-only base
         ' with the count check turned off, which sets the base's own shared count to 0 as well.
         If (validateLocationCount AndAlso locationReferences.Count < 0) Then Return False
         expectedLocationsCount = 0
         Return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
      End Function
   End Class

End Class
End Namespace
