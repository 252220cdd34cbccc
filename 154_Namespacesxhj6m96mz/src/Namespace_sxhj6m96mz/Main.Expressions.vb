Option Strict On
Option Explicit On
Option Infer Off

Imports System
Imports System.Activities
Imports System.Activities.XamlIntegration
Imports System.CodeDom
Imports System.Collections
Imports System.Collections.Generic
Imports System.Data
Imports System.Linq
Imports System.Linq.Expressions

Namespace Namespace_sxhj6m96mz
''' <summary>
''' Maps each expression text used by the workflow to an id from 0 to 8 and evaluates it. An id must
''' mean the same expression in CanExecuteExpression, in both InvokeExpression overloads and in
''' GetExpressionTreeForExpression. Renumbering one table without the others evaluates the wrong
''' expression.
''' </summary>
Public Class Main_Expressions
    Implements ICompiledExpressionRoot
    
    ''' <summary>
    ''' Set once by the constructor and never reassigned, so every data-context lookup, cache call
    ''' and GetLocation call on this instance uses the same root activity.
    ''' </summary>
    Private rootActivity As Activity
    
    ''' <summary>
    ''' Resolved on the first InvokeExpression call and then reused by every later call on this
    ''' instance.
    ''' </summary>
    Private dataContextActivities As Object
    
    ''' <summary>
    ''' Passed unchanged to every data-context and cache helper call. Nothing in this class changes
    ''' it, so each of those calls receives True for this flag.
    ''' </summary>
    Private forImplementation As Boolean = true
    
    ''' <summary>
    ''' Builds an evaluator tied to one root activity. The data-context lookup itself waits until
    ''' the first InvokeExpression call that carries an ActivityContext.
    ''' </summary>
    Public Sub New(ByVal rootActivity As Activity)
        MyBase.New
        ' Every data-context lookup and cache call needs the root, so a missing one is rejected
        ' here rather than on the first evaluation.
        If (rootActivity Is Nothing) Then
            Throw New System.ArgumentNullException("rootActivity")
        End If
        ' The stored root is later given to the data-context lookup, to every cache call and to
        ' each GetLocation call in the cached path.
        Me.rootActivity = rootActivity
    End Sub
    
    ''' <summary>
    ''' Reports "VB", the syntax of the expression texts that CanExecuteExpression compares. For
    ''' example, the row access in expression 4 uses parentheses, not brackets.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Function GetLanguage() As String Implements ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function
    
    ''' <summary>
    ''' Evaluates a matched expression for a running context. Each branch fetches the context's
    ''' cache array, fills the slot of the expression's context class on first use, then either
    ''' reads the value through a ValueType getter or, for ids 0, 5 and 7, wraps the getter and
    ''' setter in a Location.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext As ActivityContext) As Object Implements ICompiledExpressionRoot.InvokeExpression
        ' The lookup runs only while the field is Nothing. After the first call the stored value
        ' is reused, whatever activityContext arrives.
        If (Not (Me.dataContextActivities) Is Nothing) Then
        Else
            ' Called through the TypedDataContext0 name, but every class that declares or inherits
            ' this helper forwards to the same library lookup, so the class name used does not
            ' change the result.
            Me.dataContextActivities = Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        ' Id 0 is the only branch that uses the read-write TypedDataContext4, because it is the
        ' only expression that needs a setter for dataTableSports.
        If (expressionId = 0) Then
            ' The cache has six slots, one per context class: 0 for TypedDataContext4, 1 for
            ' 4_ForReadOnly, 2 for 2_ForReadOnly, 3 for 5_ForReadOnly, 4 for 5 and 5 for 2. The
            ' count 6 must stay above the highest slot used. A slot must only ever hold its own
            ' class, because reuse casts it back without a check.
            Dim compiledDataContextCache() As XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
            If (compiledDataContextCache(0) Is Nothing) Then
                ' Built only while the slot is empty, so later evaluations in the same context
                ' reuse this instance and the offset it computed.
                compiledDataContextCache(0) = New Main_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext4 = CType(compiledDataContextCache(0),Main_Expressions_TypedDataContext4)
            ' Expression 0 is a reference, so a Location built from the getter and setter is
            ' returned instead of the value. The table that was read is written through it.
            Return CType(compiledDataContext.GetLocation(Of DataTable)(AddressOf compiledDataContext.ValueType___Expr0Get, AddressOf compiledDataContext.ValueType___Expr0Set, expressionId, Me.rootActivity, activityContext),Object)
        Else
            ' Id 1 evaluates the sheet lookup on the Excel variable and has slot 1 to itself.
            If (expressionId = 1) Then
                ' Every branch passes the same count, 6, so the requested array size does not
                ' depend on which expression runs first in a context.
                Dim compiledDataContextCache() As XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (compiledDataContextCache(1) Is Nothing) Then
                    ' True makes the new instance compute its offset from the count stored by
                    ' TypedDataContext4_ForReadOnly.Validate, which is 5. With 7 locations the
                    ' offset is 2 and Excel is read at entry 6.
                    compiledDataContextCache(1) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
                End If
                ' Read-only expressions return the value itself, and no Location is built.
                Return CType(CType(compiledDataContextCache(1),Main_Expressions_TypedDataContext4_ForReadOnly).ValueType___Expr1Get,Object)
            Else
                ' Ids 2, 3, 6 and 8 repeat the same cache and slot steps and differ only in the
                ' getter they call at the end.
                If (expressionId = 2) Then
                    Dim compiledDataContextCache() As XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                    If (compiledDataContextCache(2) Is Nothing) Then
                        ' This class expects 3 trailing locations, so with 5 locations the offset
                        ' is 2 and sportPrefere is read at entry 2.
                        compiledDataContextCache(2) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                    End If
                    ' Expressions 2, 3, 6 and 8 all use slot 2 because they need the same three
                    ' variables and only read them.
                    Return CType(CType(compiledDataContextCache(2),Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr2Get,Object)
                Else
                    If (expressionId = 3) Then
                        ' Same slot and class as expression 2, so an instance created by either
                        ' branch serves the other.
                        Dim compiledDataContextCache() As XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                        If (compiledDataContextCache(2) Is Nothing) Then
                            compiledDataContextCache(2) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                        End If
                        ' Reading the name here gives the table value, while id 0 on the same text
                        ' gives a Location that can be written.
                        Return CType(CType(compiledDataContextCache(2),Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr3Get,Object)
                    Else
                        ' Id 4 builds the appended list text for the current row.
                        If (expressionId = 4) Then
                            Dim compiledDataContextCache() As XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                            ' Slot 3 is used only by expression 4, the text appended for each row.
                            If (compiledDataContextCache(3) Is Nothing) Then
                                ' TypedDataContext5_ForReadOnly expects 4 trailing locations, so
                                ' with 6 locations the offset is 2 and CurrentRow is read at entry
                                ' 5.
                                compiledDataContextCache(3) = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
                            End If
                            Return CType(CType(compiledDataContextCache(3),Main_Expressions_TypedDataContext5_ForReadOnly).ValueType___Expr4Get,Object)
                        Else
                            ' Id 5 is the write target for listeSports.
                            If (expressionId = 5) Then
                                Dim compiledDataContextCache() As XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext5.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                                ' Slot 4 is used only by expression 5. It shares the variable
                                ' layout of slot 3 but has setters.
                                If (compiledDataContextCache(4) Is Nothing) Then
                                    ' The read-write TypedDataContext5 stores the same expected
                                    ' count, 4, as its read-only twin, so slots 3 and 4 get the
                                    ' same offset for a list of the same length.
                                    compiledDataContextCache(4) = New Main_Expressions_TypedDataContext5(locations, activityContext, true)
                                End If
                                Dim compiledDataContext As Main_Expressions_TypedDataContext5 = CType(compiledDataContextCache(4),Main_Expressions_TypedDataContext5)
                                ' listeSports is written through this Location, which lets each
                                ' row's text replace the accumulated string.
                                Return CType(compiledDataContext.GetLocation(Of String)(AddressOf compiledDataContext.ValueType___Expr5Get, AddressOf compiledDataContext.ValueType___Expr5Set, expressionId, Me.rootActivity, activityContext),Object)
                            Else
                                ' Id 6 reads listeSports as a plain value, so it reuses the
                                ' read-only slot 2 instead of the writable slot 4.
                                If (expressionId = 6) Then
                                    Dim compiledDataContextCache() As XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                                    If (compiledDataContextCache(2) Is Nothing) Then
                                        compiledDataContextCache(2) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                    End If
                                    Return CType(CType(compiledDataContextCache(2),Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr6Get,Object)
                                Else
                                    ' Id 7 needs a setter for sportPrefere, so it uses the
                                    ' read-write TypedDataContext2 rather than its read-only twin
                                    ' in slot 2.
                                    If (expressionId = 7) Then
                                        Dim compiledDataContextCache() As XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                                        ' Slot 5 is used only by expression 7, the one that writes
                                        ' sportPrefere.
                                        If (compiledDataContextCache(5) Is Nothing) Then
                                            ' TypedDataContext2 also expects 3 trailing locations,
                                            ' so its offset equals that of the read-only instance
                                            ' in slot 2 for the same list length.
                                            compiledDataContextCache(5) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
                                        End If
                                        Dim compiledDataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContextCache(5),Main_Expressions_TypedDataContext2)
                                        ' The chosen sport is stored in sportPrefere through this
                                        ' Location.
                                        Return CType(compiledDataContext.GetLocation(Of String)(AddressOf compiledDataContext.ValueType___Expr7Get, AddressOf compiledDataContext.ValueType___Expr7Set, expressionId, Me.rootActivity, activityContext),Object)
                                    Else
                                        ' Id 8 builds the display text from sportPrefere.
                                        If (expressionId = 8) Then
                                            Dim compiledDataContextCache() As XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                                            If (compiledDataContextCache(2) Is Nothing) Then
                                                compiledDataContextCache(2) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                            End If
                                            Return CType(CType(compiledDataContextCache(2),Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr8Get,Object)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' An id outside 0 to 8 falls through every branch and yields Nothing instead of an error.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' The branches mirror the cached overload id for id, but each builds a fresh context class.
    ''' For ids 0, 5 and 7 this overload calls the GetLocation form that takes only the two
    ''' delegates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of Location)) As Object Implements ICompiledExpressionRoot.InvokeExpression
        ' This overload gets ready Locations and no ActivityContext. A new context is therefore
        ' built on every call, and nothing is cached between calls.
        If (expressionId = 0) Then
            ' True makes the constructor compute the offset from expectedLocationsCount, which the
            ' matching Validate must already have set.
            Dim compiledDataContext As Main_Expressions_TypedDataContext4 = New Main_Expressions_TypedDataContext4(locations, true)
            ' This shorter GetLocation form receives no id, root or context, unlike the cached
            ' path.
            Return CType(compiledDataContext.GetLocation(Of DataTable)(AddressOf compiledDataContext.ValueType___Expr0Get, AddressOf compiledDataContext.ValueType___Expr0Set),Object)
        Else
            If (expressionId = 1) Then
                ' The offset is locations.Count minus 5, so with exactly 5 locations it is 0 and
                ' Excel is read at entry 4.
                Dim compiledDataContext As Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, true)
                Return CType(compiledDataContext.ValueType___Expr1Get,Object)
            Else
                If (expressionId = 2) Then
                    ' With exactly 3 locations the offset is 0 and the three shared variables are
                    ' read at entries 0 to 2.
                    Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                    Return CType(compiledDataContext.ValueType___Expr2Get,Object)
                Else
                    If (expressionId = 3) Then
                        Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                        Return CType(compiledDataContext.ValueType___Expr3Get,Object)
                    Else
                        If (expressionId = 4) Then
                            ' The offset is locations.Count minus 4, so CurrentRow is always the
                            ' last location given.
                            Dim compiledDataContext As Main_Expressions_TypedDataContext5_ForReadOnly = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
                            Return CType(compiledDataContext.ValueType___Expr4Get,Object)
                        Else
                            If (expressionId = 5) Then
                                ' Built with the read-write class so that the returned Location
                                ' has a setter for listeSports.
                                Dim compiledDataContext As Main_Expressions_TypedDataContext5 = New Main_Expressions_TypedDataContext5(locations, true)
                                ' Still returns a Location for the reference expressions 5 and 7,
                                ' so writes go through the same setter as in the cached path.
                                Return CType(compiledDataContext.GetLocation(Of String)(AddressOf compiledDataContext.ValueType___Expr5Get, AddressOf compiledDataContext.ValueType___Expr5Set),Object)
                            Else
                                If (expressionId = 6) Then
                                    ' Same class as ids 2, 3 and 8, but a separate instance,
                                    ' because nothing is cached in this overload.
                                    Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                    Return CType(compiledDataContext.ValueType___Expr6Get,Object)
                                Else
                                    If (expressionId = 7) Then
                                        ' The read-write TypedDataContext2 is needed here because
                                        ' the Location must be able to store sportPrefere.
                                        Dim compiledDataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, true)
                                        Return CType(compiledDataContext.GetLocation(Of String)(AddressOf compiledDataContext.ValueType___Expr7Get, AddressOf compiledDataContext.ValueType___Expr7Set),Object)
                                    Else
                                        If (expressionId = 8) Then
                                            ' Throws if sportPrefere is Nothing, because the
                                            ' getter calls ToString on the value.
                                            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                            Return CType(compiledDataContext.ValueType___Expr8Get,Object)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' Ids outside 0 to 8 return Nothing here too.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' The checks run in order, and the first full match sets the id. Inside each condition AndAlso
    ''' stops at the first False, so Validate, which writes a shared expected count, runs only after
    ''' the reference flag, the type and the text all match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Function CanExecuteExpression(ByVal type As Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements ICompiledExpressionRoot.CanExecuteExpression
        ' A match needs the exact text, the expected result type and the reference flag together.
        ' "dataTableSports" gives id 0 when it is written and id 3 when it is only read.
        If ((isReference _
                    AndAlso (type Is GetType(DataTable))) _
                    AndAlso ((expressionText = "dataTableSports")  _
                    AndAlso Main_Expressions_TypedDataContext4.Validate(locations, true, 0))) Then
            ' Reached only when Validate accepted the list, so TypedDataContext4's expected count
            ' is now 5 for the constructors that InvokeExpression will call.
            expressionId = 0
            Return true
        Else
            If ((Not (isReference) _
                        AndAlso (type Is GetType(Global.UiPath.Excel.IReadRangeRef))) _
                        AndAlso ((expressionText = "Excel.Sheet(""Sports"")")  _
                        AndAlso Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0))) Then
                ' Validate here also required ExcelProcessScopeTag and Excel as the last two
                ' entries of the list, so a scope without them cannot use id 1.
                expressionId = 1
                Return true
            Else
                If ((Not (isReference) _
                            AndAlso (type Is GetType(Object))) _
                            AndAlso ((expressionText = """Nombre de sports : "" + dataTableSports.Rows.Count.ToString")  _
                            AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
                    ' Types are compared with Is, so only a request for exactly Object matches.
                    ' The same text requested as String falls through every branch and returns -1.
                    expressionId = 2
                    Return true
                Else
                    If ((Not (isReference) _
                                AndAlso (type Is GetType(DataTable))) _
                                AndAlso ((expressionText = "dataTableSports")  _
                                AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
                        ' The text matches id 0 and only the reference flag tells them apart. The
                        ' list must end with the three shared variables, so a list that ends with
                        ' CurrentRow fails here.
                        expressionId = 3
                        Return true
                    Else
                        If ((Not (isReference) _
                                    AndAlso (type Is GetType(String))) _
                                    AndAlso ((expressionText = "listeSports + "";"" + dataTableSports.Rows(dataTableSports.Rows.IndexOf(CurrentRow)).Item(0).ToString")  _
                                    AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0))) Then
                            ' The text must match character for character, including spaces and
                            ' the doubled quotes, so the same expression written with other
                            ' spacing gets -1.
                            expressionId = 4
                            Return true
                        Else
                            ' "listeSports" as a reference is id 5, the append target. As a value
                            ' it is id 6.
                            If ((isReference _
                                        AndAlso (type Is GetType(String))) _
                                        AndAlso ((expressionText = "listeSports")  _
                                        AndAlso Main_Expressions_TypedDataContext5.Validate(locations, true, 0))) Then
                                ' Validated by TypedDataContext5, so the list must end with
                                ' CurrentRow after the three shared variables. If that check
                                ' fails, no later branch accepts a reference to listeSports and
                                ' the result is -1.
                                expressionId = 5
                                Return true
                            Else
                                If ((Not (isReference) _
                                            AndAlso (type Is GetType(String))) _
                                            AndAlso ((expressionText = "listeSports")  _
                                            AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
                                    ' The value form is validated by
                                    ' TypedDataContext2_ForReadOnly, so sportPrefere, listeSports
                                    ' and dataTableSports must be the last three entries. A list
                                    ' ending with CurrentRow fails this branch.
                                    expressionId = 6
                                    Return true
                                Else
                                    If ((isReference _
                                                AndAlso (type Is GetType(String))) _
                                                AndAlso ((expressionText = "sportPrefere")  _
                                                AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
                                        ' A reference to sportPrefere requires the three shared
                                        ' variables as the last three entries, checked by
                                        ' TypedDataContext2.
                                        expressionId = 7
                                        Return true
                                    Else
                                        If ((Not (isReference) _
                                                    AndAlso (type Is GetType(Object))) _
                                                    AndAlso ((expressionText = """Sport préféré : "" + sportPrefere.ToString")  _
                                                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
                                            ' Like id 2, the result type is Object even though the
                                            ' text builds a String.
                                            expressionId = 8
                                            Return true
                                        Else
                                            ' -1 together with False means no compiled expression
                                            ' exists for this text, type and flag.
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
        End If
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean
        Throw New NotImplementedException
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Function GetRequiredLocations(ByVal expressionId As Integer) As IList(Of String) Implements ICompiledExpressionRoot.GetRequiredLocations
        ' Returns a new empty list for every id, so no location names are reported for any
        ' expression.
        Return New List(Of String)
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' Each tree comes from the constructor that takes LocationReferences only. No offset is
        ' computed and no value is read; the tree only describes the expression.
        If (expressionId = 0) Then
            ' The tree reads the dataTableSports property of an instance whose offset was never
            ' set, so it keeps its default 0.
            Return New Main_Expressions_TypedDataContext4(locationReferences).__Expr0GetTree
        Else
            If (expressionId = 1) Then
                Return New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr1GetTree
            Else
                If (expressionId = 2) Then
                    Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr2GetTree
                Else
                    If (expressionId = 3) Then
                        Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr3GetTree
                    Else
                        If (expressionId = 4) Then
                            Return New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences).__Expr4GetTree
                        Else
                            If (expressionId = 5) Then
                                ' Ids 5 and 6 give the same lambda over listeSports but are built
                                ' on different classes, so each tree refers to its own class's
                                ' property.
                                Return New Main_Expressions_TypedDataContext5(locationReferences).__Expr5GetTree
                            Else
                                If (expressionId = 6) Then
                                    Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr6GetTree
                                Else
                                    If (expressionId = 7) Then
                                        ' Built on the read-write class, matching the branch that
                                        ' InvokeExpression uses for id 7.
                                        Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr7GetTree
                                    Else
                                        If (expressionId = 8) Then
                                            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr8GetTree
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' Ids outside 0 to 8 return Nothing.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Root of the read-write context chain. It declares no variables, so its Validate accepts any
    ''' list and sets expectedLocationsCount to 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0
        Inherits XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' Each class in the chain declares its own private field of this name. This copy is
        ''' written only through this class's SetLocationsOffset, which each read-write
        ''' SetLocationsOffset ends by calling.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Shared by all instances of this class and set only by Validate. The constructors read
        ''' it, so Validate must run before an instance is built with computelocationsOffset True.
        ''' Otherwise it is still 0 and the offset becomes the whole count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Builds from references plus a running context. TypedDataContext1 passes False here, so
        ''' on that path this class sets no offset.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                ' With the expected count 0 that Validate stores, the offset equals the list
                ' length, for example 5 for five locations.
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Same offset rule for the overload that receives Location objects directly.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' No offset is set on this path, so the field keeps its default 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Gives callers a way to reach the library lookup through this class name. Every class in
        ''' the chain forwards to the same CompiledDataContext call.
        ''' </summary>
        Friend Overloads Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' The count is passed through unchanged. Every caller in InvokeExpression passes 6.
        ''' </summary>
        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Not Overridable in effect for the chain: derived classes declare Shadows versions, so a
        ''' call made from this class's constructor binds to this one.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Nothing in this class reads the field, since the root declares no variables.
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' Bottom check of the read-write chain. Derived Validate methods reach it last, with
        ''' validateLocationCount False.
        ''' </summary>
        Public Overloads Shared Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Count is never negative, so this check never refuses a list, and the method always
            ' returns True.
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            ' Writes the same constant on every call, so being called from several derived
            ' Validate methods in any order leaves the same value.
            expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of TypedDataContext0, and root of the chain used by expressions that never
    ''' write.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' Separate from TypedDataContext0's field. The read-only chain never calls into the
        ''' read-write one.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Reset to 0 by this class's Validate, which TypedDataContext1_ForReadOnly.Validate calls
        ''' last.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' TypedDataContext1_ForReadOnly passes False here, so on that path this class sets no
        ''' offset.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                ' Count minus 0, so the offset equals the list length.
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' The references-only path sets no offset.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' The read-only chain declares no other GetDataContextActivitiesHelper; derived read-only
        ''' classes inherit this one and do not shadow it.
        ''' </summary>
        Friend Overloads Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' Forwards the same five arguments as every other cache helper in this class.
        ''' </summary>
        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' End of the read-only offset chain: it only stores the value, and this class declares no
        ''' variable that reads it.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' Returns True for any list, as TypedDataContext0.Validate does, and resets this class's
        ''' expected count to 0.
        ''' </summary>
        Public Overloads Shared Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Adds no variables. It only links the root to TypedDataContext2, and its Validate and offset
    ''' handling pass straight through.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions_TypedDataContext0
        
        ''' <summary>
        ''' Hides the base field. This class's SetLocationsOffset sets it before forwarding the
        ''' value down.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 0 by this class's Validate and read only by this class's own constructors.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False stops the base from computing an offset from its own smaller expected count.
            ' This class computes the offset once below and hands it down.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' Me.SetLocationsOffset here binds to this class's Shadows method, so this class's
                ' field is set first and then the base field.
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for Location objects: the base gets False and this level sets the offset.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' No offset is set on this path.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Shadows the base helper with an identical call, so reaching it through either class name
        ''' gives the same array.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Each level keeps a private locationsOffset that hides the base field, so the value must
        ''' be passed down. Every level then indexes the same list with the same offset.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' The field was assigned on the line above, so passing it forwards the new value.
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Declares no variables of its own, so it only forwards to the root check.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            ' Writes 0 even when called from TypedDataContext2.Validate, whose own count does not
            ' depend on it.
            expectedLocationsCount = 0
            ' The base is checked with validateLocationCount False, so it reuses this offset
            ' instead of computing a new one from its own count.
            Return Main_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of TypedDataContext1, with the same pass-through role.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions_TypedDataContext0_ForReadOnly
        
        ''' <summary>
        ''' Hides the read-only root's field and is passed down by this class's SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 0 by this class's Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False stops the read-only root from computing its own offset. This level sets it
            ' below and forwards it.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' Me.SetLocationsOffset binds to this class's Shadows version, which sets this
                ' field and then the root's.
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Same order for Location objects.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Identical forwarding to the library cache call.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' Forwards the value just stored, so both levels hold the same offset.
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Adds no checks of its own to the read-only chain.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            expectedLocationsCount = 0
            ' Returns whatever the read-only root returns, which is True for any list.
            Return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Declares the three workflow variables at fixed positions after the offset: sportPrefere at
    ''' 0, listeSports at 1, dataTableSports at 2. Validate checks this order, and the properties
    ''' below read by it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1
        
        ''' <summary>
        ''' Each of the three properties below adds its position to this field. It is set through
        ''' SetLocationsOffset by this class or by any class derived from it.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' 3 once Validate has run. Until then it is 0, and a constructor with True would set the
        ''' offset to the whole count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' When True, the offset is locations.Count minus 3, so 5 locations give an offset of 2.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Same rule for Location objects: 3 locations give an offset of 0.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Used for the tree of id 7 and by derived one-argument constructors. No offset is set, so
        ''' the properties index from 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected Property sportPrefere As String
            Get
                ' The index is position plus offset. With an offset of 2 this reads entry 2 of the
                ' list.
                Return CType(Me.GetVariableValue((0 + Me.locationsOffset)),String)
            End Get
            Set
                ' Writes the same index the getter reads, offset plus 0.
                Me.SetVariableValue((0 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' listeSports sits at position 1. With offset 2 it is entry 3 of the list.
        ''' </summary>
        Protected Property listeSports As String
            Get
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((1 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' dataTableSports sits at position 2, the last of the three shared variables. With offset
        ''' 2 it is entry 4.
        ''' </summary>
        Protected Property dataTableSports As DataTable
            Get
                Return CType(Me.GetVariableValue((2 + Me.locationsOffset)),DataTable)
            End Get
            Set
                Me.SetVariableValue((2 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Derived classes' SetLocationsOffset methods also end here, so a TypedDataContext4 or
        ''' TypedDataContext5 instance sets this field to the offset it computed.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Tree for id 7: a lambda over this instance's sportPrefere property, passed through the
        ''' base RewriteExpressionTree.
        ''' </summary>
        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            Dim __expressionTree As Expression(Of System.Func(Of String)) = Function() Me.sportPrefere
            Return Me.RewriteExpressionTree(__expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr7Get() As String
            Return Me.sportPrefere
        End Function
        
        Public Function ValueType___Expr7Get() As String
            ' Loads the value-type values held by the context before the getter reads them.
            MyBase.GetValueTypeValues()
            Return Me.__Expr7Get
        End Function
        
        <DebuggerHidden()>  _
        Public Sub __Expr7Set(ByVal value As String)
            ' Goes through the property, so the index written is offset plus 0.
            Me.sportPrefere = value
        End Sub
        
        ''' <summary>
        ''' The order is fixed: values are loaded, the assignment is made, then SetValueTypeValues
        ''' pushes them back to the locations.
        ''' </summary>
        Public Sub ValueType___Expr7Set(ByVal value As String)
            MyBase.GetValueTypeValues()
            Me.__Expr7Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Checks the three shared variables at the end of the list, then defers to the
        ''' pass-through chain.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Fewer than three references cannot hold these variables, so the method returns
            ' before any indexing.
            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                Return false
            End If
            If validateLocationCount Then
                ' The variables are taken from the end of the list. With 5 references the offset
                ' is 2, so sportPrefere must be entry 2, listeSports entry 3 and dataTableSports
                ' entry 4.
                offset = (locationReferences.Count - 3)
            End If
            ' Stored for the constructors, which compute the same offset again as locations.Count
            ' minus 3.
            expectedLocationsCount = 3
            ' Name and type must both match. A variable with the right name but another type is
            ' refused.
            If ((locationReferences((offset + 0)).Name <> "sportPrefere")  _
                        OrElse (locationReferences((offset + 0)).Type IsNot GetType(String))) Then
                ' Returns on the first mismatch, so later positions are not inspected.
                Return false
            End If
            If ((locationReferences((offset + 1)).Name <> "listeSports")  _
                        OrElse (locationReferences((offset + 1)).Type IsNot GetType(String))) Then
                Return false
            End If
            If ((locationReferences((offset + 2)).Name <> "dataTableSports")  _
                        OrElse (locationReferences((offset + 2)).Type IsNot GetType(DataTable))) Then
                Return false
            End If
            ' TypedDataContext1 and TypedDataContext0 add no checks, so once the three positions
            ' match this returns True.
            Return Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of TypedDataContext2. It has the same positions but only getters, and it
    ''' holds expressions 2, 3, 6 and 8.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions_TypedDataContext1_ForReadOnly
        
        ''' <summary>
        ''' Read by the three getters below. It is set through this class's SetLocationsOffset or a
        ''' derived read-only one.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 3 by this class's Validate, which ids 2, 3, 6 and 8 use and which
        ''' TypedDataContext3_ForReadOnly and TypedDataContext5_ForReadOnly also call.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' With 3 locations and True, the offset is 0, so the getters read entries 0 to 2 directly.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' No offset is set, so trees built from this instance index from 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Read-only counterpart of the sportPrefere property in TypedDataContext2, at the same
        ''' index.
        ''' </summary>
        Protected ReadOnly Property sportPrefere As String
            Get
                Return CType(Me.GetVariableValue((0 + Me.locationsOffset)),String)
            End Get
        End Property
        
        Protected ReadOnly Property listeSports As String
            Get
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)),String)
            End Get
        End Property
        
        Protected ReadOnly Property dataTableSports As DataTable
            Get
                ' Same index as the read-write property: offset plus 2.
                Return CType(Me.GetVariableValue((2 + Me.locationsOffset)),DataTable)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Called with the offset computed by this class or a derived read-only one, and passed
        ''' down to the pass-through levels.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Tree for id 2. It mirrors __Expr2Get, with the row count turned into text.
        ''' </summary>
        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            Dim __expressionTree As Expression(Of System.Func(Of Object)) = Function() ("Nombre de sports : " + Me.dataTableSports.Rows.Count.ToString)
            Return Me.RewriteExpressionTree(__expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr2Get() As Object
            ' Throws if dataTableSports is Nothing. A table with 4 rows gives "Nombre de sports :
            ' 4".
            Return ("Nombre de sports : " _
                        + Me.dataTableSports.Rows.Count.ToString)
        End Function
        
        ''' <summary>
        ''' Same load-then-read order as the other ValueType getters. Nothing is written back,
        ''' because the class has no setters.
        ''' </summary>
        Public Function ValueType___Expr2Get() As Object
            MyBase.GetValueTypeValues()
            Return Me.__Expr2Get
        End Function
        
        ''' <summary>
        ''' Tree for id 3, a plain read of dataTableSports.
        ''' </summary>
        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            Dim __expressionTree As Expression(Of System.Func(Of DataTable)) = Function() Me.dataTableSports
            Return Me.RewriteExpressionTree(__expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr3Get() As DataTable
            Return Me.dataTableSports
        End Function
        
        ''' <summary>
        ''' The value for id 3. In the cached path it shares slot 2 with ids 2, 6 and 8.
        ''' </summary>
        Public Function ValueType___Expr3Get() As DataTable
            MyBase.GetValueTypeValues()
            Return Me.__Expr3Get
        End Function
        
        ''' <summary>
        ''' Tree for id 6, a plain read of listeSports.
        ''' </summary>
        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            Dim __expressionTree As Expression(Of System.Func(Of String)) = Function() Me.listeSports
            Return Me.RewriteExpressionTree(__expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr6Get() As String
            ' Returns listeSports as stored, Nothing included, with no text added.
            Return Me.listeSports
        End Function
        
        ''' <summary>
        ''' Value for id 6: it loads the values and then reads the String at offset plus 1.
        ''' </summary>
        Public Function ValueType___Expr6Get() As String
            MyBase.GetValueTypeValues()
            Return Me.__Expr6Get
        End Function
        
        ''' <summary>
        ''' Tree for id 8. Like __Expr8Get, it calls ToString on sportPrefere.
        ''' </summary>
        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            Dim __expressionTree As Expression(Of System.Func(Of Object)) = Function() ("Sport préféré : " + Me.sportPrefere.ToString)
            Return Me.RewriteExpressionTree(__expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr8Get() As Object
            ' ToString is called on the value itself, so a Nothing sportPrefere throws instead of
            ' giving empty text. "Tennis" gives "Sport préféré : Tennis".
            Return ("Sport préféré : " _
                        + Me.sportPrefere.ToString)
        End Function
        
        ''' <summary>
        ''' Value for id 8, built through the same load-then-read order.
        ''' </summary>
        Public Function ValueType___Expr8Get() As Object
            MyBase.GetValueTypeValues()
            Return Me.__Expr8Get
        End Function
        
        ''' <summary>
        ''' Must check the same names, types and order as TypedDataContext2.Validate, because both
        ''' classes read the same positions.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                Return false
            End If
            If validateLocationCount Then
                ' With exactly 3 references the offset is 0 and the variables must be entries 0 to
                ' 2.
                offset = (locationReferences.Count - 3)
            End If
            expectedLocationsCount = 3
            ' Same first check as TypedDataContext2: sportPrefere at offset plus 0, typed String.
            If ((locationReferences((offset + 0)).Name <> "sportPrefere")  _
                        OrElse (locationReferences((offset + 0)).Type IsNot GetType(String))) Then
                Return false
            End If
            If ((locationReferences((offset + 1)).Name <> "listeSports")  _
                        OrElse (locationReferences((offset + 1)).Type IsNot GetType(String))) Then
                Return false
            End If
            If ((locationReferences((offset + 2)).Name <> "dataTableSports")  _
                        OrElse (locationReferences((offset + 2)).Type IsNot GetType(DataTable))) Then
                Return false
            End If
            ' Returns True once reached, since the read-only pass-through classes add no checks.
            Return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds ExcelProcessScopeTag at position 3, after the three variables inherited from
    ''' TypedDataContext2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext3
        Inherits Main_Expressions_TypedDataContext2
        
        ''' <summary>
        ''' Offset for ExcelProcessScopeTag. It is passed down so the inherited variables index with
        ''' the same value.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 4 by this class's Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' When True, the offset is locations.Count minus 4, so the scope tag is always the last
        ''' location given.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' The scope variable sits at position 3, after the three shared variables. With offset 2
        ''' it is entry 5.
        ''' </summary>
        Protected Property ExcelProcessScopeTag As Global.UiPath.Excel.IExcelProcess
            Get
                Return CType(Me.GetVariableValue((3 + Me.locationsOffset)),Global.UiPath.Excel.IExcelProcess)
            End Get
            Set
                Me.SetVariableValue((3 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Sets this class's field, then TypedDataContext2's and the rest down to the root.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Fewer than four entries cannot hold the three shared variables plus the scope tag.
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If validateLocationCount Then
                ' With 6 references the offset is 2, so ExcelProcessScopeTag must be entry 5 and
                ' the inherited variables entries 2 to 4.
                offset = (locationReferences.Count - 4)
            End If
            expectedLocationsCount = 4
            ' Only position 3 is checked here. Positions 0 to 2 are left to the base Validate,
            ' which is called below with the same offset.
            If ((locationReferences((offset + 3)).Name <> "ExcelProcessScopeTag")  _
                        OrElse (locationReferences((offset + 3)).Type IsNot GetType(Global.UiPath.Excel.IExcelProcess))) Then
                Return false
            End If
            ' Passing False makes TypedDataContext2 reuse this offset. If it computed its own as
            ' Count minus 3, every check would shift by one: with 4 references it would inspect
            ' entries 1 to 3 instead of 0 to 2.
            Return Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of TypedDataContext3, with ExcelProcessScopeTag at the same position 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext3_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly
        
        ''' <summary>
        ''' Offset for the read-only ExcelProcessScopeTag property, passed down to
        ''' TypedDataContext2_ForReadOnly.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 4 by this class's Validate, which TypedDataContext4_ForReadOnly.Validate calls.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' When True, the offset is locations.Count minus 4.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Same index as the read-write property, offset plus 3.
        ''' </summary>
        Protected ReadOnly Property ExcelProcessScopeTag As Global.UiPath.Excel.IExcelProcess
            Get
                Return CType(Me.GetVariableValue((3 + Me.locationsOffset)),Global.UiPath.Excel.IExcelProcess)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Sets this field, then the read-only shared-variable level and the pass-through levels.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' The guard comes before any indexing, so offset plus 3 is always within the list.
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If validateLocationCount Then
                ' With 5 references the offset is 1, so ExcelProcessScopeTag must be entry 4.
                offset = (locationReferences.Count - 4)
            End If
            expectedLocationsCount = 4
            If ((locationReferences((offset + 3)).Name <> "ExcelProcessScopeTag")  _
                        OrElse (locationReferences((offset + 3)).Type IsNot GetType(Global.UiPath.Excel.IExcelProcess))) Then
                Return false
            End If
            ' Checks the three shared variables at the same offset through the read-only twin.
            Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds Excel at position 4. Expression 0 uses this class, so its match also requires Excel and
    ''' ExcelProcessScopeTag in the list, even though the expression only touches dataTableSports.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext4
        Inherits Main_Expressions_TypedDataContext3
        
        ''' <summary>
        ''' Offset for the Excel property. It is passed down so dataTableSports and the others use
        ''' it too.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' 5 once Validate has run, for the constructors to subtract from the location count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' With 7 locations and 5 expected, the offset is 2. Excel then reads entry 6,
                ' ExcelProcessScopeTag entry 5 and dataTableSports entry 4.
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Same rule for Location objects: with 5 locations the offset is 0.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Used for the tree of id 0. The offset stays 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Excel sits at position 4, the last of five.
        ''' </summary>
        Protected Property Excel As Global.UiPath.Excel.IWorkbookQuickHandle
            Get
                Return CType(Me.GetVariableValue((4 + Me.locationsOffset)),Global.UiPath.Excel.IWorkbookQuickHandle)
            End Get
            Set
                Me.SetVariableValue((4 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Sets this field and, through each base, the fields of TypedDataContext3,
        ''' TypedDataContext2 and the pass-through levels.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Tree for id 0. It reads dataTableSports, which is inherited from TypedDataContext2.
        ''' </summary>
        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            Dim __expressionTree As Expression(Of System.Func(Of DataTable)) = Function() Me.dataTableSports
            Return Me.RewriteExpressionTree(__expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr0Get() As DataTable
            ' The property is inherited, so the read uses TypedDataContext2's offset field, which
            ' SetLocationsOffset set to the same value as this class's.
            Return Me.dataTableSports
        End Function
        
        ''' <summary>
        ''' Getter half of the Location that InvokeExpression returns for id 0.
        ''' </summary>
        Public Function ValueType___Expr0Get() As DataTable
            MyBase.GetValueTypeValues()
            Return Me.__Expr0Get
        End Function
        
        <DebuggerHidden()>  _
        Public Sub __Expr0Set(ByVal value As DataTable)
            ' Writes position 2 plus the offset through the inherited setter.
            Me.dataTableSports = value
        End Sub
        
        ''' <summary>
        ''' Setter half of the Location for id 0, with the same load, assign and push-back order as
        ''' the other setters.
        ''' </summary>
        Public Sub ValueType___Expr0Set(ByVal value As DataTable)
            MyBase.GetValueTypeValues()
            Me.__Expr0Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Checks that Excel is the last entry, then defers to TypedDataContext3 for the scope tag
        ''' and the shared variables.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 5)) Then
                Return false
            End If
            If validateLocationCount Then
                ' With 5 references the offset is 0. With 7 it is 2.
                offset = (locationReferences.Count - 5)
            End If
            expectedLocationsCount = 5
            ' Position 4 is the last entry of the list, since the offset was taken as Count minus
            ' 5.
            If ((locationReferences((offset + 4)).Name <> "Excel")  _
                        OrElse (locationReferences((offset + 4)).Type IsNot GetType(Global.UiPath.Excel.IWorkbookQuickHandle))) Then
                Return false
            End If
            ' Returns False if the scope tag or any of the three shared variables is missing or
            ' has another type, even though expression 0 reads only dataTableSports.
            Return Main_Expressions_TypedDataContext3.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of TypedDataContext4. It holds expression 1, which reads the sheet from the
    ''' workbook.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext4_ForReadOnly
        Inherits Main_Expressions_TypedDataContext3_ForReadOnly
        
        ''' <summary>
        ''' Offset for the read-only Excel property, passed down to the other read-only levels.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 5 by this class's Validate, which id 1 uses.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' When True, the offset is locations.Count minus 5.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Read-only counterpart at the same index, offset plus 4.
        ''' </summary>
        Protected ReadOnly Property Excel As Global.UiPath.Excel.IWorkbookQuickHandle
            Get
                Return CType(Me.GetVariableValue((4 + Me.locationsOffset)),Global.UiPath.Excel.IWorkbookQuickHandle)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Sets this field and, through each base, those of the read-only levels below.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Tree for id 1: a call to Sheet with the literal "Sports" on the Excel property.
        ''' </summary>
        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            Dim __expressionTree As Expression(Of System.Func(Of Global.UiPath.Excel.IReadRangeRef)) = Function() Me.Excel.Sheet("Sports")
            Return Me.RewriteExpressionTree(__expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr1Get() As Global.UiPath.Excel.IReadRangeRef
            ' Reads the range of the sheet named "Sports". If Excel is Nothing, the member call
            ' throws.
            Return Me.Excel.Sheet("Sports")
        End Function
        
        ''' <summary>
        ''' Value for id 1, read after the value-type values are loaded.
        ''' </summary>
        Public Function ValueType___Expr1Get() As Global.UiPath.Excel.IReadRangeRef
            MyBase.GetValueTypeValues()
            Return Me.__Expr1Get
        End Function
        
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Five entries are the minimum: three shared variables, the scope tag and Excel.
            If (validateLocationCount AndAlso (locationReferences.Count < 5)) Then
                Return false
            End If
            If validateLocationCount Then
                ' With 6 references the offset is 1 and Excel must be entry 5.
                offset = (locationReferences.Count - 5)
            End If
            expectedLocationsCount = 5
            If ((locationReferences((offset + 4)).Name <> "Excel")  _
                        OrElse (locationReferences((offset + 4)).Type IsNot GetType(Global.UiPath.Excel.IWorkbookQuickHandle))) Then
                Return false
            End If
            ' The scope tag and the shared variables are checked by the read-only base with the
            ' same offset.
            Return Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Branches from TypedDataContext2 and puts CurrentRow at position 3. TypedDataContext3 uses
    ''' the same position for ExcelProcessScopeTag, so the two classes describe different sets of
    ''' variables and use separate cache slots.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext5
        Inherits Main_Expressions_TypedDataContext2
        
        ''' <summary>
        ''' Offset for CurrentRow. It is forwarded to TypedDataContext2 so listeSports is read from
        ''' the same list.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 4 by this class's Validate, which id 5 uses.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' When True, the offset is locations.Count minus 4, so 6 locations give 2.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' CurrentRow sits at position 3, the entry right after dataTableSports.
        ''' </summary>
        Protected Property CurrentRow As DataRow
            Get
                Return CType(Me.GetVariableValue((3 + Me.locationsOffset)),DataRow)
            End Get
            Set
                Me.SetVariableValue((3 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Sets this field, then TypedDataContext2's, so the inherited listeSports setter writes at
        ''' the same offset.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Tree for id 5. It is the same lambda as id 6 but on the class that has a setter.
        ''' </summary>
        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            Dim __expressionTree As Expression(Of System.Func(Of String)) = Function() Me.listeSports
            Return Me.RewriteExpressionTree(__expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr5Get() As String
            Return Me.listeSports
        End Function
        
        ''' <summary>
        ''' Getter half of the Location returned for id 5.
        ''' </summary>
        Public Function ValueType___Expr5Get() As String
            MyBase.GetValueTypeValues()
            Return Me.__Expr5Get
        End Function
        
        <DebuggerHidden()>  _
        Public Sub __Expr5Set(ByVal value As String)
            ' Writes listeSports at offset plus 1. With offset 2 that is entry 3.
            Me.listeSports = value
        End Sub
        
        ''' <summary>
        ''' The same load, assign and push-back order as the other setters. Here it stores the newly
        ''' joined list.
        ''' </summary>
        Public Sub ValueType___Expr5Set(ByVal value As String)
            MyBase.GetValueTypeValues()
            Me.__Expr5Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Four entries are the minimum: the three shared variables and CurrentRow.
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If validateLocationCount Then
                ' With 4 references the offset is 0. With 6 it is 2 and CurrentRow is entry 5.
                offset = (locationReferences.Count - 4)
            End If
            expectedLocationsCount = 4
            ' Only CurrentRow is checked here. The three shared variables are checked by
            ' TypedDataContext2 with the same offset.
            If ((locationReferences((offset + 3)).Name <> "CurrentRow")  _
                        OrElse (locationReferences((offset + 3)).Type IsNot GetType(DataRow))) Then
                Return false
            End If
            ' Returns True only if position 3 matched and TypedDataContext2 accepts the three
            ' shared variables at the same offset.
            Return Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of TypedDataContext5. It holds expression 4, which reads CurrentRow and both
    ''' list variables.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext5_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly
        
        ''' <summary>
        ''' Offset for the read-only CurrentRow property, passed down to
        ''' TypedDataContext2_ForReadOnly.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 4 by this class's Validate, which id 4 uses.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' When True, the offset is locations.Count minus 4.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Same index as the read-write CurrentRow, offset plus 3.
        ''' </summary>
        Protected ReadOnly Property CurrentRow As DataRow
            Get
                Return CType(Me.GetVariableValue((3 + Me.locationsOffset)),DataRow)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Sets this field and then the read-only shared-variable level, so all four getters index
        ''' with one offset.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Tree for id 4. It mirrors __Expr4Get, including the IndexOf lookup on the table's rows.
        ''' </summary>
        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            Dim __expressionTree As Expression(Of System.Func(Of String)) = Function() Me.listeSports + ";" + Me.dataTableSports.Rows(Me.dataTableSports.Rows.IndexOf(Me.CurrentRow)).Item(0).ToString
            Return Me.RewriteExpressionTree(__expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr4Get() As String
            ' CurrentRow must be a row of dataTableSports. IndexOf then returns its position and
            ' the row read back is CurrentRow itself. A row from another table gives -1, and the
            ' indexer throws. Only column 0 is used: listeSports "Ski" and a row whose first
            ' column is "Tennis" give "Ski;Tennis".
            Return (Me.listeSports + (";" + Me.dataTableSports.Rows(Me.dataTableSports.Rows.IndexOf(Me.CurrentRow)).Item(0).ToString))
        End Function
        
        ''' <summary>
        ''' Value for id 4. It loads the values, then joins listeSports, ";" and column 0 of the
        ''' current row.
        ''' </summary>
        Public Function ValueType___Expr4Get() As String
            MyBase.GetValueTypeValues()
            Return Me.__Expr4Get
        End Function
        
        ''' <summary>
        ''' Checks CurrentRow at the end of the list, then the three shared variables before it.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If validateLocationCount Then
                ' With 6 references the offset is 2, so the shared variables must be entries 2 to
                ' 4.
                offset = (locationReferences.Count - 4)
            End If
            expectedLocationsCount = 4
            ' CurrentRow is expected right after the three shared variables. With 4 references the
            ' offset is 0 and CurrentRow is entry 3.
            If ((locationReferences((offset + 3)).Name <> "CurrentRow")  _
                        OrElse (locationReferences((offset + 3)).Type IsNot GetType(DataRow))) Then
                Return false
            End If
            ' The read-only base checks the shared variables at the same offset and returns True
            ' only if all three match.
            Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
End Class
End Namespace
