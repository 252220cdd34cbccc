' Evaluates nineteen workflow expressions that build Python312 folder and DLL paths under the
' local application data folder, a script path, a summary text and a message, and that read or
' assign string and PythonObject variables. CanExecuteExpression turns an exact expression text, a
' result type and a read or write kind into a number from 0 to 18. InvokeExpression and
' GetExpressionTreeForExpression then use that number to pick a data context class and member.
' Those classes form a writable chain and a read-only chain, each four levels deep, that reach
' variables by their position in a location list. Validate must run for a class before that class
' computes its offset.
#Region "Imports directives"
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.Activities.XamlIntegration
Imports System.Linq.Expressions
Imports UiPath.Python
#End Region


Namespace Namespace_sv9c824xai
''' <summary>
''' Holds the root activity and the data context activity set, which is fetched on first use, and
''' routes every expression number to one of four data context classes: the read-only and writable
''' level-two classes, or the read-only and writable level-three classes when a ninth location is
''' also in scope. The number alone decides the class, the slot in the per-context cache and the
''' member called, so those three choices must change together.
''' </summary>
Public Class Main_Expressions
    Implements ICompiledExpressionRoot

#Region "Fields"
    ''' <summary>
    ''' The activity whose expressions these are. It is passed to every cache lookup and GetLocation
    ''' call in the cached path, and it is assigned only by the constructor.
    ''' </summary>
    Private rootActivity As Activity
    ''' <summary>
    ''' Stays Nothing until the first InvokeExpression with an activity context fills it from the
    ''' root activity. Every later call reuses it. It is only handed back to the cache lookups and
    ''' is never inspected here.
    ''' </summary>
    Private dataContextActivities As Object
    ''' <summary>
    ''' Passed unchanged to the data context activity lookup and to each cache lookup. Nothing in
    ''' this class assigns it after initialization, so every lookup runs with True.
    ''' </summary>
    Private forImplementation As Boolean = True
#End Region

