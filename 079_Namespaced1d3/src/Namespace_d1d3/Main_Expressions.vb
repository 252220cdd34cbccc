Option Strict On
Option Explicit On

Imports System.Activities
Imports System.Activities.Statements
Imports System.Activities.Expressions
Imports System.Activities.Validation
Imports System.Activities.XamlIntegration
Imports System.Activities.Debugger
Imports System.Windows.Markup
Imports System.Xaml
Imports System.ComponentModel

Imports System.Activities.Presentation.Metadata
Imports System.ComponentModel.Design


Namespace Namespace_d1d3
''' <summary>
''' Maps each expression text used in the workflow to an id from 0 to 15 and evaluates it against
''' the workflow variables through typed data contexts. Ids 0 to 8 use the five-variable contexts
''' (TypedDataContext2 and its read-only twin). Ids 9 to 15 use the seven-variable contexts
''' (TypedDataContext4 and its twin). An id must mean the same expression in CanExecuteExpression,
''' both InvokeExpression overloads and GetExpressionTreeForExpression.
''' </summary>
Public Class Main_Expressions
    Implements ICompiledExpressionRoot
#Region "Fields"
    ''' <summary>
    ''' The activity tree whose expressions this object evaluates. It is set once in the
    ''' constructor. Every data-context lookup and every writable GetLocation call in the first
    ''' InvokeExpression overload receives it, so all cached contexts for this object are tied to
    ''' this one root.
    ''' </summary>
    Private rootActivity As Activity
    ''' <summary>
    ''' Kept as Object and filled on the first InvokeExpression call.
    ''' </summary>
    Private dataContextActivities As Object
    ''' <summary>
    ''' Only its initializer assigns it, so it stays True for the object's lifetime. It goes with
    ''' rootActivity to GetDataContextActivitiesHelper and to every cache lookup, so the activity
    ''' list and the slot arrays are always requested with the same view of the root.
    ''' </summary>
    Private forImplementation As Boolean = True
#End Region

#Region "Constructor"
    ''' <summary>
    ''' Only stores the root. No data-context lookup happens here; dataContextActivities stays
    ''' Nothing until the first call to the InvokeExpression overload that takes an ActivityContext.
    ''' </summary>
    Public Sub New(ByVal rootActivity As Activity)
        ' A Nothing root is rejected here, so the helper calls in InvokeExpression never receive
        ' Nothing.
        If rootActivity Is Nothing Then
            Throw New ArgumentNullException("rootActivity")
        End If

        ' This root is never replaced. Each later call reuses it, which is what lets the lazily
        ' filled dataContextActivities be shared by all calls.
        Me.rootActivity = rootActivity
    End Sub
#End Region

#Region "ICompiledExpressionRoot Implementation"
    ''' <summary>
    ''' Part of the compiled-expression contract. It tells the workflow runtime which language the
    ''' expression texts matched in CanExecuteExpression are written in.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     Browsable(False), _
     EditorBrowsable(EditorBrowsableState.Never)> _
    Function GetLanguage() As String Implements ICompiledExpressionRoot.GetLanguage
        ' Every text in CanExecuteExpression is Visual Basic source, for example the &
        ' concatenations behind ids 2, 4 and 6 and the array literal behind id 10.
        Return "VB"
    End Function

    ''' <summary>
    ''' This overload runs when an ActivityContext is available. Each id picks one of four context
    ''' classes and fetches the slot array kept for this activity context. It builds the context
    ''' into its slot if the slot is empty. Value ids return a result from a ValueType getter.
    ''' Reference ids 1, 3, 5, 9, 12 and 13 return a Location that wraps a getter and a setter. The
    ''' id must come from CanExecuteExpression, whose Validate call sets the Shared expected counts
    ''' that the constructors subtract.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     Browsable(False), _
     EditorBrowsable(EditorBrowsableState.Never)> _
    Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext) As Object Implements ICompiledExpressionRoot.InvokeExpression
        ' Filled on the first call and reused by every later one. All calls share the same
        ' rootActivity and forImplementation, so the cached result stays valid for this object.
        If dataContextActivities Is Nothing Then dataContextActivities = Main_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(rootActivity, forImplementation)

        ' Id 0 is the LocalApplicationData folder path. It reads no workflow variable, yet it
        ' still builds and caches the five-variable read-only context, because every value getter
        ' goes through one.
        If expressionId = 0 Then
            ' The cache array holds one slot per context class: slot 0 for
            ' TypedDataContext2_ForReadOnly, 1 for TypedDataContext2, 2 for TypedDataContext4 and
            ' 3 for TypedDataContext4_ForReadOnly. The count passed is 4. A class must always use
            ' the same slot, or the CType below meets an object of another class and throws
            ' InvalidCastException.
            Dim cdc() As CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            ' The context is built on first use for this activity context. After that, expressions
            ' 0, 2, 4, 6, 7 and 8 share the instance in slot 0.
            If cdc(0) Is Nothing Then
                ' True makes the constructor compute the offset itself, as locations.Count minus
                ' the expected count of 5. For example, 8 references give offset 3, so
                ' localAppDataPath is read at index 3 and mathOperations at index 7.
                cdc(0) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            ' The cached context keeps locations, not results. The folder path is computed again
            ' on every call and returned boxed as Object.
            Return CType(cdc(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr0Get()

        ElseIf expressionId = 1 Then
            ' Id 1 is the writable localAppDataPath. Slot 1 holds the TypedDataContext2 that ids 3
            ' and 5 also use, so all three write through one context object per activity context.
            Dim cdc() As CompiledDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cdc(1) Is Nothing Then
                ' Built at most once per slot array. Later calls for ids 1, 3 and 5 on the same
                ' activity context find it already there and skip construction.
                cdc(1) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim dc As Main_Expressions_TypedDataContext2 = CType(cdc(1), Main_Expressions_TypedDataContext2)
            ' A writable expression returns a Location built from its getter and setter, not a
            ' plain value, so the workflow can assign through it. expressionId is passed along
            ' with the context.
            Return dc.GetLocation(Of String)(AddressOf dc.ValueType___Expr1Get, AddressOf dc.ValueType___Expr1Set, expressionId, rootActivity, activityContext)

        ElseIf expressionId = 2 Then
            ' Id 2 reuses the slot-0 read-only context. It yields localAppDataPath with the
            ' Python312 folder suffix appended.
            Dim cdc() As CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cdc(0) Is Nothing Then
                cdc(0) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            ' The CType succeeds because ids 0, 2, 4, 6, 7 and 8 only ever place
            ' TypedDataContext2_ForReadOnly into slot 0.
            Return CType(cdc(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr2Get()

        ElseIf expressionId = 3 Then
            ' Id 3 is the writable pythonPath. It shares the slot-1 context with ids 1 and 5.
            Dim cdc() As CompiledDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cdc(1) Is Nothing Then
                cdc(1) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim dc As Main_Expressions_TypedDataContext2 = CType(cdc(1), Main_Expressions_TypedDataContext2)
            ' The returned Location reads through ValueType___Expr3Get and writes through
            ' ValueType___Expr3Set. Both run against the cached context, so the locations and
            ' offset are the ones captured when slot 1 was first filled.
            Return dc.GetLocation(Of String)(AddressOf dc.ValueType___Expr3Get, AddressOf dc.ValueType___Expr3Set, expressionId, rootActivity, activityContext)

        ElseIf expressionId = 4 Then
            ' Id 4 builds the python312.dll path from localAppDataPath, again through the slot-0
            ' context.
            Dim cdc() As CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cdc(0) Is Nothing Then
                cdc(0) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            ' Returns the concatenated path as Object. The text is assembled fresh on each call
            ' from the current localAppDataPath.
            Return CType(cdc(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr4Get()

        ElseIf expressionId = 5 Then
            ' Id 5 is the writable pythonLibraryPath. It is the reference form; id 7 is the value
            ' form of the same text.
            Dim cdc() As CompiledDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cdc(1) Is Nothing Then
                cdc(1) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim dc As Main_Expressions_TypedDataContext2 = CType(cdc(1), Main_Expressions_TypedDataContext2)
            ' The Location is typed String. This matches the GetType(String) that
            ' CanExecuteExpression requires for id 5.
            Return dc.GetLocation(Of String)(AddressOf dc.ValueType___Expr5Get, AddressOf dc.ValueType___Expr5Set, expressionId, rootActivity, activityContext)

        ElseIf expressionId = 6 Then
            ' Id 6 is the message text. Its getter returns Object, because CanExecuteExpression
            ' matched this text against GetType(Object).
            Dim cdc() As CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cdc(0) Is Nothing Then
                cdc(0) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            ' A Nothing pythonPath still gives the fixed prefix alone, because & treats Nothing as
            ' an empty string.
            Return CType(cdc(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr6Get()

        ElseIf expressionId = 7 Then
            ' Id 7 reads pythonLibraryPath as a plain value through the read-only context. It
            ' cannot assign.
            Dim cdc() As CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cdc(0) Is Nothing Then
                cdc(0) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            ' Returns the current String held in pythonLibraryPath's location, or Nothing if the
            ' variable holds Nothing.
            Return CType(cdc(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr7Get()

        ElseIf expressionId = 8 Then
            ' Id 8 is the value form of pythonPath. Id 3 is its reference form.
            Dim cdc() As CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cdc(0) Is Nothing Then
                cdc(0) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            ' The last of the five-variable ids. All ids from 9 onward use the seven-variable
            ' classes.
            Return CType(cdc(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr8Get()

        ElseIf expressionId = 9 Then
            ' Id 9 starts the seven-variable ids. Slot 2 holds the writable TypedDataContext4,
            ' which ids 12 and 13 also use.
            Dim cdc() As CompiledDataContext = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cdc(2) Is Nothing Then
                cdc(2) = New Main_Expressions_TypedDataContext4(locations, activityContext, True)
            End If
            Dim dc As Main_Expressions_TypedDataContext4 = CType(cdc(2), Main_Expressions_TypedDataContext4)
            ' Writable view of mathOperations. It is typed PythonObject, so the engine can store
            ' the loaded script object into the variable.
            Return dc.GetLocation(Of UiPath.Python.PythonObject)(AddressOf dc.ValueType___Expr9Get, AddressOf dc.ValueType___Expr9Set, expressionId, rootActivity, activityContext)

        ElseIf expressionId = 10 Then
            ' Id 10 uses slot 3, the read-only seven-variable context that ids 11, 14 and 15
            ' share. The value it returns depends on no variable.
            Dim cdc() As CompiledDataContext = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cdc(3) Is Nothing Then
                cdc(3) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
            End If
            ' Returns a new two-element array on every call, so callers never share one array
            ' instance.
            Return CType(cdc(3), Main_Expressions_TypedDataContext4_ForReadOnly).ValueType___Expr10Get()

        ElseIf expressionId = 11 Then
            ' Id 11 reads mathOperations as a value. Id 9 is its reference form.
            Dim cdc() As CompiledDataContext = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cdc(3) Is Nothing Then
                cdc(3) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
            End If
            ' Returns the PythonObject held in mathOperations' location at the moment of the call.
            Return CType(cdc(3), Main_Expressions_TypedDataContext4_ForReadOnly).ValueType___Expr11Get()

        ElseIf expressionId = 12 Then
            ' Id 12 is the writable sumResultPython, through the slot-2 context.
            Dim cdc() As CompiledDataContext = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cdc(2) Is Nothing Then
                cdc(2) = New Main_Expressions_TypedDataContext4(locations, activityContext, True)
            End If
            Dim dc As Main_Expressions_TypedDataContext4 = CType(cdc(2), Main_Expressions_TypedDataContext4)
            ' Like id 9, the Location is typed PythonObject. This matches the
            ' GetType(PythonObject) required in CanExecuteExpression.
            Return dc.GetLocation(Of UiPath.Python.PythonObject)(AddressOf dc.ValueType___Expr12Get, AddressOf dc.ValueType___Expr12Set, expressionId, rootActivity, activityContext)

        ElseIf expressionId = 13 Then
            ' Id 13 is the writable Int32 sumResult, the only value-type variable that is assigned
            ' through a Location here.
            Dim cdc() As CompiledDataContext = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cdc(2) Is Nothing Then
                cdc(2) = New Main_Expressions_TypedDataContext4(locations, activityContext, True)
            End If
            Dim dc As Main_Expressions_TypedDataContext4 = CType(cdc(2), Main_Expressions_TypedDataContext4)
            ' The writable sumResult goes through the load, assign, store path of
            ' TypedDataContext4.
            Return dc.GetLocation(Of System.Int32)(AddressOf dc.ValueType___Expr13Get, AddressOf dc.ValueType___Expr13Set, expressionId, rootActivity, activityContext)

        ElseIf expressionId = 14 Then
            ' Id 14 reads sumResultPython as a value through the slot-3 context.
            Dim cdc() As CompiledDataContext = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cdc(3) Is Nothing Then
                cdc(3) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
            End If
            ' Returns the PythonObject currently stored at index 3 plus the offset of the
            ' seven-variable window.
            Return CType(cdc(3), Main_Expressions_TypedDataContext4_ForReadOnly).ValueType___Expr14Get()

        ElseIf expressionId = 15 Then
            ' Id 15 reads sumResult boxed as Object. Its getter reloads the field from location 6
            ' before reading, so a cached context still returns the current workflow value.
            Dim cdc() As CompiledDataContext = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cdc(3) Is Nothing Then
                cdc(3) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
            End If
            ' For example, if the workflow's sumResult is 5, this returns a boxed 5, even when the
            ' cached context's field last held another number.
            Return CType(cdc(3), Main_Expressions_TypedDataContext4_ForReadOnly).ValueType___Expr15Get()


        End If

        ' An id outside 0 to 15 returns Nothing rather than throwing.
        Return Nothing
    End Function

    ''' <summary>
    ''' Used when the caller already holds resolved Location objects and no ActivityContext. Each id
    ''' uses the same context class as in the first overload; only construction and caching differ.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     Browsable(False), _
     EditorBrowsableAttribute(EditorBrowsableState.Never)> _
    Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of Location)) As Object Implements ICompiledExpressionRoot.InvokeExpression
        ' This overload receives Location objects instead of references. It builds a new context
        ' on every call and uses no cache.
        If expressionId = 0 Then
            ' True still computes the offset as locations.Count minus the expected count that
            ' Validate set. With 5 locations and a count of 5, index 0 maps to the first Location.
            Dim dc As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return dc.ValueType___Expr0Get()

        ElseIf expressionId = 1 Then
            ' Each call gets its own TypedDataContext2 over the given Location list. Writes
            ' through the returned Location's setter therefore land in that list, not in any
            ' cached context.
            Dim dc As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, True)
            ' The Location here is built only from the getter and setter, without the id and
            ' context passed in the other overload.
            Return dc.GetLocation(Of String)(AddressOf dc.ValueType___Expr1Get, AddressOf dc.ValueType___Expr1Set)

        ElseIf expressionId = 2 Then
            ' Same expression as id 2 in the other overload. Here the context is discarded once
            ' the value is returned.
            Dim dc As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return dc.ValueType___Expr2Get()

        ElseIf expressionId = 3 Then
            Dim dc As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, True)
            Return dc.GetLocation(Of String)(AddressOf dc.ValueType___Expr3Get, AddressOf dc.ValueType___Expr3Set)

        ElseIf expressionId = 4 Then
            Dim dc As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return dc.ValueType___Expr4Get()

        ElseIf expressionId = 5 Then
            Dim dc As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, True)
            Return dc.GetLocation(Of String)(AddressOf dc.ValueType___Expr5Get, AddressOf dc.ValueType___Expr5Set)

        ElseIf expressionId = 6 Then
            Dim dc As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return dc.ValueType___Expr6Get()

        ElseIf expressionId = 7 Then
            Dim dc As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return dc.ValueType___Expr7Get()

        ElseIf expressionId = 8 Then
            Dim dc As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return dc.ValueType___Expr8Get()

        ElseIf expressionId = 9 Then
            ' A new writable seven-variable context. Its offset is locations.Count minus 7 once
            ' TypedDataContext4.Validate has run.
            Dim dc As Main_Expressions_TypedDataContext4 = New Main_Expressions_TypedDataContext4(locations, True)
            Return dc.GetLocation(Of UiPath.Python.PythonObject)(AddressOf dc.ValueType___Expr9Get, AddressOf dc.ValueType___Expr9Set)

        ElseIf expressionId = 10 Then
            ' The array result needs no variable, but the context is still built first, as in
            ' every branch.
            Dim dc As Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, True)
            Return dc.ValueType___Expr10Get()

        ElseIf expressionId = 11 Then
            Dim dc As Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, True)
            Return dc.ValueType___Expr11Get()

        ElseIf expressionId = 12 Then
            Dim dc As Main_Expressions_TypedDataContext4 = New Main_Expressions_TypedDataContext4(locations, True)
            Return dc.GetLocation(Of UiPath.Python.PythonObject)(AddressOf dc.ValueType___Expr12Get, AddressOf dc.ValueType___Expr12Set)

        ElseIf expressionId = 13 Then
            ' The setter of this Location runs ValueType___Expr13Set, so the new Int32 is copied
            ' into the field and then written to location 6 of this Location list.
            Dim dc As Main_Expressions_TypedDataContext4 = New Main_Expressions_TypedDataContext4(locations, True)
            Return dc.GetLocation(Of System.Int32)(AddressOf dc.ValueType___Expr13Get, AddressOf dc.ValueType___Expr13Set)

        ElseIf expressionId = 14 Then
            Dim dc As Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, True)
            Return dc.ValueType___Expr14Get()

        ElseIf expressionId = 15 Then
            ' A fresh read-only context copies sumResult from location 6 into its field and
            ' returns it boxed.
            Dim dc As Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, True)
            Return dc.ValueType___Expr15Get()


        End If

        ' As in the other overload, an id outside 0 to 15 gives Nothing, not an exception.
        Return Nothing
    End Function

    ''' <summary>
    ''' This lookup decides whether an expression is handled here at all. The id it returns through
    ''' the ByRef parameter is the key every other method takes. The same text can map to two ids.
    ''' For example, pythonPath is id 3 as a reference and id 8 as a value, and only the isReference
    ''' flag and the type separate them.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     Browsable(False), _
     EditorBrowsableAttribute(EditorBrowsableState.Never)> _
    Function CanExecuteExpression(ByVal type As Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As IList(Of LocationReference), ByRef expressionId As Integer) As Boolean Implements ICompiledExpressionRoot.CanExecuteExpression
        ' A match needs all four conditions: the isReference flag, the exact target type, the
        ' exact expression text as written in the workflow, and a successful Validate. The text is
        ' compared as a whole string, so any change in spacing or wording in the workflow makes it
        ' fall through to -1.
        If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            ' Id 0 reads no variable, yet it passes only when the five-variable window validates.
            ' A scope without those five names and types therefore gets -1 for this text too.
            expressionId = 0
            Return True

        ElseIf isReference AndAlso type Is GetType(String) AndAlso expressionText = "localAppDataPath" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            ' localAppDataPath only appears in reference form. No branch matches it as a value, so
            ' a read of that bare text falls through to -1.
            expressionId = 1
            Return True

        ElseIf Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "localAppDataPath+""\Programs\Python\Python312\""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            ' The doubled quotes are VB escapes inside the string literal. The text compared is
            ' localAppDataPath+"\Programs\Python\Python312\" exactly, including the + operator and
            ' with no spaces.
            expressionId = 2
            Return True

        ElseIf isReference AndAlso type Is GetType(String) AndAlso expressionText = "pythonPath" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            ' Reached only when isReference is True. The same text with isReference False is
            ' handled by the id 8 branch further down.
            expressionId = 3
            Return True

        ElseIf Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "localAppDataPath+""\Programs\Python\Python312\python312.dll""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            ' The string must match to the last character, including the python312.dll file name.
            ' Any other file name returns -1.
            expressionId = 4
            Return True

        ElseIf isReference AndAlso type Is GetType(String) AndAlso expressionText = "pythonLibraryPath" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            ' Reference form of pythonLibraryPath. Id 7 below handles the value form.
            expressionId = 5
            Return True

        ElseIf Not isReference AndAlso type Is GetType(Object) AndAlso expressionText = """The installation path of Python 3.12 was set as: "" + pythonPath" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            ' The expected type is Object, not String. A request for this text as String matches
            ' no branch and returns -1.
            expressionId = 6
            Return True

        ElseIf Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "pythonLibraryPath" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            ' Value form of pythonLibraryPath. It cannot be confused with id 5, because that
            ' branch required isReference True.
            expressionId = 7
            Return True

        ElseIf Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "pythonPath" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            ' Value form of pythonPath, matching the read-only context that id 8 uses in
            ' InvokeExpression.
            expressionId = 8
            Return True

        ElseIf isReference AndAlso type Is GetType(UiPath.Python.PythonObject) AndAlso expressionText = "mathOperations" AndAlso Main_Expressions_TypedDataContext4.Validate(locations, True, 0) Then
            ' Every id from 9 to 15 validates against seven references. A scope without sumResult
            ' or PythonEngineSessionProperty rejects them all, even id 9, which reads only
            ' mathOperations.
            expressionId = 9
            Return True

        ElseIf Not isReference AndAlso type Is GetType(IEnumerable(Of Object)) AndAlso expressionText = "new Object() {2,3}" AndAlso Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0) Then
            ' The array literal must be requested as IEnumerable(Of Object). An Object array or a
            ' list type falls through to -1.
            expressionId = 10
            Return True

        ElseIf Not isReference AndAlso type Is GetType(UiPath.Python.PythonObject) AndAlso expressionText = "mathOperations" AndAlso Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0) Then
            ' mathOperations as a value. Id 9 above is its reference form.
            expressionId = 11
            Return True

        ElseIf isReference AndAlso type Is GetType(UiPath.Python.PythonObject) AndAlso expressionText = "sumResultPython" AndAlso Main_Expressions_TypedDataContext4.Validate(locations, True, 0) Then
            ' sumResultPython must be requested as exactly PythonObject. A reference request with
            ' any other type matches nothing.
            expressionId = 12
            Return True

        ElseIf isReference AndAlso type Is GetType(System.Int32) AndAlso expressionText = "sumResult" AndAlso Main_Expressions_TypedDataContext4.Validate(locations, True, 0) Then
            ' The type must be exactly Int32. The same text requested as Object with isReference
            ' False matches id 15 instead.
            expressionId = 13
            Return True

        ElseIf Not isReference AndAlso type Is GetType(UiPath.Python.PythonObject) AndAlso expressionText = "sumResultPython" AndAlso Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0) Then
            ' Value form of sumResultPython, served by the slot-3 read-only context.
            expressionId = 14
            Return True

        ElseIf Not isReference AndAlso type Is GetType(Object) AndAlso expressionText = "sumResult" AndAlso Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0) Then
            ' The last branch. Any request that reaches here without matching falls through to the
            ' -1 result below.
            expressionId = 15
            Return True


        End If
        ' An unknown text, type or reference flag, or a failed Validate, yields -1 and False.
        expressionId = -1
        Return False
    End Function

    ''' <summary>
    ''' The returned list is new on each call, so a caller that changes it affects nothing else.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     Browsable(False), _
    EditorBrowsableAttribute(EditorBrowsableState.Never)> _
    Function GetRequiredLocations(ByVal expressionId As Integer) As IList(Of String) Implements ICompiledExpressionRoot.GetRequiredLocations
        ' No expression declares required locations. An empty list is returned for every id,
        ' including unknown ones.
        Return New List(Of String)

    End Function

    ''' <summary>
    ''' Returns a LINQ tree equivalent to each id's getter, for callers that need the expression as
    ''' data. The contexts here come from location references only, with no activity context and no
    ''' offset computation.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     Browsable(False), _
     EditorBrowsableAttribute(EditorBrowsableState.Never)> _
    Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As IList(Of LocationReference)) As Linq.Expressions.Expression Implements ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' Each id must build its tree from the same context class that InvokeExpression uses for
        ' it. The tree and the direct getter then read the same variables.
        If expressionId = 0 Then
            ' The one-argument constructor sets no offset, so locationsOffset stays 0 at every
            ' level of this context. The tree then refers to this instance through a constant.
            Dim dc As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return dc.__Expr0GetTree()

        ElseIf expressionId = 1 Then
            ' The writable context is used for id 1 here too. The tree's getter is therefore found
            ' on TypedDataContext2, the class that declares that property.
            Dim dc As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locationReferences)
            Return dc.__Expr1GetTree()

        ElseIf expressionId = 2 Then
            Dim dc As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return dc.__Expr2GetTree()

        ElseIf expressionId = 3 Then
            Dim dc As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locationReferences)
            Return dc.__Expr3GetTree()

        ElseIf expressionId = 4 Then
            Dim dc As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return dc.__Expr4GetTree()

        ElseIf expressionId = 5 Then
            Dim dc As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locationReferences)
            Return dc.__Expr5GetTree()

        ElseIf expressionId = 6 Then
            Dim dc As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return dc.__Expr6GetTree()

        ElseIf expressionId = 7 Then
            Dim dc As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return dc.__Expr7GetTree()

        ElseIf expressionId = 8 Then
            Dim dc As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return dc.__Expr8GetTree()

        ElseIf expressionId = 9 Then
            ' Id 9's tree is built on TypedDataContext4, the same class that serves id 9 in both
            ' InvokeExpression overloads.
            Dim dc As Main_Expressions_TypedDataContext4 = New Main_Expressions_TypedDataContext4(locationReferences)
            Return dc.__Expr9GetTree()

        ElseIf expressionId = 10 Then
            ' Id 10's tree only creates the two-element array. Even so, the read-only
            ' seven-variable context is built to hold it.
            Dim dc As Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences)
            Return dc.__Expr10GetTree()

        ElseIf expressionId = 11 Then
            Dim dc As Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences)
            Return dc.__Expr11GetTree()

        ElseIf expressionId = 12 Then
            Dim dc As Main_Expressions_TypedDataContext4 = New Main_Expressions_TypedDataContext4(locationReferences)
            Return dc.__Expr12GetTree()

        ElseIf expressionId = 13 Then
            Dim dc As Main_Expressions_TypedDataContext4 = New Main_Expressions_TypedDataContext4(locationReferences)
            Return dc.__Expr13GetTree()

        ElseIf expressionId = 14 Then
            Dim dc As Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences)
            Return dc.__Expr14GetTree()

        ElseIf expressionId = 15 Then
            Dim dc As Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences)
            Return dc.__Expr15GetTree()

        End If

        ' An unknown id returns Nothing here, as it does in both InvokeExpression overloads.
        Return Nothing
    End Function

#End Region 'ICompiledExpRoot
    ''' <summary>
    ''' Bottom of the context chain. It declares no variables and expects 0 locations.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
    Browsable(False),  _
    EditorBrowsableAttribute(EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext0
        Inherits CompiledDataContext

        ''' <summary>
        ''' Shared, so every instance of this class sees one value. This class's Validate always
        ''' sets it to 0.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        ''' <summary>
        ''' Written only by SetLocationsOffset. No member of this class reads it, because this level
        ''' declares no variables.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Derived classes call this with False, so this subtraction runs only when a
        ''' TypedDataContext0 is itself built with True.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        ''' <summary>
        ''' Variant over resolved Location objects, used by the second InvokeExpression overload.
        ''' The offset rule is the same as in the reference constructor.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        ''' <summary>
        ''' Used only to build expression trees. No offset is computed, so locationsOffset keeps its
        ''' default of 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Thin wrapper over CompiledDataContext.GetDataContextActivities, with the root and flag
        ''' passed through unchanged.
        ''' </summary>
        Friend Shared Overloads Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' Thin wrapper over CompiledDataContext.GetCompiledDataContextCache.
        ''' compiledDataContextCount sets how many slots the array has; every call in
        ''' InvokeExpression passes 4.
        ''' </summary>
        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Overridable so each derived level can record the value in its own Private field and then
        ''' call down the chain. This end of the chain only stores it.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
             locationsOffset = locationsOffsetValue
        End Sub

        Public Shared Overloads Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Same guard shape as the derived classes. This level checks no names and only records
            ' an expected count of 0.
            If validateLocationCount AndAlso locationReferences.Count < 0 Then Return False
            ' Runs even when a derived Validate calls with validateLocationCount False, so this
            ' class's Shared count is always reset to 0 during validation.
            expectedLocationsCount = 0
            Return True
        End Function
    End Class

    ''' <summary>
    ''' Base of the read-only chain. It mirrors TypedDataContext0 member for member, and its
    ''' GetDataContextActivitiesHelper is the copy that InvokeExpression calls.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
    Browsable(False), _
    EditorBrowsableAttribute(EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits CompiledDataContext

        Private Shared expectedLocationsCount As Integer
        Private locationsOffset As Integer

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Called from InvokeExpression whenever dataContextActivities is still Nothing. The result
        ''' is then reused by every later call on this Main_Expressions object.
        ''' </summary>
        Friend Shared Overloads Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' Same wrapper as in TypedDataContext0, forwarding every argument unchanged.
        ''' </summary>
        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
             locationsOffset = locationsOffsetValue
        End Sub

        Public Shared Overloads Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 0 Then Return False
            expectedLocationsCount = 0
            Return True
        End Function
    End Class

    ''' <summary>
    ''' Adds no variables. Its Validate passes the offset straight down.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
    Browsable(False), _
    EditorBrowsableAttribute(EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions_TypedDataContext0

        ''' <summary>
        ''' Set to 0 by this class's Validate. The constructors subtract it only when a
        ''' TypedDataContext1 is built directly with True.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        Private locationsOffset As Integer

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False stops TypedDataContext0 from computing its own offset. This level either
            ' computes one below or receives it through SetLocationsOffset from a derived class.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the value at this level, then forwards it, so TypedDataContext0 ends up with the
        ''' same offset.
        ''' </summary>
        Public Overloads Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        Public Shared Overloads Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 0 Then Return False
            expectedLocationsCount = 0
            ' The offset received from TypedDataContext2 is passed on unchanged, with
            ' validateLocationCount False, so the base does not recount.
            Return Main_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-only counterpart of TypedDataContext1. It adds no variables and forwards constructors,
    ''' offset and Validate in the same way.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
    Browsable(False), _
    EditorBrowsableAttribute(EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions_TypedDataContext0_ForReadOnly

        Private Shared expectedLocationsCount As Integer
        Private locationsOffset As Integer

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            ' As in the writable chain, False here leaves offset computation to the most derived
            ' class that was asked to compute it.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overloads Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        Public Shared Overloads Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 0 Then Return False
            expectedLocationsCount = 0
            Return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Writable view of the variables at window positions 0 to 4. It serves the assignment targets,
    ''' ids 1, 3 and 5.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
    Browsable(False), _
    EditorBrowsableAttribute(EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1

        ''' <summary>
        ''' Becomes 5 once this class's Validate runs. The constructors for ids 1, 3 and 5 subtract
        ''' it from the location count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        ''' <summary>
        ''' This level's copy of the offset. All five properties below add it to their fixed
        ''' position.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' For example, 5 references give offset 5 - 5 = 0, so localAppDataPath reads index 0 and
        ''' mathOperations index 4. When a TypedDataContext4 is being built, this constructor
        ''' receives False, and the offset arrives later through SetLocationsOffset instead.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        ''' <summary>
        ''' Location-list form with the same offset rule, used by the second InvokeExpression
        ''' overload for ids 1, 3 and 5.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        ''' <summary>
        ''' Tree-only constructor. The offset stays 0 because SetLocationsOffset is never called.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Property index = position in the end-aligned window + offset. The positions must match
        ''' the order that Validate checks.
        ''' </summary>
        Protected Property localAppDataPath() As String
            Get
                Return CType(MyBase.GetVariableValue(0 + locationsOffset), String)
            End Get
            Set(ByVal value As String)
                ' The setter writes straight to the location through SetVariableValue, so String
                ' assignments need no separate store step.
                MyBase.SetVariableValue(0 + locationsOffset, value)
            End Set
        End Property

        Protected Property pythonLibraryPath() As String
            Get
                ' Position 1 plus the offset. Validate requires the name pythonLibraryPath at that
                ' same position, so the two must change together.
                Return CType(MyBase.GetVariableValue(1 + locationsOffset), String)
            End Get
            Set(ByVal value As String)
                MyBase.SetVariableValue(1 + locationsOffset, value)
            End Set
        End Property

        Protected Property pythonPath() As String
            Get
                Return CType(MyBase.GetVariableValue(2 + locationsOffset), String)
            End Get
            Set(ByVal value As String)
                MyBase.SetVariableValue(2 + locationsOffset, value)
            End Set
        End Property

        Protected Property sumResultPython() As UiPath.Python.PythonObject
            Get
                ' CType to PythonObject throws InvalidCastException if the location holds an
                ' object of another class. A Nothing value passes through as Nothing.
                Return CType(MyBase.GetVariableValue(3 + locationsOffset), UiPath.Python.PythonObject)
            End Get
            Set(ByVal value As UiPath.Python.PythonObject)
                MyBase.SetVariableValue(3 + locationsOffset, value)
            End Set
        End Property

        Protected Property mathOperations() As UiPath.Python.PythonObject
            Get
                ' Declared at this level and inherited by TypedDataContext3 and TypedDataContext4.
                ' For that reason, the trees for ids 9 and 12 look their getters up on
                ' TypedDataContext2.
                Return CType(MyBase.GetVariableValue(4 + locationsOffset), UiPath.Python.PythonObject)
            End Get
            Set(ByVal value As UiPath.Python.PythonObject)
                MyBase.SetVariableValue(4 + locationsOffset, value)
            End Set
        End Property


        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' When a TypedDataContext3 or TypedDataContext4 is built, this override receives that
        ''' class's offset, so the five properties here read inside the derived class's window.
        ''' </summary>
        Public Overloads Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        Friend Function __Expr1GetTree() As Linq.Expressions.Expression
            ' The tree finds the getter by its name, "get_localAppDataPath". NonPublic Instance
            ' binding is needed because the property is Protected. If the property is renamed
            ' without changing this string, GetMethod returns Nothing and building the tree fails.
            ' The tree must stay equivalent to __Expr1Get.
            Dim value As Linq.Expressions.Expression = Linq.Expressions.Expression.Property(Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_localAppDataPath", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New Type() {}, Nothing))
            ' The parameterless lambda returns String, the same type as the GetLocation(Of String)
            ' that InvokeExpression uses for id 1.
            Dim lambdaBody As Linq.Expressions.Expression(Of Func(Of String)) = Linq.Expressions.Expression.Lambda(Of Func(Of String))(value)
            Return MyBase.RewriteExpressionTree(lambdaBody)
        End Function

        ''' <summary>
        ''' DebuggerHidden keeps the debugger from stepping into this one-line accessor.
        ''' </summary>
        <System.Diagnostics.DebuggerHidden()> Public Function __Expr1Get() As String
            Return Me.localAppDataPath
        End Function
        ''' <summary>
        ''' MyBase reaches the inherited GetValueTypeValues. This class adds no value-type fields,
        ''' so localAppDataPath is then read straight from its location.
        ''' </summary>
        Public Function ValueType___Expr1Get() As String
            MyBase.GetValueTypeValues()
            Return Me.__Expr1Get()
        End Function

        <System.Diagnostics.DebuggerHidden()> Public Sub __Expr1Set(value As String)
             Me.localAppDataPath = value
        End Sub
        ''' <summary>
        ''' Same load, assign, store order as ValueType___Expr13Set. Here the assignment itself
        ''' already writes through SetVariableValue.
        ''' </summary>
        Public Sub ValueType___Expr1Set(value As String)
            MyBase.GetValueTypeValues()
            Me.__Expr1Set(value)
            MyBase.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Same tree pattern as __Expr1GetTree, bound by name to get_pythonPath. Renaming the
        ''' property without changing this string breaks the tree in the same way.
        ''' </summary>
        Friend Function __Expr3GetTree() As Linq.Expressions.Expression
            Dim value As Linq.Expressions.Expression = Linq.Expressions.Expression.Property(Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_pythonPath", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New Type() {}, Nothing))
            Dim lambdaBody As Linq.Expressions.Expression(Of Func(Of String)) = Linq.Expressions.Expression.Lambda(Of Func(Of String))(value)
            Return MyBase.RewriteExpressionTree(lambdaBody)
        End Function

        <System.Diagnostics.DebuggerHidden()> Public Function __Expr3Get() As String
            Return Me.pythonPath
        End Function
        Public Function ValueType___Expr3Get() As String
            MyBase.GetValueTypeValues()
            Return Me.__Expr3Get()
        End Function

        <System.Diagnostics.DebuggerHidden()> Public Sub __Expr3Set(value As String)
             Me.pythonPath = value
        End Sub
        Public Sub ValueType___Expr3Set(value As String)
            MyBase.GetValueTypeValues()
            Me.__Expr3Set(value)
            MyBase.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Same pattern, bound to get_pythonLibraryPath. It must stay equivalent to __Expr5Get.
        ''' </summary>
        Friend Function __Expr5GetTree() As Linq.Expressions.Expression
            Dim value As Linq.Expressions.Expression = Linq.Expressions.Expression.Property(Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_pythonLibraryPath", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New Type() {}, Nothing))
            Dim lambdaBody As Linq.Expressions.Expression(Of Func(Of String)) = Linq.Expressions.Expression.Lambda(Of Func(Of String))(value)
            Return MyBase.RewriteExpressionTree(lambdaBody)
        End Function

        ''' <summary>
        ''' Reads the location at index 1 plus the offset, which Validate ties to the name
        ''' pythonLibraryPath.
        ''' </summary>
        <System.Diagnostics.DebuggerHidden()> Public Function __Expr5Get() As String
            Return Me.pythonLibraryPath
        End Function
        Public Function ValueType___Expr5Get() As String
            MyBase.GetValueTypeValues()
            Return Me.__Expr5Get()
        End Function

        <System.Diagnostics.DebuggerHidden()> Public Sub __Expr5Set(value As String)
             Me.pythonLibraryPath = value
        End Sub
        Public Sub ValueType___Expr5Set(value As String)
            MyBase.GetValueTypeValues()
            Me.__Expr5Set(value)
            MyBase.SetValueTypeValues()
        End Sub

        Public Shared Overloads Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' With fewer than 5 references this returns False before the indexed name checks.
            If validateLocationCount AndAlso locationReferences.Count < 5 Then Return False
            ' Same end alignment for five variables. With 5 references the offset is 0; with 8
            ' references it is 3.
            If validateLocationCount Then offset = locationReferences.Count - 5
            expectedLocationsCount = 5
            ' Name and exact type must both match. IsNot compares Type objects, so a derived or
            ' differently typed variable fails. If the workflow renames or retypes a variable,
            ' Validate fails and CanExecuteExpression no longer matches the expression.
            If locationReferences(offset + 0).Name <> "localAppDataPath" OrElse locationReferences(offset + 0).Type IsNot GetType(String) Then Return False
            ' Indices are checked in order, so the first mismatch returns False without looking at
            ' later positions.
            If locationReferences(offset + 1).Name <> "pythonLibraryPath" OrElse locationReferences(offset + 1).Type IsNot GetType(String) Then Return False
            If locationReferences(offset + 2).Name <> "pythonPath" OrElse locationReferences(offset + 2).Type IsNot GetType(String) Then Return False
            If locationReferences(offset + 3).Name <> "sumResultPython" OrElse locationReferences(offset + 3).Type IsNot GetType(UiPath.Python.PythonObject) Then Return False
            ' mathOperations is the last of the five. A workflow that reorders these variables
            ' fails here even if every name exists.
            If locationReferences(offset + 4).Name <> "mathOperations" OrElse locationReferences(offset + 4).Type IsNot GetType(UiPath.Python.PythonObject) Then Return False
            ' Same offset and no recount, so the bases check the same window. The bases declare no
            ' variables of their own.
            Return Main_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-only twin of TypedDataContext2. Its properties have no setters, so value expressions 0,
    ''' 2, 4, 6, 7 and 8 cannot assign.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
    Browsable(False), _
    EditorBrowsableAttribute(EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions_TypedDataContext1_ForReadOnly

        ''' <summary>
        ''' Set to 5 by this class's own Validate. Each class declares its own Shared field, so this
        ''' copy is independent of TypedDataContext2's.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        Private locationsOffset As Integer

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            ' For example, 6 references give offset 1, so localAppDataPath is read at index 1.
            ' This holds when the class is built directly for ids 0, 2, 4, 6, 7 or 8.
            If computelocationsOffset Then Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected ReadOnly Property localAppDataPath() As String
            Get
                Return CType(MyBase.GetVariableValue(0 + locationsOffset), String)
            End Get
        End Property

        Protected ReadOnly Property pythonLibraryPath() As String
            Get
                Return CType(MyBase.GetVariableValue(1 + locationsOffset), String)
            End Get
        End Property

        Protected ReadOnly Property pythonPath() As String
            Get
                Return CType(MyBase.GetVariableValue(2 + locationsOffset), String)
            End Get
        End Property

        Protected ReadOnly Property sumResultPython() As UiPath.Python.PythonObject
            Get
                ' Position 3 plus the offset, matching the sumResultPython name check in Validate.
                Return CType(MyBase.GetVariableValue(3 + locationsOffset), UiPath.Python.PythonObject)
            End Get
        End Property

        Protected ReadOnly Property mathOperations() As UiPath.Python.PythonObject
            Get
                Return CType(MyBase.GetVariableValue(4 + locationsOffset), UiPath.Python.PythonObject)
            End Get
        End Property


        ''' <summary>
        ''' Used by ids 0, 2, 4, 6, 7 and 8, always with slot 0 of a four-slot array.
        ''' </summary>
        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overloads Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        Friend Function __Expr0GetTree() As Linq.Expressions.Expression
            ' This mirrors __Expr0Get. GetFolderPath is static, so the instance is Nothing, and
            ' the argument is the LocalApplicationData constant.
            Dim value As Linq.Expressions.Expression = Linq.Expressions.Expression.Call(Nothing, GetType(Environment).GetMethod("GetFolderPath", System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, New Type() {GetType(Environment.SpecialFolder)}, Nothing), New Linq.Expressions.Expression() {Linq.Expressions.Expression.Constant(CType(Environment.SpecialFolder.LocalApplicationData, Global.System.Environment.SpecialFolder), GetType(Environment.SpecialFolder))})
            ' Same parameterless String lambda shape as the other string getters in this class.
            Dim lambdaBody As Linq.Expressions.Expression(Of Func(Of String)) = Linq.Expressions.Expression.Lambda(Of Func(Of String))(value)
            Return MyBase.RewriteExpressionTree(lambdaBody)
        End Function

        <System.Diagnostics.DebuggerHidden()> Public Function __Expr0Get() As String
            ' Calls the framework on every evaluation. The result is not written to any workflow
            ' variable here.
            Return Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        End Function
        ''' <summary>
        ''' Loads the copied fields before evaluating, as every ValueType getter does, even though
        ''' this expression reads no variable.
        ''' </summary>
        Public Function ValueType___Expr0Get() As String
            MyBase.GetValueTypeValues()
            Return Me.__Expr0Get()
        End Function

        Friend Function __Expr2GetTree() As Linq.Expressions.Expression
            ' String.Concat(String, String) stands in for the & in __Expr2Get. Like &, it treats a
            ' Nothing operand as an empty string.
            Dim value As Linq.Expressions.Expression = Linq.Expressions.Expression.Call(Nothing, GetType(String).GetMethod("Concat", System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, New Type() {GetType(String), GetType(String)}, Nothing), New Linq.Expressions.Expression() {Linq.Expressions.Expression.Property(Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_localAppDataPath", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New Type() {}, Nothing)), Linq.Expressions.Expression.Constant("\Programs\Python\Python312\", GetType(String))})
            Dim lambdaBody As Linq.Expressions.Expression(Of Func(Of String)) = Linq.Expressions.Expression.Lambda(Of Func(Of String))(value)
            Return MyBase.RewriteExpressionTree(lambdaBody)
        End Function

        <System.Diagnostics.DebuggerHidden()> Public Function __Expr2Get() As String
            ' The folder path is joined by plain concatenation, so the literal begins with a
            ' backslash. For example, "C:\Data" gives "C:\Data\Programs\Python\Python312\". If
            ' localAppDataPath is Nothing, & treats it as empty and the result is just the suffix.
            Return Me.localAppDataPath & "\Programs\Python\Python312\"
        End Function
        Public Function ValueType___Expr2Get() As String
            MyBase.GetValueTypeValues()
            Return Me.__Expr2Get()
        End Function

        ''' <summary>
        ''' Same concatenation tree as __Expr2GetTree, but with the DLL file name included in the
        ''' constant.
        ''' </summary>
        Friend Function __Expr4GetTree() As Linq.Expressions.Expression
            Dim value As Linq.Expressions.Expression = Linq.Expressions.Expression.Call(Nothing, GetType(String).GetMethod("Concat", System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, New Type() {GetType(String), GetType(String)}, Nothing), New Linq.Expressions.Expression() {Linq.Expressions.Expression.Property(Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_localAppDataPath", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New Type() {}, Nothing)), Linq.Expressions.Expression.Constant("\Programs\Python\Python312\python312.dll", GetType(String))})
            Dim lambdaBody As Linq.Expressions.Expression(Of Func(Of String)) = Linq.Expressions.Expression.Lambda(Of Func(Of String))(value)
            Return MyBase.RewriteExpressionTree(lambdaBody)
        End Function

        <System.Diagnostics.DebuggerHidden()> Public Function __Expr4Get() As String
            ' For example, "C:\Data" gives "C:\Data\Programs\Python\Python312\python312.dll". The
            ' path is only built as text; nothing here checks that the file exists.
            Return Me.localAppDataPath & "\Programs\Python\Python312\python312.dll"
        End Function
        ''' <summary>
        ''' Goes through GetValueTypeValues like every ValueType getter, then builds the path text
        ''' from localAppDataPath.
        ''' </summary>
        Public Function ValueType___Expr4Get() As String
            MyBase.GetValueTypeValues()
            Return Me.__Expr4Get()
        End Function

        Friend Function __Expr6GetTree() As Linq.Expressions.Expression
            ' The string result is converted to Object to fit Func(Of Object), matching the Object
            ' return of __Expr6Get.
            Dim value As Linq.Expressions.Expression = Linq.Expressions.Expression.Convert(Linq.Expressions.Expression.Call(Nothing, GetType(String).GetMethod("Concat", System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, New Type() {GetType(String), GetType(String)}, Nothing), New Linq.Expressions.Expression() {Linq.Expressions.Expression.Constant("The installation path of Python 3.12 was set as: ", GetType(String)), Linq.Expressions.Expression.Property(Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_pythonPath", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New Type() {}, Nothing))}), GetType(Object))
            Dim lambdaBody As Linq.Expressions.Expression(Of Func(Of Object)) = Linq.Expressions.Expression.Lambda(Of Func(Of Object))(value)
            Return MyBase.RewriteExpressionTree(lambdaBody)
        End Function

        <System.Diagnostics.DebuggerHidden()> Public Function __Expr6Get() As Object
            ' For example, a pythonPath of "C:\Data\Programs\Python\Python312\" gives "The
            ' installation path of Python 3.12 was set as: C:\Data\Programs\Python\Python312\".
            Return "The installation path of Python 3.12 was set as: " & Me.pythonPath
        End Function
        ''' <summary>
        ''' Returns Object, because CanExecuteExpression requested GetType(Object) for id 6.
        ''' </summary>
        Public Function ValueType___Expr6Get() As Object
            MyBase.GetValueTypeValues()
            Return Me.__Expr6Get()
        End Function

        ''' <summary>
        ''' A read-only tree for pythonLibraryPath. Compare id 5, which wraps the same variable in a
        ''' writable Location.
        ''' </summary>
        Friend Function __Expr7GetTree() As Linq.Expressions.Expression
            Dim value As Linq.Expressions.Expression = Linq.Expressions.Expression.Property(Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_pythonLibraryPath", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New Type() {}, Nothing))
            Dim lambdaBody As Linq.Expressions.Expression(Of Func(Of String)) = Linq.Expressions.Expression.Lambda(Of Func(Of String))(value)
            Return MyBase.RewriteExpressionTree(lambdaBody)
        End Function

        <System.Diagnostics.DebuggerHidden()> Public Function __Expr7Get() As String
            Return Me.pythonLibraryPath
        End Function
        Public Function ValueType___Expr7Get() As String
            MyBase.GetValueTypeValues()
            Return Me.__Expr7Get()
        End Function

        ''' <summary>
        ''' A read-only tree for pythonPath, the value counterpart of id 3's tree.
        ''' </summary>
        Friend Function __Expr8GetTree() As Linq.Expressions.Expression
            Dim value As Linq.Expressions.Expression = Linq.Expressions.Expression.Property(Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_pythonPath", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New Type() {}, Nothing))
            Dim lambdaBody As Linq.Expressions.Expression(Of Func(Of String)) = Linq.Expressions.Expression.Lambda(Of Func(Of String))(value)
            Return MyBase.RewriteExpressionTree(lambdaBody)
        End Function

        <System.Diagnostics.DebuggerHidden()> Public Function __Expr8Get() As String
            Return Me.pythonPath
        End Function
        Public Function ValueType___Expr8Get() As String
            MyBase.GetValueTypeValues()
            Return Me.__Expr8Get()
        End Function

        ''' <summary>
        ''' The same five checks as TypedDataContext2.Validate. The differences are which Shared
        ''' expectedLocationsCount it sets and which base Validate it calls.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 5 Then Return False
            If validateLocationCount Then offset = locationReferences.Count - 5
            expectedLocationsCount = 5
            If locationReferences(offset + 0).Name <> "localAppDataPath" OrElse locationReferences(offset + 0).Type IsNot GetType(String) Then Return False
            If locationReferences(offset + 1).Name <> "pythonLibraryPath" OrElse locationReferences(offset + 1).Type IsNot GetType(String) Then Return False
            If locationReferences(offset + 2).Name <> "pythonPath" OrElse locationReferences(offset + 2).Type IsNot GetType(String) Then Return False
            If locationReferences(offset + 3).Name <> "sumResultPython" OrElse locationReferences(offset + 3).Type IsNot GetType(UiPath.Python.PythonObject) Then Return False
            If locationReferences(offset + 4).Name <> "mathOperations" OrElse locationReferences(offset + 4).Type IsNot GetType(UiPath.Python.PythonObject) Then Return False
            Return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Adds PythonEngineSessionProperty at window position 5, typed Object. It is read and written
    ''' directly through the location.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
    Browsable(False), _
    EditorBrowsableAttribute(EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext3
        Inherits Main_Expressions_TypedDataContext2

        ''' <summary>
        ''' Set to 6 by Validate. It is only subtracted when a TypedDataContext3 is built directly
        ''' with True.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        Private locationsOffset As Integer

        ''' <summary>
        ''' Passes False down. A TypedDataContext4 above it also passes False here and then forwards
        ''' its own offset through SetLocationsOffset.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        ''' <summary>
        ''' Tree-only constructor. As elsewhere, the offset stays 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected Property PythonEngineSessionProperty() As Object
            Get
                ' No CType here. The value comes back as the Object stored in the location.
                Return MyBase.GetVariableValue(5 + locationsOffset)
            End Get
            Set(ByVal value As Object)
                MyBase.SetVariableValue(5 + locationsOffset, value)
            End Set
        End Property


        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Hands the offset on to TypedDataContext2, whose five properties use it.
        ''' </summary>
        Public Overloads Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        Public Shared Overloads Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' With fewer than 6 references this returns before index 5 is read, so there is no
            ' out-of-range access.
            If validateLocationCount AndAlso locationReferences.Count < 6 Then Return False
            If validateLocationCount Then offset = locationReferences.Count - 6
            expectedLocationsCount = 6
            ' Only index 5 is checked here. Indices 0 to 4 are checked by the TypedDataContext2
            ' call below, using the same offset.
            If locationReferences(offset + 5).Name <> "PythonEngineSessionProperty" OrElse locationReferences(offset + 5).Type IsNot GetType(Object) Then Return False
            Return Main_Expressions_TypedDataContext2.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-only counterpart of TypedDataContext3. It adds a getter-only
    ''' PythonEngineSessionProperty at window position 5.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
    Browsable(False), _
    EditorBrowsableAttribute(EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext3_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly

        Private Shared expectedLocationsCount As Integer
        Private locationsOffset As Integer

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected ReadOnly Property PythonEngineSessionProperty() As Object
            Get
                Return MyBase.GetVariableValue(5 + locationsOffset)
            End Get
        End Property


        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overloads Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        Public Shared Overloads Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 6 Then Return False
            If validateLocationCount Then offset = locationReferences.Count - 6
            expectedLocationsCount = 6
            ' The declared type must be exactly Object. A variable of any other type fails, even
            ' one that could hold the same value.
            If locationReferences(offset + 5).Name <> "PythonEngineSessionProperty" OrElse locationReferences(offset + 5).Type IsNot GetType(Object) Then Return False
            Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Adds sumResult at window position 6. It serves ids 9, 12 and 13, and inherits mathOperations
    ''' and sumResultPython from TypedDataContext2.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
    Browsable(False), _
    EditorBrowsableAttribute(EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext4
        Inherits Main_Expressions_TypedDataContext3

        ''' <summary>
        ''' Set to 7 by Validate. For example, with 9 references the constructor computes offset 9 -
        ''' 7 = 2, and sumResult is then read at index 8.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        ''' <summary>
        ''' Read by GetValueTypeValues and SetValueTypeValues to find location 6 within the window.
        ''' </summary>
        Private locationsOffset As Integer

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            ' Only the most derived constructor computes the offset. The base constructors receive
            ' False, so none of them computes its own offset from a smaller expected count such as
            ' 5 or 6, which would misplace every index. The SetLocationsOffset overrides then hand
            ' this single value down the chain.
            If computelocationsOffset Then Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        ''' <summary>
        ''' Location-list variant of the same offset rule, used by the second InvokeExpression
        ''' overload for ids 9, 12 and 13.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        ''' <summary>
        ''' Tree-only constructor. The offset stays 0 at every level of the chain.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' sumResult is a field rather than a property because the Int32 is copied in and out
        ''' explicitly by GetValueTypeValues and SetValueTypeValues.
        ''' </summary>
        Protected sumResult As System.Int32


        ''' <summary>
        ''' Called for ids 9, 12 and 13 with a count of 4. The instance is kept in slot 2.
        ''' </summary>
        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Each level keeps its own Private locationsOffset, because a private field is not visible
        ''' to other classes in the chain. This override sets this level's copy and forwards the
        ''' value, so properties declared at every level index with the same offset.
        ''' </summary>
        Public Overloads Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        Friend Function __Expr9GetTree() As Linq.Expressions.Expression
            ' The getter is looked up on TypedDataContext2, which declares mathOperations, while
            ' the constant is typed as TypedDataContext4. This works because TypedDataContext4
            ' derives from TypedDataContext2.
            Dim value As Linq.Expressions.Expression = Linq.Expressions.Expression.Property(Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext4)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_mathOperations", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New Type() {}, Nothing))
            Dim lambdaBody As Linq.Expressions.Expression(Of Func(Of UiPath.Python.PythonObject)) = Linq.Expressions.Expression.Lambda(Of Func(Of UiPath.Python.PythonObject))(value)
            Return MyBase.RewriteExpressionTree(lambdaBody)
        End Function

        <System.Diagnostics.DebuggerHidden()> Public Function __Expr9Get() As UiPath.Python.PythonObject
            Return Me.mathOperations
        End Function
        ''' <summary>
        ''' Loads sumResult into its field first, then reads mathOperations straight from its
        ''' location.
        ''' </summary>
        Public Function ValueType___Expr9Get() As UiPath.Python.PythonObject
            MyBase.GetValueTypeValues()
            Return Me.__Expr9Get()
        End Function

        <System.Diagnostics.DebuggerHidden()> Public Sub __Expr9Set(value As UiPath.Python.PythonObject)
             ' mathOperations is a reference property, so this assignment already writes location
             ' 4 through SetVariableValue.
             Me.mathOperations = value
        End Sub
        Public Sub ValueType___Expr9Set(value As UiPath.Python.PythonObject)
            MyBase.GetValueTypeValues()
            Me.__Expr9Set(value)
            MyBase.SetValueTypeValues()
        End Sub

        Friend Function __Expr12GetTree() As Linq.Expressions.Expression
            ' As with expression 9, the getter is looked up on the class that declares it,
            ' TypedDataContext2.
            Dim value As Linq.Expressions.Expression = Linq.Expressions.Expression.Property(Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext4)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_sumResultPython", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New Type() {}, Nothing))
            Dim lambdaBody As Linq.Expressions.Expression(Of Func(Of UiPath.Python.PythonObject)) = Linq.Expressions.Expression.Lambda(Of Func(Of UiPath.Python.PythonObject))(value)
            Return MyBase.RewriteExpressionTree(lambdaBody)
        End Function

        <System.Diagnostics.DebuggerHidden()> Public Function __Expr12Get() As UiPath.Python.PythonObject
            Return Me.sumResultPython
        End Function
        Public Function ValueType___Expr12Get() As UiPath.Python.PythonObject
            MyBase.GetValueTypeValues()
            Return Me.__Expr12Get()
        End Function

        <System.Diagnostics.DebuggerHidden()> Public Sub __Expr12Set(value As UiPath.Python.PythonObject)
             Me.sumResultPython = value
        End Sub
        Public Sub ValueType___Expr12Set(value As UiPath.Python.PythonObject)
            MyBase.GetValueTypeValues()
            Me.__Expr12Set(value)
            MyBase.SetValueTypeValues()
        End Sub

        Friend Function __Expr13GetTree() As Linq.Expressions.Expression
            ' sumResult is a field, not a property, so the tree uses Expression.Field. The string
            ' "sumResult" must match the field name.
            Dim value As Linq.Expressions.Expression = Linq.Expressions.Expression.Field(Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext4)), GetType(Main_Expressions_TypedDataContext4).GetField("sumResult", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance))
            ' Func(Of Int32) matches the GetLocation(Of Int32) that InvokeExpression uses for id
            ' 13.
            Dim lambdaBody As Linq.Expressions.Expression(Of Func(Of System.Int32)) = Linq.Expressions.Expression.Lambda(Of Func(Of System.Int32))(value)
            Return MyBase.RewriteExpressionTree(lambdaBody)
        End Function

        ''' <summary>
        ''' Returns the field copy, not the location. It is current only after GetValueTypeValues
        ''' has copied location 6 into it.
        ''' </summary>
        <System.Diagnostics.DebuggerHidden()> Public Function __Expr13Get() As System.Int32
            Return Me.sumResult
        End Function
        ''' <summary>
        ''' Me, not MyBase, dispatches to this class's GetValueTypeValues override, which copies
        ''' location 6 into sumResult before __Expr13Get reads it. For example, a workflow sumResult
        ''' of 5 returns 5, even on a cached context.
        ''' </summary>
        Public Function ValueType___Expr13Get() As System.Int32
            Me.GetValueTypeValues()
            Return Me.__Expr13Get()
        End Function

        ''' <summary>
        ''' Touches only the field. The location changes later, when SetValueTypeValues writes the
        ''' field back.
        ''' </summary>
        <System.Diagnostics.DebuggerHidden()> Public Sub __Expr13Set(value As System.Int32)
             Me.sumResult = value
        End Sub
        ''' <summary>
        ''' The order is load, assign, store. Loading first refreshes the copied field from the
        ''' location. The assignment then changes the copy, and the store pushes it out. Dropping
        ''' the last call loses the assignment.
        ''' </summary>
        Public Sub ValueType___Expr13Set(value As System.Int32)
            ' For example, assigning 7 first loads the current value, then sets the field to 7,
            ' and the Me.SetValueTypeValues call writes 7 to location 6.
            Me.GetValueTypeValues()
            Me.__Expr13Set(value)
            Me.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Only location 6 is copied here. The other variables are read through their properties on
        ''' each access.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            ' sumResult is an Int32, so this class works on a copy of it in a field rather than on
            ' the location itself. This line copies location 6 into the field before any getter
            ' reads it. Without it, expression 13 would return whatever the field last held, which
            ' is 0 for a newly built context.
            Me.sumResult = CType(MyBase.GetVariableValue(6 + locationsOffset), System.Int32)
            ' After the copy, the inherited implementation runs, so whatever loading the base does
            ' still happens.
            MyBase.GetValueTypeValues()
        End Sub

        Protected  Overrides Sub SetValueTypeValues()
            ' Writes the field back to location 6 after a setter has run. Without this step,
            ' assigning sumResult through expression 13 would change only the copy inside this
            ' object, and the workflow variable would keep its old value.
            MyBase.SetVariableValue(6 + locationsOffset, Me.sumResult)
            ' The store to location 6 happens before the inherited SetValueTypeValues runs.
            MyBase.SetValueTypeValues()
        End Sub

        Public Shared Overloads Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' With fewer than 7 references this returns False before any indexing, so the name
            ' checks never read out of range.
            If validateLocationCount AndAlso locationReferences.Count < 7 Then Return False
            ' Variables are matched from the end of the reference list. With 9 references the
            ' offset is 9 - 7 = 2, so sumResult must sit at index 8 and localAppDataPath at index
            ' 2. Entries before the offset are not checked.
            If validateLocationCount Then offset = locationReferences.Count - 7
            ' expectedLocationsCount is Shared and is set only here. The constructors subtract it
            ' from the list count, so Validate must run before a context of this class is built.
            ' If it has not run, the field is still 0, the offset equals the whole count, and
            ' every variable index falls past the end of the list.
            expectedLocationsCount = 7
            ' offset + 6 is the last entry when the count was validated. With 7 references that is
            ' index 6; with 9 it is index 8.
            If locationReferences(offset + 6).Name <> "sumResult" OrElse locationReferences(offset + 6).Type IsNot GetType(System.Int32) Then Return False
            ' Passes False with the offset already computed. The base then checks indices 0 to 5
            ' inside the same end-aligned window. If it recomputed the offset from its own count
            ' of 6, the window would shift by one and the names would no longer line up.
            Return Main_Expressions_TypedDataContext3.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-only twin of TypedDataContext4, serving ids 10, 11, 14 and 15. It loads sumResult but
    ''' never stores it.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
    Browsable(False), _
    EditorBrowsableAttribute(EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext4_ForReadOnly
        Inherits Main_Expressions_TypedDataContext3_ForReadOnly

        ''' <summary>
        ''' Set to 7 by this class's own Validate. Both constructors that take True subtract it.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        Private locationsOffset As Integer

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            ' Only this most derived constructor computes the offset, as in TypedDataContext4.
            ' Every base receives False.
            If computelocationsOffset Then Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        ''' <summary>
        ''' Tree-only constructor. The offset stays 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Read-only copy, loaded by GetValueTypeValues before each read.
        ''' </summary>
        Protected sumResult As System.Int32


        ''' <summary>
        ''' Called for ids 10, 11, 14 and 15, always with slot 3.
        ''' </summary>
        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overloads Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        Friend Function __Expr10GetTree() As Linq.Expressions.Expression
            ' Each Integer constant is converted to Object and the array is cast to IEnumerable(Of
            ' Object). This matches the array that __Expr10Get returns.
            Dim value As Linq.Expressions.Expression = Linq.Expressions.Expression.Convert(Linq.Expressions.Expression.NewArrayInit(GetType(Object), New Linq.Expressions.Expression() {Linq.Expressions.Expression.Convert(Linq.Expressions.Expression.Constant(2, GetType(Integer)), GetType(Object)), Linq.Expressions.Expression.Convert(Linq.Expressions.Expression.Constant(3, GetType(Integer)), GetType(Object))}), GetType(IEnumerable(Of Object)))
            ' Func(Of IEnumerable(Of Object)) matches the IEnumerable(Of Object) that
            ' CanExecuteExpression required for id 10.
            Dim lambdaBody As Linq.Expressions.Expression(Of Func(Of IEnumerable(Of Object))) = Linq.Expressions.Expression.Lambda(Of Func(Of IEnumerable(Of Object)))(value)
            Return MyBase.RewriteExpressionTree(lambdaBody)
        End Function

        <System.Diagnostics.DebuggerHidden()> Public Function __Expr10Get() As IEnumerable(Of Object)
            ' A new array is created on every call. 2 and 3 are stored as boxed Integers in the
            ' order 2, then 3.
            Return New Object() {2, 3}
        End Function
        ''' <summary>
        ''' The result depends on no variable. Each call returns the same two values in a new array.
        ''' </summary>
        Public Function ValueType___Expr10Get() As IEnumerable(Of Object)
            MyBase.GetValueTypeValues()
            Return Me.__Expr10Get()
        End Function

        Friend Function __Expr11GetTree() As Linq.Expressions.Expression
            ' mathOperations is looked up on TypedDataContext2_ForReadOnly, its declaring class,
            ' while the constant is typed as the derived class.
            Dim value As Linq.Expressions.Expression = Linq.Expressions.Expression.Property(Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_mathOperations", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New Type() {}, Nothing))
            Dim lambdaBody As Linq.Expressions.Expression(Of Func(Of UiPath.Python.PythonObject)) = Linq.Expressions.Expression.Lambda(Of Func(Of UiPath.Python.PythonObject))(value)
            Return MyBase.RewriteExpressionTree(lambdaBody)
        End Function

        <System.Diagnostics.DebuggerHidden()> Public Function __Expr11Get() As UiPath.Python.PythonObject
            Return Me.mathOperations
        End Function
        Public Function ValueType___Expr11Get() As UiPath.Python.PythonObject
            MyBase.GetValueTypeValues()
            Return Me.__Expr11Get()
        End Function

        ''' <summary>
        ''' sumResultPython is read through its property at index 3 plus the offset. The getter is
        ''' looked up on TypedDataContext2_ForReadOnly, where it is declared.
        ''' </summary>
        Friend Function __Expr14GetTree() As Linq.Expressions.Expression
            Dim value As Linq.Expressions.Expression = Linq.Expressions.Expression.Property(Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_sumResultPython", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New Type() {}, Nothing))
            Dim lambdaBody As Linq.Expressions.Expression(Of Func(Of UiPath.Python.PythonObject)) = Linq.Expressions.Expression.Lambda(Of Func(Of UiPath.Python.PythonObject))(value)
            Return MyBase.RewriteExpressionTree(lambdaBody)
        End Function

        <System.Diagnostics.DebuggerHidden()> Public Function __Expr14Get() As UiPath.Python.PythonObject
            Return Me.sumResultPython
        End Function
        Public Function ValueType___Expr14Get() As UiPath.Python.PythonObject
            MyBase.GetValueTypeValues()
            Return Me.__Expr14Get()
        End Function

        Friend Function __Expr15GetTree() As Linq.Expressions.Expression
            ' The Int32 field is converted to Object to fit Func(Of Object), matching the boxing
            ' in __Expr15Get.
            Dim value As Linq.Expressions.Expression = Linq.Expressions.Expression.Convert(Linq.Expressions.Expression.Field(Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Main_Expressions_TypedDataContext4_ForReadOnly).GetField("sumResult", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)), GetType(Object))
            Dim lambdaBody As Linq.Expressions.Expression(Of Func(Of Object)) = Linq.Expressions.Expression.Lambda(Of Func(Of Object))(value)
            Return MyBase.RewriteExpressionTree(lambdaBody)
        End Function

        <System.Diagnostics.DebuggerHidden()> Public Function __Expr15Get() As Object
            ' Boxes the copy that GetValueTypeValues loaded from location 6 just before this call.
            Return Me.sumResult
        End Function
        ''' <summary>
        ''' Me dispatches to the override below, so location 6 is copied into the field first.
        ''' </summary>
        Public Function ValueType___Expr15Get() As Object
            Me.GetValueTypeValues()
            Return Me.__Expr15Get()
        End Function

        ''' <summary>
        ''' The read-only twin only copies in. It has no SetValueTypeValues override, so nothing
        ''' done through this class can change sumResult in the workflow.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            ' CType converts the stored Object to Int32, and a Nothing value becomes 0. This copy
            ' runs on every getter that calls Me.GetValueTypeValues.
            Me.sumResult = CType(MyBase.GetVariableValue(6 + locationsOffset), System.Int32)
            MyBase.GetValueTypeValues()
        End Sub


        ''' <summary>
        ''' The same checks as TypedDataContext4.Validate, but down the read-only base chain and
        ''' setting this class's own Shared count.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 7 Then Return False
            If validateLocationCount Then offset = locationReferences.Count - 7
            expectedLocationsCount = 7
            If locationReferences(offset + 6).Name <> "sumResult" OrElse locationReferences(offset + 6).Type IsNot GetType(System.Int32) Then Return False
            Return Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class


End Class
End Namespace
