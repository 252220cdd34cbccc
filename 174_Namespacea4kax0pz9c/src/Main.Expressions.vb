''' <summary>
''' Maps each workflow expression text to a numbered compiled implementation and evaluates it
''' against the workflow's two DataTable variables, dataTableEntreeCSV and dataTableSortieCSV. The
''' runtime first calls CanExecuteExpression, which matches the text, the requested type and the
''' reference flag, validates the location list and returns an id from 0 to 6. That same id then
''' picks the branch in both InvokeExpression overloads and in GetExpressionTreeForExpression, so
''' the four methods must keep the same numbering. Values are read through nested data-context
''' classes in levels 0, 1 and 2, each with a read/write and a read-only variant, and these classes
''' index into the location list from an offset. Validate stores each class's shared
''' expectedLocationsCount, and the constructors subtract it from the list size, so validation has
''' to run before any context that computes its offset is built.
''' </summary>
Public Class Main_Expressions
Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
	''' <summary>
	''' The workflow activity whose data contexts are looked up. The constructor rejects Nothing, so
	''' later calls pass it on without checking it again.
	''' </summary>
	Private rootActivity As System.Activities.Activity
	''' <summary>
	''' Filled on the first context-based InvokeExpression and then kept for the life of this
	''' object. It is typed as Object because it is only handed back to the cache helper.
	''' </summary>
	Private dataContextActivities As Object
	''' <summary>
	''' Never reassigned. Every activity lookup and cache lookup below passes this same value.
	''' </summary>
	Private forImplementation As Boolean = true
	
	''' <summary>
	''' Throws ArgumentNullException for a missing root at construction, instead of failing later
	''' inside an expression call.
	''' </summary>
	Public Sub New(rootActivity As System.Activities.Activity)
		If (rootActivity Is Nothing) Then
			Throw New ArgumentNullException("rootActivity")
		End If
		Me.rootActivity = rootActivity
	End Sub
	
	''' <summary>
	''' Reports Visual Basic as the language of the expression texts that CanExecuteExpression
	''' compares against.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
	 System.ComponentModel.BrowsableAttribute(false),  _
	 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
	Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
		Return "VB"
	End Function
	
	''' <summary>
	''' Evaluates expression expressionId inside a live activity context, reusing data-context
	''' objects from a two-slot cache instead of building new ones on each call. Ids 0 and 3 are
	''' reference expressions and return a location built from getter and setter delegates. Ids 1,
	''' 2, 4, 5 and 6 return plain values, and any other id returns Nothing.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
	 System.ComponentModel.BrowsableAttribute(false),  _
	 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
	Public Function InvokeExpression(expressionId As Integer, locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
		' The activity lookup runs once per instance, and every later call reuses the stored
		' result.
		If (dataContextActivities Is Nothing) Then
			dataContextActivities = Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
		End If
		If (expressionId = 0) Then
			' The cache array has compiledDataContextCount entries, here 2. Slot 0 holds the
			' read/write context used by ids 0 and 3, and slot 1 holds the read-only context used
			' by the other ids. Each helper class forwards to the same base method, so which class
			' is named here does not change the result.
			Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
			' A new context is built only when the slot is empty. With computelocationsOffset
			' True, its offset is locations.Count minus the expected count that Validate stored,
			' so 4 locations give an offset of 2.
			If (compiledDataContextCache(0) Is Nothing) Then
				compiledDataContextCache(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
			End If
			Dim compiledDataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContextCache(0),Main_Expressions_TypedDataContext2)
			' Returning a location instead of a value is what lets the caller assign to
			' dataTableEntreeCSV. The setter delegate passed here performs that write.
			Return compiledDataContext.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr0Get, AddressOf compiledDataContext.ValueType___Expr0Set, expressionId, Me.rootActivity, activityContext)
		Else
			If (expressionId = 1) Then
				' Ids 1, 2, 4, 5 and 6 all use slot 1, so one read-only context serves every value
				' expression in the same cache.
				Dim compiledDataContextCache1 As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
				If (compiledDataContextCache1(1) Is Nothing) Then
					compiledDataContextCache1(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
				End If
				Dim compiledDataContext1 As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContextCache1(1),Main_Expressions_TypedDataContext2_ForReadOnly)
				' Builds the count message from the rows that dataTableEntreeCSV holds at the
				' moment of the call.
				Return compiledDataContext1.ValueType___Expr1Get
			Else
				If (expressionId = 2) Then
					Dim compiledDataContextCache2 As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
					If (compiledDataContextCache2(1) Is Nothing) Then
						compiledDataContextCache2(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
					End If
					Dim compiledDataContext2 As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContextCache2(1),Main_Expressions_TypedDataContext2_ForReadOnly)
					' The constant 2, typed as Nullable(Of Integer) to match the type that
					' CanExecuteExpression required for id 2.
					Return compiledDataContext2.ValueType___Expr2Get
				Else
					If (expressionId = 3) Then
						' Uses slot 0 like id 0, so the two reference expressions share one
						' read/write context.
						Dim compiledDataContextCache3 As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
						If (compiledDataContextCache3(0) Is Nothing) Then
							compiledDataContextCache3(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
						End If
						Dim compiledDataContext3 As Main_Expressions_TypedDataContext2 = CType(compiledDataContextCache3(0),Main_Expressions_TypedDataContext2)
						' Works like id 0 but is bound to dataTableSortieCSV, giving the caller a
						' writable location for the output table.
						Return compiledDataContext3.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext3.ValueType___Expr3Get, AddressOf compiledDataContext3.ValueType___Expr3Set, expressionId, Me.rootActivity, activityContext)
					Else
						If (expressionId = 4) Then
							Dim compiledDataContextCache4 As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
							If (compiledDataContextCache4(1) Is Nothing) Then
								compiledDataContextCache4(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
							End If
							Dim compiledDataContext4 As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContextCache4(1),Main_Expressions_TypedDataContext2_ForReadOnly)
							' Reads the current dataTableEntreeCSV as a value; the caller cannot
							' write through this result.
							Return compiledDataContext4.ValueType___Expr4Get
						Else
							If (expressionId = 5) Then
								Dim compiledDataContextCache5 As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
								If (compiledDataContextCache5(1) Is Nothing) Then
									compiledDataContextCache5(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
								End If
								Dim compiledDataContext5 As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContextCache5(1),Main_Expressions_TypedDataContext2_ForReadOnly)
								' Reads the current dataTableSortieCSV as a value through the
								' read-only context.
								Return compiledDataContext5.ValueType___Expr5Get
							Else
								If (expressionId = 6) Then
									Dim compiledDataContextCache6 As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
									If (compiledDataContextCache6(1) Is Nothing) Then
										compiledDataContextCache6(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
									End If
									Dim compiledDataContext6 As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContextCache6(1),Main_Expressions_TypedDataContext2_ForReadOnly)
									' Returns the fixed two-line completion message; it does not
									' depend on either table.
									Return compiledDataContext6.ValueType___Expr6Get
								Else
									' An unknown id yields Nothing rather than an exception.
									' CanExecuteExpression reports success only for ids 0 through
									' 6.
									Return Nothing
								End If
							End If
						End If
					End If
				End If
			End If
		End If
	End Function
	
	''' <summary>
	''' Evaluates an expression against a list of already resolved Location objects, without an
	''' activity context. No cache is used: each call builds a fresh context whose offset comes from
	''' the list size, so Validate must already have set the expected count of the class being
	''' built.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
	 System.ComponentModel.BrowsableAttribute(false),  _
	 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
	Public Function InvokeExpression(expressionId As Integer, locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
		If (expressionId = 0) Then
			' With 2 expected locations and a list of 2, the offset is 0, so the tables are read
			' at indexes 0 and 1.
			Dim compiledDataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, true)
			' This GetLocation overload takes only the two delegates, because there is no activity
			' context or root to pass.
			Return compiledDataContext.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr0Get, AddressOf compiledDataContext.ValueType___Expr0Set)
		Else
			If (expressionId = 1) Then
				Dim compiledDataContext1 As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
				' A new read-only context is created for every call. Nothing is kept between calls
				' in this overload.
				Return compiledDataContext1.ValueType___Expr1Get
			Else
				If (expressionId = 2) Then
					Dim compiledDataContext2 As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
					Return compiledDataContext2.ValueType___Expr2Get
				Else
					If (expressionId = 3) Then
						Dim compiledDataContext3 As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, true)
						' The writable location for dataTableSortieCSV, built the same way as for
						' id 0.
						Return compiledDataContext3.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext3.ValueType___Expr3Get, AddressOf compiledDataContext3.ValueType___Expr3Set)
					Else
						If (expressionId = 4) Then
							Dim compiledDataContext4 As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
							Return compiledDataContext4.ValueType___Expr4Get
						Else
							If (expressionId = 5) Then
								Dim compiledDataContext5 As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
								Return compiledDataContext5.ValueType___Expr5Get
							Else
								If (expressionId = 6) Then
									Dim compiledDataContext6 As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
									' The constant message needs no location, but a context is
									' still built so the dispatch pattern stays uniform.
									Return compiledDataContext6.ValueType___Expr6Get
								Else
									Return Nothing
								End If
							End If
						End If
					End If
				End If
			End If
		End If
	End Function
	
	''' <summary>
	''' Chooses an id by an exact match on the reference flag, the requested type and the expression
	''' text, then checks the location list with Validate. AndAlso evaluates Validate only after the
	''' other tests pass, so a mismatch leaves expectedLocationsCount untouched. For example, the
	''' text dataTableEntreeCSV with isReference True and type DataTable gives 0, while the same
	''' text read as a value gives 4.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
	 System.ComponentModel.BrowsableAttribute(false),  _
	 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
	Public Function CanExecuteExpression(type As Type, expressionText As String, isReference As Boolean, locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
		' The reference form uses read/write level-2 validation, which requires the last two
		' locations to be the two DataTables.
		If ((((isReference AndAlso (type Is GetType(System.Data.DataTable))) AndAlso (expressionText = "dataTableEntreeCSV")) AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))  _
					= true) Then
			expressionId = 0
			Return true
		Else
			' The text must match character for character, including the quotes and the spaces
			' around +. An equivalent expression written differently falls through to -1.
			If (((isReference = false)  _
						AndAlso (type Is GetType(Object))  _
						AndAlso ((expressionText = """Nombre de personnes dans 'entree.csv' : "" + dataTableEntreeCSV.Rows.Count.ToString")  _
						AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))  _
						= true) Then
				expressionId = 1
				Return true
			Else
				' The literal 2 matches only when the requested type is exactly Nullable(Of
				' Integer). Is compares type identity, so a request for plain Integer does not
				' match.
				If (((isReference = false)  _
							AndAlso (type Is GetType(System.Nullable(Of Integer)))  _
							AndAlso ((expressionText = "2")  _
							AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))  _
							= true) Then
					expressionId = 2
					Return true
				Else
					' The reference form for the output table is validated against the read/write
					' class, so it sets that class's expected count.
					If ((((isReference AndAlso (type Is GetType(System.Data.DataTable))) AndAlso (expressionText = "dataTableSortieCSV")) AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))  _
								= true) Then
						expressionId = 3
						Return true
					Else
						' The value form of the same variable name is validated against the
						' read-only class, whose shared expected count is a separate field.
						If (((isReference = false)  _
									AndAlso (type Is GetType(System.Data.DataTable))  _
									AndAlso ((expressionText = "dataTableEntreeCSV")  _
									AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))  _
									= true) Then
							expressionId = 4
							Return true
						Else
							If (((isReference = false)  _
										AndAlso (type Is GetType(System.Data.DataTable))  _
										AndAlso ((expressionText = "dataTableSortieCSV")  _
										AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))  _
										= true) Then
								expressionId = 5
								Return true
							Else
								' The expected text contains VbCrLf as written in the workflow,
								' while the compiled body in __Expr6Get joins ChrW(13) and
								' ChrW(10).
								If (((isReference = false)  _
											AndAlso (type Is GetType(Object))  _
											AndAlso ((expressionText = """Le fichier CSV 'entree.csv' a été copié"" + VbCrLf + ""dans le fichier 'sortie.csv' (tri sur l'âge)""")  _
											AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))  _
											= true) Then
									expressionId = 6
									Return true
								Else
									' Returning -1 with False tells the caller that none of the
									' seven compiled expressions apply.
									expressionId = -1
									Return false
								End If
							End If
						End If
					End If
				End If
			End If
		End If
	End Function
	
	''' <summary>
	''' Returns a new empty list for every id, unknown ids included.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
	 System.ComponentModel.BrowsableAttribute(false),  _
	 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
	Public Function GetRequiredLocations(expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
		Return New System.Collections.Generic.List(Of String)()
	End Function
	
	''' <summary>
	''' Builds the LINQ expression tree for an id, using the constructor that takes only location
	''' references and sets no offset. Each tree reads the property getters through a constant
	''' reference to the context and is passed through the base RewriteExpressionTree. Unknown ids
	''' give Nothing.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
	 System.ComponentModel.BrowsableAttribute(false),  _
	 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
	Public Function GetExpressionTreeForExpression(expressionId As Integer, locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
		If (expressionId = 0) Then
			' The read/write context is used for reference expressions because only it declares
			' property setters.
			Return (New Main_Expressions_TypedDataContext2(locationReferences)).__Expr0GetTree
		Else
			If (expressionId = 1) Then
				Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr1GetTree
			Else
				If (expressionId = 2) Then
					Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr2GetTree
				Else
					If (expressionId = 3) Then
						Return (New Main_Expressions_TypedDataContext2(locationReferences)).__Expr3GetTree
					Else
						If (expressionId = 4) Then
							Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr4GetTree
						Else
							If (expressionId = 5) Then
								Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr5GetTree
							Else
								If (expressionId = 6) Then
									Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr6GetTree
								Else
									Return Nothing
								End If
							End If
						End If
					End If
				End If
			End If
		End If
	End Function
	
	''' <summary>
	''' Root of the read/write chain. It declares no variables, so it only keeps the offset, wraps
	''' the two base cache lookups and ends the Validate chain.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
	 System.ComponentModel.BrowsableAttribute(false),  _
	 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
	Private Class Main_Expressions_TypedDataContext0
		Inherits System.Activities.XamlIntegration.CompiledDataContext
		
		''' <summary>
		''' Receives the same value as every derived level through the SetLocationsOffset chain.
		''' </summary>
		Private locationsOffset As Integer
		
		''' <summary>
		''' Shared by all instances of this class. Validate writes it and the constructors read it;
		''' at this level it is 0.
		''' </summary>
		Private Shared expectedLocationsCount As Integer
		
		''' <summary>
		''' When computelocationsOffset is True, the offset is locations.Count minus
		''' expectedLocationsCount. Derived classes pass False, so the offset is computed once, at
		''' the most derived level.
		''' </summary>
		Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
			MyBase.New(locations, activityContext)
			If (computelocationsOffset) Then
				Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
			End If
		End Sub
		
		''' <summary>
		''' Applies the same offset rule to a list of resolved Location objects.
		''' </summary>
		Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
			MyBase.New(locations)
			If (computelocationsOffset) Then
				Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
			End If
		End Sub
		
		''' <summary>
		''' Sets no offset, so locationsOffset keeps its default of 0.
		''' </summary>
		Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
			MyBase.New(locationReferences)
		End Sub
		
		''' <summary>
		''' Forwards to the base GetDataContextActivities. InvokeExpression calls it once and stores
		''' the result in dataContextActivities.
		''' </summary>
		Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As System.Activities.Activity, forImplementation As Boolean) As Object
			Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
		End Function
		
		''' <summary>
		''' Forwards unchanged to the base cache lookup. The count argument sets how many context
		''' slots the returned array has.
		''' </summary>
		Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
			Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
		End Function
		
		''' <summary>
		''' Stores the offset. Derived levels call this after storing their own copy.
		''' </summary>
		Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
			Me.locationsOffset = locationsOffsetValue
		End Sub
		
		''' <summary>
		''' Ends the chain that starts at level 2. It sets this level's expected count to 0 and
		''' returns True once the count check passes. The offset argument is not read because this
		''' level declares no locations.
		''' </summary>
		Public Shared Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
			If (((validateLocationCount = true)  _
						AndAlso (locationReferences.Count < 0))  _
						= true) Then
				Return false
			End If
			Main_Expressions_TypedDataContext0.expectedLocationsCount = 0
			Return true
		End Function
	End Class
	
	''' <summary>
	''' Read-only counterpart of Main_Expressions_TypedDataContext0 and the base of the read-only
	''' chain. It has the same members, with its own shared expectedLocationsCount.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
	 System.ComponentModel.BrowsableAttribute(false),  _
	 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
	Private Class Main_Expressions_TypedDataContext0_ForReadOnly
		Inherits System.Activities.XamlIntegration.CompiledDataContext
		
		''' <summary>
		''' Set through the read-only SetLocationsOffset chain, to the same value its derived levels
		''' hold.
		''' </summary>
		Private locationsOffset As Integer
		
		''' <summary>
		''' Separate from the read/write class's field, because shared fields are per class.
		''' </summary>
		Private Shared expectedLocationsCount As Integer
		
		''' <summary>
		''' Computes the offset only when asked. The read-only level 2 passes False here and
		''' computes the offset itself.
		''' </summary>
		Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
			MyBase.New(locations, activityContext)
			If (computelocationsOffset) Then
				Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
			End If
		End Sub
		
		Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
			MyBase.New(locations)
			If (computelocationsOffset) Then
				Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
			End If
		End Sub
		
		''' <summary>
		''' Sets no offset, leaving it at 0.
		''' </summary>
		Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
			MyBase.New(locationReferences)
		End Sub
		
		Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As System.Activities.Activity, forImplementation As Boolean) As Object
			Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
		End Function
		
		Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
			Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
		End Function
		
		Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
			Me.locationsOffset = locationsOffsetValue
		End Sub
		
		''' <summary>
		''' Sets this class's expected count to 0 and returns True once the count check passes,
		''' ending the read-only Validate chain.
		''' </summary>
		Public Shared Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
			If (((validateLocationCount = true)  _
						AndAlso (locationReferences.Count < 0))  _
						= true) Then
				Return false
			End If
			Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
			Return true
		End Function
	End Class
	
	''' <summary>
	''' Middle level of the read/write chain. It adds no variables, so its expected count is 0, and
	''' it only forwards offsets and validation to level 0.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
	 System.ComponentModel.BrowsableAttribute(false),  _
	 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
	Private Class Main_Expressions_TypedDataContext1
		Inherits Namespace_a4kax0pz9c.Main_Expressions.Main_Expressions_TypedDataContext0
		
		Private locationsOffset As Integer
		
		Private Shared expectedLocationsCount As Integer
		
		''' <summary>
		''' Passes False to the base constructor so level 0 does not compute an offset from its own
		''' expected count. When an offset is wanted, it is computed here and pushed down.
		''' </summary>
		Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
			MyBase.New(locations, activityContext, false)
			If (computelocationsOffset) Then
				Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
			End If
		End Sub
		
		''' <summary>
		''' Same pattern for resolved Location lists: the base gets False and only this level may
		''' compute the offset.
		''' </summary>
		Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
			MyBase.New(locations, false)
			If (computelocationsOffset) Then
				Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
			End If
		End Sub
		
		Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
			MyBase.New(locationReferences)
		End Sub
		
		''' <summary>
		''' Hides the base helper with an identical forwarding call, so each level names its own
		''' helper.
		''' </summary>
		Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
			Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
		End Function
		
		''' <summary>
		''' Stores the offset and then forwards it, so level 1 and level 0 hold the same value.
		''' </summary>
		Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
			Me.locationsOffset = locationsOffsetValue
			MyBase.SetLocationsOffset(Me.locationsOffset)
		End Sub
		
		''' <summary>
		''' Runs its own count check and sets its expected count to 0. It then calls level 0 with
		''' validateLocationCount False, so that level skips the count check and keeps the offset it
		''' is given.
		''' </summary>
		Public Shared Overloads Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
			If (((validateLocationCount = true)  _
						AndAlso (locationReferences.Count < 0))  _
						= true) Then
				Return false
			End If
			Main_Expressions_TypedDataContext1.expectedLocationsCount = 0
			Return Main_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
		End Function
	End Class
	
	''' <summary>
	''' Read-only middle level. It mirrors Main_Expressions_TypedDataContext1 and forwards offsets
	''' and validation to the read-only level 0.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
	 System.ComponentModel.BrowsableAttribute(false),  _
	 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
	Private Class Main_Expressions_TypedDataContext1_ForReadOnly
		Inherits Namespace_a4kax0pz9c.Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly
		
		Private locationsOffset As Integer
		
		Private Shared expectedLocationsCount As Integer
		
		Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
			' Passes False down so only the most derived constructor computes the offset.
			MyBase.New(locations, activityContext, false)
			If (computelocationsOffset) Then
				Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
			End If
		End Sub
		
		Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
			MyBase.New(locations, false)
			If (computelocationsOffset) Then
				Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
			End If
		End Sub
		
		Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
			MyBase.New(locationReferences)
		End Sub
		
		Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
			Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
		End Function
		
		''' <summary>
		''' Keeps its own copy of the offset and forwards it to the read-only level 0.
		''' </summary>
		Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
			Me.locationsOffset = locationsOffsetValue
			MyBase.SetLocationsOffset(Me.locationsOffset)
		End Sub
		
		''' <summary>
		''' Sets its expected count to 0 and delegates to level 0 with the count check turned off
		''' and the offset unchanged.
		''' </summary>
		Public Shared Overloads Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
			If (((validateLocationCount = true)  _
						AndAlso (locationReferences.Count < 0))  _
						= true) Then
				Return false
			End If
			Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 0
			Return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
		End Function
	End Class
	
	''' <summary>
	''' Read/write context for the two DataTable variables. Its properties map dataTableEntreeCSV to
	''' location index offset+0 and dataTableSortieCSV to offset+1. The Expr0 and Expr3 members
	''' supply the getter, setter and expression tree for the two reference expressions.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
	 System.ComponentModel.BrowsableAttribute(false),  _
	 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
	Private Class Main_Expressions_TypedDataContext2
		Inherits Namespace_a4kax0pz9c.Main_Expressions.Main_Expressions_TypedDataContext1
		
		''' <summary>
		''' Index base for both properties. For a list of 5 locations with 2 expected, it is 3, so
		''' the tables come from indexes 3 and 4.
		''' </summary>
		Private locationsOffset As Integer
		
		''' <summary>
		''' Set to 2 by Validate, matching the two variables this level declares.
		''' </summary>
		Private Shared expectedLocationsCount As Integer
		
		''' <summary>
		''' The offset is locations.Count minus 2 only after Validate has stored 2. Before that, the
		''' shared value is still 0 and the offset equals the list size, so the properties would
		''' index beyond the last entry.
		''' </summary>
		Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
			MyBase.New(locations, activityContext, false)
			If (computelocationsOffset) Then
				Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
			End If
		End Sub
		
		Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
			MyBase.New(locations, false)
			If (computelocationsOffset) Then
				Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
			End If
		End Sub
		
		''' <summary>
		''' Sets no offset. GetExpressionTreeForExpression builds contexts this way only to obtain
		''' trees.
		''' </summary>
		Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
			MyBase.New(locationReferences)
		End Sub
		
		''' <summary>
		''' Reads the location at offset+0 and casts it with CType. A value that is not a DataTable
		''' raises InvalidCastException, while Nothing stays Nothing.
		''' </summary>
		Protected Property dataTableEntreeCSV() As System.Data.DataTable
			Get
				Return CType(MyBase.GetVariableValue(0 + Me.locationsOffset),System.Data.DataTable)
			End Get
			Set
				' Writes through the base SetVariableValue at the same index the getter reads.
				MyBase.SetVariableValue(0 + Me.locationsOffset, value)
			End Set
		End Property
		
		''' <summary>
		''' The output table, read and written at offset+1, one index after dataTableEntreeCSV.
		''' </summary>
		Protected Property dataTableSortieCSV() As System.Data.DataTable
			Get
				Return CType(MyBase.GetVariableValue(1 + Me.locationsOffset),System.Data.DataTable)
			End Get
			Set
				MyBase.SetVariableValue(1 + Me.locationsOffset, value)
			End Set
		End Property
		
		Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
			Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
		End Function
		
		''' <summary>
		''' Keeps a private copy and forwards it to level 1, which forwards it to level 0, so all
		''' three private fields match.
		''' </summary>
		Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
			Me.locationsOffset = locationsOffsetValue
			MyBase.SetLocationsOffset(Me.locationsOffset)
		End Sub
		
		''' <summary>
		''' Builds a parameterless lambda that reads the Protected dataTableEntreeCSV property from
		''' a constant reference to this context. The getter is found with NonPublic, Instance and
		''' DeclaredOnly because the property is Protected and declared on this class. The lambda
		''' then goes through RewriteExpressionTree.
		''' </summary>
		Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
			Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Data.DataTable))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_dataTableEntreeCSV", (System.Reflection.BindingFlags.NonPublic  _
								Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly)), Nothing, New System.Type(-1) {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
			Return MyBase.RewriteExpressionTree(expressionTree)
		End Function
		
		''' <summary>
		''' Direct read behind reference expression id 0, wrapped by ValueType___Expr0Get.
		''' </summary>
		<System.Diagnostics.DebuggerHiddenAttribute()>  _
		Public Function __Expr0Get() As System.Data.DataTable
			Return dataTableEntreeCSV
		End Function
		
		''' <summary>
		''' Calls the base GetValueTypeValues before the read, the same order every ValueType___
		''' getter in this file follows.
		''' </summary>
		Public Function ValueType___Expr0Get() As System.Data.DataTable
			MyBase.GetValueTypeValues
			Return __Expr0Get
		End Function
		
		''' <summary>
		''' Assigns through the property setter, so the write lands at location offset+0.
		''' </summary>
		<System.Diagnostics.DebuggerHiddenAttribute()>  _
		Public Sub __Expr0Set(value As System.Data.DataTable)
			dataTableEntreeCSV = value
		End Sub
		
		''' <summary>
		''' Brackets the assignment with GetValueTypeValues before it and SetValueTypeValues after
		''' it. The Expr3 setter keeps the same order.
		''' </summary>
		Public Sub ValueType___Expr0Set(value As System.Data.DataTable)
			MyBase.GetValueTypeValues
			__Expr0Set(value)
			MyBase.SetValueTypeValues
		End Sub
		
		''' <summary>
		''' Same tree shape as __Expr0GetTree, but it looks up get_dataTableSortieCSV.
		''' </summary>
		Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
			Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Data.DataTable))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_dataTableSortieCSV", (System.Reflection.BindingFlags.NonPublic  _
								Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly)), Nothing, New System.Type(-1) {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
			Return MyBase.RewriteExpressionTree(expressionTree)
		End Function
		
		<System.Diagnostics.DebuggerHiddenAttribute()>  _
		Public Function __Expr3Get() As System.Data.DataTable
			Return dataTableSortieCSV
		End Function
		
		''' <summary>
		''' Reads dataTableSortieCSV after the base GetValueTypeValues call, as the getter half of
		''' the id 3 location.
		''' </summary>
		Public Function ValueType___Expr3Get() As System.Data.DataTable
			MyBase.GetValueTypeValues
			Return __Expr3Get
		End Function
		
		<System.Diagnostics.DebuggerHiddenAttribute()>  _
		Public Sub __Expr3Set(value As System.Data.DataTable)
			dataTableSortieCSV = value
		End Sub
		
		''' <summary>
		''' Same bracket as ValueType___Expr0Set, but it writes dataTableSortieCSV at offset+1.
		''' </summary>
		Public Sub ValueType___Expr3Set(value As System.Data.DataTable)
			MyBase.GetValueTypeValues
			__Expr3Set(value)
			MyBase.SetValueTypeValues
		End Sub
		
		''' <summary>
		''' When validateLocationCount is True, it requires at least two references and checks the
		''' last two: offset = Count - 2. With 5 references, indexes 3 and 4 must be named
		''' dataTableEntreeCSV and dataTableSortieCSV, in that order, and both typed exactly
		''' DataTable. It stores expectedLocationsCount 2 for the constructors and continues down
		''' the chain.
		''' </summary>
		Public Shared Overloads Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
			If (((validateLocationCount = true)  _
						AndAlso (locationReferences.Count < 2))  _
						= true) Then
				Return false
			End If
			' When the caller asks for no count check, the offset argument is used as given.
			If (validateLocationCount = true) Then
				offset = (locationReferences.Count - 2)
			End If
			' Written before the name checks, so it holds 2 even when the check below returns
			' False.
			Main_Expressions_TypedDataContext2.expectedLocationsCount = 2
			' IsNot compares type identity, so a variable declared as a subclass of DataTable
			' fails this check.
			If ((((locationReferences(offset+0).Name <> "dataTableEntreeCSV")  _
						OrElse (locationReferences(offset+0).Type IsNot GetType(System.Data.DataTable)))  _
						= true) OrElse (((locationReferences(offset+1).Name <> "dataTableSortieCSV")  _
						OrElse (locationReferences(offset+1).Type IsNot GetType(System.Data.DataTable)))  _
						= true)) Then
				Return false
			End If
			' Passes False so the lower levels skip their own count checks and reuse this offset.
			Return Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
		End Function
	End Class
	
	''' <summary>
	''' Read-only twin of Main_Expressions_TypedDataContext2 for value expressions 1, 2, 4, 5 and 6.
	''' Its properties have only getters and read the same offset+0 and offset+1 indexes.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
	 System.ComponentModel.BrowsableAttribute(false),  _
	 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
	Private Class Main_Expressions_TypedDataContext2_ForReadOnly
		Inherits Namespace_a4kax0pz9c.Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly
		
		''' <summary>
		''' Index base for the two getters, set by the constructor or left at 0 when only references
		''' are given.
		''' </summary>
		Private locationsOffset As Integer
		
		''' <summary>
		''' Set to 2 by this class's own Validate, separately from the read/write class.
		''' </summary>
		Private Shared expectedLocationsCount As Integer
		
		''' <summary>
		''' Offset = locations.Count - expectedLocationsCount, so 3 locations give 1, with the
		''' tables at indexes 1 and 2.
		''' </summary>
		Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
			MyBase.New(locations, activityContext, false)
			If (computelocationsOffset) Then
				Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
			End If
		End Sub
		
		Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
			MyBase.New(locations, false)
			If (computelocationsOffset) Then
				Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
			End If
		End Sub
		
		Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
			MyBase.New(locationReferences)
		End Sub
		
		''' <summary>
		''' Read-only view of offset+0. Without a setter, this class cannot serve the reference ids
		''' 0 and 3.
		''' </summary>
		Protected ReadOnly Property dataTableEntreeCSV() As System.Data.DataTable
			Get
				Return CType(MyBase.GetVariableValue(0 + Me.locationsOffset),System.Data.DataTable)
			End Get
		End Property
		
		''' <summary>
		''' Read-only view of offset+1, cast with CType like the read/write getter.
		''' </summary>
		Protected ReadOnly Property dataTableSortieCSV() As System.Data.DataTable
			Get
				Return CType(MyBase.GetVariableValue(1 + Me.locationsOffset),System.Data.DataTable)
			End Get
		End Property
		
		Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
			Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
		End Function
		
		''' <summary>
		''' Forwards the offset down the read-only chain so every level stores the same value.
		''' </summary>
		Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
			Me.locationsOffset = locationsOffsetValue
			MyBase.SetLocationsOffset(Me.locationsOffset)
		End Sub
		
		''' <summary>
		''' Mirrors __Expr1Get as String.Concat(String, String) of the constant prefix and
		''' Rows.Count.ToString() on dataTableEntreeCSV. The result is converted to Object to match
		''' the Func(Of Object) lambda.
		''' </summary>
		Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
			Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.[Call](Nothing, GetType(String).GetMethod("Concat", (System.Reflection.BindingFlags.FlattenHierarchy  _
									Or (System.Reflection.BindingFlags.Static  _
									Or (System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic))), Nothing, New System.Type() {GetType(String), GetType(String)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Constant("Nombre de personnes dans 'entree.csv' : ", GetType(String)), System.Linq.Expressions.Expression.[Call](System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_dataTableEntreeCSV", (System.Reflection.BindingFlags.NonPublic  _
											Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly)), Nothing, New System.Type(-1) {}, Nothing)), GetType(System.Data.DataTable).GetMethod("get_Rows", (System.Reflection.BindingFlags.Public  _
											Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)), Nothing, New System.Type() {}, Nothing)), GetType(System.Data.DataRowCollection).GetMethod("get_Count", (System.Reflection.BindingFlags.Public  _
											Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)), Nothing, New System.Type() {}, Nothing)), GetType(Integer).GetMethod("ToString", (System.Reflection.BindingFlags.Public  _
											Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)), Nothing, New System.Type() {}, Nothing), New System.Linq.Expressions.Expression(-1) {})}), GetType(Object)), New System.Linq.Expressions.ParameterExpression(-1) {})
			Return MyBase.RewriteExpressionTree(expressionTree)
		End Function
		
		''' <summary>
		''' Throws NullReferenceException when dataTableEntreeCSV is Nothing. For a table with 3
		''' rows it returns the prefix followed by 3.
		''' </summary>
		<System.Diagnostics.DebuggerHiddenAttribute()>  _
		Public Function __Expr1Get() As Object
			Return ("Nombre de personnes dans 'entree.csv' : " + dataTableEntreeCSV.Rows.Count.ToString)
		End Function
		
		Public Function ValueType___Expr1Get() As Object
			MyBase.GetValueTypeValues
			Return __Expr1Get
		End Function
		
		''' <summary>
		''' ConvertChecked turns the Integer constant 2 into Nullable(Of Integer), the return type
		''' the lambda declares.
		''' </summary>
		Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
			Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Nullable(Of Integer))) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Nullable(Of Integer)))(System.Linq.Expressions.Expression.ConvertChecked(System.Linq.Expressions.Expression.Constant(2, GetType(Integer)), GetType(System.Nullable(Of Integer))), New System.Linq.Expressions.ParameterExpression(-1) {})
			Return MyBase.RewriteExpressionTree(expressionTree)
		End Function
		
		<System.Diagnostics.DebuggerHiddenAttribute()>  _
		Public Function __Expr2Get() As System.Nullable(Of Integer)
			Return 2
		End Function
		
		''' <summary>
		''' Follows the same GetValueTypeValues call as the other getters, even though the result is
		''' a constant.
		''' </summary>
		Public Function ValueType___Expr2Get() As System.Nullable(Of Integer)
			MyBase.GetValueTypeValues
			Return __Expr2Get
		End Function
		
		''' <summary>
		''' Tree for the value read of dataTableEntreeCSV. It has the same shape as the read/write
		''' tree but is bound to the read-only class's getter.
		''' </summary>
		Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
			Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Data.DataTable))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_dataTableEntreeCSV", (System.Reflection.BindingFlags.NonPublic  _
								Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly)), Nothing, New System.Type(-1) {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
			Return MyBase.RewriteExpressionTree(expressionTree)
		End Function
		
		<System.Diagnostics.DebuggerHiddenAttribute()>  _
		Public Function __Expr4Get() As System.Data.DataTable
			Return dataTableEntreeCSV
		End Function
		
		Public Function ValueType___Expr4Get() As System.Data.DataTable
			MyBase.GetValueTypeValues
			Return __Expr4Get
		End Function
		
		''' <summary>
		''' Tree for the value read of dataTableSortieCSV, found by the name get_dataTableSortieCSV
		''' on this class only.
		''' </summary>
		Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
			Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Data.DataTable))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_dataTableSortieCSV", (System.Reflection.BindingFlags.NonPublic  _
								Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly)), Nothing, New System.Type(-1) {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
			Return MyBase.RewriteExpressionTree(expressionTree)
		End Function
		
		<System.Diagnostics.DebuggerHiddenAttribute()>  _
		Public Function __Expr5Get() As System.Data.DataTable
			Return dataTableSortieCSV
		End Function
		
		''' <summary>
		''' Value getter behind id 5; it returns whatever table sits at offset+1.
		''' </summary>
		Public Function ValueType___Expr5Get() As System.Data.DataTable
			MyBase.GetValueTypeValues
			Return __Expr5Get
		End Function
		
		''' <summary>
		''' The constant joins ChrW(13) and ChrW(10), the carriage return and line feed that VbCrLf
		''' stands for in the matched text.
		''' </summary>
		Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
			Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("Le fichier CSV 'entree.csv' a été copié" & _
										Global.Microsoft.VisualBasic.ChrW(13) & _
										Global.Microsoft.VisualBasic.ChrW(10) & "dans le fichier 'sortie.csv' (tri sur l'âge)", GetType(String)), GetType(Object)), New System.Linq.Expressions.ParameterExpression(-1) {})
			Return MyBase.RewriteExpressionTree(expressionTree)
		End Function
		
		''' <summary>
		''' Returns a two-line message separated by CR LF. It reads no variable from the context.
		''' </summary>
		<System.Diagnostics.DebuggerHiddenAttribute()>  _
		Public Function __Expr6Get() As Object
			Return ("Le fichier CSV 'entree.csv' a été copié" & _
					Global.Microsoft.VisualBasic.ChrW(13) & _
					Global.Microsoft.VisualBasic.ChrW(10) & "dans le fichier 'sortie.csv' (tri sur l'âge)")
		End Function
		
		Public Function ValueType___Expr6Get() As Object
			MyBase.GetValueTypeValues
			Return __Expr6Get
		End Function
		
		''' <summary>
		''' Follows the same rules as the read/write Validate: at least two references, with the
		''' last two named dataTableEntreeCSV then dataTableSortieCSV and typed DataTable. It sets
		''' this class's own expectedLocationsCount to 2, separate from the read/write field, so
		''' each variant must be validated before its own contexts are built.
		''' </summary>
		Public Shared Overloads Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
			If (((validateLocationCount = true)  _
						AndAlso (locationReferences.Count < 2))  _
						= true) Then
				Return false
			End If
			' With 2 references the offset becomes 0; with 6 it becomes 4.
			If (validateLocationCount = true) Then
				offset = (locationReferences.Count - 2)
			End If
			Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 2
			If ((((locationReferences(offset+0).Name <> "dataTableEntreeCSV")  _
						OrElse (locationReferences(offset+0).Type IsNot GetType(System.Data.DataTable)))  _
						= true) OrElse (((locationReferences(offset+1).Name <> "dataTableSortieCSV")  _
						OrElse (locationReferences(offset+1).Type IsNot GetType(System.Data.DataTable)))  _
						= true)) Then
				Return false
			End If
			' Continues down the read-only chain with the count check turned off and the computed
			' offset.
			Return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
		End Function
	End Class
End Class
