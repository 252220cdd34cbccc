#Region "Imports"

Imports System
Imports System.Activities
Imports System.Activities.XamlIntegration
Imports System.Linq.Expressions

Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.CompilerServices
Imports System.Collections.Generic
Imports UiPath.Python


#End Region


Namespace Namespace_vq3xl93p31
''' <summary>
''' Evaluates the 28 workflow expressions, ids 0 to 27. CanExecuteExpression maps a text to an id,
''' and the other members evaluate that id, locate it, or describe it as a tree.
''' </summary>
Public Class Main_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    ''' <summary>
    ''' Set once by the constructor and never reassigned. This same activity is passed to the
    ''' data-context lookup, to every cache lookup and to every GetLocation call, so all cached
    ''' contexts and locations made by one instance refer to one root.
    ''' </summary>
    Private rootActivity As Activity
    
    ''' <summary>
    ''' Typed Object because this class never looks inside it and only hands it back to the cache
    ''' helper. It stays Nothing until the first call of the activity-context overload of
    ''' InvokeExpression. The Location overload and GetExpressionTreeForExpression never read it.
    ''' </summary>
    Private dataContextActivities As Object
    
    ''' <summary>
    ''' The same flag goes to the activity lookup and to the cache, so both work on the same view of
    ''' the root.
    ''' </summary>
    Private forImplementation As Boolean = true
    
    ''' <summary>
    ''' The root is needed for the data-context lookup and the cache. A missing root fails here
    ''' rather than at the first evaluation.
    ''' </summary>
    Public Sub New(ByVal rootActivity As Activity)
        ' The check comes before the assignment, so a finished constructor never leaves the field
        ' Nothing, and the other members use it without testing it.
        If (rootActivity Is Nothing) Then
            Throw New ArgumentNullException("rootActivity")
        End If
        ' Me is needed because the parameter has the same name as the field and hides it inside
        ' this constructor.
        Me.rootActivity = rootActivity
    End Sub
    
    ''' <summary>
    ''' The same three attributes sit on every interface member below. They mark the member as
    ''' generated and keep it out of property grids and editor completion lists.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        ' The expression texts matched in CanExecuteExpression are VB syntax, for example VbCrLf
        ' and & concatenation.
        Return "VB"
    End Function
    
    ''' <summary>
    ''' Ids follow the numbering of CanExecuteExpression. Each branch picks a context class and a
    ''' fixed cache slot for its id. A context built here takes its offset from the shared count
    ''' that the matching Validate stored, so that Validate needs to have run for the class first.
    ''' Example: id 14 is an Integer reference, so it takes the read-write Context3 in slot 3 and
    ''' returns a location of Integer, not a value.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext) As Object Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' The data-context activities are looked up once for this instance and reused by every
        ' later evaluation. All branches pass the same root and flag, so one lookup serves them
        ' all.
        If dataContextActivities Is Nothing Then
             ' The helper is reached through Context0_ForReadOnly, but it only forwards its two
             ' arguments to the shared CompiledDataContext method. Calling it through any other
             ' context class would give the same result.
             dataContextActivities  = Main_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(rootActivity, forImplementation)
        End If
        ' Every id has its own If block, and each block ends in a Return. At most one block runs
        ' per call, so the order of the blocks does not change any result.
        If (expressionId = 0) Then
            ' The cache holds four contexts per activity context, and each slot always holds the
            ' same class: 0 is Context2_ForReadOnly, 1 is Context2, 2 is Context3_ForReadOnly and
            ' 3 is Context3. Putting a different class in a slot would make the CType below fail.
            ' The count of 4 must cover the highest slot used.
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            ' The slot is filled the first time any id of this class needs it in this activity
            ' context. Ids 0, 2, 4, 7, 9, 10 and 11 all read slot 0, so they share one read-only
            ' Context2 object and the offset it was built with.
            If dataContexts(0) Is Nothing Then
                ' True makes the constructor set the offset to locations.Count minus the count
                ' last stored by Context2_ForReadOnly.Validate. Example: with 13 references and a
                ' count of 11 the offset is 2, so racineApplicationsLocales is read from index 4 +
                ' 2 = 6.
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            ' A value expression returns the result itself, computed from the read-only context.
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr0Get()
        End If
        ' Reference ids 1, 3, 5, 6 and 8 are the String variables the workflow assigns. They share
        ' the read-write Context2 kept in slot 1, separate from the read-only one in slot 0.
        If (expressionId = 1) Then
            ' The helper is called through Context2 here, but it passes exactly the same five
            ' arguments, including the count of 4, as the call made through the read-only class.
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            ' A context already in the slot is reused with the offset it received when it was
            ' built. The locations passed to this call are then not used at all, because they only
            ' reach the constructor.
            If dataContexts(1) Is Nothing Then
                dataContexts(1) = new Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            
            ' The local takes its type from the CType, so that AddressOf below binds the Friend
            ' getter and setter of this cached instance.
            Dim dataContext = CType(dataContexts(1), Main_Expressions_TypedDataContext2)
            ' A reference expression returns a location that wraps the getter and setter, so the
            ' activity can assign racineApplicationsLocales through it.
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr1Get, AddressOf dataContext.ValueType___Expr1Set, expressionId, rootActivity, activityContext)
        End If
        ' Value of the Python 3.12 folder path. Of the workflow variables it reads only
        ' racineApplicationsLocales, at slot 4 after the offset.
        If (expressionId = 2) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            ' Runs the same refresh-then-read wrapper as id 0, on the same cached read-only
            ' context.
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr2Get()
        End If
        ' Location of environnementPython312, which is stored at slot 6 after the offset.
        If (expressionId = 3) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(1) Is Nothing Then
                dataContexts(1) = new Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(1), Main_Expressions_TypedDataContext2)
            ' Of String matches the GetType(String) that CanExecuteExpression tested for id 3. The
            ' two delegates are bound to the cached context, so a write through the location lands
            ' in slot 6 of that context's list.
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr3Get, AddressOf dataContext.ValueType___Expr3Set, expressionId, rootActivity, activityContext)
        End If
        ' Value of the DLL path, built under the same root as id 2 and read through the same
        ' read-only context in slot 0.
        If (expressionId = 4) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr4Get()
        End If
        ' Location of librairiePython312, stored at slot 5 after the offset.
        If (expressionId = 5) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(1) Is Nothing Then
                dataContexts(1) = new Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(1), Main_Expressions_TypedDataContext2)
            ' The call has the same shape as for ids 1 and 3. Only the delegate pair differs, and
            ' the id, root and activity context are passed along unchanged.
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr5Get, AddressOf dataContext.ValueType___Expr5Set, expressionId, rootActivity, activityContext)
        End If
        ' Location of cheminScriptPython, stored at slot 3 after the offset. Ids 7 and 12 read the
        ' same variable inside longer texts.
        If (expressionId = 6) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(1) Is Nothing Then
                dataContexts(1) = new Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(1), Main_Expressions_TypedDataContext2)
            ' Id 6 reuses the context in slot 1 even when ids 1, 3 or 5 created it first in this
            ' activity context.
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr6Get, AddressOf dataContext.ValueType___Expr6Set, expressionId, rootActivity, activityContext)
        End If
        ' Value of the four-part summary text. It reads four String slots through the read-only
        ' properties and none of the integer fields.
        If (expressionId = 7) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr7Get()
        End If
        ' Location of listeChemins, stored at slot 2 after the offset.
        If (expressionId = 8) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(1) Is Nothing Then
                dataContexts(1) = new Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(1), Main_Expressions_TypedDataContext2)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr8Get, AddressOf dataContext.ValueType___Expr8Set, expressionId, rootActivity, activityContext)
        End If
        ' Id 9 reads the same slot as id 8, but through the read-only context in slot 0, and
        ' returns the String typed as Object.
        If (expressionId = 9) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr9Get()
        End If
        ' Value of librairiePython312. Id 5 writes this variable through slot 1, and id 10 reads
        ' it back through slot 0.
        If (expressionId = 10) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr10Get()
        End If
        ' Value of environnementPython312, the read side of id 3.
        If (expressionId = 11) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr11Get()
        End If
        If (expressionId = 12) Then
            ' Ids 12 to 27 use the contexts with 12 slots. Their expressions sit in the scope that
            ' also holds PythonEngineSessionProperty.
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            ' Slot 2 holds the read-only Context3 for ids 12, 16, 17, 20, 21, 22, 23, 26 and 27.
            ' It is a separate object from the Context2 in slot 0, and for the same list its
            ' offset is one less, because it subtracts 12 instead of 11.
            If dataContexts(2) Is Nothing Then
                ' As with slot 0, construction happens only when the slot is empty. True makes the
                ' constructor subtract Context3_ForReadOnly's own shared count of 12.
                dataContexts(2) = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            
            ' The cast is needed because ValueType___Expr12Get is declared only on
            ' Context3_ForReadOnly, not on the Context2 class it derives from.
            Return CType(dataContexts(2), Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr12Get()
        End If
        ' Slot 3 holds the read-write Context3 for reference ids 13, 14, 15, 18, 19, 24 and 25.
        If (expressionId = 13) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(3) Is Nothing Then
                ' Example: with 13 references this context gets offset 1, so Operations is read
                ' from index 11 and PythonEngineSessionProperty from index 12.
                dataContexts(3) = new Main_Expressions_TypedDataContext3(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(3), Main_Expressions_TypedDataContext3)
            ' Operations is exposed as an assignable PythonObject location.
            Return dataContext.GetLocation(Of Global.UiPath.Python.PythonObject)(AddressOf dataContext.ValueType___Expr13Get, AddressOf dataContext.ValueType___Expr13Set, expressionId, rootActivity, activityContext)
        End If
        ' Location of nombre1. Unlike the String ids, the value passes through an Integer field of
        ' the context, not straight through a slot.
        If (expressionId = 14) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(3) Is Nothing Then
                dataContexts(3) = new Main_Expressions_TypedDataContext3(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(3), Main_Expressions_TypedDataContext3)
            ' nombre1 is written through the Integer field, and the setter stores all four
            ' integers back.
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr14Get, AddressOf dataContext.ValueType___Expr14Set, expressionId, rootActivity, activityContext)
        End If
        ' Location of nombre2, at slot 0 after the offset, held in a field in the same way as
        ' nombre1.
        If (expressionId = 15) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(3) Is Nothing Then
                dataContexts(3) = new Main_Expressions_TypedDataContext3(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(3), Main_Expressions_TypedDataContext3)
            ' The Integer type argument matches the GetType(Integer) that the id 15 test required.
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr15Get, AddressOf dataContext.ValueType___Expr15Set, expressionId, rootActivity, activityContext)
        End If
        ' Value of the two-element array of nombre1 and nombre2. The array needs the integer
        ' fields refreshed before it is built, and the wrapper does that.
        If (expressionId = 16) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(2) Is Nothing Then
                dataContexts(2) = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(2), Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr16Get()
        End If
        ' Value of Operations read as PythonObject through the read-only Context3, at slot 10
        ' after that context's offset.
        If (expressionId = 17) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(2) Is Nothing Then
                dataContexts(2) = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(2), Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr17Get()
        End If
        ' Location of resultatPython, at slot 7 after the offset. The delegates go through
        ' Context3, although the property is declared on Context2.
        If (expressionId = 18) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(3) Is Nothing Then
                dataContexts(3) = new Main_Expressions_TypedDataContext3(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(3), Main_Expressions_TypedDataContext3)
            Return dataContext.GetLocation(Of Global.UiPath.Python.PythonObject)(AddressOf dataContext.ValueType___Expr18Get, AddressOf dataContext.ValueType___Expr18Set, expressionId, rootActivity, activityContext)
        End If
        ' Location of addition, at slot 8 after the offset. Between refreshes the value is held in
        ' an Integer field.
        If (expressionId = 19) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(3) Is Nothing Then
                dataContexts(3) = new Main_Expressions_TypedDataContext3(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(3), Main_Expressions_TypedDataContext3)
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr19Get, AddressOf dataContext.ValueType___Expr19Set, expressionId, rootActivity, activityContext)
        End If
        ' Value of resultatPython through the read-only Context3, from the same slot that id 18
        ' writes.
        If (expressionId = 20) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(2) Is Nothing Then
                dataContexts(2) = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(2), Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr20Get()
        End If
        ' Value of the labelled addition text, typed Object. The number comes from the addition
        ' field, which the wrapper refreshes first.
        If (expressionId = 21) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(2) Is Nothing Then
                dataContexts(2) = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(2), Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr21Get()
        End If
        ' Builds the same two-element array as id 16, through its own branch and getter, on the
        ' same cached context.
        If (expressionId = 22) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(2) Is Nothing Then
                dataContexts(2) = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(2), Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr22Get()
        End If
        ' Reads Operations in the same way as id 17, from the same cached context and slot.
        If (expressionId = 23) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(2) Is Nothing Then
                dataContexts(2) = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(2), Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr23Get()
        End If
        ' Location over resultatPython, like id 18, on the same cached Context3 in slot 3.
        If (expressionId = 24) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(3) Is Nothing Then
                dataContexts(3) = new Main_Expressions_TypedDataContext3(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(3), Main_Expressions_TypedDataContext3)
            Return dataContext.GetLocation(Of Global.UiPath.Python.PythonObject)(AddressOf dataContext.ValueType___Expr24Get, AddressOf dataContext.ValueType___Expr24Set, expressionId, rootActivity, activityContext)
        End If
        ' Location of soustraction, at slot 9 after the offset.
        If (expressionId = 25) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(3) Is Nothing Then
                dataContexts(3) = new Main_Expressions_TypedDataContext3(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(3), Main_Expressions_TypedDataContext3)
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr25Get, AddressOf dataContext.ValueType___Expr25Set, expressionId, rootActivity, activityContext)
        End If
        ' Reads resultatPython in the same way as id 20.
        If (expressionId = 26) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(2) Is Nothing Then
                dataContexts(2) = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(2), Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr26Get()
        End If
        ' Value of the labelled subtraction text, built from the soustraction field after a
        ' refresh.
        If (expressionId = 27) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContexts(2) Is Nothing Then
                dataContexts(2) = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(2), Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr27Get()
        End If
        ' An unknown id returns Nothing rather than raising an error.
        Return  Nothing
    End Function
    
    ''' <summary>
    ''' Unlike the other overload, this one never touches rootActivity, dataContextActivities or the
    ''' cache. It does not depend on the other overload having run first.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location)) As Object Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' This overload takes resolved locations and builds a new context on every call. Nothing
        ' is cached, and each call recomputes the offset from the shared count.
        If (expressionId = 0) Then
            ' The offset is locations.Count minus Context2_ForReadOnly's shared count, so that
            ' class's Validate must already have stored 11. Example: a list of 12 locations then
            ' gives offset 1.
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            ' The wrapper still refreshes the integer fields, so slots 0, 1, 8 and 9 must exist in
            ' this list as well.
            Return dataContext.ValueType___Expr0Get()
        End If
        If (expressionId = 1) Then
            ' Each call builds a fresh Context2, so each returned location wraps delegates bound
            ' to its own context object, not to one shared across calls.
            Dim dataContext = new Main_Expressions_TypedDataContext2(locations, true)
            ' Without an activity context, the location is built from the getter and setter alone.
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr1Get, AddressOf dataContext.ValueType___Expr1Set)
        End If
        If (expressionId = 2) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr2Get()
        End If
        If (expressionId = 3) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr3Get, AddressOf dataContext.ValueType___Expr3Set)
        End If
        If (expressionId = 4) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr4Get()
        End If
        If (expressionId = 5) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr5Get, AddressOf dataContext.ValueType___Expr5Set)
        End If
        If (expressionId = 6) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr6Get, AddressOf dataContext.ValueType___Expr6Set)
        End If
        ' Id 7 builds its message from a new context on each call, so nothing computed for an
        ' earlier call is reused.
        If (expressionId = 7) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr7Get()
        End If
        If (expressionId = 8) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr8Get, AddressOf dataContext.ValueType___Expr8Set)
        End If
        ' Id 9 returns the listeChemins String unchanged, typed as Object.
        If (expressionId = 9) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr9Get()
        End If
        If (expressionId = 10) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr10Get()
        End If
        If (expressionId = 11) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr11Get()
        End If
        If (expressionId = 12) Then
            ' Context3_ForReadOnly subtracts its own shared count of 12, which its Validate sets.
            ' Example: 16 locations give offset 4, so cheminScriptPython comes from index 7.
            Dim dataContext = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr12Get()
        End If
        If (expressionId = 13) Then
            ' The location's delegates point at ValueType___Expr13Get and ValueType___Expr13Set.
            ' Each later read through it refreshes the integer fields, and each write also stores
            ' them back.
            Dim dataContext = new Main_Expressions_TypedDataContext3(locations, true)
            Return dataContext.GetLocation(Of Global.UiPath.Python.PythonObject)(AddressOf dataContext.ValueType___Expr13Get, AddressOf dataContext.ValueType___Expr13Set)
        End If
        If (expressionId = 14) Then
            Dim dataContext = new Main_Expressions_TypedDataContext3(locations, true)
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr14Get, AddressOf dataContext.ValueType___Expr14Set)
        End If
        If (expressionId = 15) Then
            Dim dataContext = new Main_Expressions_TypedDataContext3(locations, true)
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr15Get, AddressOf dataContext.ValueType___Expr15Set)
        End If
        If (expressionId = 16) Then
            ' Ids 16 and 22 each build a new context here, so the array carries the integers of
            ' this list as they are at the time of the call.
            Dim dataContext = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr16Get()
        End If
        If (expressionId = 17) Then
            Dim dataContext = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr17Get()
        End If
        If (expressionId = 18) Then
            Dim dataContext = new Main_Expressions_TypedDataContext3(locations, true)
            Return dataContext.GetLocation(Of Global.UiPath.Python.PythonObject)(AddressOf dataContext.ValueType___Expr18Get, AddressOf dataContext.ValueType___Expr18Set)
        End If
        If (expressionId = 19) Then
            Dim dataContext = new Main_Expressions_TypedDataContext3(locations, true)
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr19Get, AddressOf dataContext.ValueType___Expr19Set)
        End If
        If (expressionId = 20) Then
            Dim dataContext = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr20Get()
        End If
        If (expressionId = 21) Then
            Dim dataContext = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr21Get()
        End If
        If (expressionId = 22) Then
            Dim dataContext = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr22Get()
        End If
        If (expressionId = 23) Then
            Dim dataContext = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr23Get()
        End If
        If (expressionId = 24) Then
            Dim dataContext = new Main_Expressions_TypedDataContext3(locations, true)
            Return dataContext.GetLocation(Of Global.UiPath.Python.PythonObject)(AddressOf dataContext.ValueType___Expr24Get, AddressOf dataContext.ValueType___Expr24Set)
        End If
        If (expressionId = 25) Then
            Dim dataContext = new Main_Expressions_TypedDataContext3(locations, true)
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr25Get, AddressOf dataContext.ValueType___Expr25Set)
        End If
        If (expressionId = 26) Then
            Dim dataContext = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr26Get()
        End If
        If (expressionId = 27) Then
            Dim dataContext = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr27Get()
        End If
        ' An unknown id returns Nothing here as well.
        Return  Nothing
    End Function
    
    ''' <summary>
    ''' Maps an expression text from the workflow to its id. A match needs the same direction (value
    ''' or reference), the exact type (compared with Is, so a derived type fails) and the same text
    ''' character for character. The tests run in id order and the first match returns, so a text
    ''' listed twice with the same type and direction always gets the lower id.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(ByVal type As Global.System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' The conditions are joined with AndAlso, so Validate runs only after direction, type and
        ' text have all matched. This matters because Validate also stores the shared count that
        ' the context constructors read later.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            ' The ByRef id gets a real value only together with True. The single False path, at
            ' the end, sets it to -1.
            expressionId = 0
            Return true
        End If
        ' isReference True means the activity writes to the expression. The text is then a bare
        ' variable name, and the id resolves to a location rather than a value.
        If ((isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "racineApplicationsLocales") _
                    AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            ' Id 1 is validated with Context2, not the read-only class. The checks are the same,
            ' but the count of 11 is stored in Context2's own shared field.
            expressionId = 1
            Return true
        End If
        ' Doubled quotes are the escape for one quote mark inside a VB string literal. The
        ' workflow text itself therefore holds an ordinary quoted literal joined to the variable
        ' with +.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "racineApplicationsLocales+""\Programs\Python\Python312\""") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 2
            Return true
        End If
        ' Id 3 writes environnementPython312. Id 11 further down reads the same name as a value.
        If ((isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "environnementPython312") _
                    AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 3
            Return true
        End If
        ' The text differs from id 2 only in the literal after the root, so any edit to either
        ' literal makes that text match neither id.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "racineApplicationsLocales+""\Programs\Python\Python312\python312.dll""") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 4
            Return true
        End If
        ' Id 5 is the write side of librairiePython312, and id 10 is the read side.
        If ((isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "librairiePython312") _
                    AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 5
            Return true
        End If
        ' Id 6 writes cheminScriptPython. Ids 7 and 12 read it inside longer texts.
        If ((isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "cheminScriptPython") _
                    AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 6
            Return true
        End If
        ' This is the exact message text from the workflow. Changing a label, an accent, a space
        ' or one VbCrLf there stops this test from matching.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = """Chemin vers les applications locales : "" & racineApplicationsLocales & VbCrLf & VbCrLf & ""Répertoire environnement Python : "" & environnementPython312 & VbCrLf & VbCrLf & ""Chemin DLL Python : "" & librairiePython312 & VbCrLf & VbCrLf & ""Chemin de l'application Python : "" & cheminScriptPython") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            ' Only a String request matches here. The same text requested as Object would pass
            ' this test by and fall through to the -1 result.
            expressionId = 7
            Return true
        End If
        ' Ids 8 and 9 share the text listeChemins. Here the request must be a reference of type
        ' String.
        If ((isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "listeChemins") _
                    AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 8
            Return true
        End If
        ' The text is the same as id 8, but here it is read as Object, not assigned, so it gets
        ' its own id and a read-only context.
        If ((Not isReference  _
                    AndAlso (type Is GetType(Object))  _
                    AndAlso (expressionText = "listeChemins") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 9
            Return true
        End If
        ' Same text and type as id 5 with the opposite direction, so the isReference flag alone
        ' decides between the two ids.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "librairiePython312") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 10
            Return true
        End If
        ' Like id 10, this is the read side of a written variable, here the one id 3 writes.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "environnementPython312") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 11
            Return true
        End If
        ' The script file is joined with a forward slash while the other paths use backslashes.
        ' The text must keep that exact form to match.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "cheminScriptPython & ""/Operations.py""") _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            ' From id 12 on, every test validates with a Context3 class, which needs at least 12
            ' references. A list that passes the Context2 checks can therefore still fail here.
            expressionId = 12
            Return true
        End If
        ' Operations as a reference matches here. The same text as a value of the same type
        ' matches id 17 further down.
        If ((isReference  _
                    AndAlso (type Is GetType(PythonObject))  _
                    AndAlso (expressionText = "Operations") _
                    AndAlso Main_Expressions_TypedDataContext3.Validate(locations, true, 0))) Then
            expressionId = 13
            Return true
        End If
        ' The type must be exactly System.Int32. A request typed Long or Object fails the Is test.
        If ((isReference  _
                    AndAlso (type Is GetType(Integer))  _
                    AndAlso (expressionText = "nombre1") _
                    AndAlso Main_Expressions_TypedDataContext3.Validate(locations, true, 0))) Then
            expressionId = 14
            Return true
        End If
        If ((isReference  _
                    AndAlso (type Is GetType(Integer))  _
                    AndAlso (expressionText = "nombre2") _
                    AndAlso Main_Expressions_TypedDataContext3.Validate(locations, true, 0))) Then
            expressionId = 15
            Return true
        End If
        ' This matches only when the consumer asks for IEnumerable(Of Object) exactly. An Object()
        ' or List request would fail the type test.
        If ((Not isReference  _
                    AndAlso (type Is GetType(Global.System.Collections.Generic.IEnumerable(Of Object)))  _
                    AndAlso (expressionText = "new Object() {nombre1, nombre2}") _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 16
            Return true
        End If
        ' A value read of Operations. Context3_ForReadOnly.Validate checks the same 12 names and
        ' types as the read-write class.
        If ((Not isReference  _
                    AndAlso (type Is GetType(PythonObject))  _
                    AndAlso (expressionText = "Operations") _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 17
            Return true
        End If
        ' resultatPython sits in slot 7, which Context2 owns, but this test validates with
        ' Context3. A list of only 11 references therefore fails here.
        If ((isReference  _
                    AndAlso (type Is GetType(PythonObject))  _
                    AndAlso (expressionText = "resultatPython") _
                    AndAlso Main_Expressions_TypedDataContext3.Validate(locations, true, 0))) Then
            expressionId = 18
            Return true
        End If
        ' addition is written as an Integer reference. The text is a bare name, so the name inside
        ' any larger expression would not match.
        If ((isReference  _
                    AndAlso (type Is GetType(Integer))  _
                    AndAlso (expressionText = "addition") _
                    AndAlso Main_Expressions_TypedDataContext3.Validate(locations, true, 0))) Then
            expressionId = 19
            Return true
        End If
        ' Read side of resultatPython, again validated with the 12-slot class.
        If ((Not isReference  _
                    AndAlso (type Is GetType(PythonObject))  _
                    AndAlso (expressionText = "resultatPython") _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 20
            Return true
        End If
        ' This text uses + and .ToString, while id 7 uses &. Each one must be matched exactly as
        ' written in the workflow.
        If ((Not isReference  _
                    AndAlso (type Is GetType(Object))  _
                    AndAlso (expressionText = """Addition : "" + addition.ToString") _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 21
            Return true
        End If
        If ((Not isReference  _
                    AndAlso (type Is GetType(Global.System.Collections.Generic.IEnumerable(Of Object)))  _
                    AndAlso (expressionText = "new Object() {nombre1, nombre2}") _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 22
            Return true
        End If
        If ((Not isReference  _
                    AndAlso (type Is GetType(PythonObject))  _
                    AndAlso (expressionText = "Operations") _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 23
            Return true
        End If
        If ((isReference  _
                    AndAlso (type Is GetType(PythonObject))  _
                    AndAlso (expressionText = "resultatPython") _
                    AndAlso Main_Expressions_TypedDataContext3.Validate(locations, true, 0))) Then
            expressionId = 24
            Return true
        End If
        ' soustraction is slot 9 and is written through its Integer field, in the same way as
        ' addition.
        If ((isReference  _
                    AndAlso (type Is GetType(Integer))  _
                    AndAlso (expressionText = "soustraction") _
                    AndAlso Main_Expressions_TypedDataContext3.Validate(locations, true, 0))) Then
            expressionId = 25
            Return true
        End If
        If ((Not isReference  _
                    AndAlso (type Is GetType(PythonObject))  _
                    AndAlso (expressionText = "resultatPython") _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 26
            Return true
        End If
        ' Typed Object like id 21. The two texts differ only in the label and the variable name,
        ' and each must match exactly.
        If ((Not isReference  _
                    AndAlso (type Is GetType(Object))  _
                    AndAlso (expressionText = """Soustraction : "" + soustraction.ToString") _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 27
            Return true
        End If
        ' -1 together with False means that no text, type and direction matched, or that the
        ' location list failed Validate.
        expressionId = -1
        Return false
    End Function
    
    ''' <summary>
    ''' The id is not read. Since every call returns a new list, a caller can change the result
    ''' without affecting any later call.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As Global.System.Collections.Generic.IList(Of String) Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        ' Always a new, empty list, whatever the id.
        Return  New Global.System.Collections.Generic.List(Of String)
    End Function
    
    ''' <summary>
    ''' Each branch builds a throwaway context from the references alone and returns the tree it
    ''' describes. Nothing is cached, no Validate runs and no shared count is read.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference)) As Global.System.Linq.Expressions.Expression Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' These contexts are built from references only, so no offset is computed and it stays 0.
        ' Each id uses the same context class as in InvokeExpression, because the tree method for
        ' that id exists only on that class.
        If (expressionId = 0) Then
            ' The id 0 tree reads no workflow variable. It only calls Environment.GetFolderPath.
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr0GetTree()
        End If
        If (expressionId = 1) Then
            ' For a reference id the tree describes only the getter. No setter appears in it.
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr1GetTree()
        End If
        If (expressionId = 2) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr2GetTree()
        End If
        If (expressionId = 3) Then
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr3GetTree()
        End If
        If (expressionId = 4) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr4GetTree()
        End If
        If (expressionId = 5) Then
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr5GetTree()
        End If
        If (expressionId = 6) Then
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr6GetTree()
        End If
        If (expressionId = 7) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr7GetTree()
        End If
        If (expressionId = 8) Then
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr8GetTree()
        End If
        If (expressionId = 9) Then
            ' The id 9 tree wraps the String read in a Convert to Object.
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr9GetTree()
        End If
        If (expressionId = 10) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr10GetTree()
        End If
        If (expressionId = 11) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr11GetTree()
        End If
        If (expressionId = 12) Then
            ' From id 12 on, the contexts are Context3 classes. Their trees look members up by
            ' name on the Context2 class that declares them.
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr12GetTree()
        End If
        If (expressionId = 13) Then
            Return New Main_Expressions_TypedDataContext3(locationReferences).__Expr13GetTree()
        End If
        If (expressionId = 14) Then
            ' The Integer ids 14, 15, 19 and 25 get trees over fields, not properties.
            Return New Main_Expressions_TypedDataContext3(locationReferences).__Expr14GetTree()
        End If
        If (expressionId = 15) Then
            Return New Main_Expressions_TypedDataContext3(locationReferences).__Expr15GetTree()
        End If
        If (expressionId = 16) Then
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr16GetTree()
        End If
        If (expressionId = 17) Then
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr17GetTree()
        End If
        If (expressionId = 18) Then
            Return New Main_Expressions_TypedDataContext3(locationReferences).__Expr18GetTree()
        End If
        If (expressionId = 19) Then
            Return New Main_Expressions_TypedDataContext3(locationReferences).__Expr19GetTree()
        End If
        If (expressionId = 20) Then
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr20GetTree()
        End If
        If (expressionId = 21) Then
            ' The trees for ids 21 and 27 call Integer.ToString and String.Concat, then convert
            ' the result to Object.
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr21GetTree()
        End If
        If (expressionId = 22) Then
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr22GetTree()
        End If
        If (expressionId = 23) Then
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr23GetTree()
        End If
        If (expressionId = 24) Then
            Return New Main_Expressions_TypedDataContext3(locationReferences).__Expr24GetTree()
        End If
        If (expressionId = 25) Then
            Return New Main_Expressions_TypedDataContext3(locationReferences).__Expr25GetTree()
        End If
        If (expressionId = 26) Then
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr26GetTree()
        End If
        If (expressionId = 27) Then
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr27GetTree()
        End If
        ' An unknown id returns Nothing.
        Return  Nothing
    End Function
    
    ''' <summary>
    ''' Root of the read-write chain. It declares no variables and expects no slots of its own.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0
        Inherits Global.System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' Context0's copy of the offset. When a derived class sets its offset, this field receives
        ''' the same value as every level above it.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Private and Shared, so each context class keeps its own count, and all instances of this
        ''' class read the same value. Validate here sets it to 0.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' With computelocationsOffset True, the offset is the list length minus this class's
        ''' count. The derived classes in this file always pass False here and set the offset
        ''' themselves.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                 ' Example: with a count of 0 and 5 references, the offset would be 5.
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' The same rule for the Location overload. The base class gets resolved locations instead
        ''' of references, and no activity context.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' This overload sets no offset, so the field keeps its default of 0.
        ''' GetExpressionTreeForExpression reaches it through every derived class.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Forwards both arguments unchanged to CompiledDataContext.GetDataContextActivities and
        ''' returns its result.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
             Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' Forwards all five arguments unchanged to
        ''' CompiledDataContext.GetCompiledDataContextCache. Every caller in this file passes 4 as
        ''' the count.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Overridable, but each derived class shadows it with a new method instead of overriding
        ''' it. A call made through a Context0 reference therefore lands here.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' This level owns no slots, so its count is 0, and the offset of a derived level decides
        ''' every index.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                 Return false
            End If
            ' Runs at the end of each successful Validate chain of the read-write classes, because
            ' each of them chains down here with False.
            expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Root of the read-only chain. Like Context0, it owns no slots.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits Global.System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' Same role as Context0's offset field, for the read-only chain.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Kept apart from Context0's count. The read-only and read-write chains never share a
        ''' shared field.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' The derived read-only classes also pass False here, then set the offset from their own
        ''' count.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Used only on the tree path, so the offset stays 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Same forwarder as in Context0. InvokeExpression reaches the data-context lookup through
        ''' this class.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
             Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Last step of the read-only offset chain. It stores the value and calls nothing further.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
        End Sub
        
        Public Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                 Return false
            End If
            ' Sets only this class's count. Context2_ForReadOnly keeps its own 11 separately.
            expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Adds no variables. It only passes construction, the offset and validation down to Context0.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions_TypedDataContext0
        
        ''' <summary>
        ''' Context1 declares no properties, so this copy of the offset is only kept in step with
        ''' the others.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Validate sets it to 0, since this level owns no slots.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False is passed because SetLocationsOffset here shadows rather than overrides. A
            ' call made inside the base constructor would reach only the base field, with the base
            ' count of 0. The offset is set below instead, once, and walks down the chain.
            MyBase.New(locations, activityContext, false)
            ' Runs only when the caller passed True, which the derived constructors in this file
            ' never do.
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' The same pattern for resolved locations: the base gets False, and any offset is set
        ''' once, below.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Shadows gives Context1 its own helper of this name. The body is a direct pass-through to
        ''' CompiledDataContext.GetCompiledDataContextCache, identical to the one it hides.
        ''' </summary>
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the value in this class's field first, then hands it to Context0's version, so
        ''' one call from the most derived class fills every field down the chain.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
             MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Sets its own count to 0 and forwards the offset it was given unchanged.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                 Return false
            End If
            expectedLocationsCount = 0
            ' The offset is passed down unchanged. Context0 checks no slots, so only its count
            ' gets set.
            Return  Main_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only counterpart of Context1. It adds no variables.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions_TypedDataContext0_ForReadOnly
        
        ''' <summary>
        ''' The read-only counterpart of Context1's offset copy, with no properties that read it.
        ''' </summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Like Context1, it passes False to the base and sets any offset once itself.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Writes this level's copy and continues to Context0_ForReadOnly.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
             MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                 Return false
            End If
            expectedLocationsCount = 0
            ' Chains to the read-only root, which sets its own count to 0 and returns True.
            Return  Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-write view of the 11 workflow variables at slots 0 to 10 after the offset. The integers
    ''' are at 0, 1, 8 and 9, the strings at 2 to 6, and the Python objects at 7 and 10.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1
        
        ''' <summary>
        ''' Every property and both value-type methods of this class add this offset to their slot
        ''' number. When the object is a Context3, Context3 fills it with the list length minus 12.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Validate sets it to 11. Only this class's constructors read it.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Copy of slot 0, filled by GetValueTypeValues. Expressions and trees read this field, not
        ''' the slot.
        ''' </summary>
        Protected nombre2 As Integer
        
        ''' <summary>
        ''' Copy of slot 1. The id 14 tree looks this field up by its name on this class, so a
        ''' rename breaks that lookup only when the tree is built.
        ''' </summary>
        Protected nombre1 As Integer
        
        ''' <summary>
        ''' Copy of slot 8. Id 19's setter writes here first, and SetValueTypeValues then carries
        ''' the value to the workflow.
        ''' </summary>
        Protected addition As Integer
        
        ''' <summary>
        ''' Copy of slot 9. Id 25 writes it in the same way as addition.
        ''' </summary>
        Protected soustraction As Integer
        
        ''' <summary>
        ''' The base is told not to set an offset. This constructor sets it as the list length minus
        ''' this class's count, which is 11 once Validate has run.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                 ' Example: 12 references and a count of 11 give offset 1, so listeChemins is read
                 ' from index 3 and Operations from index 11.
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' The same rule for resolved locations. The overload of InvokeExpression that builds a new
        ''' context per call uses it.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Sets no offset, so every copy of it stays 0. GetExpressionTreeForExpression builds
        ''' Context2 objects this way.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Read-write because the reference ids need a setter. The getter and setter use the same
        ''' index, so a written value is read back from the same slot.
        ''' </summary>
        Protected Property listeChemins() As String
            Get
                ' Index 2 plus the offset. Validate has checked that this slot is named
                ' listeChemins and typed String.
                Return  CType(Me.GetVariableValue((2 + locationsOffset)),String)
            End Get
            Set
                ' Writes straight to the slot. No integer field is touched.
                Me.SetVariableValue((2 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 3. Id 6 writes it, and the read-only twin serves ids 7 and 12.
        ''' </summary>
        Protected Property cheminScriptPython() As String
            Get
                ' CType to String: a slot that holds Nothing yields Nothing.
                Return  CType(Me.GetVariableValue((3 + locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((3 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 4, the root folder that ids 2, 4 and 7 build on.
        ''' </summary>
        Protected Property racineApplicationsLocales() As String
            Get
                Return  CType(Me.GetVariableValue((4 + locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((4 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 5, the DLL path variable that id 5 writes.
        ''' </summary>
        Protected Property librairiePython312() As String
            Get
                Return  CType(Me.GetVariableValue((5 + locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((5 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 6, the environment folder that id 3 writes.
        ''' </summary>
        Protected Property environnementPython312() As String
            Get
                Return  CType(Me.GetVariableValue((6 + locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((6 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 7 holds a PythonObject. It is read and written through the slot, not copied into a
        ''' field like the integers.
        ''' </summary>
        Protected Property resultatPython() As Global.UiPath.Python.PythonObject
            Get
                Return  CType(Me.GetVariableValue((7 + locationsOffset)),Global.UiPath.Python.PythonObject)
            End Get
            Set
                Me.SetVariableValue((7 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 10, the Python object that id 13 writes and ids 17 and 23 read.
        ''' </summary>
        Protected Property Operations() As Global.UiPath.Python.PythonObject
            Get
                ' The slot numbers must match the ones Validate checks. Operations is at 10, after
                ' addition at 8 and soustraction at 9.
                Return  CType(Me.GetVariableValue((10 + locationsOffset)),Global.UiPath.Python.PythonObject)
            End Get
            Set
                Me.SetVariableValue((10 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Called as Context2.GetCompiledDataContextCacheHelper for ids 1, 3, 5, 6 and 8. The body
        ''' passes the same five arguments as every other copy of the helper.
        ''' </summary>
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Every level keeps its own private offset, because each property reads the field of the
        ''' class that declares it. Chaining to the base keeps all these copies equal.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
             ' Chains to Context1, which chains to Context0, so after one call every offset field
             ' from this level down holds the same number.
             MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
         ''' <summary>
         ''' Builds a parameterless lambda that reads the property on this very instance, captured
         ''' with Expression.Constant. NonPublic is needed because the property is Protected.
         ''' </summary>
         Friend Function __Expr1GetTree() As Global.System.Linq.Expressions.Expression
            ' get_racineApplicationsLocales is the getter name the property compiles to, and it is
            ' looked up by string. A rename is caught only when this tree is built.
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_racineApplicationsLocales", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            ' The rewritten tree is what GetExpressionTreeForExpression returns for id 1.
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         ''' <summary>
         ''' DebuggerHidden keeps the debugger from stopping or stepping inside this body.
         ''' </summary>
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr1Get() As String
            ' Reads slot 4 plus the offset directly. No integer field is involved.
            Return Me.racineApplicationsLocales
        End Function
        
        ''' <summary>
        ''' The integer fields are refreshed before every read. A context taken from the cache then
        ''' sees current workflow values, not the ones from its first use.
        ''' </summary>
        Friend Function ValueType___Expr1Get() As String
            Me.GetValueTypeValues()
            Return __Expr1Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr1Set(ByVal value As String)
            ' Goes through the property setter to slot 4. Only the integers are written back by
            ' the wrapper.
            Me.racineApplicationsLocales = value
        End Sub
        
        ''' <summary>
        ''' The setter delegate handed to GetLocation for id 1.
        ''' </summary>
        Friend Sub ValueType___Expr1Set(ByVal value As String)
            ' The integer fields are loaded before the write because SetValueTypeValues below
            ' stores all four of them back, even though this setter changes a String.
            Me.GetValueTypeValues()
            ' The String is written between the read of the integers and their write-back. The
            ' write-back touches only slots 0, 1, 8 and 9, so it cannot overwrite this value.
            Me.__Expr1Set(value)
            Me.SetValueTypeValues()            
        End Sub
        
         ''' <summary>
         ''' Tree for id 3, built like the id 1 tree but through get_environnementPython312.
         ''' </summary>
         Friend Function __Expr3GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_environnementPython312", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr3Get() As String
            Return Me.environnementPython312
        End Function
        
        ''' <summary>
        ''' Getter delegate for id 3's location: it refreshes the integers, then reads slot 6.
        ''' </summary>
        Friend Function ValueType___Expr3Get() As String
            Me.GetValueTypeValues()
            Return __Expr3Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr3Set(ByVal value As String)
            Me.environnementPython312 = value
        End Sub
        
        ''' <summary>
        ''' Setter delegate for id 3: it reads the integers, writes the String, and stores the
        ''' integers back unchanged.
        ''' </summary>
        Friend Sub ValueType___Expr3Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr3Set(value)
            Me.SetValueTypeValues()            
        End Sub
        
         ''' <summary>
         ''' Tree for id 5 over get_librairiePython312.
         ''' </summary>
         Friend Function __Expr5GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_librairiePython312", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr5Get() As String
            Return Me.librairiePython312
        End Function
        
        ''' <summary>
        ''' Getter delegate behind the id 5 location.
        ''' </summary>
        Friend Function ValueType___Expr5Get() As String
            Me.GetValueTypeValues()
            Return __Expr5Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr5Set(ByVal value As String)
            Me.librairiePython312 = value
        End Sub
        
        ''' <summary>
        ''' Setter delegate behind the id 5 location.
        ''' </summary>
        Friend Sub ValueType___Expr5Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr5Set(value)
            Me.SetValueTypeValues()            
        End Sub
        
         ''' <summary>
         ''' Tree for id 6 over get_cheminScriptPython.
         ''' </summary>
         Friend Function __Expr6GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_cheminScriptPython", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr6Get() As String
            ' Returns the folder that ids 7 and 12 build on.
            Return Me.cheminScriptPython
        End Function
        
        Friend Function ValueType___Expr6Get() As String
            Me.GetValueTypeValues()
            Return __Expr6Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr6Set(ByVal value As String)
            Me.cheminScriptPython = value
        End Sub
        
        ''' <summary>
        ''' Setter delegate for id 6. As with the other String ids, the integer write-back only
        ''' repeats what was just read.
        ''' </summary>
        Friend Sub ValueType___Expr6Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr6Set(value)
            Me.SetValueTypeValues()            
        End Sub
        
         ''' <summary>
         ''' Tree for id 8. The lambda is typed String, unlike the Object lambda of id 9.
         ''' </summary>
         Friend Function __Expr8GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_listeChemins", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr8Get() As String
            ' Read here as String, and as Object through id 9.
            Return Me.listeChemins
        End Function
        
        Friend Function ValueType___Expr8Get() As String
            Me.GetValueTypeValues()
            Return __Expr8Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr8Set(ByVal value As String)
            Me.listeChemins = value
        End Sub
        
        Friend Sub ValueType___Expr8Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr8Set(value)
            Me.SetValueTypeValues()            
        End Sub
        
         ''' <summary>
         ''' Integer variables are copied into plain fields, and expressions and trees bind to those
         ''' fields. A slot holding Nothing reads as 0 through CType. The slot numbers 0, 1, 8 and 9
         ''' must agree with the ones Validate checks.
         ''' </summary>
         Protected Overrides Sub GetValueTypeValues()
            ' Slot 0 goes to nombre2 and slot 1 to nombre1. The mapping follows the slot
            ' positions, not the digits in the names.
            nombre2 = CType(Me.GetVariableValue((0 + locationsOffset)),Integer)
            nombre1 = CType(Me.GetVariableValue((1 + locationsOffset)),Integer)
            ' Slots 8 and 9 come after the strings and resultatPython at 2 to 7, so the four
            ' integers do not sit next to each other.
            addition = CType(Me.GetVariableValue((8 + locationsOffset)),Integer)
            soustraction = CType(Me.GetVariableValue((9 + locationsOffset)),Integer)
             ' Context1 and Context0 do not override this method, so the base call reaches
             ' CompiledDataContext's own implementation.
             MyBase.GetValueTypeValues
        End Sub
        
         ''' <summary>
         ''' This writes all four integers back, not only the one an expression changed, so the
         ''' fields must hold current values first. A setter that skipped the read before it would
         ''' store stale values, or 0 on a fresh context, into the other three slots.
         ''' </summary>
         Protected Overrides Sub SetValueTypeValues()
            ' The writes use the same slot order as the reads: 0, 1, 8, 9. Example: after id 19
            ' sets addition to 12, with nombre2 at 5 and nombre1 at 7, slots 0, 1 and 8 get 5, 7
            ' and 12, and slot 9 gets soustraction unchanged.
            Me.SetVariableValue((0 + locationsOffset), nombre2)
            Me.SetVariableValue((1 + locationsOffset), nombre1)
            Me.SetVariableValue((8 + locationsOffset), addition)
            Me.SetVariableValue((9 + locationsOffset), soustraction)
             ' As with the read, the base call reaches CompiledDataContext, since no class in
             ' between declares an override.
             MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' When Context3 calls this with False, the count check and the recomputation below are
        ''' skipped. The offset Context3 worked out from 12 is used as given.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Fewer than 11 references cannot hold every slot, so the check fails before indexing
            ' into the list.
            If (validateLocationCount AndAlso (locationReferences.Count < 11)) Then
                 Return false
            End If
            ' The offset is recomputed only on a direct call. CanExecuteExpression always passes
            ' True.
            If validateLocationCount Then
                 ' Slots are counted from the end of the list, because the scopes around this one
                 ' put their variables first. Example: with 14 references the offset is 14 - 11 =
                 ' 3, so listeChemins must be at index 2 + 3 = 5 and Operations at 10 + 3 = 13.
                 offset = (locationReferences.Count - 11)
            End If
            ' The constructors read this shared count to work out their offset. Validate must
            ' therefore run before a context is built with computelocationsOffset True. Until it
            ' runs the count is 0, and the offset would equal the whole list length.
            expectedLocationsCount = 11
            ' Names are compared exactly, and types are compared with Is. A renamed variable or a
            ' derived type therefore fails validation.
            If ((Not (locationReferences(offset + 2).Name = "listeChemins")  _
                        OrElse Not (locationReferences(offset + 2).Type Is GetType(String)))) Then
                ' Each failed check returns at once, so later slots are not examined. The count
                ' already stored above stays 11 even when validation fails.
                Return false
            End If
            If ((Not (locationReferences(offset + 3).Name = "cheminScriptPython")  _
                        OrElse Not (locationReferences(offset + 3).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 4).Name = "racineApplicationsLocales")  _
                        OrElse Not (locationReferences(offset + 4).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 5).Name = "librairiePython312")  _
                        OrElse Not (locationReferences(offset + 5).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 6).Name = "environnementPython312")  _
                        OrElse Not (locationReferences(offset + 6).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 7).Name = "resultatPython")  _
                        OrElse Not (locationReferences(offset + 7).Type Is GetType(Global.UiPath.Python.PythonObject)))) Then
                ' resultatPython must be typed exactly PythonObject, under the same Is rule as the
                ' strings.
                Return false
            End If
            ' The Python object slot at 10 is checked between the strings and the integers. The
            ' order of the checks does not matter, only the index of each.
            If ((Not (locationReferences(offset + 10).Name = "Operations")  _
                        OrElse Not (locationReferences(offset + 10).Type Is GetType(Global.UiPath.Python.PythonObject)))) Then
                Return false
            End If
            ' The integer names are checked last. With 11 references the offset is 0, so the first
            ' entry of the list must be nombre2.
            If ((Not (locationReferences(offset + 0).Name = "nombre2")  _
                        OrElse Not (locationReferences(offset + 0).Type Is GetType(Integer)))) Then
                Return false
            End If
            ' Slot 1 must be nombre1. A list with the two names swapped fails here even though
            ' both are Integer.
            If ((Not (locationReferences(offset + 1).Name = "nombre1")  _
                        OrElse Not (locationReferences(offset + 1).Type Is GetType(Integer)))) Then
                Return false
            End If
            ' addition must be at slot 8, right after the Python object at 7.
            If ((Not (locationReferences(offset + 8).Name = "addition")  _
                        OrElse Not (locationReferences(offset + 8).Type Is GetType(Integer)))) Then
                Return false
            End If
            ' soustraction must be at slot 9. Example: with 16 references the offset is 5, and
            ' this check reads index 14.
            If ((Not (locationReferences(offset + 9).Name = "soustraction")  _
                        OrElse Not (locationReferences(offset + 9).Type Is GetType(Integer)))) Then
                Return false
            End If
            ' False keeps the offset already worked out from 11. The ancestors declare no
            ' variables and only set their own shared count to 0.
            Return  Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only view of the same 11 slots as Context2, used for value expressions. Its properties
    ''' have no setters, and it has no SetValueTypeValues override.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions_TypedDataContext1_ForReadOnly
        
        ''' <summary>
        ''' Offset for this read-only level. When the object is a Context3_ForReadOnly, that class
        ''' fills it with the list length minus 12.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Separate from Context2's count. Only this class's Validate sets it to 11.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Copy of slot 0, refreshed by this class's GetValueTypeValues. The trees of ids 16 and 22
        ''' look it up by name.
        ''' </summary>
        Protected nombre2 As Integer
        
        ''' <summary>
        ''' Copy of slot 1, the first element of the array that ids 16 and 22 build.
        ''' </summary>
        Protected nombre1 As Integer
        
        ''' <summary>
        ''' Copy of slot 8, formatted by id 21.
        ''' </summary>
        Protected addition As Integer
        
        ''' <summary>
        ''' Copy of slot 9, formatted by id 27.
        ''' </summary>
        Protected soustraction As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                 ' Example: 11 references give offset 0, the smallest list that Validate accepts.
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' The offset stays 0. This overload is used only to build trees.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' ReadOnly: value ids never write back, so this class has no setter.
        ''' </summary>
        Protected ReadOnly Property listeChemins() As String
            Get
                Return  CType(Me.GetVariableValue((2 + locationsOffset)),String)
            End Get
        End Property
        
        Protected ReadOnly Property cheminScriptPython() As String
            Get
                Return  CType(Me.GetVariableValue((3 + locationsOffset)),String)
            End Get
        End Property
        
        ''' <summary>
        ''' The trees and getters of ids 2, 4 and 7 read this property.
        ''' </summary>
        Protected ReadOnly Property racineApplicationsLocales() As String
            Get
                Return  CType(Me.GetVariableValue((4 + locationsOffset)),String)
            End Get
        End Property
        
        Protected ReadOnly Property librairiePython312() As String
            Get
                Return  CType(Me.GetVariableValue((5 + locationsOffset)),String)
            End Get
        End Property
        
        Protected ReadOnly Property environnementPython312() As String
            Get
                Return  CType(Me.GetVariableValue((6 + locationsOffset)),String)
            End Get
        End Property
        
        Protected ReadOnly Property resultatPython() As Global.UiPath.Python.PythonObject
            Get
                Return  CType(Me.GetVariableValue((7 + locationsOffset)),Global.UiPath.Python.PythonObject)
            End Get
        End Property
        
        ''' <summary>
        ''' Ids 17 and 23 read this through the read-only Context3.
        ''' </summary>
        Protected ReadOnly Property Operations() As Global.UiPath.Python.PythonObject
            Get
                Return  CType(Me.GetVariableValue((10 + locationsOffset)),Global.UiPath.Python.PythonObject)
            End Get
        End Property
        
        ''' <summary>
        ''' InvokeExpression calls this for ids 0, 2, 4, 7, 9, 10 and 11.
        ''' </summary>
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the offset for this level's read-only properties, then passes it down the
        ''' read-only chain.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
             ' Context1_ForReadOnly and then Context0_ForReadOnly receive the same value next.
             MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
         ''' <summary>
         ''' The tree calls the static GetFolderPath with a constant enum argument. Nothing as the
         ''' target marks the call as static.
         ''' </summary>
         Friend Function __Expr0GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Nothing, GetType(Global.System.Environment).GetMethod("GetFolderPath", Global.System.Reflection.BindingFlags.Public Or Global.System.Reflection.BindingFlags.Static, Nothing, New Global.System.Type() {GetType(Global.System.Environment.SpecialFolder)}, Nothing), New Global.System.Linq.Expressions.Expression() {Global.System.Linq.Expressions.Expression.Constant(Global.System.Environment.SpecialFolder.LocalApplicationData)}))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr0Get() As String
            ' Resolves the local application data folder of the account running the workflow. It
            ' reads no workflow variable.
            Return Global.System.Environment.GetFolderPath(Global.System.Environment.SpecialFolder.LocalApplicationData)
        End Function
        
        ''' <summary>
        ''' The integer fields are refreshed even though this expression reads none of them, so
        ''' slots 0, 1, 8 and 9 must still exist.
        ''' </summary>
        Friend Function ValueType___Expr0Get() As String
            Me.GetValueTypeValues()
            Return __Expr0Get
        End Function
        
         ''' <summary>
         ''' Concat(String, String) is looked up by its exact parameter types, so the tree matches
         ''' the two-operand + in __Expr2Get.
         ''' </summary>
         Friend Function __Expr2GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Nothing, GetType(String).GetMethod("Concat", Global.System.Reflection.BindingFlags.Public Or Global.System.Reflection.BindingFlags.Static, Nothing, New Global.System.Type() {GetType(String), GetType(String)}, Nothing), New Global.System.Linq.Expressions.Expression() {Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_racineApplicationsLocales", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)), Global.System.Linq.Expressions.Expression.Constant("\Programs\Python\Python312\")}))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr2Get() As String
            ' The literal supplies the separator after the root. Example: root "C:\Local" gives
            ' "C:\Local\Programs\Python\Python312\", which ends in a backslash.
            Return (Me.racineApplicationsLocales + "\Programs\Python\Python312\")
        End Function
        
        Friend Function ValueType___Expr2Get() As String
            Me.GetValueTypeValues()
            Return __Expr2Get
        End Function
        
         ''' <summary>
         ''' Same shape as the id 2 tree, with the DLL file name in the constant.
         ''' </summary>
         Friend Function __Expr4GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Nothing, GetType(String).GetMethod("Concat", Global.System.Reflection.BindingFlags.Public Or Global.System.Reflection.BindingFlags.Static, Nothing, New Global.System.Type() {GetType(String), GetType(String)}, Nothing), New Global.System.Linq.Expressions.Expression() {Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_racineApplicationsLocales", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)), Global.System.Linq.Expressions.Expression.Constant("\Programs\Python\Python312\python312.dll")}))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr4Get() As String
            ' This is the same root followed by the DLL file name. Example: "C:\Local" gives
            ' "C:\Local\Programs\Python\Python312\python312.dll".
            Return (Me.racineApplicationsLocales + "\Programs\Python\Python312\python312.dll")
        End Function
        
        Friend Function ValueType___Expr4Get() As String
            Me.GetValueTypeValues()
            Return __Expr4Get
        End Function
        
         Friend Function __Expr7GetTree() As Global.System.Linq.Expressions.Expression
            ' The tree uses the String() overload of Concat with eight pieces, in the same order
            ' as __Expr7Get, so both ways of evaluating give the same text.
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Nothing, GetType(String).GetMethod("Concat", Global.System.Reflection.BindingFlags.Public Or Global.System.Reflection.BindingFlags.Static, Nothing, New Global.System.Type() {GetType(String())}, Nothing), New Global.System.Linq.Expressions.Expression() {Global.System.Linq.Expressions.Expression.NewArrayInit(GetType(String), New Global.System.Linq.Expressions.Expression() {Global.System.Linq.Expressions.Expression.Constant("Chemin vers les applications locales : "), Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_racineApplicationsLocales", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)), Global.System.Linq.Expressions.Expression.Constant(vbCrLf & vbCrLf & "Répertoire environnement Python : "), Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_environnementPython312", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)), Global.System.Linq.Expressions.Expression.Constant(vbCrLf & vbCrLf & "Chemin DLL Python : "), Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_librairiePython312", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)), Global.System.Linq.Expressions.Expression.Constant(vbCrLf & vbCrLf & "Chemin de l'application Python : "), Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_cheminScriptPython", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing))})}))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr7Get() As String
            ' Four label and value pairs, each separated by a blank line made of two CRLFs. A
            ' variable that is Nothing adds nothing, because string concatenation treats it as
            ' empty.
            Return ((((((((("Chemin vers les applications locales : " + Me.racineApplicationsLocales) + (vbCrLf & vbCrLf & "Répertoire environnement Python : ")) + Me.environnementPython312) + (vbCrLf & vbCrLf & "Chemin DLL Python : ")) + Me.librairiePython312) + (vbCrLf & vbCrLf & "Chemin de l'application Python : ")) + Me.cheminScriptPython)))
        End Function
        
        Friend Function ValueType___Expr7Get() As String
            Me.GetValueTypeValues()
            Return __Expr7Get
        End Function
        
         Friend Function __Expr9GetTree() As Global.System.Linq.Expressions.Expression
            ' The String is converted to Object so the lambda matches the Object type the consumer
            ' asked for in CanExecuteExpression.
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Object))(Global.System.Linq.Expressions.Expression.Convert(Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_listeChemins", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)), GetType(Object)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr9Get() As Object
            ' The String is returned as Object, with no conversion of its content.
            Return Me.listeChemins
        End Function
        
        Friend Function ValueType___Expr9Get() As Object
            Me.GetValueTypeValues()
            Return __Expr9Get
        End Function
        
         ''' <summary>
         ''' Tree for id 10 over the read-only getter of librairiePython312.
         ''' </summary>
         Friend Function __Expr10GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_librairiePython312", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr10Get() As String
            Return Me.librairiePython312
        End Function
        
        Friend Function ValueType___Expr10Get() As String
            Me.GetValueTypeValues()
            Return __Expr10Get
        End Function
        
         ''' <summary>
         ''' Tree for id 11 over get_environnementPython312 of the read-only class.
         ''' </summary>
         Friend Function __Expr11GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_environnementPython312", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr11Get() As String
            Return Me.environnementPython312
        End Function
        
        Friend Function ValueType___Expr11Get() As String
            Me.GetValueTypeValues()
            Return __Expr11Get
        End Function
        
         ''' <summary>
         ''' This copies the integers into fields for reading only. This class has no write-back, so
         ''' a change to these fields never reaches the workflow.
         ''' </summary>
         Protected Overrides Sub GetValueTypeValues()
            ' Same slot-to-field mapping as Context2: slot 0 to nombre2, slot 1 to nombre1, slot 8
            ' to addition and slot 9 to soustraction.
            nombre2 = CType(Me.GetVariableValue((0 + locationsOffset)),Integer)
            nombre1 = CType(Me.GetVariableValue((1 + locationsOffset)),Integer)
            addition = CType(Me.GetVariableValue((8 + locationsOffset)),Integer)
            soustraction = CType(Me.GetVariableValue((9 + locationsOffset)),Integer)
             ' No class between here and CompiledDataContext overrides this method, so the base
             ' call reaches that class.
             MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Same checks as Context2.Validate. Only the shared count it writes and the class it
        ''' chains to differ.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 11)) Then
                 Return false
            End If
            If validateLocationCount Then
                 ' Example: 13 references give offset 2, and listeChemins must then be at index 4.
                 offset = (locationReferences.Count - 11)
            End If
            ' Stored before any name check, so even a failing call leaves this count at 11.
            expectedLocationsCount = 11
            If ((Not (locationReferences(offset + 2).Name = "listeChemins")  _
                        OrElse Not (locationReferences(offset + 2).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 3).Name = "cheminScriptPython")  _
                        OrElse Not (locationReferences(offset + 3).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 4).Name = "racineApplicationsLocales")  _
                        OrElse Not (locationReferences(offset + 4).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 5).Name = "librairiePython312")  _
                        OrElse Not (locationReferences(offset + 5).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 6).Name = "environnementPython312")  _
                        OrElse Not (locationReferences(offset + 6).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 7).Name = "resultatPython")  _
                        OrElse Not (locationReferences(offset + 7).Type Is GetType(Global.UiPath.Python.PythonObject)))) Then
                Return false
            End If
            ' Operations at slot 10 is checked before the integers, as in the read-write class.
            If ((Not (locationReferences(offset + 10).Name = "Operations")  _
                        OrElse Not (locationReferences(offset + 10).Type Is GetType(Global.UiPath.Python.PythonObject)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 0).Name = "nombre2")  _
                        OrElse Not (locationReferences(offset + 0).Type Is GetType(Integer)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 1).Name = "nombre1")  _
                        OrElse Not (locationReferences(offset + 1).Type Is GetType(Integer)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 8).Name = "addition")  _
                        OrElse Not (locationReferences(offset + 8).Type Is GetType(Integer)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 9).Name = "soustraction")  _
                        OrElse Not (locationReferences(offset + 9).Type Is GetType(Integer)))) Then
                Return false
            End If
            ' Chains with False, so the offset worked out here is kept all the way down.
            Return  Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds slot 11, PythonEngineSessionProperty, typed Object. The location list must have at
    ''' least 12 entries.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext3
        Inherits Main_Expressions_TypedDataContext2
        
        ''' <summary>
        ''' Filled with the list length minus 12 and passed down, so Context2's field holds the same
        ''' number.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Validate sets it to 12.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' False stops Context2 from subtracting its own count of 11. The single call below uses 12
        ''' for every level.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                 ' Example: 14 references give offset 2, so the session is read from index 13 and
                 ' nombre2 from index 2.
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Validate accepts this slot only when its type is exactly Object, which is the type this
        ''' property returns.
        ''' </summary>
        Protected Property PythonEngineSessionProperty() As Object
            Get
                ' Slot 11 exists only in the lists of 12 or more entries that Context3 validates.
                ' It is read as Object with no cast.
                Return  Me.GetVariableValue((11 + locationsOffset))
            End Get
            Set
                Me.SetVariableValue((11 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' InvokeExpression calls this for ids 13, 14, 15, 18, 19, 24 and 25.
        ''' </summary>
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' One call fills this level and, through MyBase, Context2, Context1 and Context0.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
             MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
         Friend Function __Expr13GetTree() As Global.System.Linq.Expressions.Expression
            ' The getter is looked up by name on Context2, which declares Operations. NonPublic is
            ' needed because the property is Protected. Renaming the property breaks this lookup
            ' only when the tree is requested, not at build time.
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.Python.PythonObject)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.UiPath.Python.PythonObject))(Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_Operations", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         ''' <summary>
         ''' Operations is inherited from Context2, so this reads slot 10 with the offset that
         ''' Context3 passed down.
         ''' </summary>
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr13Get() As Global.UiPath.Python.PythonObject
            Return Me.Operations
        End Function
        
        Friend Function ValueType___Expr13Get() As Global.UiPath.Python.PythonObject
            ' MyBase resolves to the GetValueTypeValues of Context2, since this class declares no
            ' override of its own.
            MyBase.GetValueTypeValues
            Return __Expr13Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr13Set(ByVal value As Global.UiPath.Python.PythonObject)
            Me.Operations = value
        End Sub
        
        ''' <summary>
        ''' Setter delegate for id 13's location.
        ''' </summary>
        Friend Sub ValueType___Expr13Set(ByVal value As Global.UiPath.Python.PythonObject)
            MyBase.GetValueTypeValues
            Me.__Expr13Set(value)
            ' This writes all four integer fields back through Context2 after the read above
            ' refreshed them, so only Operations actually changes.
            MyBase.SetValueTypeValues
        End Sub
        
         Friend Function __Expr14GetTree() As Global.System.Linq.Expressions.Expression
            ' nombre1 is bound as a field, not a property, because Integer variables are held in
            ' fields that GetValueTypeValues fills.
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Integer)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Integer))(Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3)), GetType(Main_Expressions_TypedDataContext2).GetField("nombre1", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr14Get() As Integer
            ' Returns the field, not the slot, so the value is whatever the last refresh copied.
            ' ValueType___Expr14Get does that refresh just before calling this.
            Return Me.nombre1
        End Function
        
        ''' <summary>
        ''' Getter delegate for id 14. The refresh means a context reused from the cache returns the
        ''' current number, not the one from its previous use.
        ''' </summary>
        Friend Function ValueType___Expr14Get() As Integer
            MyBase.GetValueTypeValues
            Return __Expr14Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr14Set(ByVal value As Integer)
            ' Only the field changes here. Slot 1 is updated by the write-back in the wrapper.
            Me.nombre1 = value
        End Sub
        
        ''' <summary>
        ''' Example: with nombre1 at 7 in the workflow and a new value of 9, the refresh copies 7,
        ''' the set makes the field 9, and the write-back stores 9 into slot 1 and the current
        ''' values into slots 0, 8 and 9.
        ''' </summary>
        Friend Sub ValueType___Expr14Set(ByVal value As Integer)
            MyBase.GetValueTypeValues
            Me.__Expr14Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
         ''' <summary>
         ''' Tree for id 15 over the nombre2 field declared on Context2.
         ''' </summary>
         Friend Function __Expr15GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Integer)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Integer))(Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3)), GetType(Main_Expressions_TypedDataContext2).GetField("nombre2", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr15Get() As Integer
            Return Me.nombre2
        End Function
        
        ''' <summary>
        ''' Getter delegate for id 15.
        ''' </summary>
        Friend Function ValueType___Expr15Get() As Integer
            MyBase.GetValueTypeValues
            Return __Expr15Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr15Set(ByVal value As Integer)
            Me.nombre2 = value
        End Sub
        
        ''' <summary>
        ''' Setter delegate for id 15. nombre2 reaches slot 0 through the write-back.
        ''' </summary>
        Friend Sub ValueType___Expr15Set(ByVal value As Integer)
            MyBase.GetValueTypeValues
            Me.__Expr15Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
         ''' <summary>
         ''' Tree for id 18 over the resultatPython getter declared on Context2.
         ''' </summary>
         Friend Function __Expr18GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.Python.PythonObject)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.UiPath.Python.PythonObject))(Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_resultatPython", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr18Get() As Global.UiPath.Python.PythonObject
            Return Me.resultatPython
        End Function
        
        Friend Function ValueType___Expr18Get() As Global.UiPath.Python.PythonObject
            ' Refreshes the integers. resultatPython itself is read straight from slot 7 and does
            ' not depend on them.
            MyBase.GetValueTypeValues
            Return __Expr18Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr18Set(ByVal value As Global.UiPath.Python.PythonObject)
            ' resultatPython holds a reference type and is stored straight into its slot. The
            ' write-back that follows only rewrites the integers.
            Me.resultatPython = value
        End Sub
        
        ''' <summary>
        ''' Setter delegate for id 18.
        ''' </summary>
        Friend Sub ValueType___Expr18Set(ByVal value As Global.UiPath.Python.PythonObject)
            MyBase.GetValueTypeValues
            Me.__Expr18Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
         ''' <summary>
         ''' Tree for id 19 over the addition field.
         ''' </summary>
         Friend Function __Expr19GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Integer)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Integer))(Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3)), GetType(Main_Expressions_TypedDataContext2).GetField("addition", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr19Get() As Integer
            Return Me.addition
        End Function
        
        ''' <summary>
        ''' Getter delegate for id 19.
        ''' </summary>
        Friend Function ValueType___Expr19Get() As Integer
            MyBase.GetValueTypeValues
            Return __Expr19Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr19Set(ByVal value As Integer)
            ' addition receives the value assigned to it by the activity. The field is written to
            ' slot 8 by the write-back.
            Me.addition = value
        End Sub
        
        Friend Sub ValueType___Expr19Set(ByVal value As Integer)
            MyBase.GetValueTypeValues
            Me.__Expr19Set(value)
            ' Only addition was changed, but nombre1, nombre2 and soustraction are written back
            ' too, with the values the read above just took.
            MyBase.SetValueTypeValues
        End Sub
        
         ''' <summary>
         ''' Tree for id 24, built the same way as the id 18 tree.
         ''' </summary>
         Friend Function __Expr24GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.Python.PythonObject)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.UiPath.Python.PythonObject))(Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_resultatPython", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr24Get() As Global.UiPath.Python.PythonObject
            Return Me.resultatPython
        End Function
        
        ''' <summary>
        ''' Getter delegate for id 24, with the same steps as for id 18.
        ''' </summary>
        Friend Function ValueType___Expr24Get() As Global.UiPath.Python.PythonObject
            MyBase.GetValueTypeValues
            Return __Expr24Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr24Set(ByVal value As Global.UiPath.Python.PythonObject)
            Me.resultatPython = value
        End Sub
        
        ''' <summary>
        ''' Setter delegate for id 24.
        ''' </summary>
        Friend Sub ValueType___Expr24Set(ByVal value As Global.UiPath.Python.PythonObject)
            MyBase.GetValueTypeValues
            Me.__Expr24Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
         ''' <summary>
         ''' Tree for id 25 over the soustraction field.
         ''' </summary>
         Friend Function __Expr25GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Integer)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Integer))(Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3)), GetType(Main_Expressions_TypedDataContext2).GetField("soustraction", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr25Get() As Integer
            Return Me.soustraction
        End Function
        
        ''' <summary>
        ''' Getter delegate for id 25.
        ''' </summary>
        Friend Function ValueType___Expr25Get() As Integer
            MyBase.GetValueTypeValues
            Return __Expr25Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr25Set(ByVal value As Integer)
            ' Only the field changes here. Slot 9 gets the value in the write-back.
            Me.soustraction = value
        End Sub
        
        Friend Sub ValueType___Expr25Set(ByVal value As Integer)
            MyBase.GetValueTypeValues
            Me.__Expr25Set(value)
            ' As with addition, the other three integers are written back unchanged from the
            ' refresh just before.
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Checks only slot 11 itself and leaves slots 0 to 10 to Context2.Validate.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Fewer than 12 references cannot hold the session slot at 11.
            If (validateLocationCount AndAlso (locationReferences.Count < 12)) Then
                 Return false
            End If
            If validateLocationCount Then
                 ' Example: with 12 references the offset is 0 and PythonEngineSessionProperty is
                 ' the last slot, 11. With 15 references the offset is 3 and the session is at 14.
                 ' The same offset is passed down, so the parent checks its slots 0 to 10 relative
                 ' to it.
                 offset = (locationReferences.Count - 12)
            End If
            ' Stored before the name check, like the count in Context2.
            expectedLocationsCount = 12
            ' The session slot must be typed Object exactly, not a more specific type.
            If ((Not (locationReferences(offset + 11).Name = "PythonEngineSessionProperty")  _
                        OrElse Not (locationReferences(offset + 11).Type Is GetType(Object)))) Then
                ' On failure, Context2's checks do not run at all.
                Return false
            End If
            ' False keeps the offset worked out from 12. If the parent recomputed it from its own
            ' count of 11, every slot it checks would shift by one.
            Return  Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only counterpart of Context3, with the same 12 slots and slot 11 readable only.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext3_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly
        
        ''' <summary>
        ''' Offset for the read-only Context3. It is passed down to Context2_ForReadOnly, so both
        ''' levels read the same indexes.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Validate sets it to 12.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' False keeps Context2_ForReadOnly from applying its own count of 11.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                 ' Example: 12 references give offset 0. Operations is then at index 10 and the
                 ' session at index 11.
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Used by the Location overload, and it also subtracts 12.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Read-only counterpart of Context3's session property, over the same slot 11.
        ''' </summary>
        Protected ReadOnly Property PythonEngineSessionProperty() As Object
            Get
                Return  Me.GetVariableValue((11 + locationsOffset))
            End Get
        End Property
        
        ''' <summary>
        ''' InvokeExpression calls this for ids 12, 16, 17, 20, 21, 22, 23, 26 and 27.
        ''' </summary>
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
             ' Passes the value down the whole read-only chain.
             MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
         ''' <summary>
         ''' Builds Concat(cheminScriptPython, "/Operations.py") over the getter declared on
         ''' Context2_ForReadOnly.
         ''' </summary>
         Friend Function __Expr12GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Nothing, GetType(String).GetMethod("Concat", Global.System.Reflection.BindingFlags.Public Or Global.System.Reflection.BindingFlags.Static, Nothing, New Global.System.Type() {GetType(String), GetType(String)}, Nothing), New Global.System.Linq.Expressions.Expression() {Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_cheminScriptPython", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)), Global.System.Linq.Expressions.Expression.Constant("/Operations.py")}))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr12Get() As String
            ' Example: cheminScriptPython "D:\scripts" gives "D:\scripts/Operations.py". Windows
            ' accepts both separators. A folder value ending in a separator would give two
            ' separators in a row.
            Return (Me.cheminScriptPython + "/Operations.py")
        End Function
        
        ''' <summary>
        ''' The refresh goes to Context2_ForReadOnly's GetValueTypeValues, since this class declares
        ''' no override.
        ''' </summary>
        Friend Function ValueType___Expr12Get() As String
            MyBase.GetValueTypeValues
            Return __Expr12Get
        End Function
        
         Friend Function __Expr16GetTree() As Global.System.Linq.Expressions.Expression
            ' Each integer field is converted to Object before it goes into the array, and the
            ' array is converted to IEnumerable(Of Object). This matches the boxing in
            ' __Expr16Get.
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Collections.Generic.IEnumerable(Of Object))) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.System.Collections.Generic.IEnumerable(Of Object)))(Global.System.Linq.Expressions.Expression.Convert(Global.System.Linq.Expressions.Expression.NewArrayInit(GetType(Object), New Global.System.Linq.Expressions.Expression() {Global.System.Linq.Expressions.Expression.Convert(Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("nombre1", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance)), GetType(Object)), Global.System.Linq.Expressions.Expression.Convert(Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("nombre2", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance)), GetType(Object))}), GetType(Global.System.Collections.Generic.IEnumerable(Of Object))))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr16Get() As Global.System.Collections.Generic.IEnumerable(Of Object)
            ' nombre1 comes first and nombre2 second, and the two values are passed on in that
            ' order. Example: 7 and 3 give {7, 3}. Each Integer is boxed into the Object array.
            Return New Object() {Me.nombre1, Me.nombre2}
        End Function
        
        ''' <summary>
        ''' The fields must be refreshed first. Without that, the array would carry what nombre1 and
        ''' nombre2 held at the last refresh, or 0 on a new context.
        ''' </summary>
        Friend Function ValueType___Expr16Get() As Global.System.Collections.Generic.IEnumerable(Of Object)
            MyBase.GetValueTypeValues
            Return __Expr16Get
        End Function
        
         Friend Function __Expr17GetTree() As Global.System.Linq.Expressions.Expression
            ' Operations is read through the getter declared on Context2_ForReadOnly, looked up by
            ' name with NonPublic.
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.Python.PythonObject)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.UiPath.Python.PythonObject))(Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_Operations", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr17Get() As Global.UiPath.Python.PythonObject
            ' Reads slot 10 through the inherited read-only property.
            Return Me.Operations
        End Function
        
        Friend Function ValueType___Expr17Get() As Global.UiPath.Python.PythonObject
            MyBase.GetValueTypeValues
            Return __Expr17Get
        End Function
        
         Friend Function __Expr20GetTree() As Global.System.Linq.Expressions.Expression
            ' Same lookup as for Operations, applied to the resultatPython getter.
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.Python.PythonObject)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.UiPath.Python.PythonObject))(Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_resultatPython", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr20Get() As Global.UiPath.Python.PythonObject
            ' Reads slot 7 through the inherited property.
            Return Me.resultatPython
        End Function
        
        Friend Function ValueType___Expr20Get() As Global.UiPath.Python.PythonObject
            MyBase.GetValueTypeValues
            Return __Expr20Get
        End Function
        
         Friend Function __Expr21GetTree() As Global.System.Linq.Expressions.Expression
            ' New Expression(-1) {} is an array of length zero. ToString is looked up with no
            ' parameter types and called with no arguments, so the parameterless overload is
            ' chosen.
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Object))(Global.System.Linq.Expressions.Expression.Convert(Global.System.Linq.Expressions.Expression.[Call](Nothing, GetType(String).GetMethod("Concat", Global.System.Reflection.BindingFlags.Public Or Global.System.Reflection.BindingFlags.Static, Nothing, New Global.System.Type() {GetType(String), GetType(String)}, Nothing), New Global.System.Linq.Expressions.Expression() {Global.System.Linq.Expressions.Expression.Constant("Addition : "), Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("addition", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance)), GetType(Integer).GetMethod("ToString", Global.System.Reflection.BindingFlags.Public Or Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing), New Global.System.Linq.Expressions.Expression(-1) {})}), GetType(Object)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr21Get() As Object
            ' Example: addition 12 gives "Addition : 12". Integer.ToString follows the current
            ' culture.
            Return ("Addition : " + Me.addition.ToString)
        End Function
        
        ''' <summary>
        ''' Returns Object, matching the GetType(Object) that CanExecuteExpression tested for id 21.
        ''' </summary>
        Friend Function ValueType___Expr21Get() As Object
            MyBase.GetValueTypeValues
            Return __Expr21Get
        End Function
        
         ''' <summary>
         ''' The same tree as id 16: two boxed fields in an Object array, converted to
         ''' IEnumerable(Of Object).
         ''' </summary>
         Friend Function __Expr22GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Collections.Generic.IEnumerable(Of Object))) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.System.Collections.Generic.IEnumerable(Of Object)))(Global.System.Linq.Expressions.Expression.Convert(Global.System.Linq.Expressions.Expression.NewArrayInit(GetType(Object), New Global.System.Linq.Expressions.Expression() {Global.System.Linq.Expressions.Expression.Convert(Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("nombre1", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance)), GetType(Object)), Global.System.Linq.Expressions.Expression.Convert(Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("nombre2", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance)), GetType(Object))}), GetType(Global.System.Collections.Generic.IEnumerable(Of Object))))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr22Get() As Global.System.Collections.Generic.IEnumerable(Of Object)
            ' Same order as id 16: nombre1, then nombre2. Example: 10 and 4 give {10, 4}.
            Return New Object() {Me.nombre1, Me.nombre2}
        End Function
        
        Friend Function ValueType___Expr22Get() As Global.System.Collections.Generic.IEnumerable(Of Object)
            MyBase.GetValueTypeValues
            Return __Expr22Get
        End Function
        
         ''' <summary>
         ''' The same tree as id 17, over get_Operations.
         ''' </summary>
         Friend Function __Expr23GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.Python.PythonObject)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.UiPath.Python.PythonObject))(Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_Operations", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr23Get() As Global.UiPath.Python.PythonObject
            Return Me.Operations
        End Function
        
        Friend Function ValueType___Expr23Get() As Global.UiPath.Python.PythonObject
            MyBase.GetValueTypeValues
            Return __Expr23Get
        End Function
        
         ''' <summary>
         ''' The same tree as id 20, over get_resultatPython.
         ''' </summary>
         Friend Function __Expr26GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.Python.PythonObject)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.UiPath.Python.PythonObject))(Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_resultatPython", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr26Get() As Global.UiPath.Python.PythonObject
            Return Me.resultatPython
        End Function
        
        Friend Function ValueType___Expr26Get() As Global.UiPath.Python.PythonObject
            MyBase.GetValueTypeValues
            Return __Expr26Get
        End Function
        
         ''' <summary>
         ''' The same pattern as the id 21 tree, with "Soustraction : " and the soustraction field.
         ''' </summary>
         Friend Function __Expr27GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Object))(Global.System.Linq.Expressions.Expression.Convert(Global.System.Linq.Expressions.Expression.[Call](Nothing, GetType(String).GetMethod("Concat", Global.System.Reflection.BindingFlags.Public Or Global.System.Reflection.BindingFlags.Static, Nothing, New Global.System.Type() {GetType(String), GetType(String)}, Nothing), New Global.System.Linq.Expressions.Expression() {Global.System.Linq.Expressions.Expression.Constant("Soustraction : "), Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("soustraction", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance)), GetType(Integer).GetMethod("ToString", Global.System.Reflection.BindingFlags.Public Or Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing), New Global.System.Linq.Expressions.Expression(-1) {})}), GetType(Object)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr27Get() As Object
            ' Example: soustraction -4 gives "Soustraction : -4". The minus sign follows the
            ' current culture.
            Return ("Soustraction : " + Me.soustraction.ToString)
        End Function
        
        Friend Function ValueType___Expr27Get() As Object
            MyBase.GetValueTypeValues
            Return __Expr27Get
        End Function
        
        ''' <summary>
        ''' Same checks as Context3.Validate, but the count goes into this class's shared field and
        ''' the chain continues through the read-only classes.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 12)) Then
                 Return false
            End If
            If validateLocationCount Then
                 ' Example: 20 references give offset 8. The session must be at index 19, and
                 ' Context2_ForReadOnly then expects nombre2 at index 8.
                 offset = (locationReferences.Count - 12)
            End If
            expectedLocationsCount = 12
            If ((Not (locationReferences(offset + 11).Name = "PythonEngineSessionProperty")  _
                        OrElse Not (locationReferences(offset + 11).Type Is GetType(Object)))) Then
                Return false
            End If
            ' False keeps the offset computed from 12, so Context2_ForReadOnly checks slots 0 to
            ' 10 at the positions this class expects.
            Return  Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
End Class
End Namespace
