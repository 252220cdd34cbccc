' Evaluates five workflow expressions directly instead of interpreting their text: two fixed
' message strings, the string variable extractionTexte read as a value or written as a reference,
' and the Image variable read as a value. CanExecuteExpression matches the requested text, result
' type and reference flag against the variables in scope and hands back an id from 0 to 4.
' InvokeExpression and GetExpressionTreeForExpression then dispatch on that id to nested
' data-context classes. Those classes form two parallel inheritance chains, one writable and one
' read-only, where level 2 adds extractionTexte and level 3 adds Image. Each class's Validate, run
' inside CanExecuteExpression, stores an expected variable count in a shared field that its
' constructors later use to locate the variables at the end of the location list, so validation
' must precede construction.
#Region "Imports"

Imports System
Imports System.Activities
Imports System.Collections.Generic
Imports System.Linq
Imports System.Linq.Expressions

Imports UiPath.Core
Imports UiPath.Core.Activities.Storage.Cache
Imports UiPath.Testing
Imports UiPath.Testing.Activities
Imports System.ServiceModel
Imports System.ServiceModel.Activities
Imports System.Activities.Expressions
Imports System.Activities.DynamicUpdate
Imports System.Activities.XamlIntegration
Imports System.Activities.Statements
Imports System.Activities.Validation
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.CompilerServices

#End Region


Namespace Namespace_xooxng736i

