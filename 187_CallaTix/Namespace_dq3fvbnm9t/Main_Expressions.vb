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
Imports System.Linq.Expressions
Imports System.Reflection
Imports System.Runtime
Imports System.Runtime.CompilerServices


Namespace Namespace_dq3fvbnm9t
''' <summary>
''' Compiled form of the four expressions used by CallaTix's Main. CanExecuteExpression maps an
''' expression text to an id, and the other members evaluate that id or build its tree.
''' </summary>
Public Class Main_Expressions
    Implements ICompiledExpressionRoot

    ''' <summary>
    ''' The workflow root that was given to the constructor. It goes to every cache lookup and every
    ''' GetLocation call, and after construction it is never Nothing.
    ''' </summary>
    Private rootActivity As Activity
    ''' <summary>
    ''' Filled in on the first InvokeExpression call that has an ActivityContext, then handed back
    ''' unchanged to each cache lookup. The helper result is therefore computed once per instance
    ''' and never inspected here.
    ''' </summary>
    Private dataContextActivities As Object
    ''' <summary>
    ''' Always True here. It is passed both to the data-context activities lookup and to the cache
    ''' lookup, so both calls work in the same scope.
    ''' </summary>
    Private forImplementation As Boolean = True


    ''' <summary>
    ''' Rejecting Nothing up front means every later use of rootActivity can skip a null check.
    ''' </summary>
    Public Sub New(ByVal rootActivity As Activity)
        If (rootActivity Is Nothing) Then
            Throw New ArgumentNullException("rootActivity")
        End If

        Me.rootActivity = rootActivity
    End Sub

    
    <EditorBrowsable(EditorBrowsableState.Never),  _
     BrowsableAttribute(false), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        ' The expression texts that CanExecuteExpression compares against are written in VB
        ' syntax, such as the + concatenation and the ToString call without parentheses.
        Return "VB"
    End Function

    
    <Editorbrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(false), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function InvokeExpression(ByVal expressionId As Int32, _
                                       ByVal locations As IList(Of LocationReference), _
                                       ByVal activityContext As ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' This is lazy initialisation: the first evaluation computes the data-context activities
        ' and later ones reuse them. The other InvokeExpression overload never touches this field.
        If (Me.dataContextActivities Is Nothing) Then
            Me.dataContextActivities = Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        ' Each id fixes the context class and the cache slot. Ids 0 and 2 return Location objects
        ' so the caller can assign through them. Ids 1 and 3 return plain values.
        Select Case expressionId
            Case 0
                ' Slot 0 holds the read/write context (ids 0 and 2), slot 1 the read-only one
                ' (ids 1 and 3).
                Dim cacheResult As CompiledDataContext() = _
                    Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper( _
                        Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                ' An empty cache slot casts to Nothing. A context is then built with the offset
                ' computed from locations.Count and stored back, so later evaluations that get the
                ' same cache array reuse it.
                Dim typedDataContext As Main_Expressions_TypedDataContext2 = CType(cacheResult(0), Main_Expressions_TypedDataContext2)
                If (typedDataContext Is Nothing) Then
                    typedDataContext = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
                    cacheResult(0) = typedDataContext
                End If
                ' GetLocation wraps the getter and setter pair into a Location. The ValueType
                ' variants reload sommeCA before each read and write it back after each write, so
                ' every access goes through the workflow's own storage.
                Return typedDataContext.GetLocation(Of DataTable)(AddressOf typedDataContext.ValueType___Expr0Get, AddressOf typedDataContext.ValueType___Expr0Set, expressionId, Me.rootActivity, activityContext)
            Case 1
                Dim cacheResult As CompiledDataContext() = _
                    Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper( _
                        Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                ' The read-only context lives in slot 1, separate from the read/write one in slot
                ' 0. Both slots share the two-element array that the count of 2 asks for.
                Dim typedDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cacheResult(1), Main_Expressions_TypedDataContext2_ForReadOnly)
                If (typedDataContext Is Nothing) Then
                    typedDataContext = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                    cacheResult(1) = typedDataContext
                End If
                ' This returns the table value directly rather than a Location, because id 1 is
                ' matched only when isReference is False.
                Return typedDataContext.ValueType___Expr1Get
            Case 2
                Dim cacheResult As CompiledDataContext() = _
                    Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper( _
                        Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                Dim typedDataContext As Main_Expressions_TypedDataContext2 = CType(cacheResult(0), Main_Expressions_TypedDataContext2)
                If (typedDataContext Is Nothing) Then
                    typedDataContext = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
                    cacheResult(0) = typedDataContext
                End If
                ' This works the same as id 0, but for the Integer variable. Because sommeCA is a
                ' value type, reads and writes go through the field and GetValueTypeValues and
                ' SetValueTypeValues.
                Return typedDataContext.GetLocation(Of Integer)(AddressOf typedDataContext.ValueType___Expr2Get, AddressOf typedDataContext.ValueType___Expr2Set, expressionId, Me.rootActivity, activityContext)
            Case 3
                Dim cacheResult As CompiledDataContext() = _
                    Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper( _
                        Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                Dim typedDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cacheResult(1), Main_Expressions_TypedDataContext2_ForReadOnly)
                If (typedDataContext Is Nothing) Then
                    typedDataContext = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                    cacheResult(1) = typedDataContext
                End If
                ' This evaluates the message now and returns a String typed as Object, matching
                ' the type CanExecuteExpression accepted for id 3.
                Return typedDataContext.ValueType___Expr3Get
            Case Else
                ' An id that CanExecuteExpression never hands out gives Nothing instead of an
                ' exception.
                Return Nothing
        End Select
    End Function

    
    <Editorbrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(false), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function InvokeExpression(ByVal expressionId As Int32, _
                                       ByVal locations As IList(Of Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' This overload gets already-resolved Location objects and uses no cache, so each call
        ' builds a fresh context. The offset is locations.Count minus the shared
        ' expectedLocationsCount, which only Validate sets to 2, so CanExecuteExpression must have
        ' validated these contexts first.
        Select Case expressionId
            Case 0
                ' With 5 locations, for example, the offset is 5 - 2 = 3. dataTableVentes is then
                ' read at index 3 and sommeCA at index 4.
                Dim typedDataContext As New Main_Expressions_TypedDataContext2(locations, True)
                ' This GetLocation overload takes only the getter and setter, with no expression
                ' id, root activity or context.
                Return typedDataContext.GetLocation(Of DataTable)(AddressOf typedDataContext.ValueType___Expr0Get, AddressOf typedDataContext.ValueType___Expr0Set)
            Case 1
                Dim typedDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                Return typedDataContext.ValueType___Expr1Get
            Case 2
                Dim typedDataContext As New Main_Expressions_TypedDataContext2(locations, True)
                Return typedDataContext.GetLocation(Of Integer)(AddressOf typedDataContext.ValueType___Expr2Get, AddressOf typedDataContext.ValueType___Expr2Set)
            Case 3
                Dim typedDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                ' This is built as in id 3 of the other overload. The read-only context loads
                ' sommeCA just before formatting, so the text reflects the current location value.
                Return typedDataContext.ValueType___Expr3Get
            Case Else
                Return Nothing
        End Select
    End Function

    
    ''' <summary>
    ''' This maps an expression to an id only when the direction, the exact Type, the exact text and
    ''' the variable layout all match. Each pair of tests differs in isReference or in type, so at
    ''' most one branch can succeed. As a side effect, Validate records expectedLocationsCount,
    ''' which the offset calculation later depends on.
    ''' </summary>
    <Editorbrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(false), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function CanExecuteExpression(ByVal type As Type, _
                                           ByVal expressionText As String, _
                                           ByVal isReference As Boolean, _
                                           ByVal locations As IList(Of LocationReference), _
                                           ByRef expressionId As Int32) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' BuildDataTable writes the table: id 0.
        If (isReference AndAlso (type Is GetType(DataTable)) AndAlso (expressionText = "dataTableVentes") AndAlso _
            Main_Expressions_TypedDataContext2.Validate(locations, True, 0)) Then
            ' This is the reference form of dataTableVentes. InvokeExpression answers it with a
            ' writable Location of DataTable.
            expressionId = 0
            Return True
        End If
        ' InvokeCode reads it as rsVentes: id 1.
        If ((Not isReference) AndAlso (type Is GetType(DataTable)) AndAlso (expressionText = "dataTableVentes") AndAlso _
            Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)) Then
            ' The same text as id 0, but as a value. It is validated against the read-only
            ' context, which can only read the table.
            expressionId = 1
            Return True
        End If
        ' InvokeCode writes sommeVentes into sommeCA: id 2.
        If (isReference AndAlso (type Is GetType(Integer)) AndAlso (expressionText = "sommeCA") AndAlso _
            Main_Expressions_TypedDataContext2.Validate(locations, True, 0)) Then
            ' This is the reference form of the Integer variable. Writes through it reach the
            ' workflow through SetValueTypeValues.
            expressionId = 2
            Return True
        End If
        ' The message: id 3.
        If ((Not isReference) AndAlso (type Is GetType(Object)) AndAlso (expressionText = """Somme des CA : """ & " + sommeCA.ToString") AndAlso _
            Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)) Then
            ' The compared text is the two literals joined: the quoted message prefix followed by
            ' ' + sommeCA.ToString'. Any change of spacing or quoting in the workflow's expression
            ' stops this branch from matching.
            expressionId = 3
            Return True
        End If
        ' The -1 together with False tells the caller that no compiled form exists for this
        ' expression.
        expressionId = -1
        Return False
    End Function

    
    <Editorbrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(false), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function GetRequiredLocations(ByVal expressionId As Int32) As IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        ' No expression here asks for extra named locations. The list is new and empty on each
        ' call.
        Return New List(Of String)
    End Function

    
    <Editorbrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(false), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Int32, ByVal locationReferences As IList(Of LocationReference)) As Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' These contexts are built from references alone, so SetLocationsOffset is never called
        ' and locationsOffset stays 0. Each tree passes through the base RewriteExpressionTree
        ' before it is returned.
        Select Case expressionId
            Case 0
                Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr0GetTree
            Case 1
                Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr1GetTree
            Case 2
                Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr2GetTree
            Case 3
                Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr3GetTree
            Case Else
                ' Unknown ids give no tree.
                Return Nothing
        End Select
    End Function
   
    
    ''' <summary>
    ''' Base of the read/write chain: the Main's own arguments, of which it has none.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext0
        Inherits CompiledDataContext

        ''' <summary>
        ''' This is the number of leading entries in the location list that come before this level's
        ''' variables. Each index this level reads is this offset plus the variable's position.
        ''' </summary>
        Private locationsOffset As Int32

        ''' <summary>
        ''' This field is Shared, so it is one value for all instances. Validate sets it, and the
        ''' constructors subtract it from the location count. This level declares no variables, so
        ''' it is 0.
        ''' </summary>
        Private Shared expectedLocationsCount As Int32

        
        ''' <summary>
        ''' Called directly with True, the offset is locations.Count - 0, which is the whole count.
        ''' Derived levels pass False and set the offset themselves.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub

        
        ''' <summary>
        ''' This is the same as the constructor above, for resolved Location lists that come without
        ''' an ActivityContext.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub

        
        ''' <summary>
        ''' This constructor is used only for building expression trees. The offset is left at its
        ''' default of 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        
        ''' <summary>
        ''' This forwards to the CompiledDataContext static, so the outer class can call it through
        ''' a private type name.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        
        ''' <summary>
        ''' compiledDataContextCount sizes the returned cache array. The outer class always passes
        ''' 2, one slot for each context kind.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        
        ''' <summary>
        ''' Derived levels declare their own SetLocationsOffset with Shadows and then call MyBase.
        ''' The same offset value is therefore stored at every level of the chain.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Int32)
            locationsOffset = locationsOffsetValue
        End Sub

        
        ''' <summary>
        ''' This is the end of the validation chain. There are no variables to check, so it records
        ''' 0 expected locations and returns True unless the count test fails.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), _
                                          ByVal validateLocationCount As Boolean, _
                                          ByVal offset As Int32) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return False
            Else
                Main_Expressions_TypedDataContext0.expectedLocationsCount = 0
                Return True
            End If
        End Function
    End Class

    
    ''' <summary>
    ''' Base of the read-only chain. It mirrors the read/write base and declares no variables.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits CompiledDataContext

        ''' <summary>
        ''' This has the same role as the read/write base: the count of locations before this
        ''' level's variables.
        ''' </summary>
        Private locationsOffset As Int32

        ''' <summary>
        ''' This is kept apart from the read/write chain's counter, so the two chains never
        ''' overwrite each other's expected count.
        ''' </summary>
        Private Shared expectedLocationsCount As Int32

        
        ''' <summary>
        ''' Derived read-only levels pass False, so this offset calculation runs only when the class
        ''' is used on its own.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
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
        ''' The read-only intermediate and leaf levels forward here, so each level keeps the same
        ''' offset.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Int32)
            locationsOffset = locationsOffsetValue
        End Sub

        
        ''' <summary>
        ''' This is the last step of the read-only validation chain. It checks no names and returns
        ''' True.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), _
                                          ByVal validateLocationCount As Boolean, _
                                          ByVal offset As Int32) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return False
            Else
                Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
                Return True
            End If
        End Function
    End Class

    
    ''' <summary>
    ''' Intermediate read/write level with no variables of its own.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions_TypedDataContext0

        Private locationsOffset As Int32

        Private Shared expectedLocationsCount As Int32

        
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            ' Passing False stops the base from computing an offset against its own expected
            ' count. Only the outermost level computes the offset, and it then pushes the value
            ' down.
            MyBase.New(locations, activityContext, False)
            If (computelocationsOffset) Then
                ' This level's expected count is 0. When this class is the outermost level, the
                ' offset equals the full location count.
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub

        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub

        
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        
        ''' <summary>
        ''' This stores the offset locally and then hands the same value to level 0. A single call
        ''' from the outermost level sets every level.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Int32)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        
        ''' <summary>
        ''' This delegates to level 0 with validateLocationCount False. The count check and offset
        ''' already settled by the caller are then kept as they are, not recomputed.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), _
                                                  ByVal validateLocationCount As Boolean, _
                                                  ByVal offset As Int32) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return False
            Else
                Main_Expressions_TypedDataContext1.expectedLocationsCount = 0
                Return Main_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
            End If
        End Function
    End Class

    
    ''' <summary>
    ''' Intermediate read-only level with no variables of its own.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions_TypedDataContext0_ForReadOnly

        Private locationsOffset As Int32

        Private Shared expectedLocationsCount As Int32

        
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            ' This mirrors the read/write intermediate. The base is told not to compute its own
            ' offset.
            MyBase.New(locations, activityContext, False)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        
        ''' <summary>
        ''' This forwards the offset down the read-only chain, so every level indexes from the same
        ''' base.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Int32)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        
        ''' <summary>
        ''' This delegates with validateLocationCount False and the caller's offset, so level 0 does
        ''' no count check.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), _
                                                  ByVal validateLocationCount As Boolean, _
                                                  ByVal offset As Int32) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return False
            Else
                Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 0
                Return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
            End If
        End Function
    End Class

    
    ''' <summary>
    ''' Read/write context for the Sequence's variables dataTableVentes and sommeCA. It backs the
    ''' reference expressions 0 and 2.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1

        ''' <summary>
        ''' At this level, dataTableVentes is at offset + 0 and sommeCA at offset + 1 in the
        ''' location list.
        ''' </summary>
        Private locationsOffset As Int32

        ''' <summary>
        ''' Validate sets this to 2. The constructors compute the offset as locations.Count minus
        ''' this value.
        ''' </summary>
        Private Shared expectedLocationsCount As Int32

        ''' <summary>
        ''' A copy of the Integer variable, valid only right after GetValueTypeValues.
        ''' </summary>
        Protected sommeCA As Integer

        
        ''' <summary>
        ''' With two references, for example, the offset is 2 - 2 = 0. With three, it is 1, and the
        ''' first entry belongs to an enclosing scope.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub

        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub

        
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        
        ''' <summary>
        ''' The table is read and written through its location at each access.
        ''' </summary>
        Protected Property dataTableVentes As DataTable
            Get
                ' The table is a reference type, so it is read straight from its location on every
                ' access and is not cached in a field.
                Return CType(MyBase.GetVariableValue((0 + Me.locationsOffset)), DataTable)
            End Get
            Set
                ' Assigning here replaces the variable's value in the workflow right away. No
                ' later SetValueTypeValues call is needed for the table.
                MyBase.SetVariableValue((0 + Me.locationsOffset), value)
            End Set
        End Property

        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Int32)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        
        Friend Function __Expr0GetTree() As Expression
            ' The lambda reads the Protected property through reflection. NonPublic is required in
            ' the binding flags, or GetProperty would return Nothing.
            Dim expr as Expression(Of Func(Of DataTable)) = Expression.Lambda(Of Func(Of DataTable))(Expression.Property(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetProperty("dataTableVentes", BindingFlags.Instance Or BindingFlags.NonPublic)), New ParameterExpression(-1){})
            Return MyBase.RewriteExpressionTree(expr)
        End Function

        
        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr0Get() As DataTable
            Return Me.dataTableVentes
        End Function

        ''' <summary>
        ''' GetValueTypeValues also refreshes sommeCA, even though this expression reads only the
        ''' table, which comes straight from its location.
        ''' </summary>
        Public Function ValueType___Expr0Get() As DataTable
            Me.GetValueTypeValues
            Return Me.__Expr0Get
        End Function

        
        <System.Diagnostics.DebuggerHidden()> _
        Public Sub __Expr0Set(ByVal value As DataTable)
            Me.dataTableVentes = value
        End Sub

        ''' <summary>
        ''' sommeCA is loaded first, because SetValueTypeValues writes it back too.
        ''' </summary>
        Public Sub ValueType___Expr0Set(ByVal value As DataTable)
            Me.GetValueTypeValues()
            ' The table is written straight through its location here. The write-back that follows
            ' then stores the sommeCA value that was just loaded.
            Me.__Expr0Set(value)
            Me.SetValueTypeValues()
        End Sub

        
        Friend Function __Expr2GetTree() As Expression
            ' This tree reads the sommeCA field, not a location. Its value therefore depends on
            ' the field having been loaded.
            Dim expr as Expression(Of Func(Of Integer)) = Expression.Lambda(Of Func(Of Integer))(Expression.Field(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetField("sommeCA", BindingFlags.Instance Or BindingFlags.NonPublic)), New ParameterExpression(-1){})
            Return MyBase.RewriteExpressionTree(expr)
        End Function

        
        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr2Get() As Integer
            Return Me.sommeCA
        End Function

        ''' <summary>
        ''' Without the reload, the field could hold a value from an earlier access or the default
        ''' 0, not the variable's current value.
        ''' </summary>
        Public Function ValueType___Expr2Get() As Integer
            Me.GetValueTypeValues
            Return Me.__Expr2Get
        End Function

        
        <System.Diagnostics.DebuggerHidden()> _
        Public Sub __Expr2Set(ByVal value As Integer)
            Me.sommeCA = value
        End Sub

        ''' <summary>
        ''' For example, with value 150 the field is first reloaded, then set to 150.
        ''' SetValueTypeValues then writes 150 to index 1 + offset.
        ''' </summary>
        Public Sub ValueType___Expr2Set(ByVal value As Integer)
            Me.GetValueTypeValues()
            Me.__Expr2Set(value)
            Me.SetValueTypeValues()
        End Sub

        
        ''' <summary>
        ''' Index 0 and 1 plus the offset follow the order checked in Validate.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            ' The boxed location value is converted to Integer. The base call runs after this
            ' level's own loads, so loads pass down the whole chain.
            Me.sommeCA = CType(MyBase.GetVariableValue((1 + Me.locationsOffset)),Integer)
            MyBase.GetValueTypeValues
        End Sub

        
        Protected Overrides Sub SetValueTypeValues()
            ' This writes the field back to the same index it was read from, then lets the base
            ' levels write theirs.
            MyBase.SetVariableValue((1 + Me.locationsOffset), Me.sommeCA)
            MyBase.SetValueTypeValues
        End Sub

        
        ''' <summary>
        ''' Suppose there are three references: an outer one, then dataTableVentes (DataTable), then
        ''' sommeCA (Integer). The offset becomes 1, and indices 1 and 2 are checked. Fewer than two
        ''' references fails at once. A swapped order or a different type also fails.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), _
                                                  ByVal validateLocationCount As Boolean, _
                                                  ByVal offset As Int32) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 2)) Then
                Return False
            End If
            If (validateLocationCount) Then
                ' The two variables are the last two entries of the list.
                offset = (locationReferences.Count - 2)
            End If
            ' This is set before the name checks. It holds 2 even when the checks below then
            ' return False.
            Main_Expressions_TypedDataContext2.expectedLocationsCount = 2
            ' Check variable: dataTableVentes
            If ((locationReferences(offset + 0).Name <> "dataTableVentes") OrElse (locationReferences(offset + 0).Type IsNot GetType(DataTable))) Then
                Return False
            End If
            ' Check variable: sommeCA
            If ((locationReferences(offset + 1).Name <> "sommeCA") OrElse (locationReferences(offset + 1).Type IsNot GetType(Integer))) Then
                Return False
            End If
            ' The levels below declare no variables. They are checked with the same offset and
            ' without a count test.
            Return Main_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
        End Function
    End Class

    
    ''' <summary>
    ''' Read-only context over the same two variables. It backs the value expressions 1 and 3 and
    ''' never writes back.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions_TypedDataContext1_ForReadOnly

        Private locationsOffset As Int32

        Private Shared expectedLocationsCount As Int32

        ''' <summary>
        ''' This is a read-only copy of the Integer variable. This class has no SetValueTypeValues
        ''' override, so changes to it never go back to the workflow.
        ''' </summary>
        Protected sommeCA As Integer

        
        ''' <summary>
        ''' This works as in the read/write context: two references give an offset of 0, and more
        ''' give an offset of the extra count.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count - _
                            Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count - _
                            Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        
        ''' <summary>
        ''' This has a getter only, so this context cannot replace the table variable. It can only
        ''' hand out the current reference.
        ''' </summary>
        Protected ReadOnly Property dataTableVentes As DataTable
            Get
                Return CType(MyBase.GetVariableValue((0 + Me.locationsOffset)), DataTable)
            End Get
        End Property

        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Int32)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        
        Friend Function __Expr1GetTree() As Expression
            ' This builds the same property-read lambda as id 0, but against this read-only class
            ' and its non-public getter.
            Dim expr as Expression(Of Func(Of DataTable)) = Expression.Lambda(Of Func(Of DataTable))(Expression.Property(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetProperty("dataTableVentes", BindingFlags.Instance Or BindingFlags.NonPublic)), New ParameterExpression(-1){})
            Return MyBase.RewriteExpressionTree(expr)
        End Function

        
        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr1Get() As DataTable
            Return Me.dataTableVentes
        End Function

        Public Function ValueType___Expr1Get() As DataTable
            Me.GetValueTypeValues
            Return Me.__Expr1Get
        End Function

        
        Friend Function __Expr3GetTree() As Expression
            ' The tree matches __Expr3Get: String.Concat(String, String) for the VB + of two
            ' strings, the parameterless Int32.ToString, and the result converted to Object.
            Dim expr as Expression(Of Func(Of Object)) = Expression.Lambda(Of Func(Of Object))(Expression.Convert(Expression.Call(Nothing, GetType(System.String).GetMethod("Concat", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic, Nothing, New System.Type() {GetType(System.String), GetType(System.String)}, Nothing), New System.Linq.Expressions.Expression() {Expression.Constant("Somme des CA : ", GetType(System.String)), Expression.Call(Expression.Field(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("sommeCA", BindingFlags.Instance Or BindingFlags.NonPublic)), GetType(System.Int32).GetMethod("ToString", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing), New System.Linq.Expressions.Expression(-1) {})}), GetType(System.Object)), New ParameterExpression(-1){})
            ' The tree captures this context as a constant, so evaluating it reads this instance's
            ' sommeCA field.
            Return MyBase.RewriteExpressionTree(expr)
        End Function

        
        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr3Get() As Object
            ' If sommeCA is 1250, for example, the result is the prefix followed by "1250".
            ' Int32.ToString with no arguments formats with the current culture.
            Return ("Somme des CA : " + Me.sommeCA.ToString)
        End Function

        Public Function ValueType___Expr3Get() As Object
            ' Skipping the load would format the default 0 and ignore the variable's current
            ' value.
            Me.GetValueTypeValues
            Return Me.__Expr3Get
        End Function

        
        ''' <summary>
        ''' This has the same index and conversion as the read/write context, but there is no
        ''' matching write-back method.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.sommeCA = CType(MyBase.GetVariableValue((1 + Me.locationsOffset)),Integer)
            MyBase.GetValueTypeValues
        End Sub

        
        ''' <summary>
        ''' This must check the same names, types and order as the read/write Validate. Both classes
        ''' read dataTableVentes at offset + 0 and sommeCA at offset + 1.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), _
                                                  ByVal validateLocationCount As Boolean, _
                                                  ByVal offset As Int32) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 2)) Then
                Return False
            End If
            If (validateLocationCount) Then
                ' The two variables are taken as the last two references. For example, four
                ' references give an offset of 2.
                offset = (locationReferences.Count - 2)
            End If
            Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 2
            ' Check variable: dataTableVentes
            If ((locationReferences(offset + 0).Name <> "dataTableVentes") OrElse (locationReferences(offset + 0).Type IsNot GetType(DataTable))) Then
                Return False
            End If
            ' Check variable: sommeCA
            If ((locationReferences(offset + 1).Name <> "sommeCA") OrElse (locationReferences(offset + 1).Type IsNot GetType(Integer))) Then
                Return False
            End If
            ' This finishes the read-only chain with the settled offset and no count check.
            Return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class
End Class
End Namespace
