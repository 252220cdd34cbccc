Option Strict On
Option Explicit On
Option Infer Off

Imports System
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.XamlIntegration
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.IO
Imports System.Linq


''' <summary>
''' Compiled VB expression root for one workflow. The runtime asks CanExecuteExpression whether it
''' holds a given expression text, type and direction, and gets back an id. It then passes that id
''' to one of the InvokeExpression overloads to get a value or a Location, or to
''' GetExpressionTreeForExpression to get a tree. Each id is tied to one nested data-context class.
''' The writable classes serve reference expressions, and the ForReadOnly classes serve value
''' expressions. Level 3 adds the loop variable item to the six level-2 variables.
''' </summary>
Public Class Main_Expressions
    Implements ICompiledExpressionRoot

    ''' <summary>
    ''' Root activity that owns these expressions. It is used as a key for the data-context cache
    ''' and passed to GetLocation so that reference expressions are bound to this root.
    ''' </summary>
    Private rootActivity As Activity
    ''' <summary>
    ''' Opaque result of GetDataContextActivities, kept as Object and only ever handed back to the
    ''' cache helpers. It stays Nothing until the first cached InvokeExpression call fills it.
    ''' </summary>
    Private dataContextActivities As Object
    ''' <summary>
    ''' Passed unchanged to both the data-context lookup and every cache lookup. No code in this
    ''' class changes it after construction.
    ''' </summary>
    Private forImplementation As Boolean = True

    ''' <summary>
    ''' The only constructor. It stores the root; the data-context activities are not resolved here
    ''' but on first use in InvokeExpression.
    ''' </summary>
    Public Sub New(ByVal rootActivity As Activity)
        ' A root is required, because every cache lookup and data-context search is keyed on it.
        If (rootActivity Is Nothing) Then
            Throw New ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub

    ''' <summary>
    ''' The three attributes on each interface member hide it from designers and IntelliSense. They
    ''' have no effect on how the runtime calls it.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    <Browsable(False)>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    Public Function GetLanguage() As String Implements ICompiledExpressionRoot.GetLanguage
        ' Tells the runtime that the expression texts handled here are VB.
        Return "VB"
    End Function

    ''' <summary>
    ''' Runtime entry point for an id that CanExecuteExpression returned. Each branch fetches the
    ''' four-slot context cache for this activity context, creates its context in its slot on first
    ''' use, then either returns a Location (ids 0, 3, 5, 6, 10, 12) or evaluates and returns a
    ''' value (the rest). The locations passed in are only used when a slot is still empty. A cached
    ''' context keeps the locations it was first built with.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    <Browsable(False)>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext) As Object Implements ICompiledExpressionRoot.InvokeExpression
        ' The data-context activities are looked up once and reused for every later call on this
        ' root.
        If (Me.dataContextActivities Is Nothing) Then
            ' If the helper returns Nothing, the check above stays true and the lookup simply
            ' repeats on the next call.
            Me.dataContextActivities = Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        If (expressionId = 0) Then
            ' The cache returned for this activity context holds four contexts. Slot 0 is
            ' TypedDataContext2, 1 is TypedDataContext2_ForReadOnly, 2 is
            ' TypedDataContext3_ForReadOnly and 3 is TypedDataContext3. Every branch must pass the
            ' same count 4 and use the slot that belongs to its class; otherwise the cast below
            ' meets a context of another type and fails.
            Dim compiledDataContextCache As CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            ' Each helper class name used for the lookup calls the same base
            ' GetCompiledDataContextCache with the same arguments, so only the slot index picks
            ' the context. Ids 0, 3, 5 and 6 all share slot 0. Whichever of them runs first in
            ' this activity context builds the instance the others reuse.
            If (compiledDataContextCache(0) Is Nothing) Then
                ' Passing True makes the constructor compute the offset as locations.Count minus
                ' the expected count of 6 recorded by Validate. For example, 6 locations give
                ' offset 0.
                compiledDataContextCache(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContextCache(0), Main_Expressions_TypedDataContext2)
            ' A reference expression returns a Location rather than a value, so the activity can
            ' write through it. The getter and setter delegates route that write back into the
            ' workflow variable.
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr0Get, AddressOf dataContext.ValueType___Expr0Set, expressionId, Me.rootActivity, activityContext)
        End If
        ' First value expression: the message text built from repertoireSource. It returns a plain
        ' Object value, not a Location, so nothing is written back.
        If (expressionId = 1) Then
            Dim compiledDataContextCache As CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (compiledDataContextCache(1) Is Nothing) Then
                compiledDataContextCache(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContextCache(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr1Get()
        End If
        ' Value used to fill longueurCheminRepertoireSource through the id 3 reference. It reuses
        ' the read-only context in slot 1.
        If (expressionId = 2) Then
            Dim compiledDataContextCache As CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (compiledDataContextCache(1) Is Nothing) Then
                compiledDataContextCache(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContextCache(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr2Get()
        End If
        ' Reference to the Integer longueurCheminRepertoireSource. The setter delegate goes
        ' through copy-in, assign and copy-out, so the new value reaches slot 3 of the locations.
        If (expressionId = 3) Then
            Dim compiledDataContextCache As CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (compiledDataContextCache(0) Is Nothing) Then
                compiledDataContextCache(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContextCache(0), Main_Expressions_TypedDataContext2)
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr3Get, AddressOf dataContext.ValueType___Expr3Set, expressionId, Me.rootActivity, activityContext)
        End If
        ' Evaluates Directory.GetFiles on repertoireSource. The returned array is what the id 5
        ' reference stores into tableauFichiers.
        If (expressionId = 4) Then
            Dim compiledDataContextCache As CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (compiledDataContextCache(1) Is Nothing) Then
                compiledDataContextCache(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContextCache(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr4Get()
        End If
        ' Reference to tableauFichiers, typed String(). Its setter writes slot 4 directly through
        ' the property; the Integer copy-out that follows it rewrites slots 3 and 5 with the
        ' values just read.
        If (expressionId = 5) Then
            Dim compiledDataContextCache As CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (compiledDataContextCache(0) Is Nothing) Then
                compiledDataContextCache(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContextCache(0), Main_Expressions_TypedDataContext2)
            Return dataContext.GetLocation(Of String())(AddressOf dataContext.ValueType___Expr5Get, AddressOf dataContext.ValueType___Expr5Set, expressionId, Me.rootActivity, activityContext)
        End If
        ' Reference to repertoireDestination. It shares the slot-0 writable context with ids 0, 3
        ' and 5.
        If (expressionId = 6) Then
            Dim compiledDataContextCache As CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (compiledDataContextCache(0) Is Nothing) Then
                compiledDataContextCache(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContextCache(0), Main_Expressions_TypedDataContext2)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr6Get, AddressOf dataContext.ValueType___Expr6Set, expressionId, Me.rootActivity, activityContext)
        End If
        ' Hands tableauFichiers out as IEnumerable. It uses the level-2 read-only context, so it
        ' does not need item to be in scope.
        If (expressionId = 7) Then
            Dim compiledDataContextCache As CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (compiledDataContextCache(1) Is Nothing) Then
                compiledDataContextCache(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContextCache(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr7Get()
        End If
        ' First expression that needs item. It uses the level-3 read-only context, kept in slot 2
        ' and built with an expected count of 7.
        If (expressionId = 8) Then
            Dim compiledDataContextCache As CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (compiledDataContextCache(2) Is Nothing) Then
                compiledDataContextCache(2) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = CType(compiledDataContextCache(2), Main_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr8Get()
        End If
        If (expressionId = 9) Then
            Dim compiledDataContextCache As CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (compiledDataContextCache(2) Is Nothing) Then
                compiledDataContextCache(2) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = CType(compiledDataContextCache(2), Main_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr9Get()
        End If
        ' Reference to longueurCheminFichierSource from inside the loop. It uses the level-3
        ' writable context in slot 3. The setter's copy-out writes both Integer slots through the
        ' level-2 override that level 3 inherits.
        If (expressionId = 10) Then
            Dim compiledDataContextCache As CompiledDataContext() = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (compiledDataContextCache(3) Is Nothing) Then
                compiledDataContextCache(3) = New Main_Expressions_TypedDataContext3(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext3 = CType(compiledDataContextCache(3), Main_Expressions_TypedDataContext3)
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr10Get, AddressOf dataContext.ValueType___Expr10Set, expressionId, Me.rootActivity, activityContext)
        End If
        ' Substring that yields the file name. It reads item together with both Integer variables,
        ' which the read-only copy-in refreshes just before the call.
        If (expressionId = 11) Then
            Dim compiledDataContextCache As CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (compiledDataContextCache(2) Is Nothing) Then
                compiledDataContextCache(2) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = CType(compiledDataContextCache(2), Main_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr11Get()
        End If
        ' Reference to nomFichier from inside the loop. Level 3 inherits the nomFichier property
        ' from level 2, so the write lands in slot 2 at the shared offset.
        If (expressionId = 12) Then
            Dim compiledDataContextCache As CompiledDataContext() = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (compiledDataContextCache(3) Is Nothing) Then
                compiledDataContextCache(3) = New Main_Expressions_TypedDataContext3(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext3 = CType(compiledDataContextCache(3), Main_Expressions_TypedDataContext3)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr12Get, AddressOf dataContext.ValueType___Expr12Set, expressionId, Me.rootActivity, activityContext)
        End If
        ' Message text with nomFichier. It runs in the level-3 read-only context even though it
        ' does not read item, because its Validate in CanExecuteExpression was the level-3 one.
        If (expressionId = 13) Then
            Dim compiledDataContextCache As CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (compiledDataContextCache(2) Is Nothing) Then
                compiledDataContextCache(2) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = CType(compiledDataContextCache(2), Main_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr13Get()
        End If
        ' Target path built from repertoireDestination and nomFichier.
        If (expressionId = 14) Then
            Dim compiledDataContextCache As CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (compiledDataContextCache(2) Is Nothing) Then
                compiledDataContextCache(2) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = CType(compiledDataContextCache(2), Main_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr14Get()
        End If
        ' Full source path as a String, taken from item.
        If (expressionId = 15) Then
            Dim compiledDataContextCache As CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (compiledDataContextCache(2) Is Nothing) Then
                compiledDataContextCache(2) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = CType(compiledDataContextCache(2), Main_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr15Get()
        End If
        ' Constant closing message. It is served by the level-2 read-only context in slot 1, so it
        ' needs only the six outer variables.
        If (expressionId = 16) Then
            Dim compiledDataContextCache As CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (compiledDataContextCache(1) Is Nothing) Then
                compiledDataContextCache(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContextCache(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr16Get()
        End If
        ' Reached only for an id outside 0 to 16. The caller gets Nothing, not an exception.
        Return Nothing
    End Function

    ''' <summary>
    ''' Overload that takes resolved Location objects instead of references and an activity context.
    ''' Reference ids call GetLocation with only the getter and setter, without the expression id or
    ''' root.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    <Browsable(False)>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of Location)) As Object Implements ICompiledExpressionRoot.InvokeExpression
        ' This overload builds a new context on every call instead of using the cache, so nothing
        ' is kept between evaluations. The offset is still computed from the list count and the
        ' expected count that Validate recorded.
        If (expressionId = 0) Then
            ' The two-argument constructor still computes the offset, so Validate for this class
            ' must already have recorded 6. If it has not, the offset becomes the full list count.
            Dim dataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, True)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr0Get, AddressOf dataContext.ValueType___Expr0Set)
        End If
        If (expressionId = 1) Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr1Get()
        End If
        If (expressionId = 2) Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr2Get()
        End If
        If (expressionId = 3) Then
            Dim dataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, True)
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr3Get, AddressOf dataContext.ValueType___Expr3Set)
        End If
        If (expressionId = 4) Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr4Get()
        End If
        If (expressionId = 5) Then
            Dim dataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, True)
            Return dataContext.GetLocation(Of String())(AddressOf dataContext.ValueType___Expr5Get, AddressOf dataContext.ValueType___Expr5Set)
        End If
        If (expressionId = 6) Then
            Dim dataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, True)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr6Get, AddressOf dataContext.ValueType___Expr6Set)
        End If
        If (expressionId = 7) Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr7Get()
        End If
        ' Level-3 read-only context built from the same list. Its offset uses the expected count
        ' of 7, so item must be the last location.
        If (expressionId = 8) Then
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr8Get()
        End If
        If (expressionId = 9) Then
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr9Get()
        End If
        If (expressionId = 10) Then
            Dim dataContext As Main_Expressions_TypedDataContext3 = New Main_Expressions_TypedDataContext3(locations, True)
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr10Get, AddressOf dataContext.ValueType___Expr10Set)
        End If
        If (expressionId = 11) Then
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr11Get()
        End If
        If (expressionId = 12) Then
            Dim dataContext As Main_Expressions_TypedDataContext3 = New Main_Expressions_TypedDataContext3(locations, True)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr12Get, AddressOf dataContext.ValueType___Expr12Set)
        End If
        If (expressionId = 13) Then
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr13Get()
        End If
        If (expressionId = 14) Then
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr14Get()
        End If
        If (expressionId = 15) Then
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr15Get()
        End If
        If (expressionId = 16) Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr16Get()
        End If
        ' Same fallback as the cached overload: an id outside 0 to 16 returns Nothing.
        Return Nothing
    End Function

    ''' <summary>
    ''' Checks are tried top to bottom and the first full match wins. Each check calls the Validate
    ''' of the context class that will later serve that id. That call checks the variable names and
    ''' types in scope and also stores the expected count that the constructors read. A failed
    ''' Validate makes the whole condition false, and the search moves on to later checks.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    <Browsable(False)>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    Public Function CanExecuteExpression(ByVal type As Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As IList(Of LocationReference), ByRef expressionId As Integer) As Boolean Implements ICompiledExpressionRoot.CanExecuteExpression
        ' Matching needs the exact text, type and direction (isReference). A change to the spacing
        ' of an expression in the workflow, such as "+nomFichier" or
        ' "longueurCheminRepertoireSource , ", no longer matches, and the expression is reported
        ' as not runnable here. The ids set here must agree with the branches of both
        ' InvokeExpression overloads and of GetExpressionTreeForExpression.
        If (isReference AndAlso type = GetType(String) AndAlso expressionText = "repertoireSource") AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            ' Id 0 is written back through a Location, which is why the writable level-2 context
            ' validated above serves it.
            expressionId = 0
            Return True
        End If
        ' Message expressions are matched as type Object, so the same text with a String target
        ' type would not match.
        If ((Not isReference) AndAlso type = GetType(Object) AndAlso expressionText = """Chemin absolu du répertoire source : "" + repertoireSource") AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 1
            Return True
        End If
        ' Value expression for the length step. The type must be Integer exactly, because the
        ' comparison uses = on Type objects.
        If ((Not isReference) AndAlso type = GetType(Integer) AndAlso expressionText = "repertoireSource.Length + 1") AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 2
            Return True
        End If
        If (isReference AndAlso type = GetType(Integer) AndAlso expressionText = "longueurCheminRepertoireSource") AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            expressionId = 3
            Return True
        End If
        ' Only matches the text with no namespace prefix, exactly as written in the workflow.
        If ((Not isReference) AndAlso type = GetType(String()) AndAlso expressionText = "Directory.GetFiles(repertoireSource)") AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 4
            Return True
        End If
        If (isReference AndAlso type = GetType(String()) AndAlso expressionText = "tableauFichiers") AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            expressionId = 5
            Return True
        End If
        If (isReference AndAlso type = GetType(String) AndAlso expressionText = "repertoireDestination") AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            expressionId = 6
            Return True
        End If
        ' The text "tableauFichiers" also appears as a String() reference with id 5. The type and
        ' isReference arguments are what tell the two uses apart.
        If ((Not isReference) AndAlso type = GetType(System.Collections.IEnumerable) AndAlso expressionText = "tableauFichiers") AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 7
            Return True
        End If
        ' Level-3 checks need seven references with item last. Outside the loop body item is not
        ' in scope, this Validate returns False, and no id is given.
        If ((Not isReference) AndAlso type = GetType(Object) AndAlso expressionText = """Fichier source : "" + item.ToString") AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 8
            Return True
        End If
        If ((Not isReference) AndAlso type = GetType(Integer) AndAlso expressionText = "item.ToString.Length") AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 9
            Return True
        End If
        ' Reference to longueurCheminFichierSource. It is validated against the writable level-3
        ' context because the value is assigned inside the loop.
        If (isReference AndAlso type = GetType(Integer) AndAlso expressionText = "longueurCheminFichierSource") AndAlso Main_Expressions_TypedDataContext3.Validate(locations, True, 0) Then
            expressionId = 10
            Return True
        End If
        ' The text must keep the space before the comma to match.
        If ((Not isReference) AndAlso type = GetType(String) AndAlso expressionText = "item.ToString.Substring(longueurCheminRepertoireSource , longueurCheminFichierSource - longueurCheminRepertoireSource)") AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 11
            Return True
        End If
        If (isReference AndAlso type = GetType(String) AndAlso expressionText = "nomFichier") AndAlso Main_Expressions_TypedDataContext3.Validate(locations, True, 0) Then
            expressionId = 12
            Return True
        End If
        ' The text must keep "+nomFichier" without a space to match.
        If ((Not isReference) AndAlso type = GetType(Object) AndAlso expressionText = """Fichier (sans son chemin) : "" +nomFichier") AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 13
            Return True
        End If
        ' Matched as a String value. The literal separator inside the text is part of the match.
        If ((Not isReference) AndAlso type = GetType(String) AndAlso expressionText = "repertoireDestination + ""/"" + nomFichier") AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 14
            Return True
        End If
        ' Same text, "item.ToString", that also appears inside the longer expressions above. Those
        ' use other full texts, so only this exact string maps to id 15.
        If ((Not isReference) AndAlso type = GetType(String) AndAlso expressionText = "item.ToString") AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 15
            Return True
        End If
        ' Final message, validated at level 2, so it matches only where item is not required.
        If ((Not isReference) AndAlso type = GetType(Object) AndAlso expressionText = """Les fichiers ont été 'déplacés'""") AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 16
            Return True
        End If
        ' Any expression not listed above gets -1 and False.
        expressionId = -1
        Return False
    End Function

    <EditorBrowsable(EditorBrowsableState.Never)>
    <Browsable(False)>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As IList(Of String) Implements ICompiledExpressionRoot.GetRequiredLocations
        ' No expression asks for extra locations, so the list is always empty.
        Return New List(Of String)()
    End Function

    ''' <summary>
    ''' Builds a fresh context from the references for each call and returns that id's tree. Nothing
    ''' is cached, and activity values are not read.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    <Browsable(False)>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As IList(Of LocationReference)) As System.Linq.Expressions.Expression Implements ICompiledExpressionRoot.GetExpressionTreeForExpression
        If (expressionId = 0) Then
            ' The context is built from references only, so no offset is computed and it stays 0.
            Dim dataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locationReferences)
            Return dataContext.__Expr0GetTree
        End If
        If (expressionId = 1) Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return dataContext.__Expr1GetTree
        End If
        If (expressionId = 2) Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return dataContext.__Expr2GetTree
        End If
        If (expressionId = 3) Then
            Dim dataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locationReferences)
            Return dataContext.__Expr3GetTree
        End If
        If (expressionId = 4) Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return dataContext.__Expr4GetTree
        End If
        If (expressionId = 5) Then
            Dim dataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locationReferences)
            Return dataContext.__Expr5GetTree
        End If
        If (expressionId = 6) Then
            Dim dataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locationReferences)
            Return dataContext.__Expr6GetTree
        End If
        If (expressionId = 7) Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return dataContext.__Expr7GetTree
        End If
        If (expressionId = 8) Then
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return dataContext.__Expr8GetTree
        End If
        If (expressionId = 9) Then
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return dataContext.__Expr9GetTree
        End If
        If (expressionId = 10) Then
            Dim dataContext As Main_Expressions_TypedDataContext3 = New Main_Expressions_TypedDataContext3(locationReferences)
            Return dataContext.__Expr10GetTree
        End If
        If (expressionId = 11) Then
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return dataContext.__Expr11GetTree
        End If
        If (expressionId = 12) Then
            Dim dataContext As Main_Expressions_TypedDataContext3 = New Main_Expressions_TypedDataContext3(locationReferences)
            Return dataContext.__Expr12GetTree
        End If
        If (expressionId = 13) Then
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return dataContext.__Expr13GetTree
        End If
        If (expressionId = 14) Then
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return dataContext.__Expr14GetTree
        End If
        If (expressionId = 15) Then
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return dataContext.__Expr15GetTree
        End If
        If (expressionId = 16) Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return dataContext.__Expr16GetTree
        End If
        ' Unknown ids give Nothing rather than a tree.
        Return Nothing
    End Function

    ''' <summary>
    ''' Bottom of the writable context chain. It holds no variables and adds only the shared
    ''' plumbing each level repeats: the offset, the expected count, and thin wrappers over the base
    ''' static lookups.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    <Browsable(False)>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    Private Class Main_Expressions_TypedDataContext0
        Inherits CompiledDataContext

        ''' <summary>
        ''' Private to this level, so every derived level needs its own copy. SetLocationsOffset
        ''' keeps them equal.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Shared, so one value per class for every instance. Validate writes it, and the
        ''' constructors read it.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Derived levels call this with False, so the offset line below runs only when this class
        ''' is built directly, which no branch in this file does.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Same offset rule for the overload that takes Location objects.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' References-only constructor, used for expression trees. It sets no offset.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Called once per root from InvokeExpression. The result is kept in dataContextActivities.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' Returns the per-activity-context array sized by compiledDataContextCount.
        ''' InvokeExpression always passes 4.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' End of the offset chain. Overrides above store their own copy and then call down to
        ''' here.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' The offset argument is not read at this level. Callers from level 1 pass
        ''' validateLocationCount False, so the count test is skipped as well.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' This level holds no variables. Count is never below zero, so it always accepts and
            ' records zero expected locations.
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return False
            Else
                Main_Expressions_TypedDataContext0.expectedLocationsCount = 0
                Return True
            End If
        End Function
    End Class

    ''' <summary>
    ''' Read-only counterpart of level 0, heading the chain that the ForReadOnly contexts use. It
    ''' has the same members and the same zero expected count.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    <Browsable(False)>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits CompiledDataContext

        ''' <summary>
        ''' Per-level offset copy, filled by the SetLocationsOffset chain from the derived read-only
        ''' levels.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Shared per class like its writable twin, and only ever set to 0 here.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Reached from level 1 read-only with False, so the offset is set later by the most
        ''' derived class.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Location-list overload with the same False-from-derived pattern.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' References-only constructor for trees. It leaves the offset at its default.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Same wrapper as in level 0. InvokeExpression calls the level-0 one, so the two are
        ''' interchangeable.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' Same cache lookup as every other helper. The slot index, not this class, decides which
        ''' context is returned.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Bottom of the read-only offset chain.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' Always accepts and records 0. The offset argument is not used.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return False
            Else
                Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
                Return True
            End If
        End Function
    End Class

    ''' <summary>
    ''' Empty intermediate level of the writable chain. It adds no variables and only forwards the
    ''' offset and validation to level 0.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    <Browsable(False)>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions.Main_Expressions_TypedDataContext0

        ''' <summary>
        ''' Shadow copy of the offset. It is kept equal to the derived value by the override below.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Set to 0 by this level's Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Passes False down so level 0 does not compute its own offset, which would be
        ''' locations.Count minus 0.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Same pattern for Location lists.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Tree-only constructor, forwarded unchanged.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Shadows the level-0 helper with an identical body, so calling it through any class name
        ''' gives the same cache array.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the value, then passes the same number down, so all levels agree.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' No variables at this level either. It records zero and passes the already computed
        ''' offset on to level 0 unchanged.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Never fails, because Count is never negative. It forwards the offset unchanged with
            ' validateLocationCount False, so level 0 does not recount.
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return False
            Else
                Main_Expressions_TypedDataContext1.expectedLocationsCount = 0
                Return Main_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
            End If
        End Function
    End Class

    ''' <summary>
    ''' Empty intermediate level of the read-only chain, mirroring the writable level 1.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    <Browsable(False)>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly

        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' False down the chain, so only the most derived read-only class fixes the offset.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Same pattern for the Location-list constructor.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Copies the offset and continues it down to level 0 read-only.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Records 0 and forwards the offset untouched.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return False
            Else
                Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 0
                Return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
            End If
        End Function
    End Class

    ''' <summary>
    ''' Writable context for the six workflow-level variables. Reference-type variables are read and
    ''' written straight through properties on their location slots. Integer variables live in
    ''' fields that GetValueTypeValues fills and SetValueTypeValues writes back around each
    ''' expression.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    <Browsable(False)>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions.Main_Expressions_TypedDataContext1

        ''' <summary>
        ''' This level's offset copy. The properties and both value-type methods below add it to
        ''' fixed slot numbers 0 to 5.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Set to 6 by Validate. The constructors subtract it from the list count to get the
        ''' offset.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Working copy of slot 3. It is only current after GetValueTypeValues has run.
        ''' </summary>
        Protected longueurCheminRepertoireSource As Integer

        ''' <summary>
        ''' Working copy of slot 5, which level 3 assigns inside the loop.
        ''' </summary>
        Protected longueurCheminFichierSource As Integer

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                ' The base constructor gets False so that only the most derived class computes the
                ' offset, using its own expected count. SetLocationsOffset then pushes that one
                ' value down through every level. If each level computed its own offset, a level
                ' expecting 6 references inside a list sized for 7 would read every slot one
                ' position off.
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' With 8 locations and an expected count of 6, this gives offset 2, the same as the
        ''' LocationReference overload.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' No offset is computed, so the properties would read slots 0 to 5 directly.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected Property repertoireSource() As String
            Get
                ' The slot is read as Object and cast, so a stored value of another type throws
                ' InvalidCastException.
                Return CType(Me.GetVariableValue((0 + Me.locationsOffset)), String)
            End Get
            Set(ByVal Value As String)
                ' Writes the reference straight to the location. No copy-out step is needed for
                ' String variables.
                Me.SetVariableValue((0 + Me.locationsOffset), Value)
            End Set
        End Property

        ''' <summary>
        ''' Slot 1 at the shared offset. Read by id 6 and the target-path expression.
        ''' </summary>
        Protected Property repertoireDestination() As String
            Get
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)), String)
            End Get
            Set(ByVal Value As String)
                Me.SetVariableValue((1 + Me.locationsOffset), Value)
            End Set
        End Property

        ''' <summary>
        ''' Slot 2. Level 3 assigns it through the inherited setter.
        ''' </summary>
        Protected Property nomFichier() As String
            Get
                Return CType(Me.GetVariableValue((2 + Me.locationsOffset)), String)
            End Get
            Set(ByVal Value As String)
                Me.SetVariableValue((2 + Me.locationsOffset), Value)
            End Set
        End Property

        Protected Property tableauFichiers() As String()
            Get
                ' tableauFichiers is slot 4, not 3. Slot 3 is the Integer
                ' longueurCheminRepertoireSource, which is read through GetValueTypeValues instead
                ' of a property.
                Return CType(Me.GetVariableValue((4 + Me.locationsOffset)), String())
            End Get
            Set(ByVal Value As String())
                ' Direct write of the array reference into slot 4.
                Me.SetVariableValue((4 + Me.locationsOffset), Value)
            End Set
        End Property

        ''' <summary>
        ''' Identical cache wrapper. InvokeExpression uses it for slot 0.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' Each level keeps a private copy of the offset for its own properties. The call to
            ' the base keeps all copies equal; without it the outer levels would read from offset
            ' 0.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' The lambda is captured as an expression tree, not a delegate. The result of the base
        ''' RewriteExpressionTree is what GetExpressionTreeForExpression returns for id 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            Dim temp As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() Me.repertoireSource
            Return MyBase.RewriteExpressionTree(temp)
        End Function

        ''' <summary>
        ''' Plain getter body. The debugger attributes make stepping skip it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.DebuggerHiddenAttribute()>
        Function __Expr0Get() As String
            Return Me.repertoireSource
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Function ValueType___Expr0Get() As String
            ' The Integer fields are copied in even though this expression reads only a String,
            ' because every ValueType entry point follows the same pattern.
            Me.GetValueTypeValues()
            Return Me.__Expr0Get()
        End Function

        ''' <summary>
        ''' Assigns through the property, so the location is updated immediately.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.DebuggerHiddenAttribute()>
        Sub __Expr0Set(ByVal value As String)
            Me.repertoireSource = CType(value, String)
        End Sub

        ''' <summary>
        ''' Used as the setter delegate for the id 0 Location. A write by the consuming activity
        ''' lands here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Sub ValueType___Expr0Set(ByVal value As String)
            Me.GetValueTypeValues()
            ' The order is copy-in, assign, copy-out. The copy-in makes the write-back in
            ' SetValueTypeValues store current values for the Integer variables this setter does
            ' not touch, rather than stale field values.
            Me.__Expr0Set(value)
            Me.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Tree over the field, not the location. The tree is built for inspection by the caller
        ''' and does not itself run copy-in.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            Dim temp As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = Function() Me.longueurCheminRepertoireSource
            Return MyBase.RewriteExpressionTree(temp)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.DebuggerHiddenAttribute()>
        Function __Expr3Get() As Integer
            Return Me.longueurCheminRepertoireSource
        End Function

        ''' <summary>
        ''' The copy-in makes the field current before it is returned, and that value becomes the
        ''' Location's value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Function ValueType___Expr3Get() As Integer
            Me.GetValueTypeValues()
            Return Me.__Expr3Get()
        End Function

        ''' <summary>
        ''' Changes only the field. The location changes when SetValueTypeValues runs afterwards.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.DebuggerHiddenAttribute()>
        Sub __Expr3Set(ByVal value As Integer)
            Me.longueurCheminRepertoireSource = CType(value, Integer)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Sub ValueType___Expr3Set(ByVal value As Integer)
            ' Same copy-in, assign, copy-out order. Here the assigned field itself is one of the
            ' copied Integers, so the copy-out is what reaches the workflow variable.
            Me.GetValueTypeValues()
            Me.__Expr3Set(value)
            Me.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Tree for the tableauFichiers reference.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            Dim temp As System.Linq.Expressions.Expression(Of System.Func(Of String())) = Function() Me.tableauFichiers
            Return MyBase.RewriteExpressionTree(temp)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.DebuggerHiddenAttribute()>
        Function __Expr5Get() As String()
            Return Me.tableauFichiers
        End Function

        ''' <summary>
        ''' Getter delegate for the id 5 Location.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Function ValueType___Expr5Get() As String()
            Me.GetValueTypeValues()
            Return Me.__Expr5Get()
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.DebuggerHiddenAttribute()>
        Sub __Expr5Set(ByVal value As String())
            Me.tableauFichiers = CType(value, String())
        End Sub

        ''' <summary>
        ''' Setter delegate for id 5. The array goes straight to slot 4, and the copy-out then
        ''' rewrites both Integer slots with their current values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Sub ValueType___Expr5Set(ByVal value As String())
            Me.GetValueTypeValues()
            Me.__Expr5Set(value)
            Me.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Tree for the repertoireDestination reference.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            Dim temp As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() Me.repertoireDestination
            Return MyBase.RewriteExpressionTree(temp)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.DebuggerHiddenAttribute()>
        Function __Expr6Get() As String
            Return Me.repertoireDestination
        End Function

        ''' <summary>
        ''' Getter delegate for id 6.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Function ValueType___Expr6Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr6Get()
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.DebuggerHiddenAttribute()>
        Sub __Expr6Set(ByVal value As String)
            Me.repertoireDestination = CType(value, String)
        End Sub

        ''' <summary>
        ''' Setter delegate for id 6, with the same three-step order as the other setters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Sub ValueType___Expr6Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr6Set(value)
            Me.SetValueTypeValues()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Sub GetValueTypeValues()
            ' Integer variables are copied into fields before an expression runs, because the
            ' expression bodies read and write the fields rather than the locations. Slots 3 and 5
            ' must match those checked in Validate.
            Me.longueurCheminRepertoireSource = CType(Me.GetVariableValue((3 + Me.locationsOffset)), Integer)
            Me.longueurCheminFichierSource = CType(Me.GetVariableValue((5 + Me.locationsOffset)), Integer)
            ' Continues up to the empty levels and the base class, so every level gets a chance to
            ' copy in.
            MyBase.GetValueTypeValues
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Sub SetValueTypeValues()
            ' Writes the fields back after a setter runs. Without this, an assignment to
            ' longueurCheminRepertoireSource or longueurCheminFichierSource would change only the
            ' field and be lost. Both fields are written each time, so the one not being assigned
            ' is written back with the value just read.
            Me.SetVariableValue((3 + Me.locationsOffset), Me.longueurCheminRepertoireSource)
            Me.SetVariableValue((5 + Me.locationsOffset), Me.longueurCheminFichierSource)
            ' Continues the write-back chain to the base levels.
            MyBase.SetValueTypeValues
        End Sub

        ''' <summary>
        ''' Called from CanExecuteExpression with validateLocationCount True, and from level 3 with
        ''' False and an offset already fixed.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Fewer than six references in scope means these variables are not all visible, so the
            ' expression is not claimed.
            If (validateLocationCount AndAlso (locationReferences.Count < 6)) Then
                Return False
            Else
                If validateLocationCount Then
                    ' Variables are matched from the end of the list, so the last six references
                    ' belong to this level. Example: 8 references give offset 2, so
                    ' repertoireSource is at index 2 and longueurCheminFichierSource at index 7.
                    offset = locationReferences.Count - 6
                End If
                ' This value is stored in a Shared field that the constructors read to compute the
                ' offset. Validate for this class must therefore run, through
                ' CanExecuteExpression, before an instance is built with computelocationsOffset
                ' True. Otherwise the field is still 0 and the offset becomes the whole list
                ' count.
                Main_Expressions_TypedDataContext2.expectedLocationsCount = 6
                ' The slot layout is fixed: 0 repertoireSource, 1 repertoireDestination, 2
                ' nomFichier, 3 longueurCheminRepertoireSource, 4 tableauFichiers, 5
                ' longueurCheminFichierSource. The properties and GetValueTypeValues read the same
                ' slot numbers, so a change to one place must be matched in the others.
                If ((locationReferences((offset + 0)).Name <> "repertoireSource")  _
                            OrElse (locationReferences((offset + 0)).Type IsNot GetType(String))) Then
                    Return False
                ElseIf ((locationReferences((offset + 1)).Name <> "repertoireDestination")  _
                            OrElse (locationReferences((offset + 1)).Type IsNot GetType(String))) Then
                    Return False
                ElseIf ((locationReferences((offset + 2)).Name <> "nomFichier")  _
                            OrElse (locationReferences((offset + 2)).Type IsNot GetType(String))) Then
                    Return False
                ElseIf ((locationReferences((offset + 4)).Name <> "tableauFichiers")  _
                            OrElse (locationReferences((offset + 4)).Type IsNot GetType(String()))) Then
                    Return False
                ElseIf ((locationReferences((offset + 3)).Name <> "longueurCheminRepertoireSource")  _
                            OrElse (locationReferences((offset + 3)).Type IsNot GetType(Integer))) Then
                    Return False
                ElseIf ((locationReferences((offset + 5)).Name <> "longueurCheminFichierSource")  _
                            OrElse (locationReferences((offset + 5)).Type IsNot GetType(Integer))) Then
                    Return False
                Else
                    ' Forwards with False, so the empty outer levels keep the offset computed
                    ' here.
                    Return Main_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
                End If
            End If
        End Function
    End Class

    ''' <summary>
    ''' Read-only twin of level 2, serving value expressions outside the loop. Its properties have
    ''' no setters, and it never writes back.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    <Browsable(False)>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly

        ''' <summary>
        ''' Offset copy for the read-only properties. It is kept equal across levels by
        ''' SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Set to 6 by this class's Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Working copy of slot 3, filled by GetValueTypeValues before each evaluation.
        ''' </summary>
        Protected longueurCheminRepertoireSource As Integer

        ''' <summary>
        ''' Working copy of slot 5. Level 3 read-only reads it in the Substring expression.
        ''' </summary>
        Protected longueurCheminFichierSource As Integer

        ''' <summary>
        ''' Passes False down, then fixes the offset from this class's expected count.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Same slot 0 as the writable class, with no setter, so an expression here cannot change
        ''' it.
        ''' </summary>
        Protected ReadOnly Property repertoireSource() As String
            Get
                Return CType(Me.GetVariableValue((0 + Me.locationsOffset)), String)
            End Get
        End Property

        Protected ReadOnly Property repertoireDestination() As String
            Get
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)), String)
            End Get
        End Property

        Protected ReadOnly Property nomFichier() As String
            Get
                Return CType(Me.GetVariableValue((2 + Me.locationsOffset)), String)
            End Get
        End Property

        Protected ReadOnly Property tableauFichiers() As String()
            Get
                ' Slot 4 read, matching the writable layout.
                Return CType(Me.GetVariableValue((4 + Me.locationsOffset)), String())
            End Get
        End Property

        ''' <summary>
        ''' Cache wrapper used for slot 1.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the offset, then pushes it to the read-only levels below.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Tree for the source-folder message.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            Dim temp As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function() ("Chemin absolu du répertoire source : " + Me.repertoireSource)
            Return MyBase.RewriteExpressionTree(temp)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.DebuggerHiddenAttribute()>
        Function __Expr1Get() As Object
            ' Under Option Strict On this is String concatenation, and a Nothing repertoireSource
            ' concatenates as empty, so the log shows only the prefix.
            Return ("Chemin absolu du répertoire source : " + Me.repertoireSource)
        End Function

        ''' <summary>
        ''' Entry point for id 1. The copy-in is not needed by this expression but runs on every
        ''' read-only call.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Function ValueType___Expr1Get() As Object
            Me.GetValueTypeValues()
            Return Me.__Expr1Get()
        End Function

        ''' <summary>
        ''' Tree for repertoireSource.Length + 1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            Dim temp As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = Function() (Me.repertoireSource.Length + 1)
            Return MyBase.RewriteExpressionTree(temp)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.DebuggerHiddenAttribute()>
        Function __Expr2Get() As Integer
            ' The + 1 counts the separator between the folder and the name in each path that
            ' Directory.GetFiles returns, so the Substring start lands on the first character of
            ' the file name. Example: "C:\in" has length 5, so the value is 6. This throws
            ' NullReferenceException when repertoireSource is Nothing.
            Return (Me.repertoireSource.Length + 1)
        End Function

        ''' <summary>
        ''' Entry point for id 2. The returned Integer reaches longueurCheminRepertoireSource
        ''' through the id 3 reference.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Function ValueType___Expr2Get() As Integer
            Me.GetValueTypeValues()
            Return Me.__Expr2Get()
        End Function

        ''' <summary>
        ''' Tree with the fully qualified Directory.GetFiles call.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            Dim temp As System.Linq.Expressions.Expression(Of System.Func(Of String())) = Function() System.IO.Directory.GetFiles(Me.repertoireSource)
            Return MyBase.RewriteExpressionTree(temp)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.DebuggerHiddenAttribute()>
        Function __Expr4Get() As String()
            ' Lists only files directly inside repertoireSource, not files in subfolders. Each
            ' returned path begins with repertoireSource as it was passed, which is what lets the
            ' fixed Substring start cut off the folder part. An empty folder gives an empty array,
            ' so the loop body never runs. A folder that does not exist raises
            ' DirectoryNotFoundException, and a Nothing or empty path raises an argument
            ' exception.
            Return System.IO.Directory.GetFiles(Me.repertoireSource)
        End Function

        ''' <summary>
        ''' Entry point for id 4.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Function ValueType___Expr4Get() As String()
            Me.GetValueTypeValues()
            Return Me.__Expr4Get()
        End Function

        ''' <summary>
        ''' Tree that widens the array to IEnumerable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            Dim temp As System.Linq.Expressions.Expression(Of System.Func(Of System.Collections.IEnumerable)) = Function() Me.tableauFichiers
            Return MyBase.RewriteExpressionTree(temp)
        End Function

        ''' <summary>
        ''' No conversion code is needed, because an array already implements IEnumerable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.DebuggerHiddenAttribute()>
        Function __Expr7Get() As System.Collections.IEnumerable
            Return Me.tableauFichiers
        End Function

        ''' <summary>
        ''' The array is handed out as IEnumerable for the loop to walk. An empty array yields no
        ''' iterations, and a Nothing array is returned as Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Function ValueType___Expr7Get() As System.Collections.IEnumerable
            Me.GetValueTypeValues()
            Return Me.__Expr7Get()
        End Function

        ''' <summary>
        ''' Tree for a constant. It reads no variables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Function __Expr16GetTree() As System.Linq.Expressions.Expression
            Dim temp As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function() "Les fichiers ont été 'déplacés'"
            Return MyBase.RewriteExpressionTree(temp)
        End Function

        ''' <summary>
        ''' Returns the same literal each time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.DebuggerHiddenAttribute()>
        Function __Expr16Get() As Object
            Return "Les fichiers ont été 'déplacés'"
        End Function

        ''' <summary>
        ''' Entry point for id 16. The copy-in runs even though the constant reads nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Function ValueType___Expr16Get() As Object
            Me.GetValueTypeValues()
            Return Me.__Expr16Get()
        End Function

        ''' <summary>
        ''' The read-only context copies Integer values in and has no SetValueTypeValues override,
        ''' because none of its expressions assign.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Sub GetValueTypeValues()
            ' Reads slots 3 and 5 at this level's offset. The CType to Integer throws if a slot
            ' does not hold a value convertible to Integer.
            Me.longueurCheminRepertoireSource = CType(Me.GetVariableValue((3 + Me.locationsOffset)), Integer)
            Me.longueurCheminFichierSource = CType(Me.GetVariableValue((5 + Me.locationsOffset)), Integer)
            ' Continues up the read-only chain.
            MyBase.GetValueTypeValues
        End Sub

        ''' <summary>
        ''' Mirrors the writable level-2 checks so that read-only and writable contexts accept the
        ''' same scopes.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 6)) Then
                Return False
            Else
                If validateLocationCount Then
                    ' Example: 6 references give offset 0, and 10 give offset 4.
                    offset = locationReferences.Count - 6
                End If
                Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 6
                ' Same slot layout and end-of-list matching as the writable context, so both kinds
                ' of context agree on where each variable lives.
                If ((locationReferences((offset + 0)).Name <> "repertoireSource")  _
                            OrElse (locationReferences((offset + 0)).Type IsNot GetType(String))) Then
                    Return False
                ElseIf ((locationReferences((offset + 1)).Name <> "repertoireDestination")  _
                            OrElse (locationReferences((offset + 1)).Type IsNot GetType(String))) Then
                    Return False
                ElseIf ((locationReferences((offset + 2)).Name <> "nomFichier")  _
                            OrElse (locationReferences((offset + 2)).Type IsNot GetType(String))) Then
                    Return False
                ElseIf ((locationReferences((offset + 4)).Name <> "tableauFichiers")  _
                            OrElse (locationReferences((offset + 4)).Type IsNot GetType(String()))) Then
                    Return False
                ElseIf ((locationReferences((offset + 3)).Name <> "longueurCheminRepertoireSource")  _
                            OrElse (locationReferences((offset + 3)).Type IsNot GetType(Integer))) Then
                    Return False
                ElseIf ((locationReferences((offset + 5)).Name <> "longueurCheminFichierSource")  _
                            OrElse (locationReferences((offset + 5)).Type IsNot GetType(Integer))) Then
                    Return False
                Else
                    ' Empty outer levels accept and keep the offset.
                    Return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
                End If
            End If
        End Function
    End Class

    ''' <summary>
    ''' Writable context for the loop body. It adds item in slot 6 to the six inherited variables.
    ''' The inherited Integer copy-in and copy-out also serve the assignments made here.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    <Browsable(False)>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    Private Class Main_Expressions_TypedDataContext3
        Inherits Main_Expressions.Main_Expressions_TypedDataContext2

        ''' <summary>
        ''' Level-3 offset copy. It is pushed down, so the level-2 properties use the same base
        ''' index as item.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Set to 7 by this class's Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                ' Example: 7 expected and 9 locations give offset 2, and every level from here
                ' down reads its slots starting at index 2.
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext3.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Same computation for Location lists. For example, 7 locations give offset 0.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext3.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Tree-only constructor. No offset is set.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected Property item() As Object
            Get
                ' Returned as Object without a cast, so any value the loop supplies is accepted
                ' here. Expressions that use it go through ToString.
                Return Me.GetVariableValue((6 + Me.locationsOffset))
            End Get
            Set(ByVal Value As Object)
                ' Writes slot 6. No expression in this class assigns item.
                Me.SetVariableValue((6 + Me.locationsOffset), Value)
            End Set
        End Property

        ''' <summary>
        ''' Cache wrapper used for slot 3.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the value, then passes the same offset down to level 2, which in turn passes it
        ''' further down.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Tree over the inherited field longueurCheminFichierSource.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Function __Expr10GetTree() As System.Linq.Expressions.Expression
            Dim temp As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = Function() Me.longueurCheminFichierSource
            Return MyBase.RewriteExpressionTree(temp)
        End Function

        ''' <summary>
        ''' Returns the field, which is current only after copy-in.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.DebuggerHiddenAttribute()>
        Function __Expr10Get() As Integer
            Return Me.longueurCheminFichierSource
        End Function

        ''' <summary>
        ''' Getter delegate for the id 10 Location. It calls the inherited override, so slots 3 and
        ''' 5 are read first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Function ValueType___Expr10Get() As Integer
            Me.GetValueTypeValues
            Return Me.__Expr10Get()
        End Function

        ''' <summary>
        ''' Changes only the inherited field. SetValueTypeValues pushes it to slot 5.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.DebuggerHiddenAttribute()>
        Sub __Expr10Set(ByVal value As Integer)
            Me.longueurCheminFichierSource = CType(value, Integer)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Sub ValueType___Expr10Set(ByVal value As Integer)
            ' Copy-in first so that longueurCheminRepertoireSource, written back alongside, keeps
            ' its current value while longueurCheminFichierSource is assigned.
            Me.GetValueTypeValues
            Me.__Expr10Set(value)
            Me.SetValueTypeValues
        End Sub

        ''' <summary>
        ''' Tree for the nomFichier reference.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Function __Expr12GetTree() As System.Linq.Expressions.Expression
            Dim temp As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() Me.nomFichier
            Return MyBase.RewriteExpressionTree(temp)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.DebuggerHiddenAttribute()>
        Function __Expr12Get() As String
            Return Me.nomFichier
        End Function

        ''' <summary>
        ''' Getter delegate for id 12.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Function ValueType___Expr12Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr12Get()
        End Function

        ''' <summary>
        ''' Writes slot 2 through the level-2 property at the shared offset.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.DebuggerHiddenAttribute()>
        Sub __Expr12Set(ByVal value As String)
            Me.nomFichier = CType(value, String)
        End Sub

        ''' <summary>
        ''' Setter delegate for id 12. The string is written directly, and the copy-out then
        ''' rewrites the two Integer slots with the values just read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Sub ValueType___Expr12Set(ByVal value As String)
            Me.GetValueTypeValues
            Me.__Expr12Set(value)
            Me.SetValueTypeValues
        End Sub

        ''' <summary>
        ''' Entry for the loop-body writable checks. Level 2 is reached with validateLocationCount
        ''' False.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' With fewer than seven references, item plus the six outer variables cannot all be
            ' present.
            If (validateLocationCount AndAlso (locationReferences.Count < 7)) Then
                Return False
            Else
                If validateLocationCount Then
                    ' Example: exactly 7 references give offset 0, item at index 6.
                    offset = locationReferences.Count - 7
                End If
                Main_Expressions_TypedDataContext3.expectedLocationsCount = 7
                ' item sits in slot 6, just past the six outer variables, so this level needs
                ' seven references with item last. The other six are then checked by the outer
                ' level with this same offset; validateLocationCount is passed as False so the
                ' outer level does not recompute it. Example: 9 references give offset 2, with
                ' item at index 8.
                If ((locationReferences((offset + 6)).Name <> "item") OrElse (locationReferences((offset + 6)).Type IsNot GetType(Object))) Then
                    Return False
                Else
                    ' Checks the six outer variables at the same offset, so all seven must form
                    ' one contiguous block at the end of the list.
                    Return Main_Expressions_TypedDataContext2.Validate(locationReferences, False, offset)
                End If
            End If
        End Function
    End Class

    ''' <summary>
    ''' Read-only loop-body context used by most of the expressions inside the loop. Its expressions
    ''' read item and the inherited variables, and their entry points call the inherited copy-in so
    ''' the Integer fields are current.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    <Browsable(False)>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    Private Class Main_Expressions_TypedDataContext3_ForReadOnly
        Inherits Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly

        ''' <summary>
        ''' Offset copy for the read-only item property, pushed down to the level-2 read-only
        ''' properties.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Set to 7 by this class's Validate. The constructors subtract it from the list count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' False to the base, so only this class fixes the offset.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Location-list overload. For example, 9 locations give offset 2.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Tree-only constructor, forwarded unchanged.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Read-only view of slot 6, returned as Object.
        ''' </summary>
        Protected ReadOnly Property item() As Object
            Get
                Return Me.GetVariableValue((6 + Me.locationsOffset))
            End Get
        End Property

        ''' <summary>
        ''' Cache wrapper used for slot 2.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the value and pushes it down.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Tree for the source-file message.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            Dim temp As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function() ("Fichier source : " + Me.item.ToString)
            Return MyBase.RewriteExpressionTree(temp)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.DebuggerHiddenAttribute()>
        Function __Expr8Get() As Object
            ' Unlike the concatenation with a String variable, ToString on a Nothing item throws
            ' NullReferenceException before any text is built.
            Return ("Fichier source : " + Me.item.ToString)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Function ValueType___Expr8Get() As Object
            ' Calls the base copy-in directly. This level adds no Integer fields, so the effect is
            ' the same as calling Me.GetValueTypeValues.
            MyBase.GetValueTypeValues
            Return Me.__Expr8Get()
        End Function

        ''' <summary>
        ''' Tree for the item length.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression
            Dim temp As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = Function() Me.item.ToString.Length
            Return MyBase.RewriteExpressionTree(temp)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.DebuggerHiddenAttribute()>
        Function __Expr9Get() As Integer
            ' item is typed Object, so the length is taken from its string form, and a Nothing
            ' item throws NullReferenceException. The value stored from this feeds the Substring
            ' length in the file-name expression.
            Return Me.item.ToString.Length
        End Function

        ''' <summary>
        ''' Entry point for id 9. The result feeds longueurCheminFichierSource through the id 10
        ''' reference.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Function ValueType___Expr9Get() As Integer
            MyBase.GetValueTypeValues
            Return Me.__Expr9Get()
        End Function

        ''' <summary>
        ''' Tree for the Substring that extracts the file name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Function __Expr11GetTree() As System.Linq.Expressions.Expression
            Dim temp As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() Me.item.ToString.Substring(Me.longueurCheminRepertoireSource, (Me.longueurCheminFichierSource - Me.longueurCheminRepertoireSource))
            Return MyBase.RewriteExpressionTree(temp)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.DebuggerHiddenAttribute()>
        Function __Expr11Get() As String
            ' Cuts the file name out of the full path. The start index is
            ' longueurCheminRepertoireSource, which the workflow fills with
            ' repertoireSource.Length + 1 so the separator after the folder is skipped. The length
            ' is the full path length minus that start. Example: folder "C:\in" (5 chars) gives
            ' start 6, and item "C:\in\a.txt" (11 chars) gives length 11 - 6 = 5 and the result
            ' "a.txt". Both integers are read from their variables just before this runs, so both
            ' must already hold this iteration's values. A start past the end of the string, or a
            ' negative length, throws ArgumentOutOfRangeException.
            Return Me.item.ToString.Substring(Me.longueurCheminRepertoireSource, (Me.longueurCheminFichierSource - Me.longueurCheminRepertoireSource))
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Function ValueType___Expr11Get() As String
            ' The copy-in is what gives the Substring call the current values of both Integer
            ' variables. Skipping it would use whatever the fields held when this cached context
            ' last ran.
            MyBase.GetValueTypeValues
            Return Me.__Expr11Get()
        End Function

        ''' <summary>
        ''' Tree for the file-name message.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Function __Expr13GetTree() As System.Linq.Expressions.Expression
            Dim temp As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function() ("Fichier (sans son chemin) : " + Me.nomFichier)
            Return MyBase.RewriteExpressionTree(temp)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.DebuggerHiddenAttribute()>
        Function __Expr13Get() As Object
            ' A Nothing nomFichier concatenates as empty, so the log shows only the prefix.
            Return ("Fichier (sans son chemin) : " + Me.nomFichier)
        End Function

        ''' <summary>
        ''' Entry point for id 13.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Function ValueType___Expr13Get() As Object
            MyBase.GetValueTypeValues
            Return Me.__Expr13Get()
        End Function

        ''' <summary>
        ''' Tree for the target path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Function __Expr14GetTree() As System.Linq.Expressions.Expression
            Dim temp As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() ((Me.repertoireDestination + "/") _
                        + Me.nomFichier)
            Return MyBase.RewriteExpressionTree(temp)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.DebuggerHiddenAttribute()>
        Function __Expr14Get() As String
            ' Builds the target path with a literal "/" between the folder and the name. Example:
            ' "D:\out" and "a.txt" give "D:\out/a.txt". Windows path handling accepts the forward
            ' slash as a separator.
            Return ((Me.repertoireDestination + "/") _
                        + Me.nomFichier)
        End Function

        ''' <summary>
        ''' Entry point for id 14.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Function ValueType___Expr14Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr14Get()
        End Function

        ''' <summary>
        ''' Tree for item.ToString.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Function __Expr15GetTree() As System.Linq.Expressions.Expression
            Dim temp As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() Me.item.ToString
            Return MyBase.RewriteExpressionTree(temp)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.DebuggerHiddenAttribute()>
        Function __Expr15Get() As String
            ' Gives the full source path as a String from the Object-typed item.
            Return Me.item.ToString
        End Function

        ''' <summary>
        ''' Entry point for id 15.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Function ValueType___Expr15Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr15Get()
        End Function

        ''' <summary>
        ''' Used by CanExecuteExpression for every read-only loop expression.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Fewer than seven references means item is not in scope.
            If (validateLocationCount AndAlso (locationReferences.Count < 7)) Then
                Return False
            Else
                If validateLocationCount Then
                    ' Example: 8 references give offset 1, item at index 7.
                    offset = locationReferences.Count - 7
                End If
                Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount = 7
                ' Same check as the writable level-3 context: item must be the seventh reference
                ' from the end and typed Object.
                If ((locationReferences((offset + 6)).Name <> "item") OrElse (locationReferences((offset + 6)).Type IsNot GetType(Object))) Then
                    Return False
                Else
                    ' The outer six variables must sit immediately before item at the same offset.
                    Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset)
                End If
            End If
        End Function
    End Class
End Class