''' <summary>
''' Root object the workflow runtime queries for these expressions; it holds only the root activity
''' and a lazily fetched activity list for the cache, and delegates all per-expression work to the
''' nested data-context classes.
''' </summary>
Public Class Main_Expressions
    Implements ICompiledExpressionRoot
    ''' <summary>
    ''' Rejects a null root at once, because every cache lookup and data-context fetch in
    ''' InvokeExpression passes rootActivity along.
    ''' </summary>
    Public Sub New(ByVal rootActivity As Activity)
        If (rootActivity Is Nothing) Then
            Throw New ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub
    ''' <summary>
    ''' Activity whose data contexts are looked up and cached; set once here and not changed
    ''' afterwards.
    ''' </summary>
    Private rootActivity As Activity

    ''' <summary>
    ''' Filled on the first InvokeExpression call by GetDataContextActivitiesHelper and reused on
    ''' later calls; typed as Object because it is only passed back into the cache helper.
    ''' </summary>
    Private dataContextActivities As Object
    ''' <summary>
    ''' Never reassigned, so every data-context lookup and cache request passes True.
    ''' </summary>
    Private forImplementation As Boolean = True
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    <System.ComponentModel.BrowsableAttribute(False)>
    Public Function GetLanguage() As String Implements ICompiledExpressionRoot.GetLanguage
        ' Declares the expression language as Visual Basic, which is why the literal entries in
        ' CanExecuteExpression carry their quotes as part of the text.
        Return "VB"
    End Function

    ''' <summary>
    ''' Evaluates expression expressionId inside a running activity. Each branch fetches a
    ''' three-slot cache array tied to the activity context, creates a data context only when its
    ''' slot is empty, and reads through it. Slot 0 holds the read-only level-2 context shared by
    ''' ids 0, 3 and 4, slot 1 holds the writable level-2 context for id 1, and slot 2 holds the
    ''' read-only level-3 context for id 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    <System.ComponentModel.BrowsableAttribute(False)>
    Public Function InvokeExpression(ByVal expressionId as Integer, ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext) As Object Implements ICompiledExpressionRoot.InvokeExpression
        ' Fetched on the first call only; later calls reuse the stored list.
        If dataContextActivities Is Nothing Then
            dataContextActivities = Main_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(rootActivity, forImplementation)
        End If
        
        ' Id 0 returns a fixed message and needs no variable, yet it still uses slot 0, the same
        ' context that ids 3 and 4 read through.
        If expressionId = 0 Then
            ' The final 3 is the slot count, one slot per distinct context class used in this
            ' method; every branch asks for the same size so each slot index keeps a single
            ' meaning.
            Dim dataContextArray As CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 3)
            
            ' Passing True makes the constructor compute its offset from the expected count that
            ' this class's Validate stored during CanExecuteExpression. With 3 locations and an
            ' expected count of 1, the offset is 2, so extractionTexte is read from location 2.
            If dataContextArray(0) Is Nothing Then
                dataContextArray(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            ' The cast cannot meet another type here, since this method stores only this class in
            ' slot 0.
            Dim dataContextImpl As Main_Expressions_TypedDataContext2_ForReadOnly = CType(dataContextArray(0), Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContextImpl.ValueType___Expr0Get()
        ElseIf expressionId = 1 Then
            ' Id 1 is the assignable form of extractionTexte, so it uses the writable context in
            ' slot 1 and returns a location rather than a value.
            Dim dataContextArray As CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 3)
            
            If dataContextArray(1) Is Nothing Then
                dataContextArray(1) = new Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            ' GetLocation wraps the getter and setter delegates into a location the runtime can
            ' write through, and it also receives the id, root and activity context.
            Dim dataContextImpl As Main_Expressions_TypedDataContext2 = CType(dataContextArray(1), Main_Expressions_TypedDataContext2)
            
            'extractionTexte [String]
            Return dataContextImpl.GetLocation(Of String)(AddressOf dataContextImpl.ValueType___Expr1Get, AddressOf dataContextImpl.ValueType___Expr1Set, expressionId, rootActivity, activityContext)
        ElseIf expressionId = 2 Then
            ' Id 2 reads Image through the read-only level-3 context in slot 2, whose Validate
            ' expects two trailing locations with Image last.
            Dim dataContextArray As CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 3)
            
            If dataContextArray(2) Is Nothing Then
                dataContextArray(2) = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContextImpl As Main_Expressions_TypedDataContext3_ForReadOnly = CType(dataContextArray(2), Main_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContextImpl.ValueType___Expr2Get()
        ElseIf expressionId = 3 Then
            ' Id 3 reads extractionTexte as a plain value. It shares slot 0 with ids 0 and 4, so
            ' whichever of the three runs first creates the context and the others reuse it.
            Dim dataContextArray As CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 3)
            
            If dataContextArray(0) Is Nothing Then
                dataContextArray(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContextImpl As Main_Expressions_TypedDataContext2_ForReadOnly = CType(dataContextArray(0), Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContextImpl.ValueType___Expr3Get()
        ElseIf expressionId = 4 Then
            ' Id 4 returns the closing message through the same slot-0 context.
            Dim dataContextArray As CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 3)
            
            If dataContextArray(0) Is Nothing Then
                dataContextArray(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContextImpl As Main_Expressions_TypedDataContext2_ForReadOnly = CType(dataContextArray(0), Main_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContextImpl.ValueType___Expr4Get()
        End If
        
        ' An id outside 0 to 4 yields Nothing instead of raising an error.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Overload that receives already resolved locations and no activity context. It builds a fresh
    ''' context on every call with no cache, using the same id-to-class mapping as the overload
    ''' above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    <System.ComponentModel.BrowsableAttribute(False)>
    Public Function InvokeExpression(ByVal expressionId as Integer, ByVal locations As IList(Of System.Activities.Location)) As Object Implements ICompiledExpressionRoot.InvokeExpression
        If expressionId = 0 Then
            Dim dataContextImpl As Main_Expressions_TypedDataContext2_ForReadOnly = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContextImpl.ValueType___Expr0Get()
        ElseIf expressionId = 1 Then
            Dim dataContextImpl As Main_Expressions_TypedDataContext2 = new Main_Expressions_TypedDataContext2(locations, true)
            ' In this form GetLocation receives only the getter and setter delegates, with no id,
            ' root or activity context.
            Return dataContextImpl.GetLocation(Of String)(AddressOf dataContextImpl.ValueType___Expr1Get, AddressOf dataContextImpl.ValueType___Expr1Set)
        ElseIf expressionId = 2 Then
            Dim dataContextImpl As Main_Expressions_TypedDataContext3_ForReadOnly = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContextImpl.ValueType___Expr2Get()
        ElseIf expressionId = 3 Then
            Dim dataContextImpl As Main_Expressions_TypedDataContext2_ForReadOnly = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContextImpl.ValueType___Expr3Get()
        ElseIf expressionId = 4 Then
            Dim dataContextImpl As Main_Expressions_TypedDataContext2_ForReadOnly = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContextImpl.ValueType___Expr4Get()
        End If
        ' An unknown id again yields Nothing.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Assigns an id when the exact text, the requested type and the reference flag all match one
    ''' of five entries and the in-scope references pass the matching Validate. Checks run in order
    ''' and the first match wins. Validate also stores the expected count that InvokeExpression's
    ''' constructors rely on. If nothing matches, expressionId becomes -1 and the result is False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    <System.ComponentModel.BrowsableAttribute(False)>
	Public Function CanExecuteExpression(ByVal type as Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As IList(Of System.Activities.LocationReference), ByRef expressionId as Integer) As Boolean Implements ICompiledExpressionRoot.CanExecuteExpression

		' Literal entries compare against the Visual Basic source text, outer quotes included.
		' Changing this message means changing this string together with the literal in __Expr0Get
		' and in __Expr0GetTree.
		If (not isReference AndAlso type Is GetType(Object) AndAlso expressionText = """Lecture OCR (moteur Google) d'une facture PDF""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then
			expressionId = 0
			Return True
		End If
		' extractionTexte is listed twice: requested as a reference it gets id 1 and the writable
		' context, and requested as a value it gets id 3 and the read-only context further below.
		If (isReference AndAlso type Is GetType(String) AndAlso expressionText = "extractionTexte" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0)) Then
			expressionId = 1
			Return True
		End If
		' Image is accepted only as a value of type System.Drawing.Image. The level-3 Validate
		' used here checks both Image and the extractionTexte just before it.
		If (not isReference AndAlso type Is GetType(System.Drawing.Image) AndAlso expressionText = "Image" AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)) Then
			expressionId = 2
			Return True
		End If
		' Same text as id 1 but with isReference False, so the result is a String value read
		' through the read-only context.
		If (not isReference AndAlso type Is GetType(String) AndAlso expressionText = "extractionTexte" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then
			expressionId = 3
			Return True
		End If
		' The comparison is exact, so the accented letter and the inner single quotes must appear
		' exactly as in __Expr4Get.
		If (not isReference AndAlso type Is GetType(Object) AndAlso expressionText = """Lecture OCR terminée (voir 'Google OCR.txt')""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then
			expressionId = 4
			Return True
		End If
        ' No entry matched, so -1 is reported and InvokeExpression would return Nothing for it.
        expressionId = -1
        Return False
    End Function
    
    ''' <summary>
    ''' Overload without a requested type; it is not part of the interface implementation and
    ''' rejects every input.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    <System.ComponentModel.BrowsableAttribute(False)>
    Public Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As IList(Of System.Activities.LocationReference), ByRef expressionId as Integer) As Boolean
        ' Always -1 and False, whatever text, flag or references are passed.
        expressionId = -1
        Return False
    End Function
    
    ''' <summary>
    ''' Reports no required locations for any id, unknown ids included; each call returns a new
    ''' empty list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    <System.ComponentModel.BrowsableAttribute(False)>
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As IList(Of String) Implements ICompiledExpressionRoot.GetRequiredLocations
        Return New List(Of String)()
    End Function

    ''' <summary>
    ''' Returns a LINQ expression tree for the id. Contexts here use the references-only
    ''' constructor, which sets no offset, so locationsOffset stays at its default 0. Each tree is
    ''' built by the matching __ExprNGetTree and passed through the base class's
    ''' RewriteExpressionTree.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    <System.ComponentModel.BrowsableAttribute(False)>
    Public Function GetExpressionTreeForExpression(ByVal expressionId as Integer, ByVal locationReferences As IList(Of System.Activities.LocationReference)) As Expression Implements ICompiledExpressionRoot.GetExpressionTreeForExpression
        If expressionId = 0 Then
            ' Id 0 has no variable access, so this context only serves as a place to build the
            ' constant tree.
            Dim dataContextImpl As Main_Expressions_TypedDataContext2_ForReadOnly = new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return dataContextImpl.__Expr0GetTree()
        ElseIf expressionId = 1 Then
            ' The writable context is used here because id 1 is the reference form of
            ' extractionTexte.
            Dim dataContextImpl As Main_Expressions_TypedDataContext2 = new Main_Expressions_TypedDataContext2(locationReferences)
            
            'extractionTexte [String]
            Return dataContextImpl.__Expr1GetTree()
        ElseIf expressionId = 2 Then
            Dim dataContextImpl As Main_Expressions_TypedDataContext3_ForReadOnly = new Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return dataContextImpl.__Expr2GetTree()
        ElseIf expressionId = 3 Then
            Dim dataContextImpl As Main_Expressions_TypedDataContext2_ForReadOnly = new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return dataContextImpl.__Expr3GetTree()
        ElseIf expressionId = 4 Then
            Dim dataContextImpl As Main_Expressions_TypedDataContext2_ForReadOnly = new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return dataContextImpl.__Expr4GetTree()
        End If
        ' An unknown id yields Nothing rather than a tree.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Base of the writable chain; it adds no variables. Its Validate accepts any list and records
    ''' an expected count of 0, and its static helpers wrap the CompiledDataContext calls that
    ''' InvokeExpression uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    <System.ComponentModel.BrowsableAttribute(False)>
    Private Class Main_Expressions_TypedDataContext0
        Inherits CompiledDataContext
        
        ''' <summary>
        ''' Offset of the first variable in the location list. Each level keeps its own private
        ''' copy, and the SetLocationsOffset chain keeps all copies equal.
        ''' </summary>
        Private locationsOffset as Integer
        ''' <summary>
        ''' Shared by all instances of this class and written only by Validate; the constructors
        ''' read whatever value the last Validate call left.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Activity-context constructor. With computelocationsOffset True it sets the offset to the
        ''' list length minus the expected count; subclasses pass False and compute the offset
        ''' themselves.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext as System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Same rule for resolved locations, used by the InvokeExpression overload that has no
        ''' activity context.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' References-only constructor used when building expression trees; it sets no offset.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Thin wrapper over CompiledDataContext.GetDataContextActivities, called once from
        ''' InvokeExpression and stored in dataContextActivities.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation AS Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' Thin wrapper over CompiledDataContext.GetCompiledDataContextCache.
        ''' compiledDataContextCount is the number of slots in the returned array, and every call in
        ''' this root passes 3.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext as System.Activities.ActivityContext, ByVal compiledRoot as Activity, ByVal forImplementation as Boolean, ByVal compiledDataContextCount as Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Each subclass declares its own SetLocationsOffset that stores the value and then calls
        ''' its base, ending here, so every level holds the same offset.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue as Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' This level adds no variables, so the count check compares against 0. A list count is
        ''' never negative, so this returns True for any list after recording an expected count of
        ''' 0.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso locationReferences.Count < 0) Then
                    Return False
            End If
            Main_Expressions_TypedDataContext0.expectedLocationsCount = 0
            Return True
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of TypedDataContext0 at the head of the read-only chain, with the same
    ''' members and behaviour.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    <System.ComponentModel.BrowsableAttribute(False)>
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits CompiledDataContext
        
        Private locationsOffset as Integer
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext as System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation AS Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext as System.Activities.ActivityContext, ByVal compiledRoot as Activity, ByVal forImplementation as Boolean, ByVal compiledDataContextCount as Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue as Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        Public Shared Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso locationReferences.Count < 0) Then
                    Return False
            End If
            Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
            Return True
        End Function
    End Class
    
    ''' <summary>
    ''' Middle level of the writable chain, again with no variables of its own; it exists so that
    ''' level 2 can build on it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    <System.ComponentModel.BrowsableAttribute(False)>
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions_TypedDataContext0
        
        ''' <summary>
        ''' Private to this level; kept equal to the other levels' copies through
        ''' SetLocationsOffset.
        ''' </summary>
        Private locationsOffset as Integer
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext as System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' The base constructor receives False, so the offset is computed once here from this
            ' class's own expected count and then pushed down through SetLocationsOffset.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext as System.Activities.ActivityContext, ByVal compiledRoot as Activity, ByVal forImplementation as Boolean, ByVal compiledDataContextCount as Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the offset and forwards it to the base, so TypedDataContext0 ends up with the
        ''' same value.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue as Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' The count check against 0 never rejects. It records an expected count of 0 and defers to
        ''' level 0 with counting turned off and the caller's offset.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso locationReferences.Count < 0) Then
                    Return False
            End If
            Main_Expressions_TypedDataContext1.expectedLocationsCount = 0
            Return Main_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of TypedDataContext1, sitting between the read-only levels 0 and 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    <System.ComponentModel.BrowsableAttribute(False)>
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions_TypedDataContext0_ForReadOnly
        
        Private locationsOffset as Integer
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext as System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext as System.Activities.ActivityContext, ByVal compiledRoot as Activity, ByVal forImplementation as Boolean, ByVal compiledDataContextCount as Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue as Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Shared Overloads Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso locationReferences.Count < 0) Then
                    Return False
            End If
            Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 0
            Return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Writable level that adds extractionTexte as variable 0, relative to the offset. It supplies
    ''' the getter and setter behind the reference expression, id 1, and the tree for it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    <System.ComponentModel.BrowsableAttribute(False)>
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1
        
        ''' <summary>
        ''' Private copy of the offset at this level; the extractionTexte property reads this copy.
        ''' </summary>
        Private locationsOffset as Integer
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext as System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Reads and writes the location at index locationsOffset. With 4 locations and an expected
        ''' count of 1, the offset is 3, so the fourth location is used.
        ''' </summary>
        Protected Property extractionTexte As String
            Get
                Return CType(GetVariableValue(0 + locationsOffset), String)
            End Get
            Set
                SetVariableValue(0 + locationsOffset, value)
            End Set
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext as System.Activities.ActivityContext, ByVal compiledRoot as Activity, ByVal forImplementation as Boolean, ByVal compiledDataContextCount as Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue as Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        
        ''' <summary>
        ''' The tree calls the non-public extractionTexte getter on a constant reference to this
        ''' context. The getter is found by reflection under the name get_extractionTexte, so
        ''' renaming the property makes GetMethod find nothing.
        ''' </summary>
        Friend Function __Expr1GetTree() As Expression
            'extractionTexte [String]
            Dim lambdaEx As Expression(Of Func(Of String)) = Expression.Lambda(Of Func(Of String))(Expression.[Property](Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_extractionTexte", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New Type() {}, Nothing)), New ParameterExpression(-1) {})
            Return RewriteExpressionTree(lambdaEx)
        End Function
        
        <System.Diagnostics.DebuggerHidden()> 
        Public Function __Expr1Get() As String
            ' DebuggerHidden keeps the debugger from stepping into this one-line accessor.
            Return Me.extractionTexte
        End Function
        
        ''' <summary>
        ''' Read entry used by InvokeExpression; the base class's GetValueTypeValues runs before the
        ''' property is read.
        ''' </summary>
        Public Function ValueType___Expr1Get() As String
            GetValueTypeValues()
            Return __Expr1Get()
        End Function
        
        <System.Diagnostics.DebuggerHidden()> 
        Public Sub __Expr1Set(value As String)
            Me.extractionTexte = value
        End Sub
        
        ''' <summary>
        ''' Write path behind the location returned for id 1: GetValueTypeValues runs first, then
        ''' the property setter, then SetValueTypeValues, in that order.
        ''' </summary>
        Public Sub ValueType___Expr1Set(value As String)
            GetValueTypeValues()
            __Expr1Set(value)
            SetValueTypeValues()
        End Sub
        
        ''' <summary>
        ''' Requires at least one location and, when counting, treats the last one as
        ''' extractionTexte. For references [x, extractionTexte] the offset is 1. It records an
        ''' expected count of 1, checks the name and exact type, then calls level 1 with the same
        ''' offset and counting turned off. An empty list returns False before any index is read.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso locationReferences.Count < 1) Then
                    Return False
            End If
            If validateLocationCount Then
                    ' When a subclass calls in, validateLocationCount is False and the subclass's
                    ' offset is kept instead of being recomputed.
                    offset = locationReferences.Count - 1
            End If
            ' Recorded before the name check, so it is set even when validation then fails.
            Main_Expressions_TypedDataContext2.expectedLocationsCount = 1
            ' Name and type must both match exactly; a variable named extractionTexte with any
            ' type other than String makes ids 1 and 3 unavailable.
            If ((locationReferences.Item(offset + 0).Name <> "extractionTexte" OrElse Not locationReferences.Item(offset + 0).Type Is GetType(String))) Then
                    Return False
            End If
            ' The lower levels add no checks of their own, so this call only completes the chain.
            Return Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of TypedDataContext2. extractionTexte has only a getter here, and this class
    ''' also carries the two fixed messages (ids 0 and 4) and the value read of extractionTexte (id
    ''' 3).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    <System.ComponentModel.BrowsableAttribute(False)>
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions_TypedDataContext1_ForReadOnly
        
        Private locationsOffset as Integer
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext as System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
         
        ''' <summary>
        ''' Getter only, so expressions that resolve to this class cannot assign extractionTexte.
        ''' </summary>
        Protected ReadOnly Property extractionTexte As String
            Get
                Return CType(GetVariableValue(0 + locationsOffset), String)
            End Get
        End Property
       
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext as System.Activities.ActivityContext, ByVal compiledRoot as Activity, ByVal forImplementation as Boolean, ByVal compiledDataContextCount as Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue as Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        
        ''' <summary>
        ''' Tree for the opening message: a string constant converted to Object to fit Func(Of
        ''' Object), with no variable access.
        ''' </summary>
        Friend Function __Expr0GetTree() As Expression
            Dim lambdaEx As Expression(Of Func(Of Object)) = Expression.Lambda(Of Func(Of Object))(Expression.Convert(Expression.Constant("Lecture OCR (moteur Google) d'une facture PDF", GetType(String)), GetType(Object)), New ParameterExpression(-1) {})
            Return RewriteExpressionTree(lambdaEx)
        End Function
        
        <System.Diagnostics.DebuggerHidden()> 
        Public Function __Expr0Get() As Object
            ' Must stay identical to the unquoted text CanExecuteExpression matches for id 0.
            Return "Lecture OCR (moteur Google) d'une facture PDF"
        End Function
        
        ''' <summary>
        ''' GetValueTypeValues runs before the value is returned, the same as for the variable
        ''' reads.
        ''' </summary>
        Public Function ValueType___Expr0Get() As Object
            GetValueTypeValues()
            Return __Expr0Get()
        End Function
        
        ''' <summary>
        ''' Same reflection-based getter tree as __Expr1GetTree, but typed against this read-only
        ''' class, so it follows this class's getter and offset.
        ''' </summary>
        Friend Function __Expr3GetTree() As Expression
            'extractionTexte [String]
            Dim lambdaEx As Expression(Of Func(Of String)) = Expression.Lambda(Of Func(Of String))(Expression.[Property](Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_extractionTexte", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New Type() {}, Nothing)), New ParameterExpression(-1) {})
            Return RewriteExpressionTree(lambdaEx)
        End Function
        
        <System.Diagnostics.DebuggerHidden()> 
        Public Function __Expr3Get() As String
            Return Me.extractionTexte
        End Function
        
        Public Function ValueType___Expr3Get() As String
            GetValueTypeValues()
            Return __Expr3Get()
        End Function
        
        ''' <summary>
        ''' Tree for the closing message, built as an Object-typed constant just like id 0.
        ''' </summary>
        Friend Function __Expr4GetTree() As Expression
            Dim lambdaEx As Expression(Of Func(Of Object)) = Expression.Lambda(Of Func(Of Object))(Expression.Convert(Expression.Constant("Lecture OCR terminée (voir 'Google OCR.txt')", GetType(String)), GetType(Object)), New ParameterExpression(-1) {})
            Return RewriteExpressionTree(lambdaEx)
        End Function
        
        <System.Diagnostics.DebuggerHidden()> 
        Public Function __Expr4Get() As Object
            ' Must stay identical to the unquoted text CanExecuteExpression matches for id 4.
            Return "Lecture OCR terminée (voir 'Google OCR.txt')"
        End Function
        
        Public Function ValueType___Expr4Get() As Object
            GetValueTypeValues()
            Return __Expr4Get()
        End Function
        
        ''' <summary>
        ''' Same checks as the writable level-2 Validate: at least one location, the last is
        ''' extractionTexte of type String, then the read-only level 1 with the same offset.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso locationReferences.Count < 1) Then
                    Return False
            End If
            If validateLocationCount Then
                    offset = locationReferences.Count - 1
            End If
            Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 1
            ' A failed name or type check here rejects ids 0, 3 and 4 alike, because all three
            ' validate through this class.
            If ((locationReferences.Item(offset + 0).Name <> "extractionTexte" OrElse Not locationReferences.Item(offset + 0).Type Is GetType(String))) Then
                    Return False
            End If
            Return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Writable level that adds Image as variable 1, directly after extractionTexte, and inherits
    ''' extractionTexte from level 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    <System.ComponentModel.BrowsableAttribute(False)>
    Private Class Main_Expressions_TypedDataContext3
        Inherits Main_Expressions_TypedDataContext2
        
        ''' <summary>
        ''' Private copy of the offset used by the Image property at this level.
        ''' </summary>
        Private locationsOffset as Integer
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext as System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext3.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext3.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Image lives at offset + 1. With 5 locations and an expected count of 2, the offset is 3,
        ''' so extractionTexte is location 3 and Image is location 4.
        ''' </summary>
        Protected Property Image As System.Drawing.Image
            Get
                Return CType(GetVariableValue(1 + locationsOffset), System.Drawing.Image)
            End Get
            Set
                SetVariableValue(1 + locationsOffset, value)
            End Set
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext as System.Activities.ActivityContext, ByVal compiledRoot as Activity, ByVal forImplementation as Boolean, ByVal compiledDataContextCount as Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue as Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
       
        ''' <summary>
        ''' Needs at least two locations. The last must be Image of type System.Drawing.Image and,
        ''' through level 2 with the same offset, the one before it must be extractionTexte. For 5
        ''' references the offset is 3, Image is checked at 4 and extractionTexte at 3.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso locationReferences.Count < 2) Then
                    Return False
            End If
            If validateLocationCount Then
                    offset = locationReferences.Count - 2
            End If
            ' Recorded before the checks, the same as at level 2.
            Main_Expressions_TypedDataContext3.expectedLocationsCount = 2
            If ((locationReferences.Item(offset + 1).Name <> "Image" OrElse Not locationReferences.Item(offset + 1).Type Is GetType(System.Drawing.Image))) Then
                    Return False
            End If
            ' Passing the same offset with counting off makes level 2 check index offset + 0, not
            ' the last index.
            Return Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of TypedDataContext3, used for id 2; its instances occupy cache slot 2 in
    ''' InvokeExpression.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    <System.ComponentModel.BrowsableAttribute(False)>
    Private Class Main_Expressions_TypedDataContext3_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly
        
        Private locationsOffset as Integer
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext as System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
         
        ''' <summary>
        ''' Getter only, matching the read-only use of Image as a value expression.
        ''' </summary>
        Protected ReadOnly Property Image As System.Drawing.Image
            Get
                Return CType(GetVariableValue(1 + locationsOffset), System.Drawing.Image)
            End Get
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext as System.Activities.ActivityContext, ByVal compiledRoot as Activity, ByVal forImplementation as Boolean, ByVal compiledDataContextCount as Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue as Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Tree calling the non-public Image getter, found by reflection as get_Image on this
        ''' read-only class; renaming the property makes GetMethod find nothing.
        ''' </summary>
        Friend Function __Expr2GetTree() As Expression
            Dim lambdaEx As Expression(Of Func(Of System.Drawing.Image)) = Expression.Lambda(Of Func(Of System.Drawing.Image))(Expression.[Property](Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext3_ForReadOnly).GetMethod("get_Image", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New Type() {}, Nothing)), New ParameterExpression(-1) {})
            Return RewriteExpressionTree(lambdaEx)
        End Function
        
        <System.Diagnostics.DebuggerHidden()> 
        Public Function __Expr2Get() As System.Drawing.Image
            Return Me.Image
        End Function
        
        ''' <summary>
        ''' GetValueTypeValues runs before Image is read, as in the other read paths.
        ''' </summary>
        Public Function ValueType___Expr2Get() As System.Drawing.Image
            GetValueTypeValues()
            Return __Expr2Get()
        End Function
        
        ''' <summary>
        ''' Read-only form of the level-3 check: at least two locations with Image last, then the
        ''' read-only level 2 for extractionTexte at the same offset.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso locationReferences.Count < 2) Then
                    Return False
            End If
            If validateLocationCount Then
                    offset = locationReferences.Count - 2
            End If
            Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount = 2
            ' A variable named Image whose type is not exactly System.Drawing.Image fails here, so
            ' CanExecuteExpression reports -1 for the Image expression.
            If ((locationReferences.Item(offset + 1).Name <> "Image" OrElse Not locationReferences.Item(offset + 1).Type Is GetType(System.Drawing.Image))) Then
                    Return False
            End If
            Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
End Class
End Namespace