#Region "Constructors"
    ''' <summary>
    ''' Requires the root activity up front because the cached InvokeExpression path passes it to
    ''' every lookup. A Nothing argument fails here with ArgumentNullException instead of on the
    ''' first evaluation.
    ''' </summary>
    Public Sub New(ByVal rootActivity As Activity)
        If rootActivity Is Nothing Then
            Throw New ArgumentNullException("rootActivity")
        End If

        Me.rootActivity = rootActivity
    End Sub
#End Region

#Region "ICompiledExpressionRoot interface implementation"
    ''' <summary>
    ''' Reports Visual Basic as the language of the expression texts matched in
    ''' CanExecuteExpression. Like the other members here, its attributes hide it from property
    ''' grids and code completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Function GetLanguage() As String Implements ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function


    ''' <summary>
    ''' Evaluates expression number expressionId for a running activity. Each branch fetches the
    ''' four-slot data context cache for this activity context and creates the needed context in its
    ''' fixed slot on first use. It then returns either the computed value or, for numbers matched
    ''' as references, a Location built from a getter and setter pair that writes the variable back.
    ''' Numbers outside 0 to 18 fall through to Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext) As Object Implements ICompiledExpressionRoot.InvokeExpression
        ' On the first call only, asks the base class for the activities that carry data for the
        ' root, and keeps the result in the field so later calls skip this lookup. This helper is
        ' declared on the level-zero read-only class; the writable level-zero class declares an
        ' identical one.
        If dataContextActivities Is Nothing Then
            dataContextActivities = Main_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(rootActivity, forImplementation)
        End If
        ' Number 0 reads the local application data folder through Environment.GetFolderPath. It
        ' touches no variable, yet it still goes through the level-two read-only context in slot 0
        ' like the other plain reads.
        If expressionId = 0 Then
            Dim result As String
            ' The count 4 is the number of cache slots. Slot 0 holds the level-two read-only
            ' context, slot 1 the level-two writable one, slot 2 the level-three read-only one and
            ' slot 3 the level-three writable one. Every branch passes the same count and picks
            ' its slot by class, so all branches index one four-element array.
            Dim cachedCompiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            ' Each slot's context is built once, with the locations list of whichever call gets
            ' there first and with offset computation on. Later calls for the same activity
            ' context reuse it, so numbers 0, 2, 4, 7, 9, 10 and 11 all share this one read-only
            ' instance.
            If cachedCompiledDataContext(0) Is Nothing Then
                cachedCompiledDataContext(0) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            ' DirectCast relies on slot 0 holding only level-two read-only contexts; storing
            ' another class there would make this cast throw InvalidCastException.
            ' ValueType___Expr0Get runs the base class's value-type read step before the
            ' expression body.
            result = DirectCast(cachedCompiledDataContext(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr0Get()
            Return result
        End If
        ' Number 1 is the write form of racineApplicationsLocales. Instead of a value it returns a
        ' Location(Of String) that the runtime can assign through, taken from the writable
        ' level-two context in slot 1.
        If expressionId = 1 Then
            Dim result As Location(Of String)
            Dim cachedCompiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cachedCompiledDataContext(1) Is Nothing Then
                cachedCompiledDataContext(1) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            ' The context is held in a local so that AddressOf below binds both delegates to this
            ' cached instance.
            Dim cdc_1 As Main_Expressions_TypedDataContext2 = DirectCast(cachedCompiledDataContext(1), Main_Expressions_TypedDataContext2)
            ' GetLocation receives the getter and setter as delegates, plus the expression number,
            ' root and context. The Location it returns is built over these delegates, so a write
            ' reaches SetVariableValue at index 1 plus the offset through ValueType___Expr1Set.
            result = cdc_1.GetLocation(Of String)(AddressOf cdc_1.ValueType___Expr1Get, AddressOf cdc_1.ValueType___Expr1Set, expressionId, rootActivity, activityContext)
            Return result
        End If
        ' Number 2 appends "\Programs\Python\Python312\" to racineApplicationsLocales. With a root
        ' of C:\Data\Local it returns C:\Data\Local\Programs\Python\Python312\, including the
        ' trailing backslash.
        If expressionId = 2 Then
            Dim result As String
            Dim cachedCompiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cachedCompiledDataContext(0) Is Nothing Then
                cachedCompiledDataContext(0) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            result = DirectCast(cachedCompiledDataContext(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr2Get()
            Return result
        End If
        ' Number 3 gives a writable Location over environnementPython312. It uses the same slot 1
        ' instance as numbers 1, 5, 6 and 8.
        If expressionId = 3 Then
            Dim result As Location(Of String)
            Dim cachedCompiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cachedCompiledDataContext(1) Is Nothing Then
                cachedCompiledDataContext(1) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim cdc_1 As Main_Expressions_TypedDataContext2 = DirectCast(cachedCompiledDataContext(1), Main_Expressions_TypedDataContext2)
            result = cdc_1.GetLocation(Of String)(AddressOf cdc_1.ValueType___Expr3Get, AddressOf cdc_1.ValueType___Expr3Set, expressionId, rootActivity, activityContext)
            Return result
        End If
        ' Number 4 appends "\Programs\Python\Python312\python312.dll" to
        ' racineApplicationsLocales, so C:\Data\Local becomes
        ' C:\Data\Local\Programs\Python\Python312\python312.dll. A Nothing root gives the suffix
        ' alone, because & treats Nothing as an empty string.
        If expressionId = 4 Then
            Dim result As String
            Dim cachedCompiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cachedCompiledDataContext(0) Is Nothing Then
                cachedCompiledDataContext(0) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            result = DirectCast(cachedCompiledDataContext(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr4Get()
            Return result
        End If
        ' Number 5 gives a writable Location over librairiePython312. The read-only form of the
        ' same variable is number 10.
        If expressionId = 5 Then
            Dim result As Location(Of String)
            Dim cachedCompiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cachedCompiledDataContext(1) Is Nothing Then
                cachedCompiledDataContext(1) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim cdc_1 As Main_Expressions_TypedDataContext2 = DirectCast(cachedCompiledDataContext(1), Main_Expressions_TypedDataContext2)
            result = cdc_1.GetLocation(Of String)(AddressOf cdc_1.ValueType___Expr5Get, AddressOf cdc_1.ValueType___Expr5Set, expressionId, rootActivity, activityContext)
            Return result
        End If
        ' Number 6 gives a writable Location over cheminScriptPython, the folder to which number
        ' 12 later appends the script file name.
        If expressionId = 6 Then
            Dim result As Location(Of String)
            Dim cachedCompiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cachedCompiledDataContext(1) Is Nothing Then
                cachedCompiledDataContext(1) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim cdc_1 As Main_Expressions_TypedDataContext2 = DirectCast(cachedCompiledDataContext(1), Main_Expressions_TypedDataContext2)
            result = cdc_1.GetLocation(Of String)(AddressOf cdc_1.ValueType___Expr6Get, AddressOf cdc_1.ValueType___Expr6Set, expressionId, rootActivity, activityContext)
            Return result
        End If
        ' Number 7 joins four labelled values, separated by blank lines made of two vbCrLf each.
        ' It reads racineApplicationsLocales, environnementPython312, librairiePython312 and
        ' cheminScriptPython in that order.
        If expressionId = 7 Then
            Dim result As String
            Dim cachedCompiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cachedCompiledDataContext(0) Is Nothing Then
                cachedCompiledDataContext(0) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            result = DirectCast(cachedCompiledDataContext(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr7Get()
            Return result
        End If
        ' Number 8 gives a writable Location over listeChemins; number 9 reads the same variable
        ' as Object.
        If expressionId = 8 Then
            Dim result As Location(Of String)
            Dim cachedCompiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cachedCompiledDataContext(1) Is Nothing Then
                cachedCompiledDataContext(1) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim cdc_1 As Main_Expressions_TypedDataContext2 = DirectCast(cachedCompiledDataContext(1), Main_Expressions_TypedDataContext2)
            result = cdc_1.GetLocation(Of String)(AddressOf cdc_1.ValueType___Expr8Get, AddressOf cdc_1.ValueType___Expr8Set, expressionId, rootActivity, activityContext)
            Return result
        End If
        ' The result is declared Object because number 9 was matched with result type Object. The
        ' String value of listeChemins is returned unchanged as that Object.
        If expressionId = 9 Then
            Dim result As Object
            Dim cachedCompiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cachedCompiledDataContext(0) Is Nothing Then
                cachedCompiledDataContext(0) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            result = DirectCast(cachedCompiledDataContext(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr9Get()
            Return result
        End If
        ' Number 10 returns librairiePython312 as a plain value, the read form of the variable
        ' number 5 writes.
        If expressionId = 10 Then
            Dim result As String
            Dim cachedCompiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cachedCompiledDataContext(0) Is Nothing Then
                cachedCompiledDataContext(0) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            result = DirectCast(cachedCompiledDataContext(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr10Get()
            Return result
        End If
        ' Number 11 returns environnementPython312 as a plain value, the read form of the variable
        ' number 3 writes.
        If expressionId = 11 Then
            Dim result As String
            Dim cachedCompiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cachedCompiledDataContext(0) Is Nothing Then
                cachedCompiledDataContext(0) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            result = DirectCast(cachedCompiledDataContext(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr11Get()
            Return result
        End If
        ' From here on, the numbers need the level-three classes, whose Validate also requires a
        ' ninth location named PythonEngineSessionProperty. Their read-only instance lives in slot
        ' 2 of the same cache array.
        If expressionId = 12 Then
            Dim result As String
            Dim cachedCompiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cachedCompiledDataContext(2) Is Nothing Then
                cachedCompiledDataContext(2) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            End If
            result = DirectCast(cachedCompiledDataContext(2), Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr12Get()
            Return result
        End If
        ' Number 13 returns a writable Location(Of PythonObject) over HelloWorld, from the
        ' level-three writable context in slot 3.
        If expressionId = 13 Then
            Dim result As Location(Of PythonObject)
            Dim cachedCompiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cachedCompiledDataContext(3) Is Nothing Then
                cachedCompiledDataContext(3) = New Main_Expressions_TypedDataContext3(locations, activityContext, True)
            End If
            Dim cdc_1 As Main_Expressions_TypedDataContext3 = DirectCast(cachedCompiledDataContext(3), Main_Expressions_TypedDataContext3)
            result = cdc_1.GetLocation(Of PythonObject)(AddressOf cdc_1.ValueType___Expr13Get, AddressOf cdc_1.ValueType___Expr13Set, expressionId, rootActivity, activityContext)
            Return result
        End If
        ' Number 14 reads HelloWorld as a PythonObject value, the read form of the variable that
        ' number 13 exposes for writing.
        If expressionId = 14 Then
            Dim result As PythonObject
            Dim cachedCompiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cachedCompiledDataContext(2) Is Nothing Then
                cachedCompiledDataContext(2) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            End If
            result = DirectCast(cachedCompiledDataContext(2), Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr14Get()
            Return result
        End If
        ' Number 15 gives a writable Location over resultatPython. It uses the level-three
        ' writable context even though the property is declared on level two.
        If expressionId = 15 Then
            Dim result As Location(Of PythonObject)
            Dim cachedCompiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cachedCompiledDataContext(3) Is Nothing Then
                cachedCompiledDataContext(3) = New Main_Expressions_TypedDataContext3(locations, activityContext, True)
            End If
            Dim cdc_1 As Main_Expressions_TypedDataContext3 = DirectCast(cachedCompiledDataContext(3), Main_Expressions_TypedDataContext3)
            result = cdc_1.GetLocation(Of PythonObject)(AddressOf cdc_1.ValueType___Expr15Get, AddressOf cdc_1.ValueType___Expr15Set, expressionId, rootActivity, activityContext)
            Return result
        End If
        ' Number 16 gives a writable Location over messageBienvenue, again from slot 3.
        ' Assignments through it land in the variable that number 18 reads.
        If expressionId = 16 Then
            Dim result As Location(Of String)
            Dim cachedCompiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cachedCompiledDataContext(3) Is Nothing Then
                cachedCompiledDataContext(3) = New Main_Expressions_TypedDataContext3(locations, activityContext, True)
            End If
            Dim cdc_1 As Main_Expressions_TypedDataContext3 = DirectCast(cachedCompiledDataContext(3), Main_Expressions_TypedDataContext3)
            result = cdc_1.GetLocation(Of String)(AddressOf cdc_1.ValueType___Expr16Get, AddressOf cdc_1.ValueType___Expr16Set, expressionId, rootActivity, activityContext)
            Return result
        End If
        ' Number 17 reads resultatPython as a PythonObject value through the slot 2 instance.
        If expressionId = 17 Then
            Dim result As PythonObject
            Dim cachedCompiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cachedCompiledDataContext(2) Is Nothing Then
                cachedCompiledDataContext(2) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            End If
            result = DirectCast(cachedCompiledDataContext(2), Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr17Get()
            Return result
        End If
        ' Number 18 puts "Message : " in front of messageBienvenue and hands the string back as
        ' Object.
        If expressionId = 18 Then
            Dim result As Object
            Dim cachedCompiledDataContext() As CompiledDataContext = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If cachedCompiledDataContext(2) Is Nothing Then
                cachedCompiledDataContext(2) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            End If
            result = DirectCast(cachedCompiledDataContext(2), Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr18Get()
            Return result
        End If
        ' Any number that CanExecuteExpression does not produce, including its miss value -1,
        ' reaches this line and yields Nothing rather than an exception.
        Return Nothing
    End Function


    ''' <summary>
    ''' Evaluates the same nineteen expressions against a plain list of Location objects, with no
    ''' activity context. Every branch builds a fresh data context with offset computation on, so
    ''' nothing is cached between calls and each call pays for one construction. A given number
    ''' picks the same class and member here as in the cached overload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of Location)) As Object Implements ICompiledExpressionRoot.InvokeExpression
        If expressionId = 0 Then
            Dim result As String
            ' The offset is Count minus the expectedLocationsCount that this class's Validate
            ' stored, so Validate must already have run for this class. With ten locations and a
            ' stored count of 8, the variables start at index 2.
            Dim cdc_1 As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            result = cdc_1.ValueType___Expr0Get()
            Return result
        End If
        If expressionId = 1 Then
            Dim result As Location(Of String)
            Dim cdc_1 As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, True)
            ' This two-argument GetLocation takes no expression number, root or context, since
            ' this overload has none. The Location it returns is still built over
            ' ValueType___Expr1Get and ValueType___Expr1Set.
            result = cdc_1.GetLocation(Of String)(AddressOf cdc_1.ValueType___Expr1Get, AddressOf cdc_1.ValueType___Expr1Set)
            Return result
        End If
        If expressionId = 2 Then
            Dim result As String
            Dim cdc_1 As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            result = cdc_1.ValueType___Expr2Get()
            Return result
        End If
        If expressionId = 3 Then
            Dim result As Location(Of String)
            Dim cdc_1 As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, True)
            result = cdc_1.GetLocation(Of String)(AddressOf cdc_1.ValueType___Expr3Get, AddressOf cdc_1.ValueType___Expr3Set)
            Return result
        End If
        If expressionId = 4 Then
            Dim result As String
            Dim cdc_1 As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            result = cdc_1.ValueType___Expr4Get()
            Return result
        End If
        If expressionId = 5 Then
            Dim result As Location(Of String)
            Dim cdc_1 As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, True)
            result = cdc_1.GetLocation(Of String)(AddressOf cdc_1.ValueType___Expr5Get, AddressOf cdc_1.ValueType___Expr5Set)
            Return result
        End If
        If expressionId = 6 Then
            Dim result As Location(Of String)
            Dim cdc_1 As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, True)
            result = cdc_1.GetLocation(Of String)(AddressOf cdc_1.ValueType___Expr6Get, AddressOf cdc_1.ValueType___Expr6Set)
            Return result
        End If
        If expressionId = 7 Then
            Dim result As String
            Dim cdc_1 As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            result = cdc_1.ValueType___Expr7Get()
            Return result
        End If
        If expressionId = 8 Then
            Dim result As Location(Of String)
            Dim cdc_1 As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, True)
            result = cdc_1.GetLocation(Of String)(AddressOf cdc_1.ValueType___Expr8Get, AddressOf cdc_1.ValueType___Expr8Set)
            Return result
        End If
        If expressionId = 9 Then
            Dim result As Object
            Dim cdc_1 As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            result = cdc_1.ValueType___Expr9Get()
            Return result
        End If
        If expressionId = 10 Then
            Dim result As String
            Dim cdc_1 As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            result = cdc_1.ValueType___Expr10Get()
            Return result
        End If
        If expressionId = 11 Then
            Dim result As String
            Dim cdc_1 As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            result = cdc_1.ValueType___Expr11Get()
            Return result
        End If
        If expressionId = 12 Then
            Dim result As String
            Dim cdc_1 As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            result = cdc_1.ValueType___Expr12Get()
            Return result
        End If
        If expressionId = 13 Then
            Dim result As Location(Of PythonObject)
            ' Here the level-three writable class is built, so its stored count is 9. With twelve
            ' locations its offset is 3, and HelloWorld is read at index 5 plus 3, that is 8.
            Dim cdc_1 As Main_Expressions_TypedDataContext3 = New Main_Expressions_TypedDataContext3(locations, True)
            result = cdc_1.GetLocation(Of PythonObject)(AddressOf cdc_1.ValueType___Expr13Get, AddressOf cdc_1.ValueType___Expr13Set)
            Return result
        End If
        If expressionId = 14 Then
            Dim result As PythonObject
            Dim cdc_1 As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            result = cdc_1.ValueType___Expr14Get()
            Return result
        End If
        If expressionId = 15 Then
            Dim result As Location(Of PythonObject)
            Dim cdc_1 As Main_Expressions_TypedDataContext3 = New Main_Expressions_TypedDataContext3(locations, True)
            result = cdc_1.GetLocation(Of PythonObject)(AddressOf cdc_1.ValueType___Expr15Get, AddressOf cdc_1.ValueType___Expr15Set)
            Return result
        End If
        If expressionId = 16 Then
            Dim result As Location(Of String)
            Dim cdc_1 As Main_Expressions_TypedDataContext3 = New Main_Expressions_TypedDataContext3(locations, True)
            result = cdc_1.GetLocation(Of String)(AddressOf cdc_1.ValueType___Expr16Get, AddressOf cdc_1.ValueType___Expr16Set)
            Return result
        End If
        If expressionId = 17 Then
            Dim result As PythonObject
            Dim cdc_1 As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            result = cdc_1.ValueType___Expr17Get()
            Return result
        End If
        If expressionId = 18 Then
            Dim result As Object
            Dim cdc_1 As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            result = cdc_1.ValueType___Expr18Get()
            Return result
        End If
        ' As in the cached overload, unknown numbers return Nothing.
        Return Nothing
    End Function


    ''' <summary>
    ''' Maps an expression, given by its exact source text, its result type and whether it must be
    ''' writable, to the number the other members use. Tests run in a fixed order, and the first one
    ''' whose text, type, isReference flag and Validate call all succeed wins. When none does,
    ''' expressionId becomes -1 and the result is False. Matching is by exact string, so any change
    ''' to spacing, case or operators in the workflow text stops the match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Function CanExecuteExpression(ByVal type As System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As IList(Of LocationReference), ByRef expressionId As Integer) As Boolean Implements ICompiledExpressionRoot.CanExecuteExpression
        ' Each test also calls Validate with count checking on. That confirms the names and types
        ' at the end of locations, and it stores the class's expected location count that the
        ' InvokeExpression constructors rely on.
        If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 0
            Return True
        End If
        ' isReference picks between the writable and read-only forms. This text appears in no
        ' other test, so only the write form of racineApplicationsLocales can be resolved.
        If isReference AndAlso type Is GetType(String) AndAlso expressionText = "racineApplicationsLocales" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            expressionId = 1
            Return True
        End If
        ' The expected text doubles the inner quotes because it is VB source held inside a VB
        ' string literal. The workflow text itself is racineApplicationsLocales &
        ' "\Programs\Python\Python312\".
        If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "racineApplicationsLocales & ""\Programs\Python\Python312\""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 2
            Return True
        End If
        If isReference AndAlso type Is GetType(String) AndAlso expressionText = "environnementPython312" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            expressionId = 3
            Return True
        End If
        ' This text joins with + and no spaces, unlike number 2, so only that exact spelling
        ' matches. The body for number 4 uses & for the same concatenation of two strings.
        If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "racineApplicationsLocales+""\Programs\Python\Python312\python312.dll""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 4
            Return True
        End If
        If isReference AndAlso type Is GetType(String) AndAlso expressionText = "librairiePython312" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            expressionId = 5
            Return True
        End If
        If isReference AndAlso type Is GetType(String) AndAlso expressionText = "cheminScriptPython" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            expressionId = 6
            Return True
        End If
        ' The longest text must match character for character, including the VbCrLf casing used in
        ' the workflow text, even though the body of number 7 spells it vbCrLf.
        If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = """Chemin vers les applications locales : "" & racineApplicationsLocales & VbCrLf & VbCrLf & ""Répertoire environnement Python : "" & environnementPython312 & VbCrLf & VbCrLf & ""Chemin DLL Python : "" & librairiePython312 & VbCrLf & VbCrLf & ""Chemin de l'application Python : "" & cheminScriptPython" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 7
            Return True
        End If
        ' listeChemins is matched twice: as a writable String here (number 8) and as a read-only
        ' Object in the next test (number 9). The type and isReference arguments keep the two
        ' apart.
        If isReference AndAlso type Is GetType(String) AndAlso expressionText = "listeChemins" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            expressionId = 8
            Return True
        End If
        If Not isReference AndAlso type Is GetType(Object) AndAlso expressionText = "listeChemins" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 9
            Return True
        End If
        ' librairiePython312 and environnementPython312 each appear once in writable form (numbers
        ' 5 and 3) and once as read-only values (numbers 10 and 11).
        If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "librairiePython312" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 10
            Return True
        End If
        If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "environnementPython312" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 11
            Return True
        End If
        ' Every text from here on validates against the level-three classes. These match only when
        ' nine or more locations end with the eight workflow variables followed by
        ' PythonEngineSessionProperty.
        If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "cheminScriptPython & ""/HelloWorld.py""" AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 12
            Return True
        End If
        ' HelloWorld and resultatPython each have a writable PythonObject form and a read-only
        ' one. The isReference flag alone separates numbers 13 and 14, and numbers 15 and 17.
        If isReference AndAlso type Is GetType(PythonObject) AndAlso expressionText = "HelloWorld" AndAlso Main_Expressions_TypedDataContext3.Validate(locations, True, 0) Then
            expressionId = 13
            Return True
        End If
        If Not isReference AndAlso type Is GetType(PythonObject) AndAlso expressionText = "HelloWorld" AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 14
            Return True
        End If
        If isReference AndAlso type Is GetType(PythonObject) AndAlso expressionText = "resultatPython" AndAlso Main_Expressions_TypedDataContext3.Validate(locations, True, 0) Then
            expressionId = 15
            Return True
        End If
        If isReference AndAlso type Is GetType(String) AndAlso expressionText = "messageBienvenue" AndAlso Main_Expressions_TypedDataContext3.Validate(locations, True, 0) Then
            expressionId = 16
            Return True
        End If
        If Not isReference AndAlso type Is GetType(PythonObject) AndAlso expressionText = "resultatPython" AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 17
            Return True
        End If
        ' The Object result type and the + concatenation are matched exactly as written; the body
        ' for number 18 uses & instead.
        If Not isReference AndAlso type Is GetType(Object) AndAlso expressionText = """Message : "" + messageBienvenue" AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 18
            Return True
        End If
        ' No test matched. The -1 marks the miss, and either InvokeExpression overload turns it
        ' into Nothing if it is passed to them.
        expressionId = -1
        Return False
    End Function


    ''' <summary>
    ''' Overload without a result type, outside the interface implementation. Every input sets
    ''' expressionId to -1 and returns False, so any lookup that can succeed must go through the
    ''' typed overload above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As IList(Of LocationReference), ByRef expressionId As Integer) As Boolean
        expressionId = -1
        Return False
    End Function


    ''' <summary>
    ''' Returns a new empty list for every number, including unknown ones. The variables each
    ''' expression uses are checked by Validate instead of being listed here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Function GetRequiredLocations(ByVal expressionId As Integer) As IList(Of String) Implements ICompiledExpressionRoot.GetRequiredLocations
        Return New List(Of String)()
    End Function


    ''' <summary>
    ''' Builds a LINQ expression tree for a number instead of running it, using the same class per
    ''' number as InvokeExpression. These contexts are built from location references only, so no
    ''' offset is computed and locationsOffset stays 0 on each level. Unknown numbers return
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As IList(Of LocationReference)) As System.Linq.Expressions.Expression Implements ICompiledExpressionRoot.GetExpressionTreeForExpression
        If expressionId = 0 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr0GetTree()
        End If
        If expressionId = 1 Then
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr1GetTree()
        End If
        If expressionId = 2 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr2GetTree()
        End If
        If expressionId = 3 Then
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr3GetTree()
        End If
        If expressionId = 4 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr4GetTree()
        End If
        If expressionId = 5 Then
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr5GetTree()
        End If
        If expressionId = 6 Then
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr6GetTree()
        End If
        If expressionId = 7 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr7GetTree()
        End If
        If expressionId = 8 Then
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr8GetTree()
        End If
        If expressionId = 9 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr9GetTree()
        End If
        If expressionId = 10 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr10GetTree()
        End If
        If expressionId = 11 Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr11GetTree()
        End If
        If expressionId = 12 Then
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr12GetTree()
        End If
        If expressionId = 13 Then
            Return New Main_Expressions_TypedDataContext3(locationReferences).__Expr13GetTree()
        End If
        If expressionId = 14 Then
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr14GetTree()
        End If
        If expressionId = 15 Then
            Return New Main_Expressions_TypedDataContext3(locationReferences).__Expr15GetTree()
        End If
        If expressionId = 16 Then
            Return New Main_Expressions_TypedDataContext3(locationReferences).__Expr16GetTree()
        End If
        If expressionId = 17 Then
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr17GetTree()
        End If
        If expressionId = 18 Then
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr18GetTree()
        End If
        Return Nothing
    End Function


#End Region

#Region "Compiled CLR data access helpers"
    ''' <summary>
    ''' Root of the writable chain. It wraps the base CompiledDataContext constructors, forwards the
    ''' two static cache helpers, and declares the virtual SetLocationsOffset that each derived
    ''' level overrides, so that one call sets the offset field on every level.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext0
        Inherits CompiledDataContext

        ''' <summary>
        ''' Used with an activity context. When computelocationsOffset is True, the offset becomes
        ''' the list length minus this class's stored expected count. Derived levels always pass
        ''' False here and compute the offset themselves with their larger count.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub


        ''' <summary>
        ''' Same offset rule for a list of Location objects, used by the InvokeExpression overload
        ''' that has no activity context.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub


        ''' <summary>
        ''' Reference-only form used when building expression trees; it sets no offset.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub


        ''' <summary>
        ''' Main_Expressions calls this once per instance, on the first cached evaluation, and
        ''' stores the returned object for all later cache lookups.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function


        ''' <summary>
        ''' Returns the cache array for the given activity context, with compiledDataContextCount
        ''' slots; all callers in Main_Expressions pass 4.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        ''' <summary>
        ''' Stores the offset for this level. Derived overrides set their own private copy and then
        ''' call up to here, so every level ends with the same value.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
        End Sub


        ''' <summary>
        ''' Level zero declares no variables, so it records zero expected locations and returns True
        ''' for any list. Derived Validate methods call it last, with count checking off, once their
        ''' own checks pass.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 0 Then Return False
            expectedLocationsCount = 0
            Return True
        End Function

        ''' <summary>
        ''' Private to this level, so the Protected variable properties declared on each level read
        ''' that level's own copy; SetLocationsOffset keeps all the copies equal.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Shared by all instances of this class and written only by Validate, which always sets it
        ''' to 0 here.
        ''' </summary>
        Private Shared expectedLocationsCount As Int32
    End Class


    ''' <summary>
    ''' Read-only counterpart of level zero, with the same members. The read-only chain keeps its
    ''' own shared counts and offset fields, so validating a writable class does not prepare a
    ''' read-only one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits CompiledDataContext

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            ' As on the writable side, only the most derived class computes the offset. This runs
            ' with True only when level zero read-only is built directly, which no branch in
            ' Main_Expressions does.
            If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub


        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub


        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub


        ''' <summary>
        ''' The helper InvokeExpression uses to fetch the data context activities for the root, once
        ''' per Main_Expressions instance.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function


        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
        End Sub


        ''' <summary>
        ''' Like the writable level zero, it records zero expected locations and accepts the list.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 0 Then Return False
            expectedLocationsCount = 0
            Return True
        End Function

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Int32
    End Class


    ''' <summary>
    ''' Level one adds no variables. It forwards offsets and validation to level zero and sits
    ''' between level zero and level two in the writable chain.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions_TypedDataContext0

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            ' Passes False so the base does not compute an offset with its own count of 0. The
            ' offset is set below, if at all, with this level's count.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub


        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub


        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub


        ''' <summary>
        ''' Shadows hides the inherited helper with an identical forwarder, so a call by this
        ''' class's name resolves here; the result is the same base cache.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        ''' <summary>
        ''' Overrides the virtual setter: it stores the value on this level first and then passes
        ''' the same value to the base class, so level zero's copy matches. With an offset of 3,
        ''' every level's field holds 3.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        ''' <summary>
        ''' Uses Shadows rather than Overrides because Shared methods cannot be overridden. Level
        ''' two calls this one by class name with count checking off, and it delegates to level zero
        ''' with the offset unchanged.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 0 Then Return False
            expectedLocationsCount = 0
            Return Main_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
        End Function

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Int32
    End Class


    ''' <summary>
    ''' Read-only twin of level one, placed between level zero read-only and level two read-only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions_TypedDataContext0_ForReadOnly

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub


        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub


        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub


        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        ''' <summary>
        ''' Same chaining as on the writable side: this level's copy first, then the base copy.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        ''' <summary>
        ''' Accepts the list, records zero and delegates to level zero read-only with the offset it
        ''' received.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 0 Then Return False
            expectedLocationsCount = 0
            Return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
        End Function

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Int32
    End Class


    ''' <summary>
    ''' Declares the eight workflow variables as read-write properties at fixed positions 0 to 7
    ''' after the offset. It also holds the getter, setter and tree members for the writable
    ''' expressions 1, 3, 5, 6 and 8. Level three builds on it and adds a ninth position.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            ' The offset uses this class's stored count, which is 8 once Validate has run. With
            ' ten locations, the variables occupy indexes 2 through 9.
            If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub


        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub


        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub


        ''' <summary>
        ''' Index 0 plus the offset; CType converts whatever GetVariableValue returns to String. The
        ''' setter writes to the same index, so the getter and setter always address one slot.
        ''' </summary>
        Protected Property listeChemins() As String
            Get
                Return CType(GetVariableValue(0 + locationsOffset), String)
            End Get
            Set(ByVal value As String)
                SetVariableValue(0 + locationsOffset, value)
            End Set
        End Property


        ''' <summary>
        ''' Positions 1 to 7 below follow the order that Validate checks. Changing either order
        ''' without the other makes a property read the wrong variable.
        ''' </summary>
        Protected Property racineApplicationsLocales() As String
            Get
                Return CType(GetVariableValue(1 + locationsOffset), String)
            End Get
            Set(ByVal value As String)
                SetVariableValue(1 + locationsOffset, value)
            End Set
        End Property


        Protected Property librairiePython312() As String
            Get
                Return CType(GetVariableValue(2 + locationsOffset), String)
            End Get
            Set(ByVal value As String)
                SetVariableValue(2 + locationsOffset, value)
            End Set
        End Property


        Protected Property environnementPython312() As String
            Get
                Return CType(GetVariableValue(3 + locationsOffset), String)
            End Get
            Set(ByVal value As String)
                SetVariableValue(3 + locationsOffset, value)
            End Set
        End Property


        ''' <summary>
        ''' resultatPython and HelloWorld sit at positions 4 and 5 and are cast to PythonObject;
        ''' every other variable here is a String.
        ''' </summary>
        Protected Property resultatPython() As PythonObject
            Get
                Return CType(GetVariableValue(4 + locationsOffset), UiPath.Python.PythonObject)
            End Get
            Set(ByVal value As PythonObject)
                SetVariableValue(4 + locationsOffset, value)
            End Set
        End Property


        Protected Property HelloWorld() As PythonObject
            Get
                Return CType(GetVariableValue(5 + locationsOffset), UiPath.Python.PythonObject)
            End Get
            Set(ByVal value As PythonObject)
                SetVariableValue(5 + locationsOffset, value)
            End Set
        End Property


        Protected Property messageBienvenue() As String
            Get
                Return CType(GetVariableValue(6 + locationsOffset), String)
            End Get
            Set(ByVal value As String)
                SetVariableValue(6 + locationsOffset, value)
            End Set
        End Property


        Protected Property cheminScriptPython() As String
            Get
                Return CType(GetVariableValue(7 + locationsOffset), String)
            End Get
            Set(ByVal value As String)
                SetVariableValue(7 + locationsOffset, value)
            End Set
        End Property


        ''' <summary>
        ''' Shadows the level-one forwarder; Main_Expressions uses this one for numbers 1, 3, 5, 6
        ''' and 8.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        ''' <summary>
        ''' The override that the level-two constructors reach. It sets this level's copy, which the
        ''' eight properties read, and then the copies on the levels below.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        ''' <summary>
        ''' Builds a parameterless Func(Of String) lambda whose body reads racineApplicationsLocales
        ''' on this instance, held as a constant. The getter is found by its accessor name with
        ''' NonPublic in the flags because the property is Protected. Without that flag GetMethod
        ''' returns Nothing, and Expression.Property would throw.
        ''' </summary>
        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            Return RewriteExpressionTree(Expression.Lambda(Of Func(Of String))(Expression.Property(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_racineApplicationsLocales", System.Reflection.BindingFlags.GetProperty Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {}, Nothing)), New ParameterExpression() {}))
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Function __Expr1Get() As String
            Return racineApplicationsLocales
        End Function


        ''' <summary>
        ''' Runs the base class's value-type read step before the plain getter. Every ValueType___
        ''' reader here follows the same pattern.
        ''' </summary>
        Function ValueType___Expr1Get() As String
            GetValueTypeValues()
            Return __Expr1Get()
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Sub __Expr1Set(ByVal value As String)
            racineApplicationsLocales = value
        End Sub


        ''' <summary>
        ''' The write order is fixed: the value-type read step, then the assignment through the
        ''' property setter, then the value-type write step, so the base class's handling wraps the
        ''' store.
        ''' </summary>
        Sub ValueType___Expr1Set(ByVal value As String)
            GetValueTypeValues()
            __Expr1Set(value)
            SetValueTypeValues()
        End Sub


        ''' <summary>
        ''' Same tree shape as number 1, reading environnementPython312.
        ''' </summary>
        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            Return RewriteExpressionTree(Expression.Lambda(Of Func(Of String))(Expression.Property(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_environnementPython312", System.Reflection.BindingFlags.GetProperty Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {}, Nothing)), New ParameterExpression() {}))
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Function __Expr3Get() As String
            Return environnementPython312
        End Function


        Function ValueType___Expr3Get() As String
            GetValueTypeValues()
            Return __Expr3Get()
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Sub __Expr3Set(ByVal value As String)
            environnementPython312 = value
        End Sub


        Sub ValueType___Expr3Set(ByVal value As String)
            GetValueTypeValues()
            __Expr3Set(value)
            SetValueTypeValues()
        End Sub


        ''' <summary>
        ''' Same tree shape again, reading librairiePython312.
        ''' </summary>
        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            Return RewriteExpressionTree(Expression.Lambda(Of Func(Of String))(Expression.Property(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_librairiePython312", System.Reflection.BindingFlags.GetProperty Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {}, Nothing)), New ParameterExpression() {}))
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Function __Expr5Get() As String
            Return librairiePython312
        End Function


        Function ValueType___Expr5Get() As String
            GetValueTypeValues()
            Return __Expr5Get()
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Sub __Expr5Set(ByVal value As String)
            librairiePython312 = value
        End Sub


        Sub ValueType___Expr5Set(ByVal value As String)
            GetValueTypeValues()
            __Expr5Set(value)
            SetValueTypeValues()
        End Sub


        ''' <summary>
        ''' Same tree shape, reading cheminScriptPython.
        ''' </summary>
        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            Return RewriteExpressionTree(Expression.Lambda(Of Func(Of String))(Expression.Property(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_cheminScriptPython", System.Reflection.BindingFlags.GetProperty Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {}, Nothing)), New ParameterExpression() {}))
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Function __Expr6Get() As String
            Return cheminScriptPython
        End Function


        Function ValueType___Expr6Get() As String
            GetValueTypeValues()
            Return __Expr6Get()
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Sub __Expr6Set(ByVal value As String)
            cheminScriptPython = value
        End Sub


        Sub ValueType___Expr6Set(ByVal value As String)
            GetValueTypeValues()
            __Expr6Set(value)
            SetValueTypeValues()
        End Sub


        ''' <summary>
        ''' Same tree shape, reading listeChemins; its read-only Object form, number 9, adds a
        ''' conversion in its tree.
        ''' </summary>
        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            Return RewriteExpressionTree(Expression.Lambda(Of Func(Of String))(Expression.Property(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_listeChemins", System.Reflection.BindingFlags.GetProperty Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {}, Nothing)), New ParameterExpression() {}))
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Function __Expr8Get() As String
            Return listeChemins
        End Function


        Function ValueType___Expr8Get() As String
            GetValueTypeValues()
            Return __Expr8Get()
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Sub __Expr8Set(ByVal value As String)
            listeChemins = value
        End Sub


        Sub ValueType___Expr8Set(ByVal value As String)
            GetValueTypeValues()
            __Expr8Set(value)
            SetValueTypeValues()
        End Sub


        ''' <summary>
        ''' Shadows level one's Validate. It is called directly for the writable level-two numbers,
        ''' and with count checking off from level three.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' The eight workflow variables must be the last eight location references, in exactly
            ' this order and with exactly these types. With validation on, offset is Count - 8, so
            ' with 11 references listeChemins is expected at index 3 and cheminScriptPython at
            ' index 10. Fewer than eight references returns False before any index is read.
            If validateLocationCount AndAlso locationReferences.Count < 8 Then Return False
            If validateLocationCount Then offset = locationReferences.Count - 8
            ' Set before the names are checked, so even a list that fails on a name leaves the
            ' stored count at 8. Only a list shorter than eight returns before this line.
            expectedLocationsCount = 8
            If locationReferences(offset + 0).Name <> "listeChemins" OrElse locationReferences(offset + 0).Type IsNot GetType(String) Then
                Return False
            ElseIf locationReferences(offset + 1).Name <> "racineApplicationsLocales" OrElse locationReferences(offset + 1).Type IsNot GetType(String) Then
                Return False
            ElseIf locationReferences(offset + 2).Name <> "librairiePython312" OrElse locationReferences(offset + 2).Type IsNot GetType(String) Then
                Return False
            ElseIf locationReferences(offset + 3).Name <> "environnementPython312" OrElse locationReferences(offset + 3).Type IsNot GetType(String) Then
                Return False
            ElseIf locationReferences(offset + 4).Name <> "resultatPython" OrElse locationReferences(offset + 4).Type IsNot GetType(PythonObject) Then
                Return False
            ElseIf locationReferences(offset + 5).Name <> "HelloWorld" OrElse locationReferences(offset + 5).Type IsNot GetType(PythonObject) Then
                Return False
            ElseIf locationReferences(offset + 6).Name <> "messageBienvenue" OrElse locationReferences(offset + 6).Type IsNot GetType(String) Then
                Return False
            ElseIf locationReferences(offset + 7).Name <> "cheminScriptPython" OrElse locationReferences(offset + 7).Type IsNot GetType(String) Then
                Return False
            End If
            ' Reached only when all eight names and types match. The offset is passed on unchanged
            ' to levels one and zero.
            Return Main_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
        End Function

        ''' <summary>
        ''' Read by the eight properties above; it is set through SetLocationsOffset from the most
        ''' derived constructor.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Written by Validate; the level-two constructors subtract it from the list length.
        ''' </summary>
        Private Shared expectedLocationsCount As Int32
    End Class


    ''' <summary>
    ''' Read-only twin of level two. It has the same eight variables as ReadOnly properties at the
    ''' same positions, plus the bodies and trees for the value expressions 0, 2, 4, 7, 9, 10 and
    ''' 11.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions_TypedDataContext1_ForReadOnly

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            ' Same offset rule as the writable level two, using this class's own stored count.
            ' Only this class's Validate, or the level-three read-only Validate through it, sets
            ' that count.
            If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub


        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub


        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub


        ''' <summary>
        ''' This chain has no setters, so these contexts serve only value reads. The positions must
        ''' match both the writable class and Validate.
        ''' </summary>
        Protected ReadOnly Property listeChemins() As String
            Get
                Return CType(GetVariableValue(0 + locationsOffset), String)
            End Get
        End Property


        Protected ReadOnly Property racineApplicationsLocales() As String
            Get
                Return CType(GetVariableValue(1 + locationsOffset), String)
            End Get
        End Property


        Protected ReadOnly Property librairiePython312() As String
            Get
                Return CType(GetVariableValue(2 + locationsOffset), String)
            End Get
        End Property


        Protected ReadOnly Property environnementPython312() As String
            Get
                Return CType(GetVariableValue(3 + locationsOffset), String)
            End Get
        End Property


        Protected ReadOnly Property resultatPython() As PythonObject
            Get
                Return CType(GetVariableValue(4 + locationsOffset), UiPath.Python.PythonObject)
            End Get
        End Property


        Protected ReadOnly Property HelloWorld() As PythonObject
            Get
                Return CType(GetVariableValue(5 + locationsOffset), UiPath.Python.PythonObject)
            End Get
        End Property


        Protected ReadOnly Property messageBienvenue() As String
            Get
                Return CType(GetVariableValue(6 + locationsOffset), String)
            End Get
        End Property


        Protected ReadOnly Property cheminScriptPython() As String
            Get
                Return CType(GetVariableValue(7 + locationsOffset), String)
            End Get
        End Property


        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        ''' <summary>
        ''' A static call to Environment.GetFolderPath, with the LocalApplicationData enum value as
        ''' a typed constant. No property of the context is read, so this tree does not depend on
        ''' the locations.
        ''' </summary>
        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            Return RewriteExpressionTree(Expression.Lambda(Of Func(Of String))(Expression.Call(Nothing, GetType(System.Environment).GetMethod("GetFolderPath", System.Reflection.BindingFlags.InvokeMethod Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {GetType(System.Environment.SpecialFolder)}, Nothing), New Expression() {Expression.Constant(System.Environment.SpecialFolder.LocalApplicationData, GetType(System.Environment.SpecialFolder))}), New ParameterExpression() {}))
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Function __Expr0Get() As String
            Return Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        End Function


        ''' <summary>
        ''' Number 0 reads no variable, yet the value-type read step still runs before the body.
        ''' </summary>
        Function ValueType___Expr0Get() As String
            GetValueTypeValues()
            Return __Expr0Get()
        End Function


        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            ' String.Concat(String, String) is chosen by its two String parameter types. Its
            ' arguments are the racineApplicationsLocales getter on this instance and the folder
            ' suffix constant.
            Return RewriteExpressionTree(Expression.Lambda(Of Func(Of String))(Expression.Call(Nothing, GetType(String).GetMethod("Concat", System.Reflection.BindingFlags.InvokeMethod Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {GetType(String), GetType(String)}, Nothing), New Expression() {Expression.Property(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_racineApplicationsLocales", System.Reflection.BindingFlags.GetProperty Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {}, Nothing)), Expression.Constant("\Programs\Python\Python312\", GetType(String))}), New ParameterExpression() {}))
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Function __Expr2Get() As String
            ' & on two strings concatenates the same way Concat does in the tree. A root without a
            ' trailing separator is joined directly to the leading backslash of the suffix.
            Return racineApplicationsLocales & "\Programs\Python\Python312\"
        End Function


        Function ValueType___Expr2Get() As String
            GetValueTypeValues()
            Return __Expr2Get()
        End Function


        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            Return RewriteExpressionTree(Expression.Lambda(Of Func(Of String))(Expression.Call(Nothing, GetType(String).GetMethod("Concat", System.Reflection.BindingFlags.InvokeMethod Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {GetType(String), GetType(String)}, Nothing), New Expression() {Expression.Property(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_racineApplicationsLocales", System.Reflection.BindingFlags.GetProperty Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {}, Nothing)), Expression.Constant("\Programs\Python\Python312\python312.dll", GetType(String))}), New ParameterExpression() {}))
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Function __Expr4Get() As String
            ' Same shape as number 2, with the DLL file name. If the root already ends in a
            ' backslash, the result has two backslashes in a row.
            Return racineApplicationsLocales & "\Programs\Python\Python312\python312.dll"
        End Function


        Function ValueType___Expr4Get() As String
            GetValueTypeValues()
            Return __Expr4Get()
        End Function


        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            ' Uses the String-array overload of Concat with eight elements: four label constants
            ' and four getters. The vbCrLf pairs are folded into the label constants that follow
            ' the first value.
            Return RewriteExpressionTree(Expression.Lambda(Of Func(Of String))(Expression.Call(Nothing, GetType(String).GetMethod("Concat", System.Reflection.BindingFlags.InvokeMethod Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {GetType(String())}, Nothing), New Expression() {Expression.NewArrayInit(GetType(String), New Expression() {Expression.Constant("Chemin vers les applications locales : ", GetType(String)), Expression.Property(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_racineApplicationsLocales", System.Reflection.BindingFlags.GetProperty Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {}, Nothing)), Expression.Constant(vbCrLf & vbCrLf & "Répertoire environnement Python : ", GetType(String)), Expression.Property(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_environnementPython312", System.Reflection.BindingFlags.GetProperty Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {}, Nothing)), Expression.Constant(vbCrLf & vbCrLf & "Chemin DLL Python : ", GetType(String)), Expression.Property(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_librairiePython312", System.Reflection.BindingFlags.GetProperty Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {}, Nothing)), Expression.Constant(vbCrLf & vbCrLf & "Chemin de l'application Python : ", GetType(String)), Expression.Property(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_cheminScriptPython", System.Reflection.BindingFlags.GetProperty Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {}, Nothing))})}), New ParameterExpression() {}))
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Function __Expr7Get() As String
            ' With root R, environment E, library L and script folder S, the result reads "Chemin
            ' vers les applications locales : R", a blank line, "Répertoire environnement Python :
            ' E", a blank line, "Chemin DLL Python : L", a blank line and "Chemin de l'application
            ' Python : S", with no trailing line break.
            Return "Chemin vers les applications locales : " & racineApplicationsLocales & vbCrLf & vbCrLf & "Répertoire environnement Python : " & environnementPython312 & vbCrLf & vbCrLf & "Chemin DLL Python : " & librairiePython312 & vbCrLf & vbCrLf & "Chemin de l'application Python : " & cheminScriptPython
        End Function


        Function ValueType___Expr7Get() As String
            GetValueTypeValues()
            Return __Expr7Get()
        End Function


        Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression
            ' Expression.Convert gives the lambda body the Object type declared by Func(Of
            ' Object); the value itself is the listeChemins string.
            Return RewriteExpressionTree(Expression.Lambda(Of Func(Of Object))(Expression.Convert(Expression.Property(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_listeChemins", System.Reflection.BindingFlags.GetProperty Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {}, Nothing)), GetType(Object)), New ParameterExpression() {}))
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Function __Expr9Get() As Object
            ' Returned through an Object function; the String reference is passed as it is.
            Return listeChemins
        End Function


        Function ValueType___Expr9Get() As Object
            GetValueTypeValues()
            Return __Expr9Get()
        End Function


        Friend Function __Expr10GetTree() As System.Linq.Expressions.Expression
            Return RewriteExpressionTree(Expression.Lambda(Of Func(Of String))(Expression.Property(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_librairiePython312", System.Reflection.BindingFlags.GetProperty Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {}, Nothing)), New ParameterExpression() {}))
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Function __Expr10Get() As String
            Return librairiePython312
        End Function


        Function ValueType___Expr10Get() As String
            GetValueTypeValues()
            Return __Expr10Get()
        End Function


        Friend Function __Expr11GetTree() As System.Linq.Expressions.Expression
            Return RewriteExpressionTree(Expression.Lambda(Of Func(Of String))(Expression.Property(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_environnementPython312", System.Reflection.BindingFlags.GetProperty Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {}, Nothing)), New ParameterExpression() {}))
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Function __Expr11Get() As String
            Return environnementPython312
        End Function


        Function ValueType___Expr11Get() As String
            GetValueTypeValues()
            Return __Expr11Get()
        End Function


        ''' <summary>
        ''' Same checks as the writable level two, but against its own shared count. A read-only
        ''' match does not prepare the writable class, and a writable match does not prepare this
        ''' one.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 8 Then Return False
            If validateLocationCount Then offset = locationReferences.Count - 8
            expectedLocationsCount = 8
            If locationReferences(offset + 0).Name <> "listeChemins" OrElse locationReferences(offset + 0).Type IsNot GetType(String) Then
                Return False
            ElseIf locationReferences(offset + 1).Name <> "racineApplicationsLocales" OrElse locationReferences(offset + 1).Type IsNot GetType(String) Then
                Return False
            ElseIf locationReferences(offset + 2).Name <> "librairiePython312" OrElse locationReferences(offset + 2).Type IsNot GetType(String) Then
                Return False
            ElseIf locationReferences(offset + 3).Name <> "environnementPython312" OrElse locationReferences(offset + 3).Type IsNot GetType(String) Then
                Return False
            ElseIf locationReferences(offset + 4).Name <> "resultatPython" OrElse locationReferences(offset + 4).Type IsNot GetType(PythonObject) Then
                Return False
            ElseIf locationReferences(offset + 5).Name <> "HelloWorld" OrElse locationReferences(offset + 5).Type IsNot GetType(PythonObject) Then
                Return False
            ElseIf locationReferences(offset + 6).Name <> "messageBienvenue" OrElse locationReferences(offset + 6).Type IsNot GetType(String) Then
                Return False
            ElseIf locationReferences(offset + 7).Name <> "cheminScriptPython" OrElse locationReferences(offset + 7).Type IsNot GetType(String) Then
                Return False
            End If
            ' Delegates down the read-only chain only after all eight positions match.
            Return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
        End Function

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Int32
    End Class


    ''' <summary>
    ''' Adds the ninth location, PythonEngineSessionProperty, at position 8 after the offset, along
    ''' with the writable members for numbers 13, 15 and 16. The eight variables and their
    ''' properties come from level two.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext3
        Inherits Main_Expressions_TypedDataContext2

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            ' When a level-three context is built, only this constructor computes the offset,
            ' using the stored count 9. Twelve locations give an offset of 3, which puts
            ' listeChemins at index 3 and PythonEngineSessionProperty at index 11.
            If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub


        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub


        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub


        ''' <summary>
        ''' Untyped: it returns whatever the variable holds, with no cast, and Validate requires the
        ''' variable's declared type to be Object.
        ''' </summary>
        Protected Property PythonEngineSessionProperty() As Object
            Get
                Return GetVariableValue(8 + locationsOffset)
            End Get
            Set(ByVal value As Object)
                SetVariableValue(8 + locationsOffset, value)
            End Set
        End Property


        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        Friend Function __Expr13GetTree() As System.Linq.Expressions.Expression
            ' The getter comes from level two, where HelloWorld is declared, while the instance
            ' constant is typed as level three. Expression.Property accepts this because level
            ' three inherits the property.
            Return RewriteExpressionTree(Expression.Lambda(Of Func(Of UiPath.Python.PythonObject))(Expression.Property(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_HelloWorld", System.Reflection.BindingFlags.GetProperty Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {}, Nothing)), New ParameterExpression() {}))
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Function __Expr13Get() As PythonObject
            Return HelloWorld
        End Function


        Function ValueType___Expr13Get() As PythonObject
            GetValueTypeValues()
            Return __Expr13Get()
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Sub __Expr13Set(ByVal value As PythonObject)
            HelloWorld = value
        End Sub


        ''' <summary>
        ''' Same write order as the level-two setters; the assignment goes through HelloWorld's
        ''' setter at position 5 plus the offset.
        ''' </summary>
        Sub ValueType___Expr13Set(ByVal value As PythonObject)
            GetValueTypeValues()
            __Expr13Set(value)
            SetValueTypeValues()
        End Sub


        Friend Function __Expr15GetTree() As System.Linq.Expressions.Expression
            Return RewriteExpressionTree(Expression.Lambda(Of Func(Of UiPath.Python.PythonObject))(Expression.Property(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_resultatPython", System.Reflection.BindingFlags.GetProperty Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {}, Nothing)), New ParameterExpression() {}))
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Function __Expr15Get() As PythonObject
            Return resultatPython
        End Function


        Function ValueType___Expr15Get() As PythonObject
            GetValueTypeValues()
            Return __Expr15Get()
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Sub __Expr15Set(ByVal value As PythonObject)
            resultatPython = value
        End Sub


        Sub ValueType___Expr15Set(ByVal value As PythonObject)
            GetValueTypeValues()
            __Expr15Set(value)
            SetValueTypeValues()
        End Sub


        Friend Function __Expr16GetTree() As System.Linq.Expressions.Expression
            Return RewriteExpressionTree(Expression.Lambda(Of Func(Of String))(Expression.Property(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_messageBienvenue", System.Reflection.BindingFlags.GetProperty Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {}, Nothing)), New ParameterExpression() {}))
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Function __Expr16Get() As String
            Return messageBienvenue
        End Function


        Function ValueType___Expr16Get() As String
            GetValueTypeValues()
            Return __Expr16Get()
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Sub __Expr16Set(ByVal value As String)
            messageBienvenue = value
        End Sub


        ''' <summary>
        ''' Same write order again, for messageBienvenue at position 6 plus the offset.
        ''' </summary>
        Sub ValueType___Expr16Set(ByVal value As String)
            GetValueTypeValues()
            __Expr16Set(value)
            SetValueTypeValues()
        End Sub


        ''' <summary>
        ''' Checks the ninth position first, then hands the same offset to level two with count
        ''' checking off, so the eight variables must sit directly before
        ''' PythonEngineSessionProperty. With eleven locations the offset is 2, and the checks cover
        ''' indexes 2 to 10.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 9 Then Return False
            If validateLocationCount Then offset = locationReferences.Count - 9
            ' Set before the name check, as on level two. Level two's Validate then sets its own
            ' count to 8, which the level-three constructors do not use.
            expectedLocationsCount = 9
            If locationReferences(offset + 8).Name <> "PythonEngineSessionProperty" OrElse locationReferences(offset + 8).Type IsNot GetType(Object) Then
                Return False
            End If
            Return Main_Expressions_TypedDataContext2.Validate(locationReferences, False, offset)
        End Function

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Int32
    End Class


    ''' <summary>
    ''' Read-only twin of level three, used for numbers 12, 14, 17 and 18 through slot 2 of the
    ''' cache.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext3_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            ' Uses the stored count 9 of this class, so Validate on this class must have run
            ' before construction with True.
            If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub


        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub


        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub


        ''' <summary>
        ''' Read-only access to position 8, the location that the level-three read-only Validate
        ''' requires.
        ''' </summary>
        Protected ReadOnly Property PythonEngineSessionProperty() As Object
            Get
                Return GetVariableValue(8 + locationsOffset)
            End Get
        End Property


        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        Friend Function __Expr12GetTree() As System.Linq.Expressions.Expression
            ' The getter of cheminScriptPython is taken from
            ' Main_Expressions_TypedDataContext2_ForReadOnly, where it is declared, and the result
            ' is concatenated with the file name constant.
            Return RewriteExpressionTree(Expression.Lambda(Of Func(Of String))(Expression.Call(Nothing, GetType(String).GetMethod("Concat", System.Reflection.BindingFlags.InvokeMethod Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {GetType(String), GetType(String)}, Nothing), New Expression() {Expression.Property(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_cheminScriptPython", System.Reflection.BindingFlags.GetProperty Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {}, Nothing)), Expression.Constant("/HelloWorld.py", GetType(String))}), New ParameterExpression() {}))
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Function __Expr12Get() As String
            ' The file name is joined with a forward slash while the other paths use backslashes;
            ' Windows accepts both. Example: D:\Projets\Demo gives D:\Projets\Demo/HelloWorld.py.
            ' A trailing separator on cheminScriptPython would double it.
            Return cheminScriptPython & "/HelloWorld.py"
        End Function


        Function ValueType___Expr12Get() As String
            GetValueTypeValues()
            Return __Expr12Get()
        End Function


        Friend Function __Expr14GetTree() As System.Linq.Expressions.Expression
            ' Same tree shape as number 13, but on the read-only chain: the getter comes from
            ' level two read-only and the instance is typed as level three read-only.
            Return RewriteExpressionTree(Expression.Lambda(Of Func(Of UiPath.Python.PythonObject))(Expression.Property(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_HelloWorld", System.Reflection.BindingFlags.GetProperty Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {}, Nothing)), New ParameterExpression() {}))
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Function __Expr14Get() As PythonObject
            Return HelloWorld
        End Function


        Function ValueType___Expr14Get() As PythonObject
            GetValueTypeValues()
            Return __Expr14Get()
        End Function


        Friend Function __Expr17GetTree() As System.Linq.Expressions.Expression
            ' Same shape, reading resultatPython; this is the value read of number 17.
            Return RewriteExpressionTree(Expression.Lambda(Of Func(Of UiPath.Python.PythonObject))(Expression.Property(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_resultatPython", System.Reflection.BindingFlags.GetProperty Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {}, Nothing)), New ParameterExpression() {}))
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Function __Expr17Get() As PythonObject
            Return resultatPython
        End Function


        Function ValueType___Expr17Get() As PythonObject
            GetValueTypeValues()
            Return __Expr17Get()
        End Function


        Friend Function __Expr18GetTree() As System.Linq.Expressions.Expression
            ' Concat of the label constant and messageBienvenue, then Convert to Object to fit
            ' Func(Of Object).
            Return RewriteExpressionTree(Expression.Lambda(Of Func(Of Object))(Expression.Convert(Expression.Call(Nothing, GetType(String).GetMethod("Concat", System.Reflection.BindingFlags.InvokeMethod Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {GetType(String), GetType(String)}, Nothing), New Expression() {Expression.Constant("Message : ", GetType(String)), Expression.Property(Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_messageBienvenue", System.Reflection.BindingFlags.GetProperty Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {}, Nothing))}), GetType(Object)), New ParameterExpression() {}))
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Function __Expr18Get() As Object
            ' The result is returned as Object for a consumer typed Object. When
            ' messageBienvenue is Nothing, the result is just the label with nothing after it.
            Return "Message : " & messageBienvenue
        End Function


        Function ValueType___Expr18Get() As Object
            GetValueTypeValues()
            Return __Expr18Get()
        End Function


        ''' <summary>
        ''' Mirrors the writable level-three Validate on the read-only chain. It requires at least
        ''' nine locations with PythonEngineSessionProperty of type Object last and the eight
        ''' variables directly before it.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 9 Then Return False
            If validateLocationCount Then offset = locationReferences.Count - 9
            expectedLocationsCount = 9
            If locationReferences(offset + 8).Name <> "PythonEngineSessionProperty" OrElse locationReferences(offset + 8).Type IsNot GetType(Object) Then
                Return False
            End If
            ' Passes the offset computed from the full count, so level two read-only checks
            ' positions offset through offset plus 7.
            Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset)
        End Function

        Private locationsOffset As Integer
        ''' <summary>
        ''' Set to 9 by Validate. The constructors here subtract it from the list length, so it must
        ''' be set before a level-three read-only context is built.
        ''' </summary>
        Private Shared expectedLocationsCount As Int32
    End Class


#End Region
End Class
End Namespace
