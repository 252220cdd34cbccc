Option Strict On
Imports System.Activities

Namespace Namespace_sd0b0xfwg9
''' <summary>
''' Implements ICompiledExpressionRoot for the VB expressions of the Main workflow.
''' CanExecuteExpression maps an expression's text, type and reference flag to an id from 0 to 30.
''' The two InvokeExpression overloads and GetExpressionTreeForExpression then dispatch on that id.
''' All four must agree on which context class and which member each id uses.
''' </summary>
Public Class Main_Expressions
Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    ''' <summary>
    ''' The root is set once in the constructor and never reassigned afterwards. It is passed to
    ''' every cache lookup and to every GetLocation call in the cached InvokeExpression overload.
    ''' Because it never changes, all contexts this instance places in a cache are looked up under
    ''' the same root.
    ''' </summary>
    Private rootActivity As System.Activities.Activity
    
    ''' <summary>
    ''' This field is declared as Object because the code here never inspects it; it only passes it
    ''' along. It stays Nothing until the first call to the ActivityContext overload of
    ''' InvokeExpression, and from then on it is handed unchanged to each
    ''' GetCompiledDataContextCacheHelper call. The Location overload and
    ''' GetExpressionTreeForExpression never read it, so it may still be Nothing while they run.
    ''' </summary>
    Private dataContextActivities As Object
    
    ''' <summary>
    ''' This flag is passed unchanged to every lookup below, so the activity list and the cache are
    ''' always fetched for the same setting.
    ''' </summary>
    Private forImplementation As Boolean = true
    
    ''' <summary>
    ''' The root is the only state this object receives from outside. Every other method takes its
    ''' variables, locations or references from the arguments of each call. That is why one instance
    ''' can answer many separate evaluations that all belong to this root.
    ''' </summary>
    Public Sub New(ByVal rootActivity As System.Activities.Activity)
        MyBase.New
        ' A missing root is rejected at once. Every later cache lookup and data-context lookup
        ' passes this root on.
        If (rootActivity Is Nothing) Then
            ' The name passed to the exception matches the constructor's parameter. The
            ' exception's ParamName therefore points the caller at the argument that was missing.
            Throw New System.ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub
    
    ''' <summary>
    ''' The Browsable and EditorBrowsable attributes on this member and on the other interface
    ''' members keep them out of property grids and code completion. They have no effect on how the
    ''' runtime reaches them through the interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        ' This answer names the language of the texts that CanExecuteExpression compares. Those
        ' texts are written in VB syntax, using VbCrLf, CInt, doubled quotes and '+' for joining
        ' text.
        Return "VB"
    End Function
    
    ''' <summary>
    ''' This is the cached path. For each id it picks one context class and one cache slot, and it
    ''' builds the context only when that slot is empty. Ids 0 to 3, 7, 11, 15, 17, 21, 24 and 27
    ''' return a location that wraps a getter and a setter. Every other id from 0 to 30 returns the
    ''' evaluated value as Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' The data-context activities are looked up once, on the first call, and kept for the life
        ' of this instance. Every cache lookup below reuses them.
        If (Me.dataContextActivities Is Nothing) Then
            ' The stored result was worked out from rootActivity and forImplementation, and
            ' neither field changes after construction. Reusing it on every later call therefore
            ' never mixes two roots or two settings.
            Me.dataContextActivities = Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        ' The branches are tested in id order, and each one ends in Return, so at most one branch
        ' runs per call. There is no range check at the start; an unknown id simply fails every
        ' test and reaches the final Return.
        If (expressionId = 0) Then
            ' The cache has seven slots, one for each context class this method builds: 0
            ' TypedDataContext2, 1 TypedDataContext2_ForReadOnly, 2 TypedDataContext3_ForReadOnly,
            ' 3 TypedDataContext3, 4 TypedDataContext4_ForReadOnly, 5
            ' TypedDataContext5_ForReadOnly and 6 TypedDataContext6_ForReadOnly. A slot must
            ' always hold the same class, because the CType after the lookup fails on any other.
            ' Using another class here needs a new slot and the count of 7 raised in every lookup.
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            ' The slot is filled lazily. The first call in a given cache array that needs this
            ' class builds the context. Later calls for ids 0, 1, 2, 3, 11, 15, 17, 21, 24 and 27
            ' find the context already there and skip construction, so they keep the offset that
            ' first call worked out.
            If (compiledDataContexts(0) Is Nothing) Then
                ' Passing True makes the constructor set the offset to the location count minus
                ' the count of 7 that TypedDataContext2.Validate recorded. For example, a list of
                ' 9 locations gives offset 2, and dataTableFrance is then read at index 3.
                compiledDataContexts(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContexts(0), Main_Expressions_TypedDataContext2)
            ' A reference expression returns a location rather than a value, so the workflow can
            ' assign through the setter. The getter and setter passed here must name the same
            ' variable, or a read after a write would see a different one.
            Return compiledDataContext.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr0Get, AddressOf compiledDataContext.ValueType___Expr0Set, expressionId, Me.rootActivity, activityContext)
        End If
        ' Id 1 uses the same cached context as id 0. Only the getter and setter pair differ: they
        ' address dataTableBenelux, at index 0 from the offset.
        If (expressionId = 1) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(0) Is Nothing) Then
                compiledDataContexts(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContexts(0), Main_Expressions_TypedDataContext2)
            ' The getter refreshes cumulCAFrance and then reads dataTableBenelux. The setter
            ' refreshes the field, assigns the table and then writes cumulCAFrance back, in the
            ' same order as for id 0.
            Return compiledDataContext.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr1Get, AddressOf compiledDataContext.ValueType___Expr1Set, expressionId, Me.rootActivity, activityContext)
        End If
        ' Id 2 addresses dataTableFranceBenelux, at index 4 from the offset. It is read and
        ' written through the same cached context in slot 0.
        If (expressionId = 2) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(0) Is Nothing) Then
                compiledDataContexts(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContexts(0), Main_Expressions_TypedDataContext2)
            Return compiledDataContext.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr2Get, AddressOf compiledDataContext.ValueType___Expr2Set, expressionId, Me.rootActivity, activityContext)
        End If
        ' Id 3 addresses dataTableItalieEspagne, at index 6. It is the last of the seven base
        ' variables, so with exactly seven locations it is the final entry of the list.
        If (expressionId = 3) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(0) Is Nothing) Then
                compiledDataContexts(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContexts(0), Main_Expressions_TypedDataContext2)
            Return compiledDataContext.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr3Get, AddressOf compiledDataContext.ValueType___Expr3Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 4) Then
            ' Here the helper is called on the read-only class, but it forwards the same five
            ' arguments to the same library call. The array that comes back is therefore the one
            ' ids 0 to 3 used; only the slot index differs.
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Value expressions return the evaluated result directly. Ids 4, 8, 9, 10, 12, 13, 16,
            ' 18, 19, 22, 23, 25, 26, 28 and 30 all share cache slot 1, so they reuse one context
            ' and rely on its refresh of cumulCAFrance.
            Return compiledDataContext.ValueType___Expr4Get
        End If
        If (expressionId = 5) Then
            ' Id 5 reads secteur, so it needs the eight-variable layout and uses
            ' TypedDataContext3_ForReadOnly in slot 2. Its offset is the location count minus 8,
            ' one less than a seven-variable context would get from the same list.
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(2) Is Nothing) Then
                compiledDataContexts(2) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext3_ForReadOnly = CType(compiledDataContexts(2), Main_Expressions_TypedDataContext3_ForReadOnly)
            ' The message is built afresh on each call from the secteur row as it is now. No part
            ' of the text is kept in the cached context between calls.
            Return compiledDataContext.ValueType___Expr5Get
        End If
        ' Id 6 shares slot 2 with id 5, so both read secteur and cumulCAFrance through one cached
        ' context with one offset.
        If (expressionId = 6) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(2) Is Nothing) Then
                compiledDataContexts(2) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext3_ForReadOnly = CType(compiledDataContexts(2), Main_Expressions_TypedDataContext3_ForReadOnly)
            ' The sum is returned boxed and is not stored anywhere. Within this root,
            ' cumulCAFrance is written only through the setter of the id 7 location.
            Return compiledDataContext.ValueType___Expr6Get
        End If
        If (expressionId = 7) Then
            ' The running total is the only assignable expression validated against the
            ' eight-variable layout. It therefore gets its own writable class, TypedDataContext3,
            ' in slot 3 rather than the read-only class in slot 2.
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(3) Is Nothing) Then
                compiledDataContexts(3) = New Main_Expressions_TypedDataContext3(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext3 = CType(compiledDataContexts(3), Main_Expressions_TypedDataContext3)
            ' This is the Integer location for cumulCAFrance. Its getter and setter go through the
            ' field copy and the write-back of TypedDataContext2, not straight to the variable.
            Return compiledDataContext.GetLocation(Of Integer)(AddressOf compiledDataContext.ValueType___Expr7Get, AddressOf compiledDataContext.ValueType___Expr7Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 8) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Id 8 returns the running-total message. The read-only GetValueTypeValues copies
            ' index 2 into the field before __Expr8Get formats it.
            Return compiledDataContext.ValueType___Expr8Get
        End If
        If (expressionId = 9) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Id 9 returns the Integer 1, boxed. Even so, the context is fetched from the cache
            ' and refreshed first, so index 2 still has to hold an Integer.
            Return compiledDataContext.ValueType___Expr9Get
        End If
        If (expressionId = 10) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Id 10 returns the Integer 250, boxed, by the same path as id 9.
            Return compiledDataContext.ValueType___Expr10Get
        End If
        If (expressionId = 11) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(0) Is Nothing) Then
                compiledDataContexts(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContexts(0), Main_Expressions_TypedDataContext2)
            ' Id 11 addresses dataTableFrance_V2, at index 3 from the offset. Index 2, which lies
            ' between it and dataTableFrance, belongs to cumulCAFrance.
            Return compiledDataContext.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr11Get, AddressOf compiledDataContext.ValueType___Expr11Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 12) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Id 12 reads dataTableFrance by value through the read-only class in slot 1, with the
            ' same method shape as id 4.
            Return compiledDataContext.ValueType___Expr12Get
        End If
        If (expressionId = 13) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Id 13 reads dataTableFrance_V2 by value. It is the read-only counterpart of the
            ' location that id 11 returns.
            Return compiledDataContext.ValueType___Expr13Get
        End If
        If (expressionId = 14) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(4) Is Nothing) Then
                compiledDataContexts(4) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext4_ForReadOnly = CType(compiledDataContexts(4), Main_Expressions_TypedDataContext4_ForReadOnly)
            ' Id 14 uses TypedDataContext4_ForReadOnly in slot 4. It has the same eight-variable
            ' layout as the class in slot 2, but it is a separate class, so it gets its own slot
            ' and its own cached instance.
            Return compiledDataContext.ValueType___Expr14Get
        End If
        If (expressionId = 15) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(0) Is Nothing) Then
                compiledDataContexts(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContexts(0), Main_Expressions_TypedDataContext2)
            ' Id 15 reaches dataTableFranceBenelux at index 4 through its own __Expr15 getter and
            ' setter. They have the same shape as the pair used for id 2.
            Return compiledDataContext.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr15Get, AddressOf compiledDataContext.ValueType___Expr15Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 16) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Id 16 reads dataTableFrance by value through the shared read-only context in slot 1.
            Return compiledDataContext.ValueType___Expr16Get
        End If
        If (expressionId = 17) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(0) Is Nothing) Then
                compiledDataContexts(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContexts(0), Main_Expressions_TypedDataContext2)
            ' Id 17 also addresses dataTableFranceBenelux, at index 4, through its own getter and
            ' setter.
            Return compiledDataContext.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr17Get, AddressOf compiledDataContext.ValueType___Expr17Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 18) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Id 18 reads dataTableBenelux by value, at index 0 from the offset.
            Return compiledDataContext.ValueType___Expr18Get
        End If
        If (expressionId = 19) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Id 19 reads dataTableFranceBenelux by value, at index 4.
            Return compiledDataContext.ValueType___Expr19Get
        End If
        If (expressionId = 20) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(5) Is Nothing) Then
                compiledDataContexts(5) = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext5_ForReadOnly = CType(compiledDataContexts(5), Main_Expressions_TypedDataContext5_ForReadOnly)
            ' Id 20 uses slot 5 for TypedDataContext5_ForReadOnly, whose message names the
            ' combined France and Benelux table.
            Return compiledDataContext.ValueType___Expr20Get
        End If
        If (expressionId = 21) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(0) Is Nothing) Then
                compiledDataContexts(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContexts(0), Main_Expressions_TypedDataContext2)
            ' This location is typed String rather than DataTable because contenuCSV, at index 5,
            ' is the only String variable in the layout. Its setter delegate accepts only a
            ' String.
            Return compiledDataContext.GetLocation(Of String)(AddressOf compiledDataContext.ValueType___Expr21Get, AddressOf compiledDataContext.ValueType___Expr21Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 22) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Id 22 reads dataTableFranceBenelux by value, the same variable that id 19 reads.
            Return compiledDataContext.ValueType___Expr22Get
        End If
        If (expressionId = 23) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Id 23 returns the CSV heading followed by the current contenuCSV.
            Return compiledDataContext.ValueType___Expr23Get
        End If
        If (expressionId = 24) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(0) Is Nothing) Then
                compiledDataContexts(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContexts(0), Main_Expressions_TypedDataContext2)
            ' Id 24 returns a String location over contenuCSV at index 5, of the same kind as id
            ' 21.
            Return compiledDataContext.GetLocation(Of String)(AddressOf compiledDataContext.ValueType___Expr24Get, AddressOf compiledDataContext.ValueType___Expr24Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 25) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Id 25 returns the Italy and Spain heading followed by the current contenuCSV.
            Return compiledDataContext.ValueType___Expr25Get
        End If
        If (expressionId = 26) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Id 26 returns contenuCSV itself, with no heading added.
            Return compiledDataContext.ValueType___Expr26Get
        End If
        If (expressionId = 27) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(0) Is Nothing) Then
                compiledDataContexts(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContexts(0), Main_Expressions_TypedDataContext2)
            ' Id 27 is a writable location for dataTableItalieEspagne at index 6, the same
            ' variable that id 3 addresses.
            Return compiledDataContext.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr27Get, AddressOf compiledDataContext.ValueType___Expr27Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 28) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Id 28 reads dataTableItalieEspagne by value.
            Return compiledDataContext.ValueType___Expr28Get
        End If
        If (expressionId = 29) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(6) Is Nothing) Then
                compiledDataContexts(6) = New Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext6_ForReadOnly = CType(compiledDataContexts(6), Main_Expressions_TypedDataContext6_ForReadOnly)
            ' Id 29 uses slot 6, the last of the seven, for TypedDataContext6_ForReadOnly. That
            ' class's message reads CA by column position.
            Return compiledDataContext.ValueType___Expr29Get
        End If
        If (expressionId = 30) Then
            Dim compiledDataContexts() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim compiledDataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            ' Id 30 returns a fixed message. The cached context is still fetched and refreshed
            ' first, as for every value id.
            Return compiledDataContext.ValueType___Expr30Get
        End If
        ' Ids outside 0 to 30 fall through to Nothing rather than throwing. The same holds in the
        ' second overload and in GetExpressionTreeForExpression.
        Return Nothing
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' This overload receives resolved locations and builds a new context on every call, with
        ' no cache. The True flag still works out the offset from the location count and from the
        ' shared expected count that Validate set.
        If (expressionId = 0) Then
            ' Here the list holds Location objects rather than LocationReference entries. The
            ' offset is still the list count minus 7, so this list must end with the seven
            ' variables in the same order that Validate checked on the references.
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2(locations, True)
            ' The two-argument GetLocation takes only the delegates. This overload has no id-bound
            ' activity context or cache to pass on.
            Return compiledDataContext.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr0Get, AddressOf compiledDataContext.ValueType___Expr0Set)
        End If
        If (expressionId = 1) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2(locations, True)
            Return compiledDataContext.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr1Get, AddressOf compiledDataContext.ValueType___Expr1Set)
        End If
        If (expressionId = 2) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2(locations, True)
            Return compiledDataContext.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr2Get, AddressOf compiledDataContext.ValueType___Expr2Set)
        End If
        If (expressionId = 3) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2(locations, True)
            Return compiledDataContext.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr3Get, AddressOf compiledDataContext.ValueType___Expr3Set)
        End If
        If (expressionId = 4) Then
            ' A new read-only context is built even for a plain read. Because nothing is cached,
            ' GetValueTypeValues reads cumulCAFrance from index 2 afresh on every call.
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr4Get
        End If
        If (expressionId = 5) Then
            ' The eight-variable classes work out the offset as the count minus 8. For this
            ' overload, secteur must therefore be the last entry, straight after the seven base
            ' variables.
            Dim compiledDataContext As New Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr5Get
        End If
        If (expressionId = 6) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr6Get
        End If
        If (expressionId = 7) Then
            ' The returned location's setter puts the new total into the field and then writes it
            ' to index 2 through SetValueTypeValues. The context stays alive only through the
            ' delegates that the location holds.
            Dim compiledDataContext As New Main_Expressions_TypedDataContext3(locations, True)
            Return compiledDataContext.GetLocation(Of Integer)(AddressOf compiledDataContext.ValueType___Expr7Get, AddressOf compiledDataContext.ValueType___Expr7Set)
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
        If (expressionId = 11) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2(locations, True)
            Return compiledDataContext.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr11Get, AddressOf compiledDataContext.ValueType___Expr11Set)
        End If
        If (expressionId = 12) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr12Get
        End If
        If (expressionId = 13) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr13Get
        End If
        If (expressionId = 14) Then
            ' Id 14 builds its eight-variable read-only context here without a cache, so secteur
            ' is read at the list count minus 1.
            Dim compiledDataContext As New Main_Expressions_TypedDataContext4_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr14Get
        End If
        If (expressionId = 15) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2(locations, True)
            Return compiledDataContext.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr15Get, AddressOf compiledDataContext.ValueType___Expr15Set)
        End If
        If (expressionId = 16) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr16Get
        End If
        If (expressionId = 17) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2(locations, True)
            Return compiledDataContext.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr17Get, AddressOf compiledDataContext.ValueType___Expr17Set)
        End If
        If (expressionId = 18) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr18Get
        End If
        If (expressionId = 19) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr19Get
        End If
        If (expressionId = 20) Then
            ' Id 20 follows the same eight-variable pattern as id 14, with its own class.
            Dim compiledDataContext As New Main_Expressions_TypedDataContext5_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr20Get
        End If
        If (expressionId = 21) Then
            ' The String location for contenuCSV is built over a fresh context. Its setter writes
            ' index 5 and then writes cumulCAFrance back at index 2.
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2(locations, True)
            Return compiledDataContext.GetLocation(Of String)(AddressOf compiledDataContext.ValueType___Expr21Get, AddressOf compiledDataContext.ValueType___Expr21Set)
        End If
        If (expressionId = 22) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr22Get
        End If
        If (expressionId = 23) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr23Get
        End If
        If (expressionId = 24) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2(locations, True)
            Return compiledDataContext.GetLocation(Of String)(AddressOf compiledDataContext.ValueType___Expr24Get, AddressOf compiledDataContext.ValueType___Expr24Set)
        End If
        If (expressionId = 25) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr25Get
        End If
        If (expressionId = 26) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr26Get
        End If
        If (expressionId = 27) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2(locations, True)
            Return compiledDataContext.GetLocation(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr27Get, AddressOf compiledDataContext.ValueType___Expr27Set)
        End If
        If (expressionId = 28) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr28Get
        End If
        If (expressionId = 29) Then
            ' Id 29 builds TypedDataContext6_ForReadOnly, whose message reads CA by position
            ' rather than by column name.
            Dim compiledDataContext As New Main_Expressions_TypedDataContext6_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr29Get
        End If
        If (expressionId = 30) Then
            Dim compiledDataContext As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return compiledDataContext.ValueType___Expr30Get
        End If
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Matching is exact. The type is compared with Is, so the requested Type must be that very
    ''' object; a request for Object with the text "dataTableFrance" matches no DataTable entry.
    ''' AndAlso short-circuits, so Validate, and its write of the shared expected count, runs only
    ''' after the flag, the type and the text have all matched.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(ByVal type As System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' Each check matches on the exact expression text, the expected type, the reference flag
        ' and the variable layout. The checks are tried top to bottom and the first match wins, so
        ' their order decides which id an expression gets when the same text, type and flag appear
        ' more than once. The text is compared character for character, including spaces and
        ' line-break names.
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(System.Data.DataTable)) _
                    AndAlso ((expressionText = "dataTableFrance") _
                    AndAlso (Main_Expressions_TypedDataContext2.Validate(locations, true, 0) = true)))) Then
            ' Id 0 makes dataTableFrance assignable. The Validate used here belongs to the
            ' writable TypedDataContext2, and it records 7 in that class's own count for later
            ' constructors.
            expressionId = 0
            Return true
        End If
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(System.Data.DataTable)) _
                    AndAlso ((expressionText = "dataTableBenelux") _
                    AndAlso (Main_Expressions_TypedDataContext2.Validate(locations, true, 0) = true)))) Then
            ' Id 1 covers assignments to dataTableBenelux.
            expressionId = 1
            Return true
        End If
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(System.Data.DataTable)) _
                    AndAlso ((expressionText = "dataTableFranceBenelux") _
                    AndAlso (Main_Expressions_TypedDataContext2.Validate(locations, true, 0) = true)))) Then
            ' Id 2 covers assignments to dataTableFranceBenelux.
            expressionId = 2
            Return true
        End If
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(System.Data.DataTable)) _
                    AndAlso ((expressionText = "dataTableItalieEspagne") _
                    AndAlso (Main_Expressions_TypedDataContext2.Validate(locations, true, 0) = true)))) Then
            ' Id 3 covers assignments to dataTableItalieEspagne.
            expressionId = 3
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Data.DataTable)) _
                    AndAlso ((expressionText = "dataTableFrance") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            ' A read of dataTableFrance with isReference False lands here. The same text as a
            ' reference was already taken by the id 0 check, which requires isReference True.
            expressionId = 4
            Return true
        End If
        ' The expression text is the workflow's source as written, with inner quotes doubled. It
        ' must match the workflow's string exactly, including "VbCRLf" against "VbCrLf" and the
        ' two spaces after "Secteur".
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Object)) _
                    AndAlso ((expressionText = """Data Table 'dataTableFrance' :"" + VbCRLf + ""- Secteur  : "" + secteur.Item(0).ToString + VbCrLf + ""- CA : "" + secteur.Item(""CA"").ToString") _
                    AndAlso (Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            ' Id 5 is validated against the eight-variable layout. A list of only seven entries
            ' fails the count check, no later entry has this text, and the call ends with -1.
            expressionId = 5
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Int32)) _
                    AndAlso ((expressionText = "cumulCAFrance + CInt(secteur(""CA""))") _
                    AndAlso (Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            ' The requested type here is Int32, while the message entries ask for Object. The same
            ' text requested as Object would not match this entry.
            expressionId = 6
            Return true
        End If
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(System.Int32)) _
                    AndAlso ((expressionText = "cumulCAFrance") _
                    AndAlso (Main_Expressions_TypedDataContext3.Validate(locations, true, 0) = true)))) Then
            ' Id 7 is the assignment target for the running total. It is validated with the
            ' eight-variable writable class, so the list must include secteur.
            expressionId = 7
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Object)) _
                    AndAlso ((expressionText = """Data Table 'dataTableFrance' :"" + VbCrLf + ""- Cumul du CA : "" + cumulCAFrance.ToString") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            ' Id 8 needs only the seven-variable layout, because its message reads cumulCAFrance
            ' but not secteur.
            expressionId = 8
            Return true
        End If
        ' The constant texts "1" and "250" are matched like any other text and still need the
        ' seven-variable layout to pass Validate.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Int32)) _
                    AndAlso ((expressionText = "1") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            ' Id 9 gives the constant 1 as Int32.
            expressionId = 9
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Int32)) _
                    AndAlso ((expressionText = "250") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            ' Id 10 gives the constant 250 as Int32.
            expressionId = 10
            Return true
        End If
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(System.Data.DataTable)) _
                    AndAlso ((expressionText = "dataTableFrance_V2") _
                    AndAlso (Main_Expressions_TypedDataContext2.Validate(locations, true, 0) = true)))) Then
            ' Id 11 covers assignments to dataTableFrance_V2.
            expressionId = 11
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Data.DataTable)) _
                    AndAlso ((expressionText = "dataTableFrance") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            expressionId = 12
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Data.DataTable)) _
                    AndAlso ((expressionText = "dataTableFrance_V2") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            ' Id 13 reads dataTableFrance_V2 by value.
            expressionId = 13
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Object)) _
                    AndAlso ((expressionText = """Data Table 'dataTableFrance_V2' :"" + VbCRLf + ""- Secteur  : "" + secteur.Item(0).ToString + VbCrLf + ""- CA : "" + secteur.Item(""CA"").ToString") _
                    AndAlso (Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            ' Id 14 reads secteur, so it is validated through TypedDataContext4_ForReadOnly with
            ' eight variables.
            expressionId = 14
            Return true
        End If
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(System.Data.DataTable)) _
                    AndAlso ((expressionText = "dataTableFranceBenelux") _
                    AndAlso (Main_Expressions_TypedDataContext2.Validate(locations, true, 0) = true)))) Then
            expressionId = 15
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Data.DataTable)) _
                    AndAlso ((expressionText = "dataTableFrance") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            expressionId = 16
            Return true
        End If
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(System.Data.DataTable)) _
                    AndAlso ((expressionText = "dataTableFranceBenelux") _
                    AndAlso (Main_Expressions_TypedDataContext2.Validate(locations, true, 0) = true)))) Then
            expressionId = 17
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Data.DataTable)) _
                    AndAlso ((expressionText = "dataTableBenelux") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            ' Id 18 reads dataTableBenelux by value.
            expressionId = 18
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Data.DataTable)) _
                    AndAlso ((expressionText = "dataTableFranceBenelux") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            ' Id 19 reads dataTableFranceBenelux by value.
            expressionId = 19
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Object)) _
                    AndAlso ((expressionText = """Data Table 'dataTableFranceBenelux' :"" + VbCRLf + ""- Secteur  : "" + secteur.Item(0).ToString + VbCrLf + ""- CA : "" + secteur.Item(""CA"").ToString") _
                    AndAlso (Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            ' Id 20 is validated through TypedDataContext5_ForReadOnly, which needs eight
            ' variables.
            expressionId = 20
            Return true
        End If
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(System.String)) _
                    AndAlso ((expressionText = "contenuCSV") _
                    AndAlso (Main_Expressions_TypedDataContext2.Validate(locations, true, 0) = true)))) Then
            ' Id 21 covers assignments to contenuCSV, the only String-typed variable in the
            ' layout.
            expressionId = 21
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Data.DataTable)) _
                    AndAlso ((expressionText = "dataTableFranceBenelux") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            expressionId = 22
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Object)) _
                    AndAlso ((expressionText = """Contenu CSV : "" + VbCrLf + contenuCSV") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            ' Id 23 is the CSV heading, requested as Object.
            expressionId = 23
            Return true
        End If
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(System.String)) _
                    AndAlso ((expressionText = "contenuCSV") _
                    AndAlso (Main_Expressions_TypedDataContext2.Validate(locations, true, 0) = true)))) Then
            expressionId = 24
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Object)) _
                    AndAlso ((expressionText = """Italie & Espagne : "" + VbCrLf + contenuCSV") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            ' Id 25 is the Italy and Spain heading, requested as Object.
            expressionId = 25
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.String)) _
                    AndAlso ((expressionText = "contenuCSV") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            ' Id 26 is the plain read of contenuCSV, requested as String.
            expressionId = 26
            Return true
        End If
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(System.Data.DataTable)) _
                    AndAlso ((expressionText = "dataTableItalieEspagne") _
                    AndAlso (Main_Expressions_TypedDataContext2.Validate(locations, true, 0) = true)))) Then
            expressionId = 27
            ' Id 27 covers assignments to dataTableItalieEspagne.
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Data.DataTable)) _
                    AndAlso ((expressionText = "dataTableItalieEspagne") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            expressionId = 28
            ' Id 28 reads dataTableItalieEspagne by value.
            Return true
        End If
        ' This entry reads CA as secteur.Item(1), not secteur.Item("CA"). A workflow expression
        ' written the name-based way would not match this text.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Object)) _
                    AndAlso ((expressionText = """Data Table 'dataTableItalieEspagne' :"" + VbCRLf + ""- Secteur  : "" + secteur.Item(0).ToString + VbCrLf + ""- CA : "" + secteur.Item(1).ToString") _
                    AndAlso (Main_Expressions_TypedDataContext6_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            ' Id 29 is validated through TypedDataContext6_ForReadOnly, which needs eight
            ' variables.
            expressionId = 29
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(System.Object)) _
                    AndAlso ((expressionText = """Fin de traitement""") _
                    AndAlso (Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) = true)))) Then
            ' Id 30 is the closing message, requested as Object.
            expressionId = 30
            Return true
        End If
        ' When nothing matches, the method returns False and sets expressionId to -1, which is
        ' outside the 0 to 30 range the other methods recognise.
        expressionId = -1
        Return false
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        ' This always returns an empty list, whatever the id.
        Return New System.Collections.Generic.List(Of String)
    End Function
    
    ''' <summary>
    ''' Each branch builds a fresh context from the references alone, with no cache and no activity
    ''' context, and returns the tree that its __Expr GetTree method builds. The class named for an
    ''' id here must also be the one whose Validate approved that id in CanExecuteExpression.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' Contexts here are built with the location-reference constructor, which never calls
        ' SetLocationsOffset, so every locationsOffset copy stays at 0. The id-to-class mapping
        ' must match the two InvokeExpression overloads.
        If (expressionId = 0) Then
            ' The reference form and the value form of dataTableFrance (ids 0 and 4) give trees
            ' over the same property name, but the trees come from two different classes.
            Return (New Main_Expressions_TypedDataContext2(locationReferences)).__Expr0GetTree
        End If
        If (expressionId = 1) Then
            Return (New Main_Expressions_TypedDataContext2(locationReferences)).__Expr1GetTree
        End If
        If (expressionId = 2) Then
            Return (New Main_Expressions_TypedDataContext2(locationReferences)).__Expr2GetTree
        End If
        If (expressionId = 3) Then
            Return (New Main_Expressions_TypedDataContext2(locationReferences)).__Expr3GetTree
        End If
        If (expressionId = 4) Then
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr4GetTree
        End If
        If (expressionId = 5) Then
            Return (New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr5GetTree
        End If
        If (expressionId = 6) Then
            Return (New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr6GetTree
        End If
        If (expressionId = 7) Then
            ' Id 7's tree comes from the writable class, as it does in both InvokeExpression
            ' overloads.
            Return (New Main_Expressions_TypedDataContext3(locationReferences)).__Expr7GetTree
        End If
        If (expressionId = 8) Then
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr8GetTree
        End If
        If (expressionId = 9) Then
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr9GetTree
        End If
        If (expressionId = 10) Then
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr10GetTree
        End If
        If (expressionId = 11) Then
            Return (New Main_Expressions_TypedDataContext2(locationReferences)).__Expr11GetTree
        End If
        If (expressionId = 12) Then
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr12GetTree
        End If
        If (expressionId = 13) Then
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr13GetTree
        End If
        If (expressionId = 14) Then
            Return (New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences)).__Expr14GetTree
        End If
        If (expressionId = 15) Then
            Return (New Main_Expressions_TypedDataContext2(locationReferences)).__Expr15GetTree
        End If
        If (expressionId = 16) Then
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr16GetTree
        End If
        If (expressionId = 17) Then
            Return (New Main_Expressions_TypedDataContext2(locationReferences)).__Expr17GetTree
        End If
        If (expressionId = 18) Then
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr18GetTree
        End If
        If (expressionId = 19) Then
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr19GetTree
        End If
        If (expressionId = 20) Then
            Return (New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences)).__Expr20GetTree
        End If
        If (expressionId = 21) Then
            Return (New Main_Expressions_TypedDataContext2(locationReferences)).__Expr21GetTree
        End If
        If (expressionId = 22) Then
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr22GetTree
        End If
        If (expressionId = 23) Then
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr23GetTree
        End If
        If (expressionId = 24) Then
            Return (New Main_Expressions_TypedDataContext2(locationReferences)).__Expr24GetTree
        End If
        If (expressionId = 25) Then
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr25GetTree
        End If
        If (expressionId = 26) Then
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr26GetTree
        End If
        If (expressionId = 27) Then
            Return (New Main_Expressions_TypedDataContext2(locationReferences)).__Expr27GetTree
        End If
        If (expressionId = 28) Then
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr28GetTree
        End If
        If (expressionId = 29) Then
            Return (New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences)).__Expr29GetTree
        End If
        If (expressionId = 30) Then
            Return (New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr30GetTree
        End If
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Level 0 of the writable chain, which declares no workflow variables. It holds the
    ''' data-context and cache helpers, the bottom of the SetLocationsOffset chain, and a Validate
    ''' that records a count of 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' This copy receives the offset at the bottom of every chained SetLocationsOffset call.
        ''' This level declares no properties that read it.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' This count is Shared across all instances and is set to 0 by Validate. The
        ''' offset-computing constructors subtract it from the location count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' The constructor passes the references and the activity context to CompiledDataContext,
        ''' and it sets the offset only when asked. The one derived class passes False, so at this
        ''' level the value arrives through the chain from the most derived class.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the Location-list form, reached through the derived classes from the uncached
        ''' InvokeExpression overload.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Only the root classes have this helper. Main calls it through TypedDataContext0
        ''' whichever context it later builds.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            ' The helper returns the library's result unchanged, and Main keeps it in
            ' dataContextActivities.
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' Each level repeats this helper with Shadows, so Main can call it on whichever class it
        ''' is about to build. Every copy forwards the same arguments to the same cache.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' This is the bottom of the chain. Each derived version assigns its own copy and then
        ''' calls MyBase down to here, so after one call from the most derived class every level
        ''' holds the same value.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' The offset argument is accepted so that every level shares one signature, but this level
        ''' checks no names and does not use it.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true) _
                        AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            ' The count is written just before returning True, and it is 0 whatever list was
            ' passed.
            Main_Expressions_TypedDataContext0.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Level 0 of the read-only chain. It mirrors TypedDataContext0 member for member but has its
    ''' own Shared count, so the two chains never overwrite each other's expected counts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' This is a separate Shared field from the one in TypedDataContext0, and this class's
        ''' Validate sets it to 0.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' The read-only chain's derived class also passes False here, so this level's offset
        ''' arrives through the chain from the most derived class.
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
        
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' This is the bottom of the read-only offset chain, and it stores the same value that the
        ''' derived levels store.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' The offset is accepted here only to keep the shared signature, and this level checks no
        ''' names.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true) _
                        AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Level 1 of the writable chain, which, like level 0, declares no variables. It adds a private
    ''' offset copy, its own count, and shadowing helpers that forward to level 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions_TypedDataContext0
        
        ''' <summary>
        ''' Each level keeps a private copy of the offset. Its value comes only from
        ''' SetLocationsOffset, which the most derived class calls once.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' This count is set to 0 by this level's Validate, which TypedDataContext2.Validate
        ''' reaches with False.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False stops the base from setting its own offset, so only the most derived class
            ' works it out, with its own expected count.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' The Location form passes False to the base for the same reason as the reference form:
        ''' only the most derived class works out the offset.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' This form takes no flag, so no offset is set at this level.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Shadows hides level 0's helper under the same name. The body is identical, so calling it
        ''' through either class gives the same array.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' The value is passed on so every base level reads its slots with the same offset.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' With validateLocationCount False, as TypedDataContext2 passes it, the count test is
        ''' skipped and the call ends at level 0 with the offset unchanged.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true) _
                        AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            ' This is written on each pass through this level, whatever list was passed.
            Main_Expressions_TypedDataContext1.expectedLocationsCount = 0
            Return Main_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Level 1 of the read-only chain. It mirrors TypedDataContext1 and forwards to the read-only
    ''' level 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions_TypedDataContext0_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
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
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' The value is stored here and then passed down, so the read-only level 0 ends with
            ' the same offset.
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' TypedDataContext2_ForReadOnly.Validate reaches this with False, so only the forwarding
        ''' to level 0 remains.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true) _
                        AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 0
            Return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' The writable context for the seven base variables, and the base of every eight-variable
    ''' writable class. Tables and the CSV text are reached through properties that read and write
    ''' the location at a fixed index from the offset. The Integer running total is instead copied
    ''' into a field by GetValueTypeValues and written back by SetValueTypeValues.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1
        
        ''' <summary>
        ''' This level's own copy of the offset, which every property here reads. It is set by the
        ''' chained SetLocationsOffset: with the count minus 7 when this class is built directly, or
        ''' with the count minus 8 when an eight-variable class is built.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' This count is set to 7 by Validate and read by both offset-computing constructors. Being
        ''' Shared, it is one value for every instance of this class.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' The field is Protected so that TypedDataContext3 can read and assign it in id 7's getter
        ''' and setter. It is a plain copy: changing it changes nothing in the workflow until
        ''' SetValueTypeValues runs.
        ''' </summary>
        Protected cumulCAFrance As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' The variables this context needs sit at the end of the location list, so the
                ' offset is the location count minus the seven this class expects. With 10
                ' locations the offset is 3: dataTableBenelux is read at index 3, cumulCAFrance at
                ' index 5 and dataTableItalieEspagne at index 9. With exactly 7 the offset is 0
                ' and the indexes are the slot numbers used by the properties below.
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' The Location-list form uses the same offset rule as the reference form. It is used by
        ''' the uncached InvokeExpression overload.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' The reference-only form used for expression trees never calls SetLocationsOffset, so
        ''' every index below is read from 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Each read goes back to the location and is never copied into a field. Unlike
        ''' cumulCAFrance, tables need no refresh and no write-back.
        ''' </summary>
        Protected Property dataTableBenelux As System.Data.DataTable
            Get
                ' CType throws InvalidCastException if the slot holds a value of another type, and
                ' returns Nothing for an empty variable. Validate checks the declared type at this
                ' index, which keeps the two in agreement.
                Return CType(Me.GetVariableValue((0 + Me.locationsOffset)),System.Data.DataTable)
            End Get
            Set
                ' Assigning the property writes the new table straight into the location at the
                ' same index the getter reads.
                Me.SetVariableValue((0 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' This reads index 1 from the offset. With offset 3 it reads location 4.
        ''' </summary>
        Protected Property dataTableFrance As System.Data.DataTable
            Get
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)),System.Data.DataTable)
            End Get
            Set
                Me.SetVariableValue((1 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' The index is 3, not 2, because index 2 belongs to cumulCAFrance. That variable has no
        ''' property and is handled through the field.
        ''' </summary>
        Protected Property dataTableFrance_V2 As System.Data.DataTable
            Get
                Return CType(Me.GetVariableValue((3 + Me.locationsOffset)),System.Data.DataTable)
            End Get
            Set
                Me.SetVariableValue((3 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' This reads and writes index 4 from the offset.
        ''' </summary>
        Protected Property dataTableFranceBenelux As System.Data.DataTable
            Get
                Return CType(Me.GetVariableValue((4 + Me.locationsOffset)),System.Data.DataTable)
            End Get
            Set
                Me.SetVariableValue((4 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' contenuCSV is slot 5. It is the only String in the layout and is read and written whole
        ''' on each access.
        ''' </summary>
        Protected Property contenuCSV As String
            Get
                Return CType(Me.GetVariableValue((5 + Me.locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((5 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' This reads and writes index 6, the last of the seven base variables.
        ''' </summary>
        Protected Property dataTableItalieEspagne As System.Data.DataTable
            Get
                Return CType(Me.GetVariableValue((6 + Me.locationsOffset)),System.Data.DataTable)
            End Get
            Set
                Me.SetVariableValue((6 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' This shadowing helper lets Main name this class when it fetches the cache for slot 0.
        ''' The array it returns is the same whichever class is used.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Every level of the hierarchy keeps its own private locationsOffset, and its properties
        ''' read only that copy. The value is therefore handed down to each base in turn. The method
        ''' shadows rather than overrides, so a call made through a base-typed reference runs only
        ''' the base version and leaves the derived copy at 0.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Storing the value here first means this class's properties and field refresh use it
            ' before any base level is updated.
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            ' This is the tree form of id 0. It reads the same property as __Expr0Get, so both
            ' must change together.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = (Function() dataTableFrance)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        ''' <summary>
        ''' DebuggerHidden stops the debugger from halting or stepping inside this one-line
        ''' accessor.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr0Get() As System.Data.DataTable
            Return Me.dataTableFrance
        End Function
        
        ''' <summary>
        ''' Every value getter in this class runs the same refresh first, even one that reads only a
        ''' table. The field is therefore current whenever any expression here reads it.
        ''' </summary>
        Public Function ValueType___Expr0Get() As System.Data.DataTable
            Me.GetValueTypeValues
            Return Me.__Expr0Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr0Set(ByVal value As System.Data.DataTable)
            ' The assignment goes through the property, so the table is written to index 1 at
            ' once. The write-back that follows in ValueType___Expr0Set concerns only
            ' cumulCAFrance.
            Me.dataTableFrance = value
        End Sub
        
        ''' <summary>
        ''' The steps run in this order: read, assign, write back. Only a table changes here, yet
        ''' the write-back also stores cumulCAFrance. The field therefore has to be refreshed first,
        ''' or an older total held by a cached context would overwrite the variable.
        ''' </summary>
        Public Sub ValueType___Expr0Set(ByVal value As System.Data.DataTable)
            Me.GetValueTypeValues
            Me.__Expr0Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Id 1's tree reads dataTableBenelux and must stay paired with __Expr1Get.
        ''' </summary>
        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = (Function() dataTableBenelux)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr1Get() As System.Data.DataTable
            Return Me.dataTableBenelux
        End Function
        
        Public Function ValueType___Expr1Get() As System.Data.DataTable
            Me.GetValueTypeValues
            Return Me.__Expr1Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr1Set(ByVal value As System.Data.DataTable)
            Me.dataTableBenelux = value
        End Sub
        
        ''' <summary>
        ''' This setter keeps the same order as id 0: refresh, assign dataTableBenelux, then write
        ''' cumulCAFrance back.
        ''' </summary>
        Public Sub ValueType___Expr1Set(ByVal value As System.Data.DataTable)
            Me.GetValueTypeValues
            Me.__Expr1Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Id 2's tree reads dataTableFranceBenelux at index 4.
        ''' </summary>
        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = (Function() dataTableFranceBenelux)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr2Get() As System.Data.DataTable
            Return Me.dataTableFranceBenelux
        End Function
        
        Public Function ValueType___Expr2Get() As System.Data.DataTable
            Me.GetValueTypeValues
            Return Me.__Expr2Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr2Set(ByVal value As System.Data.DataTable)
            Me.dataTableFranceBenelux = value
        End Sub
        
        ''' <summary>
        ''' This setter writes dataTableFranceBenelux in the same refresh, assign and write-back
        ''' order.
        ''' </summary>
        Public Sub ValueType___Expr2Set(ByVal value As System.Data.DataTable)
            Me.GetValueTypeValues
            Me.__Expr2Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Id 3's tree reads dataTableItalieEspagne at index 6.
        ''' </summary>
        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = (Function() dataTableItalieEspagne)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr3Get() As System.Data.DataTable
            Return Me.dataTableItalieEspagne
        End Function
        
        Public Function ValueType___Expr3Get() As System.Data.DataTable
            Me.GetValueTypeValues
            Return Me.__Expr3Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr3Set(ByVal value As System.Data.DataTable)
            Me.dataTableItalieEspagne = value
        End Sub
        
        ''' <summary>
        ''' This setter writes dataTableItalieEspagne in the same order as the other table setters.
        ''' </summary>
        Public Sub ValueType___Expr3Set(ByVal value As System.Data.DataTable)
            Me.GetValueTypeValues
            Me.__Expr3Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Id 11's tree reads dataTableFrance_V2 at index 3.
        ''' </summary>
        Friend Function __Expr11GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = (Function() dataTableFrance_V2)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr11Get() As System.Data.DataTable
            Return Me.dataTableFrance_V2
        End Function
        
        Public Function ValueType___Expr11Get() As System.Data.DataTable
            Me.GetValueTypeValues
            Return Me.__Expr11Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr11Set(ByVal value As System.Data.DataTable)
            Me.dataTableFrance_V2 = value
        End Sub
        
        ''' <summary>
        ''' This setter writes dataTableFrance_V2, then stores the refreshed total unchanged.
        ''' </summary>
        Public Sub ValueType___Expr11Set(ByVal value As System.Data.DataTable)
            Me.GetValueTypeValues
            Me.__Expr11Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Id 15's tree reads dataTableFranceBenelux, the same property as id 2's tree.
        ''' </summary>
        Friend Function __Expr15GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = (Function() dataTableFranceBenelux)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr15Get() As System.Data.DataTable
            Return Me.dataTableFranceBenelux
        End Function
        
        Public Function ValueType___Expr15Get() As System.Data.DataTable
            Me.GetValueTypeValues
            Return Me.__Expr15Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr15Set(ByVal value As System.Data.DataTable)
            Me.dataTableFranceBenelux = value
        End Sub
        
        ''' <summary>
        ''' This setter writes dataTableFranceBenelux with the same three steps as id 2.
        ''' </summary>
        Public Sub ValueType___Expr15Set(ByVal value As System.Data.DataTable)
            Me.GetValueTypeValues
            Me.__Expr15Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Id 17's tree also reads dataTableFranceBenelux.
        ''' </summary>
        Friend Function __Expr17GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = (Function() dataTableFranceBenelux)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr17Get() As System.Data.DataTable
            Return Me.dataTableFranceBenelux
        End Function
        
        Public Function ValueType___Expr17Get() As System.Data.DataTable
            Me.GetValueTypeValues
            Return Me.__Expr17Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr17Set(ByVal value As System.Data.DataTable)
            Me.dataTableFranceBenelux = value
        End Sub
        
        ''' <summary>
        ''' This setter writes dataTableFranceBenelux, followed by the write-back of the refreshed
        ''' total.
        ''' </summary>
        Public Sub ValueType___Expr17Set(ByVal value As System.Data.DataTable)
            Me.GetValueTypeValues
            Me.__Expr17Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Id 21's tree reads contenuCSV at index 5 and is typed String, not DataTable.
        ''' </summary>
        Friend Function __Expr21GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = (Function() contenuCSV)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr21Get() As String
            Return Me.contenuCSV
        End Function
        
        Public Function ValueType___Expr21Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr21Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr21Set(ByVal value As String)
            Me.contenuCSV = value
        End Sub
        
        ''' <summary>
        ''' The CSV text is written through the property at index 5. The write-back that follows
        ''' stores cumulCAFrance, not the text.
        ''' </summary>
        Public Sub ValueType___Expr21Set(ByVal value As String)
            Me.GetValueTypeValues
            Me.__Expr21Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Id 24's tree reads contenuCSV, the same property as id 21's tree.
        ''' </summary>
        Friend Function __Expr24GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = (Function() contenuCSV)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr24Get() As String
            Return Me.contenuCSV
        End Function
        
        Public Function ValueType___Expr24Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr24Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr24Set(ByVal value As String)
            Me.contenuCSV = value
        End Sub
        
        ''' <summary>
        ''' This setter writes contenuCSV with the same refresh, assign and write-back order.
        ''' </summary>
        Public Sub ValueType___Expr24Set(ByVal value As String)
            Me.GetValueTypeValues
            Me.__Expr24Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Id 27's tree reads dataTableItalieEspagne, the same property as id 3's tree.
        ''' </summary>
        Friend Function __Expr27GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = (Function() dataTableItalieEspagne)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr27Get() As System.Data.DataTable
            Return Me.dataTableItalieEspagne
        End Function
        
        Public Function ValueType___Expr27Get() As System.Data.DataTable
            Me.GetValueTypeValues
            Return Me.__Expr27Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr27Set(ByVal value As System.Data.DataTable)
            Me.dataTableItalieEspagne = value
        End Sub
        
        ''' <summary>
        ''' This setter writes dataTableItalieEspagne and then stores the refreshed total.
        ''' </summary>
        Public Sub ValueType___Expr27Set(ByVal value As System.Data.DataTable)
            Me.GetValueTypeValues
            Me.__Expr27Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' cumulCAFrance is an Integer, so it is copied into a field rather than read through a
        ''' property like the tables. The copy must be refreshed before each evaluation because the
        ''' context sits in the cache and is reused. Without the refresh, a field left over from an
        ''' earlier call would be stale.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            ' A DirectCast-like CType of the slot to Integer. Validate has checked that slot 2 is
            ' declared as Int32, so the unboxing matches.
            Me.cumulCAFrance = CType(Me.GetVariableValue((2 + Me.locationsOffset)),Integer)
            ' After this level's field is loaded, the call continues to the base implementation.
            ' TypedDataContext1 and TypedDataContext0 do not override this method.
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' This writes the field back to slot 2. Without it, an assignment to cumulCAFrance would
        ''' change only the field and never reach the workflow variable.
        ''' </summary>
        Protected Overrides Sub SetValueTypeValues()
            ' The field is stored even when an expression changed only a table. Because the field
            ' was refreshed first, that store writes back the same total, so the variable keeps
            ' its value. If the slot does not hold an Integer, CType of a Nothing value gives 0.
            Me.SetVariableValue((2 + Me.locationsOffset), Me.cumulCAFrance)
            ' The call continues to the base implementation after index 2 is written.
            MyBase.SetValueTypeValues
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true) _
                        AndAlso (locationReferences.Count < 7)) Then
                ' A short list is rejected before any index is read. When the count is checked,
                ' the fixed indexes below never run past the end of the list.
                Return false
            End If
            ' Only the outermost call works out the offset. Nested calls from derived classes pass
            ' False and keep the offset they were given, so a derived class with 8 locations and
            ' this class check the same positions.
            If (validateLocationCount = true) Then
                ' For example, 9 references give offset 2. dataTableBenelux must then be at index
                ' 2 and dataTableItalieEspagne at index 8, the last entry.
                offset = (locationReferences.Count - 7)
            End If
            ' The constructors take the offset from this shared count. It stays 0 until Validate
            ' has run once for this class, so a context built before that gets an offset equal to
            ' the whole location count. Every slot it reads would then point past the last
            ' location. CanExecuteExpression calls Validate before any context of this class is
            ' built, which sets the count first.
            Main_Expressions_TypedDataContext2.expectedLocationsCount = 7
            ' Each name and type is checked at a fixed index from the offset. This layout is the
            ' one every property getter in this class relies on: 0 dataTableBenelux, 1
            ' dataTableFrance, 2 cumulCAFrance, 3 dataTableFrance_V2, 4 dataTableFranceBenelux, 5
            ' contenuCSV, 6 dataTableItalieEspagne. Renaming, retyping or reordering one of these
            ' workflow variables makes this return False, and the expression is then not matched.
            If ((locationReferences(offset).Name <> "dataTableBenelux")  _
                        OrElse (locationReferences(offset).Type IsNot GetType(System.Data.DataTable))) Then
                ' The first failing check returns False at once, and later names are not examined.
                Return false
            End If
            If ((locationReferences((offset + 1)).Name <> "dataTableFrance")  _
                        OrElse (locationReferences((offset + 1)).Type IsNot GetType(System.Data.DataTable))) Then
                Return false
            End If
            If ((locationReferences((offset + 3)).Name <> "dataTableFrance_V2")  _
                        OrElse (locationReferences((offset + 3)).Type IsNot GetType(System.Data.DataTable))) Then
                Return false
            End If
            If ((locationReferences((offset + 4)).Name <> "dataTableFranceBenelux")  _
                        OrElse (locationReferences((offset + 4)).Type IsNot GetType(System.Data.DataTable))) Then
                Return false
            End If
            If ((locationReferences((offset + 5)).Name <> "contenuCSV")  _
                        OrElse (locationReferences((offset + 5)).Type IsNot GetType(System.String))) Then
                Return false
            End If
            If ((locationReferences((offset + 6)).Name <> "dataTableItalieEspagne")  _
                        OrElse (locationReferences((offset + 6)).Type IsNot GetType(System.Data.DataTable))) Then
                Return false
            End If
            ' cumulCAFrance is checked last, after the six table and text entries, even though it
            ' sits between them at index 2.
            If ((locationReferences((offset + 2)).Name <> "cumulCAFrance")  _
                        OrElse (locationReferences((offset + 2)).Type IsNot GetType(System.Int32))) Then
                Return false
            End If
            ' The base levels declare no variables. This call only records their expected counts
            ' as 0 and returns True.
            Return Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' The read-only counterpart of TypedDataContext2, used for the value expressions that need
    ''' only the seven base variables. It has the same layout and the same Validate checks. Its
    ''' properties have no setters, and the running total is copied in but never copied back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions_TypedDataContext1_ForReadOnly
        
        ''' <summary>
        ''' The read-only chain's copy of the offset, which every property here reads.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' This is separate from the writable class's count. It is set to 7 by this class's own
        ''' Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' The field is refreshed from index 2 before each evaluation. Nothing in this class writes
        ''' it back to the workflow.
        ''' </summary>
        Protected cumulCAFrance As Integer
        
        ''' <summary>
        ''' With True, the offset becomes the count minus 7, the same as in the writable class, so
        ''' both classes read one list at the same indexes.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' The Location-list form builds the throwaway contexts of the uncached InvokeExpression
        ''' overload.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Because this property has no setter, dataTableBenelux cannot be assigned through this
        ''' class. Assignable ids use TypedDataContext2 instead.
        ''' </summary>
        Protected ReadOnly Property dataTableBenelux As System.Data.DataTable
            Get
                Return CType(Me.GetVariableValue((0 + Me.locationsOffset)),System.Data.DataTable)
            End Get
        End Property
        
        ''' <summary>
        ''' This reads index 1 from the offset, the same index the writable dataTableFrance uses.
        ''' </summary>
        Protected ReadOnly Property dataTableFrance As System.Data.DataTable
            Get
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)),System.Data.DataTable)
            End Get
        End Property
        
        ''' <summary>
        ''' This reads index 3, skipping index 2 as the writable class does.
        ''' </summary>
        Protected ReadOnly Property dataTableFrance_V2 As System.Data.DataTable
            Get
                Return CType(Me.GetVariableValue((3 + Me.locationsOffset)),System.Data.DataTable)
            End Get
        End Property
        
        ''' <summary>
        ''' This reads index 4 from the offset.
        ''' </summary>
        Protected ReadOnly Property dataTableFranceBenelux As System.Data.DataTable
            Get
                Return CType(Me.GetVariableValue((4 + Me.locationsOffset)),System.Data.DataTable)
            End Get
        End Property
        
        ''' <summary>
        ''' This reads the CSV text at index 5. CType of Nothing gives Nothing, so an unset variable
        ''' reads as Nothing.
        ''' </summary>
        Protected ReadOnly Property contenuCSV As String
            Get
                Return CType(Me.GetVariableValue((5 + Me.locationsOffset)),String)
            End Get
        End Property
        
        ''' <summary>
        ''' This reads index 6, the last base variable.
        ''' </summary>
        Protected ReadOnly Property dataTableItalieEspagne As System.Data.DataTable
            Get
                Return CType(Me.GetVariableValue((6 + Me.locationsOffset)),System.Data.DataTable)
            End Get
        End Property
        
        ''' <summary>
        ''' Main calls this shadowing helper when it fetches the cache for slots 1, 2, 4, 5 and 6
        ''' through the read-only classes, and it returns the same array.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' This sets the read-only copy and passes the value on down the read-only chain.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Id 4's tree reads dataTableFrance and must stay paired with __Expr4Get.
        ''' </summary>
        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = (Function() dataTableFrance)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr4Get() As System.Data.DataTable
            Return Me.dataTableFrance
        End Function
        
        ''' <summary>
        ''' The refresh loads cumulCAFrance even for a plain table read.
        ''' </summary>
        Public Function ValueType___Expr4Get() As System.Data.DataTable
            Me.GetValueTypeValues
            Return Me.__Expr4Get
        End Function
        
        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            ' This is the tree form of __Expr8Get. It builds the text with String.Concat rather
            ' than '+', but must give the same text; edits go to both.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = (Function() CType(String.Concat("Data Table 'dataTableFrance' :"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- Cumul du CA : ", Me.cumulCAFrance.ToString),System.Object))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr8Get() As System.Object
            ' Example: with cumulCAFrance at 1200 the message is "Data Table 'dataTableFrance' :",
            ' CRLF, "- Cumul du CA : 1200". A negative total prints with a leading minus. The
            ' value comes from the field that ValueType___Expr8Get refreshes just before this
            ' call.
            Return CType(("Data Table 'dataTableFrance' :"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- Cumul du CA : " + Me.cumulCAFrance.ToString),Object)
        End Function
        
        ''' <summary>
        ''' Refreshing before formatting means the message shows the total as of this call, not as
        ''' of when the context was cached.
        ''' </summary>
        Public Function ValueType___Expr8Get() As System.Object
            Me.GetValueTypeValues
            Return Me.__Expr8Get
        End Function
        
        Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression
            ' This is the tree form of the constant 1. It has to stay equal to __Expr9Get.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Int32)) = (Function() 1)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr9Get() As System.Int32
            Return 1
        End Function
        
        ''' <summary>
        ''' Even a constant goes through GetValueTypeValues, which reads slot 2. The location list
        ''' must therefore hold the full seven-variable layout, and CanExecuteExpression checks for
        ''' it before this id is handed out.
        ''' </summary>
        Public Function ValueType___Expr9Get() As System.Int32
            Me.GetValueTypeValues
            Return Me.__Expr9Get
        End Function
        
        Friend Function __Expr10GetTree() As System.Linq.Expressions.Expression
            ' This is the tree form of the constant 250. It has to stay equal to __Expr10Get.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Int32)) = (Function() 250)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr10Get() As System.Int32
            Return 250
        End Function
        
        ''' <summary>
        ''' This uses the same path as id 9: refresh index 2, then return the constant.
        ''' </summary>
        Public Function ValueType___Expr10Get() As System.Int32
            Me.GetValueTypeValues
            Return Me.__Expr10Get
        End Function
        
        ''' <summary>
        ''' Id 12's tree uses the same lambda as id 4's tree.
        ''' </summary>
        Friend Function __Expr12GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = (Function() dataTableFrance)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr12Get() As System.Data.DataTable
            Return Me.dataTableFrance
        End Function
        
        ''' <summary>
        ''' This refreshes and then reads dataTableFrance, as id 4 does.
        ''' </summary>
        Public Function ValueType___Expr12Get() As System.Data.DataTable
            Me.GetValueTypeValues
            Return Me.__Expr12Get
        End Function
        
        ''' <summary>
        ''' Id 13's tree reads dataTableFrance_V2 at index 3.
        ''' </summary>
        Friend Function __Expr13GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = (Function() dataTableFrance_V2)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr13Get() As System.Data.DataTable
            Return Me.dataTableFrance_V2
        End Function
        
        Public Function ValueType___Expr13Get() As System.Data.DataTable
            Me.GetValueTypeValues
            Return Me.__Expr13Get
        End Function
        
        ''' <summary>
        ''' Id 16's tree also reads dataTableFrance.
        ''' </summary>
        Friend Function __Expr16GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = (Function() dataTableFrance)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr16Get() As System.Data.DataTable
            Return Me.dataTableFrance
        End Function
        
        Public Function ValueType___Expr16Get() As System.Data.DataTable
            Me.GetValueTypeValues
            Return Me.__Expr16Get
        End Function
        
        ''' <summary>
        ''' Id 18's tree reads dataTableBenelux at index 0.
        ''' </summary>
        Friend Function __Expr18GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = (Function() dataTableBenelux)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr18Get() As System.Data.DataTable
            Return Me.dataTableBenelux
        End Function
        
        Public Function ValueType___Expr18Get() As System.Data.DataTable
            Me.GetValueTypeValues
            Return Me.__Expr18Get
        End Function
        
        ''' <summary>
        ''' Id 19's tree reads dataTableFranceBenelux at index 4.
        ''' </summary>
        Friend Function __Expr19GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = (Function() dataTableFranceBenelux)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr19Get() As System.Data.DataTable
            Return Me.dataTableFranceBenelux
        End Function
        
        Public Function ValueType___Expr19Get() As System.Data.DataTable
            Me.GetValueTypeValues
            Return Me.__Expr19Get
        End Function
        
        ''' <summary>
        ''' Id 22's tree also reads dataTableFranceBenelux.
        ''' </summary>
        Friend Function __Expr22GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = (Function() dataTableFranceBenelux)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr22Get() As System.Data.DataTable
            Return Me.dataTableFranceBenelux
        End Function
        
        Public Function ValueType___Expr22Get() As System.Data.DataTable
            Me.GetValueTypeValues
            Return Me.__Expr22Get
        End Function
        
        Friend Function __Expr23GetTree() As System.Linq.Expressions.Expression
            ' This is the tree form of __Expr23Get. It uses String.Concat, which also treats a
            ' Nothing contenuCSV as empty.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = (Function() CType(String.Concat("Contenu CSV : "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10), Me.contenuCSV),System.Object))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr23Get() As System.Object
            ' A contenuCSV of Nothing joins as empty text, leaving only "Contenu CSV : " and CRLF.
            ' String.Concat in the tree form treats Nothing the same way.
            Return CType(("Contenu CSV : "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10) + Me.contenuCSV),Object)
        End Function
        
        ''' <summary>
        ''' This refreshes before building the CSV heading, so the text comes from contenuCSV as it
        ''' is now.
        ''' </summary>
        Public Function ValueType___Expr23Get() As System.Object
            Me.GetValueTypeValues
            Return Me.__Expr23Get
        End Function
        
        ''' <summary>
        ''' This tree joins the heading, CRLF and contenuCSV with String.Concat, while the plain
        ''' method uses '+'. Both give the same text.
        ''' </summary>
        Friend Function __Expr25GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = (Function() CType(String.Concat("Italie & Espagne : "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10), Me.contenuCSV),System.Object))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr25Get() As System.Object
            ' As with the CSV heading above, a contenuCSV of Nothing gives only "Italie & Espagne
            ' : " followed by CRLF.
            Return CType(("Italie & Espagne : "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10) + Me.contenuCSV),Object)
        End Function
        
        ''' <summary>
        ''' This refreshes, then builds the Italy and Spain heading.
        ''' </summary>
        Public Function ValueType___Expr25Get() As System.Object
            Me.GetValueTypeValues
            Return Me.__Expr25Get
        End Function
        
        ''' <summary>
        ''' Id 26's tree reads contenuCSV and is typed String.
        ''' </summary>
        Friend Function __Expr26GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = (Function() contenuCSV)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr26Get() As String
            Return Me.contenuCSV
        End Function
        
        Public Function ValueType___Expr26Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr26Get
        End Function
        
        ''' <summary>
        ''' Id 28's tree reads dataTableItalieEspagne at index 6.
        ''' </summary>
        Friend Function __Expr28GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = (Function() dataTableItalieEspagne)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr28Get() As System.Data.DataTable
            Return Me.dataTableItalieEspagne
        End Function
        
        Public Function ValueType___Expr28Get() As System.Data.DataTable
            Me.GetValueTypeValues
            Return Me.__Expr28Get
        End Function
        
        ''' <summary>
        ''' This tree is a constant cast to Object and has to stay equal to __Expr30Get.
        ''' </summary>
        Friend Function __Expr30GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = (Function() CType("Fin de traitement",System.Object))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr30Get() As System.Object
            Return CType("Fin de traitement",Object)
        End Function
        
        ''' <summary>
        ''' Even this fixed message runs the refresh of index 2 first.
        ''' </summary>
        Public Function ValueType___Expr30Get() As System.Object
            Me.GetValueTypeValues
            Return Me.__Expr30Get
        End Function
        
        ''' <summary>
        ''' Read-only contexts refresh cumulCAFrance but never write it back. Nothing in this class
        ''' calls SetValueTypeValues, and its properties have no setters, so an expression evaluated
        ''' here cannot change a workflow variable.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            ' This loads the running total into the field that __Expr8Get and __Expr6Get read.
            Me.cumulCAFrance = CType(Me.GetVariableValue((2 + Me.locationsOffset)),Integer)
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' The checks are the same as in TypedDataContext2.Validate, but the count of 7 is recorded
        ''' in this class's own Shared field. The read-only constructors depend only on this call.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true) _
                        AndAlso (locationReferences.Count < 7)) Then
                Return false
            End If
            If (validateLocationCount = true) Then
                ' For example, 7 references give offset 0 and 10 give offset 3.
                offset = (locationReferences.Count - 7)
            End If
            Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 7
            If ((locationReferences(offset).Name <> "dataTableBenelux")  _
                        OrElse (locationReferences(offset).Type IsNot GetType(System.Data.DataTable))) Then
                Return false
            End If
            If ((locationReferences((offset + 1)).Name <> "dataTableFrance")  _
                        OrElse (locationReferences((offset + 1)).Type IsNot GetType(System.Data.DataTable))) Then
                Return false
            End If
            If ((locationReferences((offset + 3)).Name <> "dataTableFrance_V2")  _
                        OrElse (locationReferences((offset + 3)).Type IsNot GetType(System.Data.DataTable))) Then
                Return false
            End If
            If ((locationReferences((offset + 4)).Name <> "dataTableFranceBenelux")  _
                        OrElse (locationReferences((offset + 4)).Type IsNot GetType(System.Data.DataTable))) Then
                Return false
            End If
            If ((locationReferences((offset + 5)).Name <> "contenuCSV")  _
                        OrElse (locationReferences((offset + 5)).Type IsNot GetType(System.String))) Then
                Return false
            End If
            If ((locationReferences((offset + 6)).Name <> "dataTableItalieEspagne")  _
                        OrElse (locationReferences((offset + 6)).Type IsNot GetType(System.Data.DataTable))) Then
                Return false
            End If
            If ((locationReferences((offset + 2)).Name <> "cumulCAFrance")  _
                        OrElse (locationReferences((offset + 2)).Type IsNot GetType(System.Int32))) Then
                Return false
            End If
            ' The call ends in the read-only chain's level 1, which records 0 and returns True.
            Return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' The writable eight-variable context: the seven base variables plus secteur at index 7. Main
    ''' uses it for id 7, which exposes the running total as an assignable Integer location. It
    ''' reaches cumulCAFrance through the field, and through the refresh and write-back inherited
    ''' from TypedDataContext2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext3
        Inherits Main_Expressions_TypedDataContext2
        
        ''' <summary>
        ''' This copy holds the count minus 8, and the same value is passed to every base level.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' This count is set to 8 by this class's Validate and read by its offset-computing
        ''' constructors.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' This class expects eight locations, one more than its base. So its offset is the
                ' count minus 8, and it passes False to the base constructor so the base does not
                ' work out its own offset from its count of 7. With 8 locations every level gets
                ' offset 0, so cumulCAFrance is at index 2 and secteur at index 7. Had the base
                ' used the count minus 7, it would get offset 1 and read cumulCAFrance at index 3,
                ' one slot off.
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext3.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' The Location form follows the same count-minus-8 rule, so for the uncached overload the
        ''' list must end with secteur.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext3.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' The reference-only form for id 7's tree sets no offset.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' This reads slot 7 with this class's own offset. SetLocationsOffset passes the same value
        ''' to the base, so secteur and the seven base variables come from one block.
        ''' </summary>
        Protected Property secteur As System.Data.DataRow
            Get
                Return CType(Me.GetVariableValue((7 + Me.locationsOffset)),System.Data.DataRow)
            End Get
            Set
                ' The row is written straight to index 7, with no write-back step.
                Me.SetVariableValue((7 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' This shadowing helper is the one Main names when it fetches the array for slot 3.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' This sets this level's copy and then hands the same value to TypedDataContext2. The
        ''' base's properties and its field refresh therefore also use the count minus 8.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Id 7's tree reads the Protected field, not a location property.
        ''' </summary>
        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Int32)) = (Function() cumulCAFrance)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr7Get() As System.Int32
            ' The field is only current after a refresh, which ValueType___Expr7Get performs
            ' before calling this.
            Return Me.cumulCAFrance
        End Function
        
        Public Function ValueType___Expr7Get() As System.Int32
            ' MyBase and Me reach the same GetValueTypeValues here, since this class does not
            ' override it. Slot 2 is refreshed before the total is returned.
            MyBase.GetValueTypeValues
            Return Me.__Expr7Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr7Set(ByVal value As System.Int32)
            ' This assigns the field only. The workflow variable changes when ValueType___Expr7Set
            ' then calls SetValueTypeValues.
            Me.cumulCAFrance = value
        End Sub
        
        ''' <summary>
        ''' This is the only setter for the running total. MyBase reaches the slot-2 read and write
        ''' pair of TypedDataContext2, since this class adds no value-type field of its own.
        ''' Dropping the final write-back would leave the assignment in the field only.
        ''' </summary>
        Public Sub ValueType___Expr7Set(ByVal value As System.Int32)
            MyBase.GetValueTypeValues
            Me.__Expr7Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' The check runs on the eight-variable layout, so a list without secteur at the end fails
        ''' before the base checks run.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true) _
                        AndAlso (locationReferences.Count < 8)) Then
                Return false
            End If
            If (validateLocationCount = true) Then
                ' For example, 12 references give offset 4. secteur must then be at index 11 and
                ' cumulCAFrance at index 6.
                offset = (locationReferences.Count - 8)
            End If
            Main_Expressions_TypedDataContext3.expectedLocationsCount = 8
            ' secteur must be the eighth variable, straight after the seven the base checks. The
            ' base is then validated with this same offset, so both checks cover one contiguous
            ' block at the end of the list.
            If ((locationReferences((offset + 7)).Name <> "secteur")  _
                        OrElse (locationReferences((offset + 7)).Type IsNot GetType(System.Data.DataRow))) Then
                Return false
            End If
            ' Passing False keeps the base from recomputing the offset with its own count of 7,
            ' which would shift every base index by one.
            Return Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' The read-only eight-variable context for ids 5 and 6. Their messages and sum read the
    ''' current secteur row along with the base variables.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext3_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly
        
        ''' <summary>
        ''' This copy holds the count minus 8 and passes it to TypedDataContext2_ForReadOnly.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' This count is set to 8 by this class's Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' With 8 locations the offset is 0. With 9 it is 1, and secteur is then read at index 8,
        ''' the last entry.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property secteur As System.Data.DataRow
            Get
                ' This reads index 7 from the offset. The row has no setter in this class.
                Return CType(Me.GetVariableValue((7 + Me.locationsOffset)),System.Data.DataRow)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            ' secteur(0) reads the first column by position and secteur("CA") reads by column
            ' name. A row without a CA column throws ArgumentException, and a DBNull cell prints
            ' as empty text. If secteur is Nothing, a NullReferenceException is thrown.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = (Function() CType(String.Concat("Data Table 'dataTableFrance' :"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- Secteur  : ", Me.secteur(0).ToString, Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- CA : ", Me.secteur("CA").ToString),System.Object))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr5Get() As System.Object
            ' In VB '+' binds tighter than '&', so this expression groups differently from how it
            ' reads. Every operand is a String or a Char, though, so the result is the same
            ' left-to-right text as the tree form. For example, a row whose first column holds
            ' "Retail" and whose CA column holds 1500 gives "Data Table 'dataTableFrance' :",
            ' CRLF, "- Secteur  : Retail", CRLF, "- CA : 1500". Note the two spaces after
            ' "Secteur".
            Return CType(("Data Table 'dataTableFrance' :"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- Secteur  : " + Me.secteur(0).ToString + Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- CA : " + Me.secteur("CA").ToString),Object)
        End Function
        
        Public Function ValueType___Expr5Get() As System.Object
            ' This refreshes cumulCAFrance even though the message reads only secteur. The refresh
            ' still needs slot 2 to hold an Integer, which Validate ensures.
            MyBase.GetValueTypeValues
            Return Me.__Expr5Get
        End Function
        
        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            ' This is the tree form of __Expr6Get. InvokeExpression evaluates the method, while
            ' GetExpressionTreeForExpression hands out this tree, so any edit must go to both.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Int32)) = (Function() (cumulCAFrance + CType(secteur("CA"),Integer)))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr6Get() As System.Int32
            ' CType converts the CA cell to Integer from a string or another number type. A DBNull
            ' cell or non-numeric text throws InvalidCastException. A fractional value is rounded
            ' half to even, so 2.5 becomes 2 and 3.5 becomes 4.
            Return (Me.cumulCAFrance + CType(Me.secteur("CA"),Integer))
        End Function
        
        ''' <summary>
        ''' The refresh loads cumulCAFrance before __Expr6Get adds the CA cell to it, so the sum
        ''' starts from the total as it stands now.
        ''' </summary>
        Public Function ValueType___Expr6Get() As System.Int32
            MyBase.GetValueTypeValues
            Return Me.__Expr6Get
        End Function
        
        ''' <summary>
        ''' This gives the same secteur check as the writable eight-variable Validate, but it ends
        ''' in the read-only base.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true) _
                        AndAlso (locationReferences.Count < 8)) Then
                Return false
            End If
            If (validateLocationCount = true) Then
                offset = (locationReferences.Count - 8)
            End If
            ' The count of 8 is recorded before secteur is checked, so it is set even when the
            ' check then fails.
            Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount = 8
            If ((locationReferences((offset + 7)).Name <> "secteur")  _
                        OrElse (locationReferences((offset + 7)).Type IsNot GetType(System.Data.DataRow))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' A writable eight-variable context with the same secteur check as TypedDataContext3 and no
    ''' expression methods of its own. Its members repeat the offset, helper and validation pattern.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext4
        Inherits Main_Expressions_TypedDataContext2
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext4.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext4.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' This reads and writes secteur at index 7 from this class's offset.
        ''' </summary>
        Protected Property secteur As System.Data.DataRow
            Get
                Return CType(Me.GetVariableValue((7 + Me.locationsOffset)),System.Data.DataRow)
            End Get
            Set
                Me.SetVariableValue((7 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' This checks secteur at index 7 and then runs the seven base checks with the same offset.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true) _
                        AndAlso (locationReferences.Count < 8)) Then
                Return false
            End If
            If (validateLocationCount = true) Then
                offset = (locationReferences.Count - 8)
            End If
            Main_Expressions_TypedDataContext4.expectedLocationsCount = 8
            If ((locationReferences((offset + 7)).Name <> "secteur")  _
                        OrElse (locationReferences((offset + 7)).Type IsNot GetType(System.Data.DataRow))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' The read-only eight-variable context behind id 14, the sector message for
    ''' dataTableFrance_V2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext4_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' The offset is the count minus 8, so secteur is the last entry of the list.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property secteur As System.Data.DataRow
            Get
                ' This reads secteur at index 7 from the offset. The property has no setter.
                Return CType(Me.GetVariableValue((7 + Me.locationsOffset)),System.Data.DataRow)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr14GetTree() As System.Linq.Expressions.Expression
            ' This is the tree form of __Expr14Get. Only the table name in the heading differs
            ' from id 5, and edits go to both.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = (Function() CType(String.Concat("Data Table 'dataTableFrance_V2' :"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- Secteur  : ", Me.secteur(0).ToString, Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- CA : ", Me.secteur("CA").ToString),System.Object))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr14Get() As System.Object
            ' Same grouping as id 5: '+' binds before '&', but all operands are text, so the
            ' output reads left to right. A missing CA column throws ArgumentException, and a
            ' DBNull cell prints as empty text.
            Return CType(("Data Table 'dataTableFrance_V2' :"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- Secteur  : " + Me.secteur(0).ToString + Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- CA : " + Me.secteur("CA").ToString),Object)
        End Function
        
        ''' <summary>
        ''' The refresh loads cumulCAFrance before the message is built, as for id 5.
        ''' </summary>
        Public Function ValueType___Expr14Get() As System.Object
            MyBase.GetValueTypeValues
            Return Me.__Expr14Get
        End Function
        
        ''' <summary>
        ''' This gives the same checks as the other eight-variable read-only classes, and the count
        ''' of 8 is recorded in its own Shared field.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true) _
                        AndAlso (locationReferences.Count < 8)) Then
                Return false
            End If
            If (validateLocationCount = true) Then
                offset = (locationReferences.Count - 8)
            End If
            Main_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount = 8
            If ((locationReferences((offset + 7)).Name <> "secteur")  _
                        OrElse (locationReferences((offset + 7)).Type IsNot GetType(System.Data.DataRow))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' A writable eight-variable context with the same pattern as TypedDataContext4 and no
    ''' expression methods of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext5
        Inherits Main_Expressions_TypedDataContext2
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext5.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext5.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected Property secteur As System.Data.DataRow
            Get
                Return CType(Me.GetVariableValue((7 + Me.locationsOffset)),System.Data.DataRow)
            End Get
            Set
                Me.SetVariableValue((7 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' This checks secteur at index 7, then validates the base with the same offset.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true) _
                        AndAlso (locationReferences.Count < 8)) Then
                Return false
            End If
            If (validateLocationCount = true) Then
                offset = (locationReferences.Count - 8)
            End If
            Main_Expressions_TypedDataContext5.expectedLocationsCount = 8
            If ((locationReferences((offset + 7)).Name <> "secteur")  _
                        OrElse (locationReferences((offset + 7)).Type IsNot GetType(System.Data.DataRow))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' The read-only eight-variable context behind id 20, the sector message for
    ''' dataTableFranceBenelux.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext5_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' The offset is the count minus 8, the same rule as the other eight-variable classes.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext5_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext5_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property secteur As System.Data.DataRow
            Get
                Return CType(Me.GetVariableValue((7 + Me.locationsOffset)),System.Data.DataRow)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr20GetTree() As System.Linq.Expressions.Expression
            ' This is the tree form of __Expr20Get. Only the table name in the heading differs
            ' from id 5, and edits go to both.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = (Function() CType(String.Concat("Data Table 'dataTableFranceBenelux' :"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- Secteur  : ", Me.secteur(0).ToString, Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- CA : ", Me.secteur("CA").ToString),System.Object))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr20Get() As System.Object
            ' Same output rules as id 5: a missing CA column throws ArgumentException, a DBNull
            ' cell prints as empty text, and the table name is fixed in the heading.
            Return CType(("Data Table 'dataTableFranceBenelux' :"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- Secteur  : " + Me.secteur(0).ToString + Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- CA : " + Me.secteur("CA").ToString),Object)
        End Function
        
        ''' <summary>
        ''' The refresh loads cumulCAFrance before the message is built.
        ''' </summary>
        Public Function ValueType___Expr20Get() As System.Object
            MyBase.GetValueTypeValues
            Return Me.__Expr20Get
        End Function
        
        ''' <summary>
        ''' This gives the secteur check followed by the read-only base checks, with one shared
        ''' offset.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true) _
                        AndAlso (locationReferences.Count < 8)) Then
                Return false
            End If
            If (validateLocationCount = true) Then
                offset = (locationReferences.Count - 8)
            End If
            Main_Expressions_TypedDataContext5_ForReadOnly.expectedLocationsCount = 8
            If ((locationReferences((offset + 7)).Name <> "secteur")  _
                        OrElse (locationReferences((offset + 7)).Type IsNot GetType(System.Data.DataRow))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' A writable eight-variable context with the same pattern as TypedDataContext4 and no
    ''' expression methods of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext6
        Inherits Main_Expressions_TypedDataContext2
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext6.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext6.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected Property secteur As System.Data.DataRow
            Get
                Return CType(Me.GetVariableValue((7 + Me.locationsOffset)),System.Data.DataRow)
            End Get
            Set
                Me.SetVariableValue((7 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' This checks secteur at index 7 and then the seven base variables.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true) _
                        AndAlso (locationReferences.Count < 8)) Then
                Return false
            End If
            If (validateLocationCount = true) Then
                offset = (locationReferences.Count - 8)
            End If
            Main_Expressions_TypedDataContext6.expectedLocationsCount = 8
            If ((locationReferences((offset + 7)).Name <> "secteur")  _
                        OrElse (locationReferences((offset + 7)).Type IsNot GetType(System.Data.DataRow))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' The read-only eight-variable context behind id 29, the sector message for
    ''' dataTableItalieEspagne.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext6_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' The offset is the count minus 8, so secteur is read from the last entry.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext6_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext6_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property secteur As System.Data.DataRow
            Get
                Return CType(Me.GetVariableValue((7 + Me.locationsOffset)),System.Data.DataRow)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr29GetTree() As System.Linq.Expressions.Expression
            ' This is the tree form of __Expr29Get. It also reads CA by position, so a
            ' column-order change affects both.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = (Function() CType(String.Concat("Data Table 'dataTableItalieEspagne' :"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- Secteur  : ", Me.secteur(0).ToString, Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- CA : ", Me.secteur(1).ToString),System.Object))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr29Get() As System.Object
            ' Unlike the other sector messages, CA is read here by position (column 1). The output
            ' therefore depends on the column order of the Italy and Spain table, not on a column
            ' named CA. Example: a row of "Textile" and 800 gives "Data Table
            ' 'dataTableItalieEspagne' :", CRLF, "- Secteur  : Textile", CRLF, "- CA : 800".
            Return CType(("Data Table 'dataTableItalieEspagne' :"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- Secteur  : " + Me.secteur(0).ToString + Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"- CA : " + Me.secteur(1).ToString),Object)
        End Function
        
        ''' <summary>
        ''' The refresh loads cumulCAFrance first, as every value getter does.
        ''' </summary>
        Public Function ValueType___Expr29Get() As System.Object
            MyBase.GetValueTypeValues
            Return Me.__Expr29Get
        End Function
        
        ''' <summary>
        ''' This gives the same eight-variable checks as the other read-only sector classes, with
        ''' the count recorded in this class's own field.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true) _
                        AndAlso (locationReferences.Count < 8)) Then
                Return false
            End If
            If (validateLocationCount = true) Then
                offset = (locationReferences.Count - 8)
            End If
            Main_Expressions_TypedDataContext6_ForReadOnly.expectedLocationsCount = 8
            If ((locationReferences((offset + 7)).Name <> "secteur")  _
                        OrElse (locationReferences((offset + 7)).Type IsNot GetType(System.Data.DataRow))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
End Class
End Namespace
