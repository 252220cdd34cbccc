' Evaluates the VB expressions of a worksheet-processing workflow as compiled code. The
' expressions are a workbook handle, a test whether the current sheet's name contains
' "CLASSEMENT_", the current sheet itself, per-sheet and summary message strings, the counter
' cptFeuillesSupprimees (read, read plus one, and written back) and a fixed closing message. The
' workflow runtime first calls CanExecuteExpression, which turns an expression's text, type,
' direction and visible variables into an id; it then passes that id to InvokeExpression or
' GetExpressionTreeForExpression. Each id is served by a nested data-context class that maps
' workflow variables to slots counted from a location offset. The classes form a writable chain
' and a read-only chain, and each level adds variables. A class's Validate must run before it is
' constructed with offset computation, because Validate stores, in Shared fields, the location
' counts that the constructors subtract.
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.Activities.Validation
Imports System.Activities.XamlIntegration
Imports System.Linq.Expressions
Imports System.Windows.Markup
Imports System.Xaml
Imports Microsoft.VisualBasic.CompilerServices
Imports UiPath.Excel
Imports UiPath.Excel.Activities
Imports System.ComponentModel
Namespace SolneTor_Expressions
''' <summary>
''' Dispatches expression ids to the nested data-context classes. It keeps the root activity and a
''' lazily fetched data-context lookup, and every InvokeExpression call that has an activity context
''' reuses both.
''' </summary>
Public Class Main_Expressions
    Implements ICompiledExpressionRoot
    ''' <summary>
    ''' Set once by the constructor, which rejects Nothing. It is passed on every cache lookup and
    ''' with each GetLocation call for the writable counter.
    ''' </summary>
    Private rootActivity As Activity
    ''' <summary>
    ''' Nothing until the first activity-context InvokeExpression call fills it. From then on it is
    ''' reused as the first argument of every cache lookup, so the lookup through the base class is
    ''' not repeated.
    ''' </summary>
    Private dataContextActivities As Object
    ''' <summary>
    ''' Never changed after initialisation. The same True value goes both to the data-context
    ''' activities lookup and to every cache lookup, so the two calls always agree.
    ''' </summary>
    Private forImplementation As Boolean = true
    
    ''' <summary>
    ''' Fails fast with ArgumentNullException, so the cache lookups and GetLocation never receive a
    ''' Nothing root from this class.
    ''' </summary>
    Public Sub New(ByVal rootActivity As System.Activities.Activity)
        MyBase.New
        If (rootActivity Is Nothing) Then
            Throw New System.ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub
    
    ''' <summary>
    ''' Names the language the expression texts in CanExecuteExpression are written in. They use VB
    ''' syntax, such as + for string concatenation and ToString without parentheses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false)>  _
    Public Function GetLanguage() As String Implements ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function
    
    ''' <summary>
    ''' Evaluates an id chosen by CanExecuteExpression inside a running activity. Contexts are
    ''' cached per activity context in a four-slot array, one slot per context class: slot 0 is the
    ''' level-4 read-only class, slot 1 the level-5 read-only class, slot 2 the level-5 writable
    ''' class and slot 3 the level-3 read-only class. Ids that use the same class share its slot, so
    ''' ids 1 to 4 reuse one instance. An id outside 0 to 7 passes every test and reaches the final
    ''' Return Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of LocationReference), ByVal activityContext As ActivityContext) As Object Implements ICompiledExpressionRoot.InvokeExpression
        ' Fetched only on the first call. Which class's helper is used makes no difference,
        ' because every helper forwards to the same CompiledDataContext method with the same
        ' arguments.
        If (Me.dataContextActivities Is Nothing) Then
            Me.dataContextActivities = Main_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        If (expressionId = 0) Then
            ' Every branch asks for four slots, one per distinct context class used here. A branch
            ' using a further class would need its own slot index and a larger count, or it would
            ' index past the array.
            Dim compiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            ' An instance is built only the first time this slot is empty for the activity
            ' context. Passing True makes the constructor set locationsOffset to locations.Count
            ' minus the count that Validate stored for this class.
            If (compiledDataContext(0) Is Nothing) Then
                compiledDataContext(0) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            ' The ValueType_ wrapper reloads the Integer fields before reading. Excel itself is
            ' read straight from its location slot, so a cached instance still sees the current
            ' handle.
            Return DirectCast(compiledDataContext(0),Main_Expressions_TypedDataContext4_ForReadOnly).ValueType___Expr0Get
        Else
            If (expressionId = 1) Then
                ' Ids 1 to 4 all use the level-5 read-only class in slot 1. Whichever of them runs
                ' first in an activity context creates the instance the others reuse.
                Dim compiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                If (compiledDataContext(1) Is Nothing) Then
                    compiledDataContext(1) = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
                End If
                ' Result of the name test on the current feuille. Each call reads the sheet handle
                ' from its location afresh rather than from a copy.
                Return DirectCast(compiledDataContext(1),Main_Expressions_TypedDataContext5_ForReadOnly).ValueType___Expr1Get
            Else
                If (expressionId = 2) Then
                    Dim compiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                    If (compiledDataContext(1) Is Nothing) Then
                        compiledDataContext(1) = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
                    End If
                    ' Returns the current feuille typed as ISheetRef, which is the type
                    ' CanExecuteExpression matched for id 2.
                    Return DirectCast(compiledDataContext(1),Main_Expressions_TypedDataContext5_ForReadOnly).ValueType___Expr2Get
                Else
                    If (expressionId = 3) Then
                        Dim compiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                        If (compiledDataContext(1) Is Nothing) Then
                            compiledDataContext(1) = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
                        End If
                        ' Builds the per-sheet message from the current feuille's name at the
                        ' moment of the call.
                        Return DirectCast(compiledDataContext(1),Main_Expressions_TypedDataContext5_ForReadOnly).ValueType___Expr3Get
                    Else
                        If (expressionId = 4) Then
                            Dim compiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                            If (compiledDataContext(1) Is Nothing) Then
                                compiledDataContext(1) = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
                            End If
                            ' Returns the reloaded counter plus one; for example, a stored 2 gives
                            ' 3. Nothing is written here: storing the increment is done through
                            ' the reference expression, id 5.
                            Return DirectCast(compiledDataContext(1),Main_Expressions_TypedDataContext5_ForReadOnly).ValueType___Expr4Get
                        Else
                            If (expressionId = 5) Then
                                ' The only writable context. It comes from the non-ReadOnly chain
                                ' and has its own slot 2, so it never shares an instance with the
                                ' read-only contexts that lack a store step.
                                Dim compiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext5.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                                If (compiledDataContext(2) Is Nothing) Then
                                    compiledDataContext(2) = New Main_Expressions_TypedDataContext5(locations, activityContext, true)
                                End If
                                Dim dataContext As Main_Expressions_TypedDataContext5 = DirectCast(compiledDataContext(2),Main_Expressions_TypedDataContext5)
                                ' Returns a location object rather than a value. Reads run through
                                ' ValueType___Expr5Get, which reloads first. Writes run through
                                ' ValueType___Expr5Set, which pushes the new counter back into the
                                ' workflow variable.
                                Return dataContext.GetLocation(Of System.Int32)(AddressOf dataContext.ValueType___Expr5Get, AddressOf dataContext.ValueType___Expr5Set, expressionId, rootActivity, activityContext)
                            Else
                                If (expressionId = 6) Then
                                    ' Ids 6 and 7 use the level-3 read-only class in slot 3. It
                                    ' checks only cptFeuillesSupprimees and ExcelProcessScopeTag,
                                    ' so it fits scopes where feuille and CurrentIndex are not
                                    ' visible.
                                    Dim compiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                                    If (compiledDataContext(3) Is Nothing) Then
                                        compiledDataContext(3) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
                                    End If
                                    ' Builds the summary from the freshly reloaded counter; for
                                    ' example, 3 gives "3 feuilles ont été supprimées".
                                    Return DirectCast(compiledDataContext(3),Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr6Get
                                Else
                                    If (expressionId = 7) Then
                                        Dim compiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                                        If (compiledDataContext(3) Is Nothing) Then
                                            compiledDataContext(3) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
                                        End If
                                        ' Returns the constant closing message. The context is
                                        ' still created or reused so that every id follows one
                                        ' shape.
                                        Return DirectCast(compiledDataContext(3),Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr7Get
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' Reached only for ids that no branch handles. Callers get Nothing rather than an
        ' exception.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Evaluates an id against concrete Location objects instead of an activity context. Each call
    ''' builds a fresh context, with no caching, so the only state carried between calls is the
    ''' Shared location counts left by Validate. Each id maps to the same class as in the other
    ''' overload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of Location)) As Object Implements ICompiledExpressionRoot.InvokeExpression
        If (expressionId = 0) Then
            ' Validate for this class must already have run in the process, because the offset is
            ' locations.Count minus the Shared count it stores, 3 here. For example, 5 locations
            ' give offset 2, so Excel is read from index 4.
            Dim dataContext As New Main_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr0Get
        Else
            If (expressionId = 1) Then
                ' Ids 1 to 4 each build their own level-5 read-only context. The offset is
                ' locations.Count minus 5, so feuille is always the second-to-last location and
                ' CurrentIndex the last.
                Dim dataContext As New Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
                Return dataContext.ValueType___Expr1Get
            Else
                If (expressionId = 2) Then
                    Dim dataContext As New Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
                    Return dataContext.ValueType___Expr2Get
                Else
                    If (expressionId = 3) Then
                        Dim dataContext As New Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
                        Return dataContext.ValueType___Expr3Get
                    Else
                        If (expressionId = 4) Then
                            Dim dataContext As New Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
                            Return dataContext.ValueType___Expr4Get
                        Else
                            If (expressionId = 5) Then
                                Dim dataContext As New Main_Expressions_TypedDataContext5(locations, true)
                                ' The same getter and setter pair as the activity-context
                                ' overload, but GetLocation receives only the two delegates, with
                                ' no id, root or context.
                                Return dataContext.GetLocation(Of System.Int32)(AddressOf dataContext.ValueType___Expr5Get, AddressOf dataContext.ValueType___Expr5Set)
                            Else
                                If (expressionId = 6) Then
                                    ' Ids 6 and 7 need only two trailing locations: the counter at
                                    ' offset+0 and ExcelProcessScopeTag at offset+1.
                                    Dim dataContext As New Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
                                    Return dataContext.ValueType___Expr6Get
                                Else
                                    If (expressionId = 7) Then
                                        Dim dataContext As New Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
                                        Return dataContext.ValueType___Expr7Get
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' An unknown id yields Nothing here too, matching the other overload.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Maps an expression to an id only when four things all match: isReference, the exact Type
    ''' object, the expression text character for character, and the trailing location references
    ''' checked by the chosen class's Validate. Any edit to an expression in the workflow, even
    ''' spacing, stops it matching and yields -1 and False. Validate is called with True so it
    ''' counts from the end of the list, and as a side effect it stores the Shared counts later read
    ''' by that class's constructors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false)>  _
    Public Function CanExecuteExpression(ByVal type As Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of LocationReference), ByRef expressionId As Integer) As Boolean Implements ICompiledExpressionRoot.CanExecuteExpression
        ' AndAlso short-circuits, so Validate runs only once direction, type and text already
        ' match. Each class's Shared count is therefore set only when a candidate for that class
        ' is tested.
        If ((isReference = false) _
                    AndAlso ((type Is GetType(IWorkbookQuickHandle)) _
                    AndAlso ((expressionText = "Excel") _
                    AndAlso Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 0
            Return true
        Else
            ' The test has the Boolean type used for the sheet-name condition. It is checked
            ' against the level-5 read-only shape because the text refers to feuille.
            If ((isReference = false) _
                        AndAlso ((type Is GetType(Boolean)) _
                        AndAlso ((expressionText = "feuille.Name.Contains(""CLASSEMENT_"")") _
                        AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 1
                Return true
            Else
                If ((isReference = false) _
                            AndAlso ((type Is GetType(ISheetRef)) _
                            AndAlso ((expressionText = "feuille") _
                            AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)))) Then
                    expressionId = 2
                    Return true
                Else
                    ' The doubled quotes inside this VB literal each stand for one quote
                    ' character. The workflow text is therefore "La feuille " +
                    ' feuille.Name.ToString + " a été supprimée" with ordinary quotes, and the
                    ' type asked for is Object.
                    If ((isReference = false) _
                                AndAlso ((type Is GetType(Object)) _
                                AndAlso ((expressionText = """La feuille "" + feuille.Name.ToString + "" a été supprimée""") _
                                AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)))) Then
                        expressionId = 3
                        Return true
                    Else
                        ' Matches the increment as a plain Int32 value. It is paired with id 5,
                        ' the same name as an Int32 reference, which stores the result.
                        If ((isReference = false) _
                                    AndAlso ((type Is GetType(System.Int32)) _
                                    AndAlso ((expressionText = "cptFeuillesSupprimees+1") _
                                    AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)))) Then
                            expressionId = 4
                            Return true
                        Else
                            ' The only match with isReference True: cptFeuillesSupprimees as an
                            ' assignment target. It is validated against the writable level-5
                            ' chain, whose store step writes the Integer back to its location.
                            If ((isReference = true) _
                                        AndAlso ((type Is GetType(System.Int32)) _
                                        AndAlso ((expressionText = "cptFeuillesSupprimees") _
                                        AndAlso Main_Expressions_TypedDataContext5.Validate(locations, true, 0)))) Then
                                expressionId = 5
                                Return true
                            Else
                                ' Summary message text. Its quotes are doubled as in VB source,
                                ' and it is checked against the smaller level-3 read-only shape.
                                If ((isReference = false) _
                                            AndAlso ((type Is GetType(Object)) _
                                            AndAlso ((expressionText = "cptFeuillesSupprimees.ToString+"" feuilles ont été supprimées""") _
                                            AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)))) Then
                                    expressionId = 6
                                    Return true
                                Else
                                    If ((isReference = false) _
                                                AndAlso ((type Is GetType(Object)) _
                                                AndAlso ((expressionText = """Fin de traitement""") _
                                                AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)))) Then
                                        expressionId = 7
                                        Return true
                                    Else
                                        ' -1 marks "no match". Callers must check the False result
                                        ' before using expressionId.
                                        expressionId = -1
                                        Return false
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Function
    
    ''' <summary>
    ''' Returns a new empty list for any id, known or not. The list is built on each call and not
    ''' kept.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false)>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements ICompiledExpressionRoot.GetRequiredLocations
        Return New List(Of String)()
    End Function
    
    ''' <summary>
    ''' Builds a LINQ expression tree for an id. It uses the constructor that takes only location
    ''' references, which computes no offset, then calls that class's __ExprNGetTree, which passes
    ''' its lambda to RewriteExpressionTree. Unknown ids return Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false)>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference)) As System.Linq.Expressions.Expression Implements ICompiledExpressionRoot.GetExpressionTreeForExpression
        If (expressionId = 0) Then
            Return (New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences)).__Expr0GetTree
        Else
            If (expressionId = 1) Then
                Return (New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences)).__Expr1GetTree
            Else
                If (expressionId = 2) Then
                    Return (New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences)).__Expr2GetTree
                Else
                    If (expressionId = 3) Then
                        Return (New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences)).__Expr3GetTree
                    Else
                        If (expressionId = 4) Then
                            Return (New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences)).__Expr4GetTree
                        Else
                            If (expressionId = 5) Then
                                ' Id 5 gets a tree that reads the counter. Only the getter has a
                                ' tree form, and no setter tree is produced.
                                Return (New Main_Expressions_TypedDataContext5(locationReferences)).__Expr5GetTree
                            Else
                                If (expressionId = 6) Then
                                    Return (New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr6GetTree
                                Else
                                    If (expressionId = 7) Then
                                        Return (New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr7GetTree
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Root of the writable chain. It holds no variables and expects zero locations. It carries
    ''' this level's copy of locationsOffset and the helpers that forward to CompiledDataContext.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false)>  _
    Private Class Main_Expressions_TypedDataContext0
        Inherits CompiledDataContext
        
        ''' <summary>
        ''' Private, so each class in the chain has its own copy. SetLocationsOffset overrides pass
        ''' the same value down, so after construction every copy holds the same number.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Shared by all instances of this class. Only Validate writes it and the constructors read
        ''' it, so the offset a constructor computes depends on Validate having run first.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Used inside an activity context. With computelocationsOffset True the offset becomes
        ''' locations.Count minus the expected count; with False the base state is set up and the
        ''' offset is left at 0 for the caller to supply.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                ' Me.SetLocationsOffset dispatches to the most-derived override. Derived
                ' constructors always pass False here, so only the class actually being built
                ' computes and distributes the offset.
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Same offset rule as the activity-context constructor, for the overload that evaluates
        ''' against concrete Location objects.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Used only when building expression trees. No offset is computed, so locationsOffset
        ''' keeps its default of 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Forwards to the base lookup. Main_Expressions calls the read-only twin of this helper
        ''' once and keeps the result.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' Every helper of this name in the file passes the same arguments to the same base method,
        ''' so the class it is called through never changes the result.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' End of the offset chain. Each derived override stores its own copy and then calls down
        ''' until it reaches this one.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' This level needs zero locations, so it only records 0 as its Shared count and succeeds.
        ''' Derived levels call it last, with validateLocationCount False.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            Main_Expressions_TypedDataContext0.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Root of the read-only chain, mirroring the writable root. The two chains share no fields, so
    ''' their offsets and Shared counts are kept apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false)>  _
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits CompiledDataContext
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Tree-building constructor for the read-only chain; locationsOffset stays 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Main_Expressions uses this helper to fetch dataContextActivities once, for every id, the
        ''' writable one included.
        ''' </summary>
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
        ''' Read-only counterpart of level 0's Validate: it records 0 and succeeds.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return False
            End If
            Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Writable level 1. It adds no variables and expects zero locations, passing construction,
    ''' offsets and validation straight to level 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false)>  _
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions_TypedDataContext0
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False keeps level 0 from computing an offset from its own count. The most-derived
            ' constructor computes it once and pushes it down through SetLocationsOffset.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the value in this level's private field, then hands the same value to the base,
        ''' so every level indexes its slots with one offset.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Declared Shadows because Shared methods cannot be overridden. Each caller names the
        ''' level it wants, and each level calls its base explicitly.
        ''' </summary>
        Public Shadows Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            Main_Expressions_TypedDataContext1.expectedLocationsCount = 0
            ' Passes False with the offset unchanged, so the base checks its own slots at the same
            ' offset without recounting the list.
            Return Main_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only level 1, equivalent to the writable level 1 apart from its base class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false)>  _
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions_TypedDataContext0_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Records 0 for this class and defers to the read-only level 0.
        ''' </summary>
        Public Shadows Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return False
            End If
            Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 0
            Return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' First level with a variable: cptFeuillesSupprimees at slot 0 past the offset. Because it is
    ''' an Integer, it is copied into a field, so reads need GetValueTypeValues beforehand and
    ''' writes need SetValueTypeValues afterwards.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false)>  _
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Copy of the workflow counter. It is valid only after GetValueTypeValues and reaches the
        ''' workflow only through SetValueTypeValues.
        ''' </summary>
        Protected cptFeuillesSupprimees As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        Protected Overrides Sub GetValueTypeValues()
            ' Loads slot 0 relative to the offset; for example, offset 2 reads index 2. The base
            ' chain then loads its own value types, if any.
            Me.cptFeuillesSupprimees = CType(MyBase.GetVariableValue((0 + locationsOffset)),System.Int32)
            MyBase.GetValueTypeValues
        End Sub
        
        Protected Overrides Sub SetValueTypeValues()
            ' Writes the field back to the same slot. This is how a value assigned through
            ' __Expr5Set reaches the workflow variable.
            MyBase.SetVariableValue((0 + locationsOffset), Me.cptFeuillesSupprimees)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Expects one location. When counting, the offset is Count minus 1, so the counter must be
        ''' the last entry; for example, Count 4 gives offset 3 and checks index 3. When called from
        ''' a derived level, the given offset is used as it stands.
        ''' </summary>
        Public Shadows Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' With counting on, the length is checked before any indexing, so a list that is too
            ' short returns False instead of throwing.
            If (validateLocationCount AndAlso (locationReferences.Count < 1)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 1)
            End If
            Main_Expressions_TypedDataContext2.expectedLocationsCount = 1
            ' Both the name and the exact Type object must match. A location of a derived or
            ' merely convertible type fails.
            If ((locationReferences(offset+0).Name <> "cptFeuillesSupprimees") _
                        OrElse (locationReferences(offset+0).Type IsNot GetType(System.Int32))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of level 2. It loads cptFeuillesSupprimees but has no SetValueTypeValues
    ''' override, so changing its field never reaches the workflow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false)>  _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions_TypedDataContext1_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Protected cptFeuillesSupprimees As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Loads the counter from slot 0 past the offset before the base loads anything; the base
        ''' adds no value types.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.cptFeuillesSupprimees = CType(MyBase.GetVariableValue((0 + locationsOffset)),System.Int32)
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Same one-location rule as the writable level 2, recording 1 in this class's own Shared
        ''' count.
        ''' </summary>
        Public Shadows Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 1)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 1)
            End If
            Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 1
            If ((locationReferences(offset+0).Name <> "cptFeuillesSupprimees") _
                        OrElse (locationReferences(offset+0).Type IsNot GetType(System.Int32))) Then
                Return False
            End If
            Return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds ExcelProcessScopeTag at slot 1. The property reads and writes the location on every
    ''' access, so unlike the Integers it needs no load or store step.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false)>  _
    Private Class Main_Expressions_TypedDataContext3
        Inherits Main_Expressions_TypedDataContext2
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext3.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext3.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected Property ExcelProcessScopeTag() As IExcelProcess
            Get
                ' Slot 1 past the offset. With the counter at slot 0, this fixes the order
                ' cptFeuillesSupprimees, then ExcelProcessScopeTag, among the trailing locations.
                Return CType(MyBase.GetVariableValue((1 + locationsOffset)),IExcelProcess)
            End Get
            Set
                MyBase.SetVariableValue((1 + locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Expects two locations, so the offset is Count minus 2. For example, Count 6 gives offset
        ''' 4: the tag is checked at index 5, then level 2 checks the counter at index 4 with the
        ''' same offset.
        ''' </summary>
        Public Shadows Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 2)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 2)
            End If
            Main_Expressions_TypedDataContext3.expectedLocationsCount = 2
            If ((locationReferences(offset+1).Name <> "ExcelProcessScopeTag") _
                        OrElse (locationReferences(offset+1).Type IsNot GetType(IExcelProcess))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only level 3, used for ids 6 and 7. Its getter-only tag property and the inherited
    ''' counter field cover everything those expressions read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false)>  _
    Private Class Main_Expressions_TypedDataContext3_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property ExcelProcessScopeTag() As IExcelProcess
            Get
                ' Read-only access to slot 1. There is no setter, so this chain cannot change the
                ' tag.
                Return CType(MyBase.GetVariableValue((1 + locationsOffset)),IExcelProcess)
            End Get
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Passes the summary-message lambda, which reads Me.cptFeuillesSupprimees, to
        ''' RewriteExpressionTree and returns the rewritten tree.
        ''' </summary>
        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            Dim expressionTree As Expression(Of Func(Of Object)) = Function  _
                () DirectCast((Me.cptFeuillesSupprimees.ToString+" feuilles ont été supprimées"),Object)
            Return (MyBase.RewriteExpressionTree(expressionTree))
        End Function
        
        ''' <summary>
        ''' Reads the field as it is, without loading. Callers go through ValueType___Expr6Get so
        ''' the field is loaded first. DebuggerHidden keeps the debugger from stopping inside.
        ''' </summary>
        <DebuggerHidden()>  _
        Public Function __Expr6Get() As Object
            Return (Me.cptFeuillesSupprimees.ToString+" feuilles ont été supprimées")
        End Function
        
        ''' <summary>
        ''' Entry point for id 6 in both InvokeExpression overloads; for example, a stored counter
        ''' of 0 gives "0 feuilles ont été supprimées".
        ''' </summary>
        Public Function ValueType___Expr6Get() As Object
            ' GetValueTypeValues is Overridable, so the call runs the most-derived override, which
            ' loads cptFeuillesSupprimees. Without it the
            ' message would show 0 on a new context, or the value from an earlier call on a cached
            ' one.
            Me.GetValueTypeValues
            Return Me.__Expr6Get
        End Function
        
        ''' <summary>
        ''' Tree for the constant closing message. The lambda refers to no variables.
        ''' </summary>
        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            Dim expressionTree As Expression(Of Func(Of Object)) = Function()  _
                DirectCast("Fin de traitement",Object)
            Return (MyBase.RewriteExpressionTree(expressionTree))
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr7Get() As Object
            Return "Fin de traitement"
        End Function
        
        ''' <summary>
        ''' The reload does not affect the constant result, but it still runs on every call for id
        ''' 7.
        ''' </summary>
        Public Function ValueType___Expr7Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr7Get
        End Function
        
        ''' <summary>
        ''' Same two-location check as the writable level 3. It records 2 for this class, which the
        ''' id 6 and 7 constructors subtract.
        ''' </summary>
        Public Shadows Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 2)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 2)
            End If
            Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount = 2
            If ((locationReferences(offset+1).Name <> "ExcelProcessScopeTag") _
                        OrElse (locationReferences(offset+1).Type IsNot GetType(IExcelProcess))) Then
                Return False
            End If
            Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds Excel, the workbook handle, at slot 2 as a direct read-write property. The writable
    ''' chain carries it so that level 5 inherits the full slot layout.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false)>  _
    Private Class Main_Expressions_TypedDataContext4
        Inherits Main_Expressions_TypedDataContext3
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext4.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext4.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected Property Excel() As IWorkbookQuickHandle
            Get
                ' Slot 2 past the offset, after the counter and ExcelProcessScopeTag.
                Return CType(MyBase.GetVariableValue((2 + locationsOffset)),IWorkbookQuickHandle)
            End Get
            Set
                MyBase.SetVariableValue((2 + locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Expects three locations, so the offset is Count minus 3. Excel is checked at offset+2,
        ''' then levels 3 and 2 check offset+1 and offset+0.
        ''' </summary>
        Public Shadows Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 3)
            End If
            Main_Expressions_TypedDataContext4.expectedLocationsCount = 3
            If ((locationReferences(offset+2).Name <> "Excel") _
                        OrElse (locationReferences(offset+2).Type IsNot GetType(IWorkbookQuickHandle))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext3.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only level 4, used for id 0. It exposes Excel read-only and inherits the counter field
    ''' and the tag property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false)>  _
    Private Class Main_Expressions_TypedDataContext4_ForReadOnly
        Inherits Main_Expressions_TypedDataContext3_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property Excel() As IWorkbookQuickHandle
            Get
                Return CType(MyBase.GetVariableValue((2 + locationsOffset)),IWorkbookQuickHandle)
            End Get
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Tree whose lambda only reads Me.Excel, typed as IWorkbookQuickHandle.
        ''' </summary>
        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            Dim expressionTree As Expression(Of Func(Of IWorkbookQuickHandle)) = Function  _
                () Me.Excel
            Return (MyBase.RewriteExpressionTree(expressionTree))
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr0Get() As IWorkbookQuickHandle
            Return Me.Excel
        End Function
        
        ''' <summary>
        ''' Id 0 reloads the counter, then returns the Excel handle read from slot 2.
        ''' </summary>
        Public Function ValueType___Expr0Get() As IWorkbookQuickHandle
            Me.GetValueTypeValues
            Return Me.__Expr0Get
        End Function
        
        ''' <summary>
        ''' With exactly three locations the offset is 0: counter at 0, tag at 1, Excel at 2. Longer
        ''' lists shift all three toward the end.
        ''' </summary>
        Public Shadows Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 3)
            End If
            Main_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount = 3
            If ((locationReferences(offset+2).Name <> "Excel") _
                        OrElse (locationReferences(offset+2).Type IsNot GetType(IWorkbookQuickHandle))) Then
                Return False
            End If
            Return Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Top of the writable chain, used only for id 5. It adds feuille at slot 3 as a direct
    ''' property and CurrentIndex at slot 4 as a copied Integer, which is loaded and stored together
    ''' with cptFeuillesSupprimees.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false)>  _
    Private Class Main_Expressions_TypedDataContext5
        Inherits Main_Expressions_TypedDataContext4
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Integer copy, like the counter. It is loaded by GetValueTypeValues and written back by
        ''' SetValueTypeValues, so it takes part in every store made through id 5.
        ''' </summary>
        Protected CurrentIndex As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext5.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext5.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Slot 3 past the offset. The handle is read and written in place rather than copied.
        ''' </summary>
        Protected Property feuille() As WorksheetQuickHandle
            Get
                Return CType(MyBase.GetVariableValue((3 + locationsOffset)),WorksheetQuickHandle)
            End Get
            Set
                MyBase.SetVariableValue((3 + locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Tree whose lambda reads Me.cptFeuillesSupprimees. It serves only the read side of the
        ''' reference expression.
        ''' </summary>
        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            Dim expressionTree As Expression(Of Func(Of System.Int32)) = Function  _
                () Me.cptFeuillesSupprimees
            Return (MyBase.RewriteExpressionTree(expressionTree))
        End Function
        
        ''' <summary>
        ''' Reads the field without loading. ValueType___Expr5Get loads it first.
        ''' </summary>
        <DebuggerHidden()>  _
        Public Function __Expr5Get() As System.Int32
            Return Me.cptFeuillesSupprimees
        End Function
        
        ''' <summary>
        ''' Getter given to GetLocation. It reloads CurrentIndex and the counter, then returns the
        ''' counter, so the location always reports the workflow's current value.
        ''' </summary>
        Public Function ValueType___Expr5Get() As System.Int32
            Me.GetValueTypeValues
            Return Me.__Expr5Get
        End Function
        
        <DebuggerHidden()>  _
        Public Sub __Expr5Set(ByVal value As System.Int32)
            Me.cptFeuillesSupprimees = value
        End Sub
        
        ''' <summary>
        ''' Setter given to GetLocation. The load before the assignment refreshes CurrentIndex;
        ''' without it, the store would write a stale or zero CurrentIndex back to slot 4. The store
        ''' then writes CurrentIndex to slot 4 and the new counter to slot 0; for example, assigning
        ''' 3 with offset 2 writes 3 to index 2.
        ''' </summary>
        Public Sub ValueType___Expr5Set(ByVal value As System.Int32)
            Me.GetValueTypeValues
            Me.__Expr5Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Protected Overrides Sub GetValueTypeValues()
            ' Loads slot 4, then the base chain loads the counter at slot 0. Levels 3 and 4 add no
            ' value types in between.
            Me.CurrentIndex = CType(MyBase.GetVariableValue((4 + locationsOffset)),System.Int32)
            MyBase.GetValueTypeValues
        End Sub
        
        Protected Overrides Sub SetValueTypeValues()
            ' Writes back both Integers: CurrentIndex here, then the counter through level 2's
            ' override.
            MyBase.SetVariableValue((4 + locationsOffset), Me.CurrentIndex)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Expects five locations, the most of any class. The offset is Count minus 5; for example,
        ''' Count 5 gives 0, so the order is cptFeuillesSupprimees, ExcelProcessScopeTag, Excel,
        ''' feuille, CurrentIndex at indexes 0 to 4. It checks slots 3 and 4 here and leaves 2, 1
        ''' and 0 to the bases.
        ''' </summary>
        Public Shadows Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 5)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 5)
            End If
            Main_Expressions_TypedDataContext5.expectedLocationsCount = 5
            ' feuille must be exactly WorksheetQuickHandle, even though id 2 hands it out as
            ' ISheetRef.
            If ((locationReferences(offset+3).Name <> "feuille") _
                        OrElse (locationReferences(offset+3).Type IsNot GetType(WorksheetQuickHandle))) Then
                Return false
            End If
            If ((locationReferences(offset+4).Name <> "CurrentIndex") _
                        OrElse (locationReferences(offset+4).Type IsNot GetType(System.Int32))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext4.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only level 5, shared by ids 1 to 4. It loads CurrentIndex and the counter but has no
    ''' store step, so it never writes either back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false)>  _
    Private Class Main_Expressions_TypedDataContext5_ForReadOnly
        Inherits Main_Expressions_TypedDataContext4_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Protected CurrentIndex As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext5_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext5_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property feuille() As WorksheetQuickHandle
            Get
                ' Getter-only access to slot 3. The read-only chain cannot replace the current
                ' sheet.
                Return CType(MyBase.GetVariableValue((3 + locationsOffset)),WorksheetQuickHandle)
            End Get
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Tree for the name test. Evaluating it with a feuille of Nothing throws at the Name
        ''' access.
        ''' </summary>
        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            Dim expressionTree As Expression(Of Func(Of Boolean)) = Function  _
                () Me.feuille.Name.Contains("CLASSEMENT_")
            Return (MyBase.RewriteExpressionTree(expressionTree))
        End Function
        
        ''' <summary>
        ''' True when "CLASSEMENT_" occurs anywhere in the current sheet's name. A feuille of
        ''' Nothing throws NullReferenceException before the test runs.
        ''' </summary>
        <DebuggerHidden()>  _
        Public Function __Expr1Get() As Boolean
            Return Me.feuille.Name.Contains("CLASSEMENT_")
        End Function
        
        Public Function ValueType___Expr1Get() As Boolean
            Me.GetValueTypeValues
            Return Me.__Expr1Get
        End Function
        
        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            Dim expressionTree As Expression(Of Func(Of ISheetRef)) = Function  _
                () Me.feuille
            Return (MyBase.RewriteExpressionTree(expressionTree))
        End Function
        
        ''' <summary>
        ''' Hands back the same handle it read from slot 3, typed as ISheetRef.
        ''' </summary>
        <DebuggerHidden()>  _
        Public Function __Expr2Get() As ISheetRef
            Return Me.feuille
        End Function
        
        Public Function ValueType___Expr2Get() As ISheetRef
            Me.GetValueTypeValues
            Return Me.__Expr2Get
        End Function
        
        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            Dim expressionTree As Expression(Of Func(Of Object)) = Function  _
                () DirectCast(("La feuille "+(Me.feuille.Name.ToString+" a été supprimée")),Object)
            Return (MyBase.RewriteExpressionTree(expressionTree))
        End Function
        
        ''' <summary>
        ''' For example, a sheet named CLASSEMENT_A gives "La feuille CLASSEMENT_A a été supprimée".
        ''' </summary>
        <DebuggerHidden()>  _
        Public Function __Expr3Get() As Object
            Return ("La feuille "+(Me.feuille.Name.ToString+" a été supprimée"))
        End Function
        
        Public Function ValueType___Expr3Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr3Get
        End Function
        
        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            Dim expressionTree As Expression(Of Func(Of System.Int32)) = Function  _
                () (Me.cptFeuillesSupprimees+1)
            Return (MyBase.RewriteExpressionTree(expressionTree))
        End Function
        
        ''' <summary>
        ''' Adds one to the loaded field; for example, 4 gives 5. The field is only read here, never
        ''' changed.
        ''' </summary>
        <DebuggerHidden()>  _
        Public Function __Expr4Get() As System.Int32
            Return (Me.cptFeuillesSupprimees+1)
        End Function
        
        Public Function ValueType___Expr4Get() As System.Int32
            Me.GetValueTypeValues
            Return Me.__Expr4Get
        End Function
        
        ''' <summary>
        ''' Loads CurrentIndex, then the counter through level 2's read-only override. There is no
        ''' matching store, so this chain never writes either variable.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.CurrentIndex = CType(MyBase.GetVariableValue((4 + locationsOffset)),System.Int32)
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Same five-location layout as the writable level 5. It records 5 for this class, which
        ''' the constructors for ids 1 to 4 subtract.
        ''' </summary>
        Public Shadows Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 5)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 5)
            End If
            Main_Expressions_TypedDataContext5_ForReadOnly.expectedLocationsCount = 5
            If ((locationReferences(offset+3).Name <> "feuille") _
                        OrElse (locationReferences(offset+3).Type IsNot GetType(WorksheetQuickHandle))) Then
                Return False
            End If
            If ((locationReferences(offset+4).Name <> "CurrentIndex") _
                        OrElse (locationReferences(offset+4).Type IsNot GetType(System.Int32))) Then
                Return False
            End If
            Return Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
End Class
End Namespace
