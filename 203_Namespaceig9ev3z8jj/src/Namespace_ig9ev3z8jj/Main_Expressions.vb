' Answers a workflow runtime's requests for six compiled Visual Basic expressions over three
' Double variables, nombre1, nombre2 and somme, by implementing ICompiledExpressionRoot.
' CanExecuteExpression matches an expression's text, requested type and reference/value kind to an
' id from 0 to 5. InvokeExpression and GetExpressionTreeForExpression then dispatch on that id.
' Two nested data-context chains serve the ids: Main_Expressions_TypedDataContext2 gives
' read-write locations for ids 0, 1 and 4, and its ForReadOnly twin returns plain values for ids
' 2, 3 and 5. A chain's Validate must run before any of its constructors computes a locations
' offset, because Validate stores the expected location count of 3 in a Shared field that the
' constructor subtracts.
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
Imports System.Diagnostics
Imports System.Linq.Expressions
Imports System.Reflection
Imports System.Runtime
Imports System.Runtime.CompilerServices


Namespace Namespace_ig9ev3z8jj
''' <summary>
''' Holds the workflow activity it was built for and a lazily resolved set of data-context
''' activities reused across invocations. The nested context classes below are private, so they are
''' reached only through this root.
''' </summary>
Public Class Main_Expressions
    Implements ICompiledExpressionRoot

    ''' <summary>
    ''' Set once in the constructor and passed to every cache lookup and GetLocation call, so
    ''' locations are resolved against this activity tree.
    ''' </summary>
    Private rootActivity As Activity
    ''' <summary>
    ''' Stays Nothing until the first InvokeExpression call that has an ActivityContext. That call
    ''' fills it once from the root activity, and later calls reuse it.
    ''' </summary>
    Private dataContextActivities As Object
    ''' <summary>
    ''' Never changed after construction, so every data-context helper call receives True.
    ''' </summary>
    Private forImplementation As Boolean = True


    ''' <summary>
    ''' Rejects a null activity at once, since every later lookup and location call uses it.
    ''' </summary>
    Public Sub New(ByVal rootActivity As Activity)
        If (rootActivity Is Nothing) Then
            Throw New ArgumentNullException("rootActivity")
        End If

        Me.rootActivity = rootActivity
    End Sub

    
    ''' <summary>
    ''' The runtime compares this with the language of the expressions it hosts. The value is the
    ''' same for every instance.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never),  _
     BrowsableAttribute(false), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function

    
    ''' <summary>
    ''' Runtime entry point for evaluating an id with a live ActivityContext. Read-write ids 0, 1
    ''' and 4 return a location built from a getter/setter pair, while read-only ids 2, 3 and 5
    ''' return the computed value directly. Contexts are cached in a two-slot array per scope: slot
    ''' 0 holds the read-write context and slot 1 the read-only one, so repeated evaluations reuse
    ''' one instance of each.
    ''' </summary>
    <Editorbrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(false), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function InvokeExpression(ByVal expressionId As Int32, _
                                       ByVal locations As IList(Of LocationReference), _
                                       ByVal activityContext As ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' Resolved only on first use. It has to come before the Select because every branch passes
        ' it to the cache helper.
        If (Me.dataContextActivities Is Nothing) Then
            Me.dataContextActivities = Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        Select Case expressionId
            Case 0
                ' The count 2 sizes the cache for the two context chains, matching the slot
                ' indexes 0 and 1 used in the branches below.
                Dim cacheResult As CompiledDataContext() = _
                    Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper( _
                        Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                ' Slot 0 only ever receives a Main_Expressions_TypedDataContext2 in this method,
                ' so the cast matches whatever an earlier read-write id stored.
                Dim typedDataContext As Main_Expressions_TypedDataContext2 = CType(cacheResult(0), Main_Expressions_TypedDataContext2)
                ' First use in this scope: the context is built with offset computation on and
                ' stored, so later ids 0, 1 and 4 share it. The offset is correct only if
                ' CanExecuteExpression already ran Validate on this chain, which sets the expected
                ' count to 3.
                If (typedDataContext Is Nothing) Then
                    typedDataContext = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
                    cacheResult(0) = typedDataContext
                End If
                ' Wraps the ValueType getter and setter into a Double location. Both methods
                ' reload the fields from the variables first, and the setter writes all three
                ' fields back afterwards.
                Return typedDataContext.GetLocation(Of Double)(AddressOf typedDataContext.ValueType___Expr0Get, AddressOf typedDataContext.ValueType___Expr0Set, expressionId, Me.rootActivity, activityContext)
            Case 1
                Dim cacheResult As CompiledDataContext() = _
                    Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper( _
                        Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                Dim typedDataContext As Main_Expressions_TypedDataContext2 = CType(cacheResult(0), Main_Expressions_TypedDataContext2)
                If (typedDataContext Is Nothing) Then
                    typedDataContext = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
                    cacheResult(0) = typedDataContext
                End If
                Return typedDataContext.GetLocation(Of Double)(AddressOf typedDataContext.ValueType___Expr1Get, AddressOf typedDataContext.ValueType___Expr1Set, expressionId, Me.rootActivity, activityContext)
            ' Read-only ids use the ForReadOnly chain and cache slot 1, which keeps them apart
            ' from the read-write instance in slot 0.
            Case 2
                Dim cacheResult As CompiledDataContext() = _
                    Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper( _
                        Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                Dim typedDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cacheResult(1), Main_Expressions_TypedDataContext2_ForReadOnly)
                If (typedDataContext Is Nothing) Then
                    typedDataContext = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                    cacheResult(1) = typedDataContext
                End If
                ' Returns nombre1 as a boxed Double rather than a location. The call reloads the
                ' fields first, so a cached context never returns a value left over from an
                ' earlier evaluation.
                Return typedDataContext.ValueType___Expr2Get
            Case 3
                Dim cacheResult As CompiledDataContext() = _
                    Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper( _
                        Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                Dim typedDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cacheResult(1), Main_Expressions_TypedDataContext2_ForReadOnly)
                If (typedDataContext Is Nothing) Then
                    typedDataContext = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                    cacheResult(1) = typedDataContext
                End If
                Return typedDataContext.ValueType___Expr3Get
            Case 4
                Dim cacheResult As CompiledDataContext() = _
                    Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper( _
                        Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                Dim typedDataContext As Main_Expressions_TypedDataContext2 = CType(cacheResult(0), Main_Expressions_TypedDataContext2)
                If (typedDataContext Is Nothing) Then
                    typedDataContext = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
                    cacheResult(0) = typedDataContext
                End If
                ' somme is exposed as a writable location, in the same way as nombre1 and nombre2
                ' in ids 0 and 1.
                Return typedDataContext.GetLocation(Of Double)(AddressOf typedDataContext.ValueType___Expr4Get, AddressOf typedDataContext.ValueType___Expr4Set, expressionId, Me.rootActivity, activityContext)
            Case 5
                Dim cacheResult As CompiledDataContext() = _
                    Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper( _
                        Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                Dim typedDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cacheResult(1), Main_Expressions_TypedDataContext2_ForReadOnly)
                If (typedDataContext Is Nothing) Then
                    typedDataContext = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                    cacheResult(1) = typedDataContext
                End If
                ' Yields a String typed as Object. For example, somme = 7.5 gives "Addition : 7.5"
                ' under a culture that uses a dot as the decimal separator.
                Return typedDataContext.ValueType___Expr5Get
            ' An id this root never issued yields Nothing instead of an exception.
            Case Else
                Return Nothing
        End Select
    End Function

    
    ''' <summary>
    ''' Overload for callers that pass already-resolved Location objects instead of an
    ''' ActivityContext. No cache is used, so every call builds a new data context. Dispatch by id
    ''' mirrors the context-based overload.
    ''' </summary>
    <Editorbrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(false), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function InvokeExpression(ByVal expressionId As Int32, _
                                       ByVal locations As IList(Of Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        Select Case expressionId
            Case 0
                ' True makes the constructor compute the offset as locations.Count minus the
                ' expected count. For example, 4 locations and an expected count of 3 give offset
                ' 1, so nombre1 is read from index 1. If Validate has not yet set the count, it is
                ' 0 and the offset equals the full count.
                Dim typedDataContext As New Main_Expressions_TypedDataContext2(locations, True)
                ' This GetLocation overload takes only the getter and setter, without id, root
                ' activity or context.
                Return typedDataContext.GetLocation(Of Double)(AddressOf typedDataContext.ValueType___Expr0Get, AddressOf typedDataContext.ValueType___Expr0Set)
            Case 1
                Dim typedDataContext As New Main_Expressions_TypedDataContext2(locations, True)
                Return typedDataContext.GetLocation(Of Double)(AddressOf typedDataContext.ValueType___Expr1Get, AddressOf typedDataContext.ValueType___Expr1Set)
            Case 2
                ' A fresh read-only context is built for this single read; its fields are loaded
                ' inside ValueType___Expr2Get.
                Dim typedDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                Return typedDataContext.ValueType___Expr2Get
            Case 3
                Dim typedDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                Return typedDataContext.ValueType___Expr3Get
            Case 4
                Dim typedDataContext As New Main_Expressions_TypedDataContext2(locations, True)
                Return typedDataContext.GetLocation(Of Double)(AddressOf typedDataContext.ValueType___Expr4Get, AddressOf typedDataContext.ValueType___Expr4Set)
            Case 5
                Dim typedDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                Return typedDataContext.ValueType___Expr5Get
            Case Else
                Return Nothing
        End Select
    End Function

    
    ''' <summary>
    ''' Maps an expression request to one of six ids. A match needs the exact expression text, the
    ''' exact requested type, the right isReference flag and a passing Validate on the matching
    ''' chain. Validate also records the expected location count that the constructors rely on.
    ''' Checks run in order, and the first match sets the id.
    ''' </summary>
    <Editorbrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(false), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function CanExecuteExpression(ByVal type As Type, _
                                           ByVal expressionText As String, _
                                           ByVal isReference As Boolean, _
                                           ByVal locations As IList(Of LocationReference), _
                                           ByRef expressionId As Int32) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' nombre1 requested as an assignable Double reference maps to id 0. The 0 passed as offset
        ' has no effect here, because Validate recomputes the offset from the list length when
        ' validateLocationCount is True.
        If (isReference AndAlso (type Is GetType(Double)) AndAlso (expressionText = "nombre1") AndAlso _
            Main_Expressions_TypedDataContext2.Validate(locations, True, 0)) Then
            expressionId = 0
            Return True
        End If
        If (isReference AndAlso (type Is GetType(Double)) AndAlso (expressionText = "nombre2") AndAlso _
            Main_Expressions_TypedDataContext2.Validate(locations, True, 0)) Then
            expressionId = 1
            Return True
        End If
        ' The same text as id 0, requested as a value, maps to id 2 and is validated against the
        ' ForReadOnly chain instead.
        If ((Not isReference) AndAlso (type Is GetType(Double)) AndAlso (expressionText = "nombre1") AndAlso _
            Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)) Then
            expressionId = 2
            Return True
        End If
        If ((Not isReference) AndAlso (type Is GetType(Double)) AndAlso (expressionText = "nombre2") AndAlso _
            Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)) Then
            expressionId = 3
            Return True
        End If
        ' somme matches only as a reference. A value request for plain "somme" finds no branch and
        ' falls through to -1.
        If (isReference AndAlso (type Is GetType(Double)) AndAlso (expressionText = "somme") AndAlso _
            Main_Expressions_TypedDataContext2.Validate(locations, True, 0)) Then
            expressionId = 4
            Return True
        End If
        ' The two literals join into the source text "Addition : " + somme.ToString, which must
        ' match character for character, and the requested type must be Object, not String. Any
        ' change in spacing or quoting makes the match fail.
        If ((Not isReference) AndAlso (type Is GetType(Object)) AndAlso (expressionText = """Addition : """ & " + somme.ToString") AndAlso _
            Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)) Then
            expressionId = 5
            Return True
        End If
        ' The out value -1 comes with False whenever no branch matched.
        expressionId = -1
        Return False
    End Function

    
    <Editorbrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(false), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function CanExecuteExpression(ByVal expressionText As String, _
                                           ByVal isReference As Boolean, _
                                           ByVal locations As IList(Of LocationReference), _
                                           ByRef expressionId As Int32) As Boolean
        Throw New NotImplementedException
    End Function

    
    ''' <summary>
    ''' An empty list is returned for every id, including unknown ones.
    ''' </summary>
    <Editorbrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(false), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function GetRequiredLocations(ByVal expressionId As Int32) As IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        Return New List(Of String)
    End Function

    
    ''' <summary>
    ''' Builds a LINQ expression tree for an id. It uses the constructor that takes only location
    ''' references, so no offset is computed and no variable values are loaded. Each tree captures
    ''' the new context instance as a constant. Unknown ids return Nothing.
    ''' </summary>
    <Editorbrowsable(EditorBrowsableState.Never), _
     BrowsableAttribute(false), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Int32, ByVal locationReferences As IList(Of LocationReference)) As Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        Select Case expressionId
            Case 0
                Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr0GetTree
            Case 1
                Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr1GetTree
            Case 2
                Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr2GetTree
            Case 3
                Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr3GetTree
            Case 4
                Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr4GetTree
            Case 5
                Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr5GetTree
            Case Else
                Return Nothing
        End Select
    End Function
   
    
    ''' <summary>
    ''' Base of the read-write chain. It declares no variables, expects zero locations of its own,
    ''' and its shared helpers forward to CompiledDataContext.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext0
        Inherits CompiledDataContext

        ''' <summary>
        ''' Index shift for variable lookups at this level. It is set through SetLocationsOffset,
        ''' which the higher levels chain down to.
        ''' </summary>
        Private locationsOffset As Int32

        ''' <summary>
        ''' Shared by all instances and written by Validate. The constructors read it, so its value
        ''' depends on the last Validate call on this class.
        ''' </summary>
        Private Shared expectedLocationsCount As Int32

        
        ''' <summary>
        ''' Passes locations and context to the base. Only when asked does it also derive the offset
        ''' as locations.Count minus the expected count.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub

        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub

        
        ''' <summary>
        ''' Used for expression trees. No offset is set, so locationsOffset keeps its default of 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        
        ''' <summary>
        ''' Exposes CompiledDataContext.GetDataContextActivities to the enclosing root class, which
        ''' does not derive from CompiledDataContext.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        
        ''' <summary>
        ''' Forwards unchanged to the base cache lookup. The count argument decides how many slots
        ''' the returned array has.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        
        ''' <summary>
        ''' Only stores the value. Higher levels shadow this method, store their own copy and then
        ''' chain down to this one.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Int32)
            locationsOffset = locationsOffsetValue
        End Sub

        
        ''' <summary>
        ''' Level-0 check: this level has no variables to match by name, so it records an expected
        ''' count of 0 and reports success.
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
    ''' Read-only twin of the level-0 context. It mirrors that class member for member but keeps its
    ''' own Shared expected count, so the two chains never overwrite each other's count.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits CompiledDataContext

        Private locationsOffset As Int32

        Private Shared expectedLocationsCount As Int32

        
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

        
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Int32)
            locationsOffset = locationsOffsetValue
        End Sub

        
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
    ''' Middle level of the read-write chain. It adds no variables and passes False to its base
    ''' constructors, so the offset is computed once at the top level and pushed down through
    ''' SetLocationsOffset.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions_TypedDataContext0

        Private locationsOffset As Int32

        Private Shared expectedLocationsCount As Int32

        
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False keeps the base from computing an offset from its own expected count; the value
            ' set by this level is propagated instead.
            MyBase.New(locations, activityContext, False)
            If (computelocationsOffset) Then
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
        ''' Stores the value at this level and then calls MyBase, so one call from the top sets the
        ''' same offset at every level of the chain.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Int32)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        
        ''' <summary>
        ''' Records 0 for this level and defers to level 0 with count checking off, passing the
        ''' offset through unchanged.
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
    ''' Read-only twin of the middle level, with the same forwarding pattern against the level-0
    ''' read-only class.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions_TypedDataContext0_ForReadOnly

        Private locationsOffset As Int32

        Private Shared expectedLocationsCount As Int32

        
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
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

        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Int32)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        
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
    ''' Top of the read-write chain, holding working copies of the three Double variables. Reads
    ''' copy the variable values into the fields. Writes assign a field and push all three back. The
    ''' expression trees reach the fields by name through reflection.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1

        ''' <summary>
        ''' Position of this level's three variables in the location list. For example, 5 locations
        ''' with 3 expected give 2, so nombre1, nombre2 and somme sit at indexes 2, 3 and 4.
        ''' </summary>
        Private locationsOffset As Int32

        ''' <summary>
        ''' Set to 3 by Validate. It must be set before a constructor computes the offset, or the
        ''' subtraction uses 0.
        ''' </summary>
        Private Shared expectedLocationsCount As Int32

        ''' <summary>
        ''' The field names must match the strings passed to GetField in the tree builders.
        ''' Otherwise GetField returns Nothing and Expression.Field throws.
        ''' </summary>
        Protected nombre1 As Double

        Protected nombre2 As Double

        Protected somme As Double

        
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False stops the lower levels from computing their own offsets; the value computed
            ' here is chained down instead.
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

        
        ''' <summary>
        ''' Tree-only constructor: the fields keep their default of 0 and no offset is set.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Int32)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        
        ''' <summary>
        ''' Builds a parameterless lambda that reads this instance's nombre1 field, then hands it to
        ''' the base class's RewriteExpressionTree and returns the result.
        ''' </summary>
        Friend Function __Expr0GetTree() As Expression
            ' New ParameterExpression(-1){} is an empty array, so the lambda takes no arguments.
            Dim expr as Expression(Of Func(Of Double)) = Expression.Lambda(Of Func(Of Double))(Expression.Field(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetField("nombre1", BindingFlags.Instance Or BindingFlags.NonPublic)), New ParameterExpression(-1){})
            Return MyBase.RewriteExpressionTree(expr)
        End Function

        
        <DebuggerHidden()> _
        Public Function __Expr0Get() As Double
            Return Me.nombre1
        End Function

        ''' <summary>
        ''' Reloads all three fields from the variables before reading, so the value stays current
        ''' even when this context is cached across calls.
        ''' </summary>
        Public Function ValueType___Expr0Get() As Double
            Me.GetValueTypeValues
            Return Me.__Expr0Get
        End Function

        
        <DebuggerHidden()> _
        Public Sub __Expr0Set(ByVal value As Double)
            Me.nombre1 = value
        End Sub

        ''' <summary>
        ''' Loading first means the write-back below pushes current values of nombre2 and somme, not
        ''' stale field copies. Then the new value is assigned and all three are written back.
        ''' </summary>
        Public Sub ValueType___Expr0Set(ByVal value As Double)
            Me.GetValueTypeValues()
            Me.__Expr0Set(value)
            ' Without this call the new value would stay only in the field, because a Double field
            ' holds a copy of the variable's value.
            Me.SetValueTypeValues()
        End Sub

        
        ''' <summary>
        ''' Tree for id 1, the same shape as the nombre1 tree but reading nombre2.
        ''' </summary>
        Friend Function __Expr1GetTree() As Expression
            Dim expr as Expression(Of Func(Of Double)) = Expression.Lambda(Of Func(Of Double))(Expression.Field(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetField("nombre2", BindingFlags.Instance Or BindingFlags.NonPublic)), New ParameterExpression(-1){})
            Return MyBase.RewriteExpressionTree(expr)
        End Function

        
        <DebuggerHidden()> _
        Public Function __Expr1Get() As Double
            Return Me.nombre2
        End Function

        Public Function ValueType___Expr1Get() As Double
            Me.GetValueTypeValues
            Return Me.__Expr1Get
        End Function

        
        <DebuggerHidden()> _
        Public Sub __Expr1Set(ByVal value As Double)
            Me.nombre2 = value
        End Sub

        ''' <summary>
        ''' Same load, assign and write-back order as ValueType___Expr0Set, here for nombre2.
        ''' </summary>
        Public Sub ValueType___Expr1Set(ByVal value As Double)
            Me.GetValueTypeValues()
            Me.__Expr1Set(value)
            Me.SetValueTypeValues()
        End Sub

        
        ''' <summary>
        ''' Tree for id 4, the same shape as the nombre1 tree but reading somme.
        ''' </summary>
        Friend Function __Expr4GetTree() As Expression
            Dim expr as Expression(Of Func(Of Double)) = Expression.Lambda(Of Func(Of Double))(Expression.Field(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetField("somme", BindingFlags.Instance Or BindingFlags.NonPublic)), New ParameterExpression(-1){})
            Return MyBase.RewriteExpressionTree(expr)
        End Function

        
        <DebuggerHidden()> _
        Public Function __Expr4Get() As Double
            Return Me.somme
        End Function

        Public Function ValueType___Expr4Get() As Double
            Me.GetValueTypeValues
            Return Me.__Expr4Get
        End Function

        
        <DebuggerHidden()> _
        Public Sub __Expr4Set(ByVal value As Double)
            Me.somme = value
        End Sub

        ''' <summary>
        ''' Same load, assign and write-back order as the other setters, here for somme.
        ''' </summary>
        Public Sub ValueType___Expr4Set(ByVal value As Double)
            Me.GetValueTypeValues()
            Me.__Expr4Set(value)
            Me.SetValueTypeValues()
        End Sub

        
        ''' <summary>
        ''' Reads the variables at 0, 1 and 2 plus locationsOffset, in the order Validate checked
        ''' their names, then lets the lower levels load theirs.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            ' Under VB conversion rules a Nothing value converts to 0 here; a value of another
            ' type makes CType throw.
            Me.nombre1 = CType(MyBase.GetVariableValue((0 + Me.locationsOffset)),Double)
            Me.nombre2 = CType(MyBase.GetVariableValue((1 + Me.locationsOffset)),Double)
            Me.somme = CType(MyBase.GetVariableValue((2 + Me.locationsOffset)),Double)
            MyBase.GetValueTypeValues
        End Sub

        
        ''' <summary>
        ''' Writes all three fields back, not only the changed one, at the same indexes
        ''' GetValueTypeValues read.
        ''' </summary>
        Protected Overrides Sub SetValueTypeValues()
            MyBase.SetVariableValue((0 + Me.locationsOffset), Me.nombre1)
            MyBase.SetVariableValue((1 + Me.locationsOffset), Me.nombre2)
            MyBase.SetVariableValue((2 + Me.locationsOffset), Me.somme)
            MyBase.SetValueTypeValues
        End Sub

        
        ''' <summary>
        ''' Checks that three location references are named nombre1, nombre2 and somme, in that
        ''' order, and all of type Double. With validateLocationCount True the offset is taken from
        ''' the end of the list, so 5 references give offset 2 and indexes 2, 3 and 4 are checked.
        ''' It then chains to the lower levels with count checking off.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), _
                                                  ByVal validateLocationCount As Boolean, _
                                                  ByVal offset As Int32) As Boolean
            ' This runs before any indexing, so a list shorter than three returns False instead of
            ' throwing.
            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                Return False
            End If
            If (validateLocationCount) Then
                ' In this case the caller's offset argument is replaced. Only a call with
                ' validateLocationCount False uses the offset as given.
                offset = (locationReferences.Count - 3)
            End If
            ' Stored before the name checks, so the Shared field holds 3 even when a check below
            ' fails.
            Main_Expressions_TypedDataContext2.expectedLocationsCount = 3
            ' Check variable: nombre1
            If ((locationReferences(offset + 0).Name <> "nombre1") OrElse (locationReferences(offset + 0).Type IsNot GetType(Double))) Then
                Return False
            End If
            ' Check variable: nombre2
            If ((locationReferences(offset + 1).Name <> "nombre2") OrElse (locationReferences(offset + 1).Type IsNot GetType(Double))) Then
                Return False
            End If
            ' Check variable: somme
            If ((locationReferences(offset + 2).Name <> "somme") OrElse (locationReferences(offset + 2).Type IsNot GetType(Double))) Then
                Return False
            End If
            ' The lower levels declare no variables, so they only record their expected count of 0
            ' and report success.
            Return Main_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
        End Function
    End Class

    
    ''' <summary>
    ''' Read-only top level with the same field layout and validation as the read-write chain. It
    ''' has no setters and no SetValueTypeValues override, so nothing is ever written back to the
    ''' variables.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never), _
     BrowsableAttribute(False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions_TypedDataContext1_ForReadOnly

        ''' <summary>
        ''' Kept apart from the read-write chain's offset, though both are computed the same way
        ''' from their own expected count.
        ''' </summary>
        Private locationsOffset As Int32

        Private Shared expectedLocationsCount As Int32

        ''' <summary>
        ''' Working copies loaded by GetValueTypeValues. The GetField strings in the tree builders
        ''' must match these names.
        ''' </summary>
        Protected nombre1 As Double

        Protected nombre2 As Double

        Protected somme As Double

        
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

        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Int32)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        
        ''' <summary>
        ''' Tree for id 2: a lambda with no arguments that returns this instance's nombre1 field.
        ''' </summary>
        Friend Function __Expr2GetTree() As Expression
            Dim expr as Expression(Of Func(Of Double)) = Expression.Lambda(Of Func(Of Double))(Expression.Field(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("nombre1", BindingFlags.Instance Or BindingFlags.NonPublic)), New ParameterExpression(-1){})
            Return MyBase.RewriteExpressionTree(expr)
        End Function

        
        <DebuggerHidden()> _
        Public Function __Expr2Get() As Double
            Return Me.nombre1
        End Function

        ''' <summary>
        ''' Reloads the fields first, so a cached read-only context returns the current nombre1.
        ''' </summary>
        Public Function ValueType___Expr2Get() As Double
            Me.GetValueTypeValues
            Return Me.__Expr2Get
        End Function

        
        ''' <summary>
        ''' Tree for id 3, the same shape as the id 2 tree but reading nombre2.
        ''' </summary>
        Friend Function __Expr3GetTree() As Expression
            Dim expr as Expression(Of Func(Of Double)) = Expression.Lambda(Of Func(Of Double))(Expression.Field(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("nombre2", BindingFlags.Instance Or BindingFlags.NonPublic)), New ParameterExpression(-1){})
            Return MyBase.RewriteExpressionTree(expr)
        End Function

        
        <DebuggerHidden()> _
        Public Function __Expr3Get() As Double
            Return Me.nombre2
        End Function

        Public Function ValueType___Expr3Get() As Double
            Me.GetValueTypeValues
            Return Me.__Expr3Get
        End Function

        
        ''' <summary>
        ''' Tree for id 5, matching __Expr5Get. It calls String.Concat(String, String) on the
        ''' constant "Addition : " and somme.ToString(), then converts the result to Object so the
        ''' lambda type matches the Object type required in CanExecuteExpression.
        ''' </summary>
        Friend Function __Expr5GetTree() As Expression
            Dim expr as Expression(Of Func(Of Object)) = Expression.Lambda(Of Func(Of Object))(Expression.Convert(Expression.Call(Nothing, GetType(System.String).GetMethod("Concat", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic, Nothing, New System.Type() {GetType(System.String), GetType(System.String)}, Nothing), New System.Linq.Expressions.Expression() {Expression.Constant("Addition : ", GetType(System.String)), Expression.Call(Expression.Field(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("somme", BindingFlags.Instance Or BindingFlags.NonPublic)), GetType(System.Double).GetMethod("ToString", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing), New System.Linq.Expressions.Expression(-1) {})}), GetType(System.Object)), New ParameterExpression(-1){})
            Return MyBase.RewriteExpressionTree(expr)
        End Function

        
        <DebuggerHidden()> _
        Public Function __Expr5Get() As Object
            ' Double.ToString with no arguments uses the current culture, so 1234.5 may appear as
            ' "1234,5" where the decimal separator is a comma.
            Return ("Addition : " & Me.somme.ToString)
        End Function

        ''' <summary>
        ''' Loads all three fields even though only somme is used.
        ''' </summary>
        Public Function ValueType___Expr5Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr5Get
        End Function

        
        ''' <summary>
        ''' Same reads and indexes as the read-write level. With no write-back counterpart, changes
        ''' to these fields never reach the variables.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.nombre1 = CType(MyBase.GetVariableValue((0 + Me.locationsOffset)),Double)
            Me.nombre2 = CType(MyBase.GetVariableValue((1 + Me.locationsOffset)),Double)
            Me.somme = CType(MyBase.GetVariableValue((2 + Me.locationsOffset)),Double)
            MyBase.GetValueTypeValues
        End Sub

        
        ''' <summary>
        ''' Same checks as the read-write Validate, but it records 3 in this class's own Shared
        ''' count. The read-only constructors compute the right offset only after this method has
        ''' run.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), _
                                                  ByVal validateLocationCount As Boolean, _
                                                  ByVal offset As Int32) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                Return False
            End If
            If (validateLocationCount) Then
                offset = (locationReferences.Count - 3)
            End If
            Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 3
            ' Check variable: nombre1
            If ((locationReferences(offset + 0).Name <> "nombre1") OrElse (locationReferences(offset + 0).Type IsNot GetType(Double))) Then
                Return False
            End If
            ' Check variable: nombre2
            If ((locationReferences(offset + 1).Name <> "nombre2") OrElse (locationReferences(offset + 1).Type IsNot GetType(Double))) Then
                Return False
            End If
            ' Check variable: somme
            If ((locationReferences(offset + 2).Name <> "somme") OrElse (locationReferences(offset + 2).Type IsNot GetType(Double))) Then
                Return False
            End If
            ' Chains down the read-only levels, which only record 0 and report success.
            Return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class
End Class
End Namespace
