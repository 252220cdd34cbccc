Imports System.Activities
Imports System.Activities.XamlIntegration
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Linq.Expressions
Imports Newtonsoft.Json.Linq

Namespace Namespace_vgyhqbpinw

    Partial Public Class Main_Expressions
        Implements ICompiledExpressionRoot

        ''' <summary>
        ''' Holds the compiled expressions of the Main workflow. The workflow runtime asks
        ''' CanExecuteExpression for an id, then calls InvokeExpression with that id, so the ids
        ''' handed out there must stay in step with the branches in both InvokeExpression overloads
        ''' and in GetExpressionTreeForExpression.
        ''' </summary>
        Private rootActivity As Activity

        ''' <summary>
        ''' Holds the result of GetDataContextActivities for rootActivity. It is Nothing until the
        ''' first call of the ActivityContext overload of InvokeExpression, which fills it and then
        ''' passes the same object to every cache lookup made through this instance. The
        ''' Location-list overload and GetExpressionTreeForExpression do not read it.
        ''' </summary>
        Private dataContextActivities As Object

        ''' <summary>
        ''' This is passed on every cache lookup. The cache lookups and
        ''' GetDataContextActivitiesHelper must receive the same value.
        ''' </summary>
        Private forImplementation As Boolean = True

        ''' <summary>
        ''' The instance keeps only the root activity. Locations and activity contexts arrive with
        ''' each call, so one instance can evaluate expressions for many activity contexts of the
        ''' same root.
        ''' </summary>
        Public Sub New(ByVal rootActivity As Activity)
            MyBase.New()
            ' Every InvokeExpression path passes rootActivity to the data-context cache, so a null
            ' root is rejected here instead of failing later.
            If (rootActivity Is Nothing) Then
                Throw New ArgumentNullException("rootActivity")
            End If
            ' Nothing in the class reassigns rootActivity, so the data-context activities later
            ' cached in dataContextActivities stay matched to this root for the life of the
            ' instance.
            Me.rootActivity = rootActivity
        End Sub

        ''' <summary>
        ''' The returned "VB" names the language that the expression texts in CanExecuteExpression
        ''' are written in. Those texts use VB operators and names such as &amp; and VbCrLf, so the
        ''' language reported here and the texts have to agree.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0"), Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Public Function GetLanguage() As String Implements ICompiledExpressionRoot.GetLanguage
            Return "VB"
        End Function

        ''' <summary>
        ''' This overload evaluates an expression against a live ActivityContext and reuses cached
        ''' data contexts. Read-only ids return a value. Writable ids return a Location, so the
        ''' caller can assign through it.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0"), Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext) As Object Implements ICompiledExpressionRoot.InvokeExpression
            ' The data-context activities are looked up once per instance and reused for every
            ' later expression id.
            If (Me.dataContextActivities Is Nothing) Then
                ' All the GetDataContextActivitiesHelper and GetCompiledDataContextCacheHelper
                ' versions in this class forward directly to the shared CompiledDataContext
                ' methods. Calling through TypedDataContext0_ForReadOnly here therefore gives the
                ' same result as calling through any other class of the chain.
                Me.dataContextActivities = Main_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
            End If
            ' The ids are tested one after another, and each matching branch ends in Return, so at
            ' most one branch runs per call. Every branch takes the same four steps: fetch the
            ' cache array, build the context in its slot if the slot is empty, cast the slot, then
            ' evaluate through a ValueType wrapper.
            If (expressionId = 0) Then
                ' The cache array has six slots, one per data-context type: 0 holds
                ' TypedDataContext2_ForReadOnly, 1 holds TypedDataContext2, 2 holds
                ' TypedDataContext3_ForReadOnly, 3 holds TypedDataContext3, 4 holds
                ' TypedDataContext5_ForReadOnly and 5 holds TypedDataContext5. Every branch must
                ' use the same slot for the same type, or the CType below fails on an instance
                ' built by another branch. The count of 6 passed here must match that number of
                ' slots.
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                ' The slot is filled only when it is empty. If the array already holds an instance
                ' in slot 0, that instance is used as it is, and the locations passed with the
                ' current call build nothing.
                If (cachedCompiledDataContext(0) Is Nothing) Then
                    ' True makes the constructor compute the offset as locations.Count minus the
                    ' expected count of TypedDataContext2_ForReadOnly, which Validate sets to 10.
                    ' With exactly 10 locations the offset is 0. With 13 it is 3, so the ten
                    ' variables are read from positions 3 to 12.
                    cachedCompiledDataContext(0) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                End If
                ' CType is used, not TryCast, so a slot holding a different type throws
                ' InvalidCastException instead of quietly yielding Nothing.
                Dim valDataContext0 As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0), Main_Expressions_TypedDataContext2_ForReadOnly)
                ' Read-only branches return the value itself, boxed to Object. The wrapper reloads
                ' the two Integer fields from their locations before the expression body runs.
                Return valDataContext0.ValueType___Expr0Get()
            End If
            ' Writable ids such as 1 use TypedDataContext2 and slot 1. Slot 0 holds the read-only
            ' twin for the same scope. The two classes sit in separate hierarchies, so an instance
            ' of one cannot be cast to the other, and each needs its own slot.
            If (expressionId = 1) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(1) Is Nothing) Then
                    ' The writable context follows the same offset rule as the read-only one. Its
                    ' expected count of 10 also comes from its own Validate, which
                    ' CanExecuteExpression ran when it handed out this id.
                    cachedCompiledDataContext(1) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
                End If
                Dim valDataContext1 As Main_Expressions_TypedDataContext2 = CType(cachedCompiledDataContext(1), Main_Expressions_TypedDataContext2)
                ' The Location's getter and setter go through the ValueType wrappers, so an
                ' assignment also writes back the Integer fields kept by the context.
                Return valDataContext1.GetLocation(Of String)(AddressOf valDataContext1.ValueType___Expr1Get, AddressOf valDataContext1.ValueType___Expr1Set, expressionId, Me.rootActivity, activityContext)
            End If
            ' Id 2 uses the same slot 0 as id 0. When the cache array returned here is the one
            ' filled while evaluating id 0, that earlier instance serves this id as well.
            If (expressionId = 2) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(0) Is Nothing) Then
                    cachedCompiledDataContext(0) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                End If
                Dim valDataContext2 As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0), Main_Expressions_TypedDataContext2_ForReadOnly)
                ' The result is racineApplicationsLocales with the Python312 directory suffix
                ' appended, returned as a String boxed to Object.
                Return valDataContext2.ValueType___Expr2Get()
            End If
            ' Id 3 returns a Location over environnementPython312 rather than its value, so the
            ' caller can store a directory path into that variable.
            If (expressionId = 3) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(1) Is Nothing) Then
                    cachedCompiledDataContext(1) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
                End If
                Dim valDataContext3 As Main_Expressions_TypedDataContext2 = CType(cachedCompiledDataContext(1), Main_Expressions_TypedDataContext2)
                ' The generic argument String must agree with GetType(String) in the id 3 test of
                ' CanExecuteExpression and with the parameter and return types of
                ' ValueType___Expr3Get and ValueType___Expr3Set.
                Return valDataContext3.GetLocation(Of String)(AddressOf valDataContext3.ValueType___Expr3Get, AddressOf valDataContext3.ValueType___Expr3Set, expressionId, Me.rootActivity, activityContext)
            End If
            If (expressionId = 4) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(0) Is Nothing) Then
                    cachedCompiledDataContext(0) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                End If
                Dim valDataContext4 As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0), Main_Expressions_TypedDataContext2_ForReadOnly)
                ' The result is the full path of python312.dll under racineApplicationsLocales,
                ' built by the read-only context in slot 0.
                Return valDataContext4.ValueType___Expr4Get()
            End If
            ' Id 5 hands out a Location over librairiePython312. Id 10 later reads the same
            ' variable as a plain value through slot 0.
            If (expressionId = 5) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(1) Is Nothing) Then
                    cachedCompiledDataContext(1) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
                End If
                Dim valDataContext5 As Main_Expressions_TypedDataContext2 = CType(cachedCompiledDataContext(1), Main_Expressions_TypedDataContext2)
                Return valDataContext5.GetLocation(Of String)(AddressOf valDataContext5.ValueType___Expr5Get, AddressOf valDataContext5.ValueType___Expr5Set, expressionId, Me.rootActivity, activityContext)
            End If
            ' Id 6 exposes cheminScriptPython as an assignment target. It goes through the
            ' writable context in slot 1, like ids 1, 3, 5 and 8.
            If (expressionId = 6) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(1) Is Nothing) Then
                    cachedCompiledDataContext(1) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
                End If
                Dim valDataContext6 As Main_Expressions_TypedDataContext2 = CType(cachedCompiledDataContext(1), Main_Expressions_TypedDataContext2)
                Return valDataContext6.GetLocation(Of String)(AddressOf valDataContext6.ValueType___Expr6Get, AddressOf valDataContext6.ValueType___Expr6Set, expressionId, Me.rootActivity, activityContext)
            End If
            ' Id 7 joins four String variables into one message. When one of them is Nothing, the
            ' & operator in VB adds no characters for it instead of throwing.
            If (expressionId = 7) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(0) Is Nothing) Then
                    cachedCompiledDataContext(0) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                End If
                Dim valDataContext7 As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0), Main_Expressions_TypedDataContext2_ForReadOnly)
                Return valDataContext7.ValueType___Expr7Get()
            End If
            ' Id 8 targets listeChemins as a String. Id 9 reads the same variable but is requested
            ' as Object, so it goes through the read-only slot instead.
            If (expressionId = 8) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(1) Is Nothing) Then
                    cachedCompiledDataContext(1) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
                End If
                Dim valDataContext8 As Main_Expressions_TypedDataContext2 = CType(cachedCompiledDataContext(1), Main_Expressions_TypedDataContext2)
                Return valDataContext8.GetLocation(Of String)(AddressOf valDataContext8.ValueType___Expr8Get, AddressOf valDataContext8.ValueType___Expr8Set, expressionId, Me.rootActivity, activityContext)
            End If
            ' Id 9 returns listeChemins unchanged. Only the declared result type differs from a
            ' String read.
            If (expressionId = 9) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(0) Is Nothing) Then
                    cachedCompiledDataContext(0) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                End If
                Dim valDataContext9 As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0), Main_Expressions_TypedDataContext2_ForReadOnly)
                Return valDataContext9.ValueType___Expr9Get()
            End If
            ' Ids 10 and 11 read librairiePython312 and environnementPython312 as values through
            ' the read-only context in slot 0.
            If (expressionId = 10) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(0) Is Nothing) Then
                    cachedCompiledDataContext(0) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                End If
                Dim valDataContext10 As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0), Main_Expressions_TypedDataContext2_ForReadOnly)
                Return valDataContext10.ValueType___Expr10Get()
            End If
            If (expressionId = 11) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(0) Is Nothing) Then
                    cachedCompiledDataContext(0) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                End If
                Dim valDataContext11 As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0), Main_Expressions_TypedDataContext2_ForReadOnly)
                Return valDataContext11.ValueType___Expr11Get()
            End If
            ' Ids 12 to 21 belong to the 11-location scope that adds PythonEngineSessionProperty,
            ' so they use the TypedDataContext3 classes and slots 2 and 3 instead of 0 and 1.
            If (expressionId = 12) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(2) Is Nothing) Then
                    cachedCompiledDataContext(2) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
                End If
                ' This cast succeeds only for an instance built by one of the branches for ids 12,
                ' 14, 16, 17, 19 or 21, because those are the branches that fill slot 2.
                Dim valDataContext12 As Main_Expressions_TypedDataContext3_ForReadOnly = CType(cachedCompiledDataContext(2), Main_Expressions_TypedDataContext3_ForReadOnly)
                ' Id 12 returns the script path: cheminScriptPython followed by the script file
                ' name.
                Return valDataContext12.ValueType___Expr12Get()
            End If
            ' Slot 3 is filled by the branches for ids 13, 15, 18 and 20, which all build
            ' TypedDataContext3.
            If (expressionId = 13) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(3) Is Nothing) Then
                    cachedCompiledDataContext(3) = New Main_Expressions_TypedDataContext3(locations, activityContext, True)
                End If
                Dim valDataContext13 As Main_Expressions_TypedDataContext3 = CType(cachedCompiledDataContext(3), Main_Expressions_TypedDataContext3)
                ' Id 13 exposes affichageJSON as a target, so a String produced elsewhere can be
                ' stored into it through this Location.
                Return valDataContext13.GetLocation(Of String)(AddressOf valDataContext13.ValueType___Expr13Get, AddressOf valDataContext13.ValueType___Expr13Set, expressionId, Me.rootActivity, activityContext)
            End If
            If (expressionId = 14) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(2) Is Nothing) Then
                    cachedCompiledDataContext(2) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
                End If
                Dim valDataContext14 As Main_Expressions_TypedDataContext3_ForReadOnly = CType(cachedCompiledDataContext(2), Main_Expressions_TypedDataContext3_ForReadOnly)
                Return valDataContext14.ValueType___Expr14Get()
            End If
            ' Id 15 targets tableauPalmares. The generic argument is JArray to agree with
            ' GetType(JArray) in the id 15 test of CanExecuteExpression.
            If (expressionId = 15) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(3) Is Nothing) Then
                    cachedCompiledDataContext(3) = New Main_Expressions_TypedDataContext3(locations, activityContext, True)
                End If
                Dim valDataContext15 As Main_Expressions_TypedDataContext3 = CType(cachedCompiledDataContext(3), Main_Expressions_TypedDataContext3)
                ' Writes through this Location land in slot 2 plus offset via the tableauPalmares
                ' property. Because the setter wrapper then calls SetValueTypeValues, the Integer
                ' variables are rewritten with the values just loaded.
                Return valDataContext15.GetLocation(Of JArray)(AddressOf valDataContext15.ValueType___Expr15Get, AddressOf valDataContext15.ValueType___Expr15Set, expressionId, Me.rootActivity, activityContext)
            End If
            If (expressionId = 16) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(2) Is Nothing) Then
                    cachedCompiledDataContext(2) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
                End If
                Dim valDataContext16 As Main_Expressions_TypedDataContext3_ForReadOnly = CType(cachedCompiledDataContext(2), Main_Expressions_TypedDataContext3_ForReadOnly)
                ' Id 16 reads affichageJSON as a value through slot 2, the read-only counterpart
                ' of id 13.
                Return valDataContext16.ValueType___Expr16Get()
            End If
            ' Id 17 converts tableauPalmares into a DataTable each time it is evaluated. The
            ' context does not keep the resulting table.
            If (expressionId = 17) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(2) Is Nothing) Then
                    cachedCompiledDataContext(2) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
                End If
                Dim valDataContext17 As Main_Expressions_TypedDataContext3_ForReadOnly = CType(cachedCompiledDataContext(2), Main_Expressions_TypedDataContext3_ForReadOnly)
                Return valDataContext17.ValueType___Expr17Get()
            End If
            If (expressionId = 18) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(3) Is Nothing) Then
                    cachedCompiledDataContext(3) = New Main_Expressions_TypedDataContext3(locations, activityContext, True)
                End If
                Dim valDataContext18 As Main_Expressions_TypedDataContext3 = CType(cachedCompiledDataContext(3), Main_Expressions_TypedDataContext3)
                ' Id 18 targets dataTablePalmares, so the generic argument is DataTable, in step
                ' with GetType(DataTable) in its CanExecuteExpression test.
                Return valDataContext18.GetLocation(Of DataTable)(AddressOf valDataContext18.ValueType___Expr18Get, AddressOf valDataContext18.ValueType___Expr18Set, expressionId, Me.rootActivity, activityContext)
            End If
            If (expressionId = 19) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(2) Is Nothing) Then
                    cachedCompiledDataContext(2) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
                End If
                Dim valDataContext19 As Main_Expressions_TypedDataContext3_ForReadOnly = CType(cachedCompiledDataContext(2), Main_Expressions_TypedDataContext3_ForReadOnly)
                ' Id 19 returns dataTablePalmares.Rows.Count boxed to Object. It throws if the
                ' table variable is still Nothing.
                Return valDataContext19.ValueType___Expr19Get()
            End If
            ' Id 20 exposes nombreEnregistrements as an Integer target. Its setter path writes the
            ' field and then pushes it to slot 0 plus offset through SetValueTypeValues.
            If (expressionId = 20) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(3) Is Nothing) Then
                    cachedCompiledDataContext(3) = New Main_Expressions_TypedDataContext3(locations, activityContext, True)
                End If
                Dim valDataContext20 As Main_Expressions_TypedDataContext3 = CType(cachedCompiledDataContext(3), Main_Expressions_TypedDataContext3)
                Return valDataContext20.GetLocation(Of Integer)(AddressOf valDataContext20.ValueType___Expr20Get, AddressOf valDataContext20.ValueType___Expr20Set, expressionId, Me.rootActivity, activityContext)
            End If
            If (expressionId = 21) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(2) Is Nothing) Then
                    cachedCompiledDataContext(2) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
                End If
                Dim valDataContext21 As Main_Expressions_TypedDataContext3_ForReadOnly = CType(cachedCompiledDataContext(2), Main_Expressions_TypedDataContext3_ForReadOnly)
                ' Id 21 returns the record-count message, built from the Integer field loaded just
                ' before the body runs.
                Return valDataContext21.ValueType___Expr21Get()
            End If
            ' Ids 22 to 34 belong to the 12-location scope with ExcelProcessScopeTag and
            ' ExcelWorkbookScope, so they use the TypedDataContext5 classes and slots 4 and 5.
            If (expressionId = 22) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(4) Is Nothing) Then
                    cachedCompiledDataContext(4) = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, True)
                End If
                Dim valDataContext22 As Main_Expressions_TypedDataContext5_ForReadOnly = CType(cachedCompiledDataContext(4), Main_Expressions_TypedDataContext5_ForReadOnly)
                ' Id 22 yields the constant 0, boxed as an Integer.
                Return valDataContext22.ValueType___Expr22Get()
            End If
            ' Id 23 exposes numeroEnregistrement as an Integer target through the writable context
            ' in slot 5.
            If (expressionId = 23) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext5.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(5) Is Nothing) Then
                    cachedCompiledDataContext(5) = New Main_Expressions_TypedDataContext5(locations, activityContext, True)
                End If
                Dim valDataContext23 As Main_Expressions_TypedDataContext5 = CType(cachedCompiledDataContext(5), Main_Expressions_TypedDataContext5)
                ' Both the getter and the setter of this Location go through wrappers that first
                ' reload both Integer fields, so a read through it reflects the value currently
                ' held in slot 9 plus offset.
                Return valDataContext23.GetLocation(Of Integer)(AddressOf valDataContext23.ValueType___Expr23Get, AddressOf valDataContext23.ValueType___Expr23Set, expressionId, Me.rootActivity, activityContext)
            End If
            If (expressionId = 24) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(4) Is Nothing) Then
                    cachedCompiledDataContext(4) = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, True)
                End If
                Dim valDataContext24 As Main_Expressions_TypedDataContext5_ForReadOnly = CType(cachedCompiledDataContext(4), Main_Expressions_TypedDataContext5_ForReadOnly)
                ' Ids 24, 26, 28 and 30 return cell addresses in columns A to D for the current
                ' record.
                Return valDataContext24.ValueType___Expr24Get()
            End If
            If (expressionId = 25) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(4) Is Nothing) Then
                    cachedCompiledDataContext(4) = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, True)
                End If
                Dim valDataContext25 As Main_Expressions_TypedDataContext5_ForReadOnly = CType(cachedCompiledDataContext(4), Main_Expressions_TypedDataContext5_ForReadOnly)
                ' Ids 25, 27, 29 and 31 read the annee, vainqueur, deuxieme and troisieme columns
                ' of the current row.
                Return valDataContext25.ValueType___Expr25Get()
            End If
            If (expressionId = 26) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(4) Is Nothing) Then
                    cachedCompiledDataContext(4) = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, True)
                End If
                Dim valDataContext26 As Main_Expressions_TypedDataContext5_ForReadOnly = CType(cachedCompiledDataContext(4), Main_Expressions_TypedDataContext5_ForReadOnly)
                Return valDataContext26.ValueType___Expr26Get()
            End If
            If (expressionId = 27) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(4) Is Nothing) Then
                    cachedCompiledDataContext(4) = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, True)
                End If
                Dim valDataContext27 As Main_Expressions_TypedDataContext5_ForReadOnly = CType(cachedCompiledDataContext(4), Main_Expressions_TypedDataContext5_ForReadOnly)
                Return valDataContext27.ValueType___Expr27Get()
            End If
            If (expressionId = 28) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(4) Is Nothing) Then
                    cachedCompiledDataContext(4) = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, True)
                End If
                Dim valDataContext28 As Main_Expressions_TypedDataContext5_ForReadOnly = CType(cachedCompiledDataContext(4), Main_Expressions_TypedDataContext5_ForReadOnly)
                Return valDataContext28.ValueType___Expr28Get()
            End If
            If (expressionId = 29) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(4) Is Nothing) Then
                    cachedCompiledDataContext(4) = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, True)
                End If
                Dim valDataContext29 As Main_Expressions_TypedDataContext5_ForReadOnly = CType(cachedCompiledDataContext(4), Main_Expressions_TypedDataContext5_ForReadOnly)
                Return valDataContext29.ValueType___Expr29Get()
            End If
            If (expressionId = 30) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(4) Is Nothing) Then
                    cachedCompiledDataContext(4) = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, True)
                End If
                Dim valDataContext30 As Main_Expressions_TypedDataContext5_ForReadOnly = CType(cachedCompiledDataContext(4), Main_Expressions_TypedDataContext5_ForReadOnly)
                Return valDataContext30.ValueType___Expr30Get()
            End If
            If (expressionId = 31) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(4) Is Nothing) Then
                    cachedCompiledDataContext(4) = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, True)
                End If
                Dim valDataContext31 As Main_Expressions_TypedDataContext5_ForReadOnly = CType(cachedCompiledDataContext(4), Main_Expressions_TypedDataContext5_ForReadOnly)
                ' Id 32 returns numeroEnregistrement plus one, computed from the field reloaded
                ' just before.
                Return valDataContext31.ValueType___Expr31Get()
            End If
            If (expressionId = 32) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(4) Is Nothing) Then
                    cachedCompiledDataContext(4) = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, True)
                End If
                Dim valDataContext32 As Main_Expressions_TypedDataContext5_ForReadOnly = CType(cachedCompiledDataContext(4), Main_Expressions_TypedDataContext5_ForReadOnly)
                Return valDataContext32.ValueType___Expr32Get()
            End If
            If (expressionId = 33) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext5.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(5) Is Nothing) Then
                    cachedCompiledDataContext(5) = New Main_Expressions_TypedDataContext5(locations, activityContext, True)
                End If
                Dim valDataContext33 As Main_Expressions_TypedDataContext5 = CType(cachedCompiledDataContext(5), Main_Expressions_TypedDataContext5)
                ' Id 33 exposes the same numeroEnregistrement variable as id 23 and uses the same
                ' slot 5.
                Return valDataContext33.GetLocation(Of Integer)(AddressOf valDataContext33.ValueType___Expr33Get, AddressOf valDataContext33.ValueType___Expr33Set, expressionId, Me.rootActivity, activityContext)
            End If
            If (expressionId = 34) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(4) Is Nothing) Then
                    cachedCompiledDataContext(4) = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, True)
                End If
                Dim valDataContext34 As Main_Expressions_TypedDataContext5_ForReadOnly = CType(cachedCompiledDataContext(4), Main_Expressions_TypedDataContext5_ForReadOnly)
                ' Id 34 returns the Boolean loop test boxed to Object.
                Return valDataContext34.ValueType___Expr34Get()
            End If
            ' Id 35 goes back to the ten-variable scope and slot 0, so it does not need the Excel
            ' slots of the loop scope.
            If (expressionId = 35) Then
                Dim cachedCompiledDataContext As CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (cachedCompiledDataContext(0) Is Nothing) Then
                    cachedCompiledDataContext(0) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                End If
                Dim valDataContext35 As Main_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0), Main_Expressions_TypedDataContext2_ForReadOnly)
                Return valDataContext35.ValueType___Expr35Get()
            End If
            ' Ids outside 0 to 35 yield Nothing rather than an exception.
            Return Nothing
        End Function

        ''' <summary>
        ''' This overload receives resolved locations without an activity context. It builds a fresh
        ''' data context on every call instead of using the cache.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0"), Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of Location)) As Object Implements ICompiledExpressionRoot.InvokeExpression
            ' Unlike the cached overload, this path uses no cache array and no rootActivity. Each
            ' matching branch builds a context from the Location list it is given and drops it
            ' after the call.
            If (expressionId = 0) Then
                ' True makes the constructor subtract the expected count of
                ' TypedDataContext2_ForReadOnly from locations.Count. That count holds 10 only
                ' after Validate has run for this class.
                Dim valDataContext0 As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                Return valDataContext0.ValueType___Expr0Get()
            End If
            If (expressionId = 1) Then
                Dim valDataContext1 As New Main_Expressions_TypedDataContext2(locations, True)
                ' GetLocation receives only the getter and the setter here. The id, root and
                ' activity context that the cached overload passes are not supplied on this path.
                Return valDataContext1.GetLocation(Of String)(AddressOf valDataContext1.ValueType___Expr1Get, AddressOf valDataContext1.ValueType___Expr1Set)
            End If
            If (expressionId = 2) Then
                Dim valDataContext2 As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                Return valDataContext2.ValueType___Expr2Get()
            End If
            If (expressionId = 3) Then
                Dim valDataContext3 As New Main_Expressions_TypedDataContext2(locations, True)
                Return valDataContext3.GetLocation(Of String)(AddressOf valDataContext3.ValueType___Expr3Get, AddressOf valDataContext3.ValueType___Expr3Set)
            End If
            If (expressionId = 4) Then
                Dim valDataContext4 As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                Return valDataContext4.ValueType___Expr4Get()
            End If
            If (expressionId = 5) Then
                Dim valDataContext5 As New Main_Expressions_TypedDataContext2(locations, True)
                Return valDataContext5.GetLocation(Of String)(AddressOf valDataContext5.ValueType___Expr5Get, AddressOf valDataContext5.ValueType___Expr5Set)
            End If
            If (expressionId = 6) Then
                Dim valDataContext6 As New Main_Expressions_TypedDataContext2(locations, True)
                Return valDataContext6.GetLocation(Of String)(AddressOf valDataContext6.ValueType___Expr6Get, AddressOf valDataContext6.ValueType___Expr6Set)
            End If
            If (expressionId = 7) Then
                Dim valDataContext7 As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                Return valDataContext7.ValueType___Expr7Get()
            End If
            If (expressionId = 8) Then
                Dim valDataContext8 As New Main_Expressions_TypedDataContext2(locations, True)
                Return valDataContext8.GetLocation(Of String)(AddressOf valDataContext8.ValueType___Expr8Get, AddressOf valDataContext8.ValueType___Expr8Set)
            End If
            If (expressionId = 9) Then
                Dim valDataContext9 As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                Return valDataContext9.ValueType___Expr9Get()
            End If
            If (expressionId = 10) Then
                Dim valDataContext10 As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                Return valDataContext10.ValueType___Expr10Get()
            End If
            If (expressionId = 11) Then
                Dim valDataContext11 As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                Return valDataContext11.ValueType___Expr11Get()
            End If
            ' Ids 12 to 21 build TypedDataContext3 contexts here too, so the offset comes from the
            ' 11-location count that their Validate stores.
            If (expressionId = 12) Then
                Dim valDataContext12 As New Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
                Return valDataContext12.ValueType___Expr12Get()
            End If
            If (expressionId = 13) Then
                Dim valDataContext13 As New Main_Expressions_TypedDataContext3(locations, True)
                Return valDataContext13.GetLocation(Of String)(AddressOf valDataContext13.ValueType___Expr13Get, AddressOf valDataContext13.ValueType___Expr13Set)
            End If
            If (expressionId = 14) Then
                Dim valDataContext14 As New Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
                Return valDataContext14.ValueType___Expr14Get()
            End If
            If (expressionId = 15) Then
                Dim valDataContext15 As New Main_Expressions_TypedDataContext3(locations, True)
                ' The generic argument JArray matches the one used for id 15 in the cached
                ' overload.
                Return valDataContext15.GetLocation(Of JArray)(AddressOf valDataContext15.ValueType___Expr15Get, AddressOf valDataContext15.ValueType___Expr15Set)
            End If
            If (expressionId = 16) Then
                Dim valDataContext16 As New Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
                Return valDataContext16.ValueType___Expr16Get()
            End If
            If (expressionId = 17) Then
                Dim valDataContext17 As New Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
                Return valDataContext17.ValueType___Expr17Get()
            End If
            If (expressionId = 18) Then
                Dim valDataContext18 As New Main_Expressions_TypedDataContext3(locations, True)
                ' The generic argument DataTable matches the one used for id 18 in the cached
                ' overload.
                Return valDataContext18.GetLocation(Of DataTable)(AddressOf valDataContext18.ValueType___Expr18Get, AddressOf valDataContext18.ValueType___Expr18Set)
            End If
            If (expressionId = 19) Then
                Dim valDataContext19 As New Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
                Return valDataContext19.ValueType___Expr19Get()
            End If
            If (expressionId = 20) Then
                Dim valDataContext20 As New Main_Expressions_TypedDataContext3(locations, True)
                Return valDataContext20.GetLocation(Of Integer)(AddressOf valDataContext20.ValueType___Expr20Get, AddressOf valDataContext20.ValueType___Expr20Set)
            End If
            If (expressionId = 21) Then
                Dim valDataContext21 As New Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
                Return valDataContext21.ValueType___Expr21Get()
            End If
            ' Ids 22 to 34 build TypedDataContext5 contexts with an expected count of 12.
            If (expressionId = 22) Then
                Dim valDataContext22 As New Main_Expressions_TypedDataContext5_ForReadOnly(locations, True)
                Return valDataContext22.ValueType___Expr22Get()
            End If
            If (expressionId = 23) Then
                Dim valDataContext23 As New Main_Expressions_TypedDataContext5(locations, True)
                ' Each call creates a fresh context, so the Integer fields start empty. The
                ' ValueType wrappers reload them from the Location list before reading or writing.
                Return valDataContext23.GetLocation(Of Integer)(AddressOf valDataContext23.ValueType___Expr23Get, AddressOf valDataContext23.ValueType___Expr23Set)
            End If
            If (expressionId = 24) Then
                Dim valDataContext24 As New Main_Expressions_TypedDataContext5_ForReadOnly(locations, True)
                Return valDataContext24.ValueType___Expr24Get()
            End If
            If (expressionId = 25) Then
                Dim valDataContext25 As New Main_Expressions_TypedDataContext5_ForReadOnly(locations, True)
                Return valDataContext25.ValueType___Expr25Get()
            End If
            If (expressionId = 26) Then
                Dim valDataContext26 As New Main_Expressions_TypedDataContext5_ForReadOnly(locations, True)
                Return valDataContext26.ValueType___Expr26Get()
            End If
            If (expressionId = 27) Then
                Dim valDataContext27 As New Main_Expressions_TypedDataContext5_ForReadOnly(locations, True)
                Return valDataContext27.ValueType___Expr27Get()
            End If
            If (expressionId = 28) Then
                Dim valDataContext28 As New Main_Expressions_TypedDataContext5_ForReadOnly(locations, True)
                Return valDataContext28.ValueType___Expr28Get()
            End If
            If (expressionId = 29) Then
                Dim valDataContext29 As New Main_Expressions_TypedDataContext5_ForReadOnly(locations, True)
                Return valDataContext29.ValueType___Expr29Get()
            End If
            If (expressionId = 30) Then
                Dim valDataContext30 As New Main_Expressions_TypedDataContext5_ForReadOnly(locations, True)
                Return valDataContext30.ValueType___Expr30Get()
            End If
            If (expressionId = 31) Then
                Dim valDataContext31 As New Main_Expressions_TypedDataContext5_ForReadOnly(locations, True)
                Return valDataContext31.ValueType___Expr31Get()
            End If
            If (expressionId = 32) Then
                Dim valDataContext32 As New Main_Expressions_TypedDataContext5_ForReadOnly(locations, True)
                Return valDataContext32.ValueType___Expr32Get()
            End If
            If (expressionId = 33) Then
                Dim valDataContext33 As New Main_Expressions_TypedDataContext5(locations, True)
                ' Id 33 builds the same kind of Location over numeroEnregistrement as id 23.
                Return valDataContext33.GetLocation(Of Integer)(AddressOf valDataContext33.ValueType___Expr33Get, AddressOf valDataContext33.ValueType___Expr33Set)
            End If
            If (expressionId = 34) Then
                Dim valDataContext34 As New Main_Expressions_TypedDataContext5_ForReadOnly(locations, True)
                Return valDataContext34.ValueType___Expr34Get()
            End If
            If (expressionId = 35) Then
                Dim valDataContext35 As New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                ' Id 35 uses TypedDataContext2_ForReadOnly here as well, as in the cached
                ' overload.
                Return valDataContext35.ValueType___Expr35Get()
            End If
            ' Unknown ids yield Nothing here too, matching the cached overload.
            Return Nothing
        End Function

        <GeneratedCode("UiPath.Workflow", "6.0.0.0"), Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Public Function CanExecuteExpression(ByVal type As Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As IList(Of LocationReference), ByRef expressionId As Integer) As Boolean Implements ICompiledExpressionRoot.CanExecuteExpression
            ' Matching relies on the exact expression text, the requested type and whether a
            ' reference is wanted. Any change to the expression in the workflow, even to spacing
            ' or quoting, means no branch matches.
            If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
                ' expressionId is ByRef. A match writes the id before returning True, and the
                ' fall-through path writes -1, so the caller's variable is set on both paths.
                ' Because AndAlso stops at the first failing test, Validate runs only once the
                ' flag, the type and the text already match. Its write to a shared expected count
                ' therefore happens only for the class of a matching branch.
                expressionId = 0
                Return True
            End If
            ' The same variable name can appear twice: once as a reference, where it is the target
            ' of an assignment, and once as a value. isReference and the requested type decide
            ' which id is returned. For example, librairiePython312 is id 5 as a target and id 10
            ' as a value.
            If isReference AndAlso type Is GetType(String) AndAlso expressionText = "racineApplicationsLocales" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
                ' Reference requests are validated with the writable class and value requests with
                ' the read-only one. Both check the same ten names and types, so the choice of
                ' class does not change which scopes match.
                expressionId = 1
                Return True
            End If
            ' Inside the VB literal, each doubled quote stands for one quote in the compared text.
            ' The workflow expression is therefore
            ' racineApplicationsLocales+"\Programs\Python\Python312\", with no spaces around +.
            If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "racineApplicationsLocales+""\Programs\Python\Python312\""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 2
                Return True
            End If
            If isReference AndAlso type Is GetType(String) AndAlso expressionText = "environnementPython312" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
                expressionId = 3
                Return True
            End If
            ' The DLL path text differs from the directory text only in its file-name ending, and
            ' each gets its own id.
            If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "racineApplicationsLocales+""\Programs\Python\Python312\python312.dll""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 4
                Return True
            End If
            If isReference AndAlso type Is GetType(String) AndAlso expressionText = "librairiePython312" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
                expressionId = 5
                Return True
            End If
            ' cheminScriptPython is requested here only as a reference. Its later use appears
            ' inside the script-path text of id 12.
            If isReference AndAlso type Is GetType(String) AndAlso expressionText = "cheminScriptPython" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
                expressionId = 6
                Return True
            End If
            ' The whole message must match character for character, including the accented letter,
            ' the VbCrLf spelling and the spaces around each &, for id 7 to be chosen.
            If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = """Chemin vers les applications locales : "" & racineApplicationsLocales & VbCrLf & VbCrLf & ""Répertoire environnement Python : "" & environnementPython312 & VbCrLf & VbCrLf & ""Chemin DLL Python : "" & librairiePython312 & VbCrLf & VbCrLf & ""Chemin de l'application Python : "" & cheminScriptPython" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 7
                Return True
            End If
            ' listeChemins as a String reference gets id 8. The same text as an Object value gets
            ' id 9.
            If isReference AndAlso type Is GetType(String) AndAlso expressionText = "listeChemins" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
                expressionId = 8
                Return True
            End If
            ' Here listeChemins is requested as Object rather than String, so it gets its own id
            ' even though the text is identical to id 8.
            If Not isReference AndAlso type Is GetType(Object) AndAlso expressionText = "listeChemins" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 9
                Return True
            End If
            If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "librairiePython312" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 10
                Return True
            End If
            ' A value request for environnementPython312 gets id 11, while a reference request for
            ' the same text gets id 3.
            If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "environnementPython312" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 11
                Return True
            End If
            ' This text and the following ones up to id 21 validate against the 11-location
            ' classes. A scope without PythonEngineSessionProperty at the position after the ten
            ' variables will not match them.
            If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "cheminScriptPython & ""/palmares_tdf.py""" AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 12
                Return True
            End If
            If isReference AndAlso type Is GetType(String) AndAlso expressionText = "affichageJSON" AndAlso Main_Expressions_TypedDataContext3.Validate(locations, True, 0) Then
                expressionId = 13
                Return True
            End If
            ' The + and the quotes here are part of the compared text and are not evaluated at
            ' this point. The expression is requested as Object.
            If Not isReference AndAlso type Is GetType(Object) AndAlso expressionText = """Fichier palmares_tdf.json : "" + affichageJSON" AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 14
                Return True
            End If
            ' The type test uses GetType(JArray), so the requested type must be exactly JArray.
            If isReference AndAlso type Is GetType(JArray) AndAlso expressionText = "tableauPalmares" AndAlso Main_Expressions_TypedDataContext3.Validate(locations, True, 0) Then
                expressionId = 15
                Return True
            End If
            If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "affichageJSON" AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 16
                Return True
            End If
            ' The text names JsonConvert with its full namespace. A shortened form of the same
            ' call would be different text and would not match.
            If Not isReference AndAlso type Is GetType(DataTable) AndAlso expressionText = "Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(tableauPalmares.ToString())" AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 17
                Return True
            End If
            If isReference AndAlso type Is GetType(DataTable) AndAlso expressionText = "dataTablePalmares" AndAlso Main_Expressions_TypedDataContext3.Validate(locations, True, 0) Then
                expressionId = 18
                Return True
            End If
            ' The row count is requested as Integer. The same text requested as Object would not
            ' match.
            If Not isReference AndAlso type Is GetType(Integer) AndAlso expressionText = "dataTablePalmares.Rows.Count" AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 19
                Return True
            End If
            If isReference AndAlso type Is GetType(Integer) AndAlso expressionText = "nombreEnregistrements" AndAlso Main_Expressions_TypedDataContext3.Validate(locations, True, 0) Then
                expressionId = 20
                Return True
            End If
            If Not isReference AndAlso type Is GetType(Object) AndAlso expressionText = """Nombre d'enregistrements : "" + nombreEnregistrements.ToString" AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 21
                Return True
            End If
            ' The literal text "0" matches only when requested as an Integer value in the
            ' 12-location scope.
            If Not isReference AndAlso type Is GetType(Integer) AndAlso expressionText = "0" AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 22
                Return True
            End If
            ' numeroEnregistrement as an Integer reference in the 12-location scope matches here.
            If isReference AndAlso type Is GetType(Integer) AndAlso expressionText = "numeroEnregistrement" AndAlso Main_Expressions_TypedDataContext5.Validate(locations, True, 0) Then
                expressionId = 23
                Return True
            End If
            ' The four address texts differ only in the column letter A, B, C or D, and they get
            ' ids 24, 26, 28 and 30.
            If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = """A"" & (numeroEnregistrement+2).ToString" AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 24
                Return True
            End If
            ' The column name inside the text is written with doubled quotes. For example,
            ' ""annee"" in the literal is "annee" in the workflow text.
            If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "dataTablePalmares.Rows(numeroEnregistrement).Item(""annee"").ToString" AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 25
                Return True
            End If
            If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = """B"" & (numeroEnregistrement+2).ToString" AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 26
                Return True
            End If
            If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "dataTablePalmares.Rows(numeroEnregistrement).Item(""vainqueur"").ToString" AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 27
                Return True
            End If
            If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = """C"" & (numeroEnregistrement+2).ToString" AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 28
                Return True
            End If
            If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "dataTablePalmares.Rows(numeroEnregistrement).Item(""deuxieme"").ToString" AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 29
                Return True
            End If
            If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = """D"" & (numeroEnregistrement+2).ToString" AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 30
                Return True
            End If
            If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "dataTablePalmares.Rows(numeroEnregistrement).Item(""troisieme"").ToString" AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 31
                Return True
            End If
            ' Spacing matters: "numeroEnregistrement + 1" has spaces around +, whereas the
            ' loop-test text below has none around <.
            If Not isReference AndAlso type Is GetType(Integer) AndAlso expressionText = "numeroEnregistrement + 1" AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 32
                Return True
            End If
            If isReference AndAlso type Is GetType(Integer) AndAlso expressionText = "numeroEnregistrement" AndAlso Main_Expressions_TypedDataContext5.Validate(locations, True, 0) Then
                expressionId = 33
                Return True
            End If
            ' The loop test is the only Boolean request among these branches.
            If Not isReference AndAlso type Is GetType(Boolean) AndAlso expressionText = "numeroEnregistrement<nombreEnregistrements" AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 34
                Return True
            End If
            ' The closing message validates against the ten-variable read-only class, not the loop
            ' scope.
            If Not isReference AndAlso type Is GetType(Object) AndAlso expressionText = """Fin du listage""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 35
                Return True
            End If
            ' -1 together with False tells the runtime that this root cannot evaluate the
            ' expression.
            expressionId = -1
            ' A False result here leaves expressionId at -1 for the caller.
            Return False
        End Function

        ''' <summary>
        ''' Every expression here resolves its variables through the location list, so no extra
        ''' named locations are asked for.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0"), Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Public Function GetRequiredLocations(ByVal expressionId As Integer) As IList(Of String) Implements ICompiledExpressionRoot.GetRequiredLocations
            ' A new empty list is returned on each call, so a caller that adds to it does not
            ' affect later calls.
            Return New List(Of String)()
        End Function

        ''' <summary>
        ''' These contexts are built from location references only. No offset is computed, so
        ''' properties index from 0. The returned tree is the one rewritten by
        ''' RewriteExpressionTree.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0"), Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As IList(Of LocationReference)) As Expression Implements ICompiledExpressionRoot.GetExpressionTreeForExpression
            ' Each id uses the same class here as in both InvokeExpression overloads. For example,
            ' id 35 uses TypedDataContext2_ForReadOnly in all three places.
            If (expressionId = 0) Then
                ' The reference-only constructor leaves the offset at 0, so the tree reads
                ' variables from the start of locationReferences.
                Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr0GetTree()
            End If
            If (expressionId = 1) Then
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
                Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr9GetTree()
            End If
            If (expressionId = 10) Then
                Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr10GetTree()
            End If
            If (expressionId = 11) Then
                Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr11GetTree()
            End If
            If (expressionId = 12) Then
                Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr12GetTree()
            End If
            If (expressionId = 13) Then
                ' Writable ids build the writable class here too. The tree for id 13 therefore
                ' comes from TypedDataContext3.
                Return New Main_Expressions_TypedDataContext3(locationReferences).__Expr13GetTree()
            End If
            If (expressionId = 14) Then
                Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr14GetTree()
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
                Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr19GetTree()
            End If
            If (expressionId = 20) Then
                Return New Main_Expressions_TypedDataContext3(locationReferences).__Expr20GetTree()
            End If
            If (expressionId = 21) Then
                Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr21GetTree()
            End If
            If (expressionId = 22) Then
                ' Loop-scope ids build TypedDataContext5 classes, whose trees can see the ten
                ' shared variables and the two Excel slots.
                Return New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences).__Expr22GetTree()
            End If
            If (expressionId = 23) Then
                Return New Main_Expressions_TypedDataContext5(locationReferences).__Expr23GetTree()
            End If
            If (expressionId = 24) Then
                Return New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences).__Expr24GetTree()
            End If
            If (expressionId = 25) Then
                Return New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences).__Expr25GetTree()
            End If
            If (expressionId = 26) Then
                Return New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences).__Expr26GetTree()
            End If
            If (expressionId = 27) Then
                Return New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences).__Expr27GetTree()
            End If
            If (expressionId = 28) Then
                Return New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences).__Expr28GetTree()
            End If
            If (expressionId = 29) Then
                Return New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences).__Expr29GetTree()
            End If
            If (expressionId = 30) Then
                Return New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences).__Expr30GetTree()
            End If
            If (expressionId = 31) Then
                Return New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences).__Expr31GetTree()
            End If
            If (expressionId = 32) Then
                Return New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences).__Expr32GetTree()
            End If
            If (expressionId = 33) Then
                Return New Main_Expressions_TypedDataContext5(locationReferences).__Expr33GetTree()
            End If
            If (expressionId = 34) Then
                Return New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences).__Expr34GetTree()
            End If
            If (expressionId = 35) Then
                Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr35GetTree()
            End If
            ' Unknown ids yield Nothing, as in both InvokeExpression overloads.
            Return Nothing
        End Function

        ''' <summary>
        ''' This is the bottom of the data-context chain. It declares no variables, so its expected
        ''' location count is 0.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0"), Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Private Class Main_Expressions_TypedDataContext0
            Inherits CompiledDataContext

            ''' <summary>
            ''' Written by SetLocationsOffset at the end of the forwarding chain. This level
            ''' declares no property of its own.
            ''' </summary>
            Private locationsOffset As Integer

            ''' <summary>
            ''' A Shared field belongs to the class that declares it. Each class of the chain
            ''' declares its own expectedLocationsCount, so when one Validate writes its count, the
            ''' counts of the other classes stay as they were.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer

            ''' <summary>
            ''' Derived classes call this constructor with computelocationsOffset set to False. The
            ''' subtraction below runs here only when TypedDataContext0 itself is built with True.
            ''' </summary>
            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            ''' <summary>
            ''' This overload takes Location values that are already resolved. It serves the
            ''' Location-list InvokeExpression path through the derived constructors.
            ''' </summary>
            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            ''' <summary>
            ''' This overload serves expression trees. It takes no activity context and has no
            ''' offset step.
            ''' </summary>
            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' This method is Shared and not shadowed below, so derived classes reach the same
            ''' method.
            ''' </summary>
            Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
                Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
            End Function

            ''' <summary>
            ''' Derived classes shadow this helper with identical bodies. Whichever class name a
            ''' caller uses, the same shared CompiledDataContext method receives the same arguments.
            ''' </summary>
            Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            ''' <summary>
            ''' Derived classes declare their own SetLocationsOffset with Shadows and call MyBase.
            ''' This version is the last step of that chain.
            ''' </summary>
            Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
            End Sub

            ''' <summary>
            ''' Reached from TypedDataContext1.Validate with validateLocationCount set to False, so
            ''' the count test is skipped and the call returns True.
            ''' </summary>
            Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                ' locationReferences.Count can never be below 0, so this level always validates
                ' once reached. It also resets its own shared count to 0.
                If validateLocationCount AndAlso locationReferences.Count < 0 Then
                    Return False
                End If
                expectedLocationsCount = 0
                Return True
            End Function
        End Class

        ''' <summary>
        ''' This is the read-only bottom of the chain. It also declares no variables.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0"), Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Private Class Main_Expressions_TypedDataContext0_ForReadOnly
            Inherits CompiledDataContext

            ''' <summary>
            ''' Same role as in TypedDataContext0, but in the separate read-only hierarchy. The two
            ''' hierarchies share no fields.
            ''' </summary>
            Private locationsOffset As Integer

            ''' <summary>
            ''' This is the read-only chain's own shared count. Validate sets it to 0, independently
            ''' of the writable chain's count.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer

            ''' <summary>
            ''' Read-only derived classes also pass False here. The offset reaches this level only
            ''' through SetLocationsOffset.
            ''' </summary>
            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' This is the helper that InvokeExpression calls to fill dataContextActivities.
            ''' </summary>
            Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
                Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
            End Function

            ''' <summary>
            ''' The body is identical to the writable chain's helper, so both hierarchies reach the
            ''' same cache method.
            ''' </summary>
            Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            ''' <summary>
            ''' This is the last step of the read-only forwarding chain.
            ''' </summary>
            Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
            End Sub

            ''' <summary>
            ''' Reached with validateLocationCount set to False from TypedDataContext1_ForReadOnly,
            ''' so it returns True.
            ''' </summary>
            Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If validateLocationCount AndAlso locationReferences.Count < 0 Then
                    Return False
                End If
                expectedLocationsCount = 0
                Return True
            End Function
        End Class

        ''' <summary>
        ''' This level adds no variables. It only passes the offset and the validation down to
        ''' TypedDataContext0.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0"), Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Private Class Main_Expressions_TypedDataContext1
            Inherits Main_Expressions_TypedDataContext0

            ''' <summary>
            ''' This private field is separate from TypedDataContext0's field of the same name.
            ''' SetLocationsOffset sets both.
            ''' </summary>
            Private locationsOffset As Integer

            ''' <summary>
            ''' Validate sets this to 0, so a direct construction with True would take the full
            ''' location count as the offset.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer

            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                ' False stops TypedDataContext0 from computing an offset of its own. The value
                ' arrives later through SetLocationsOffset.
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                ' The Location-list path hands computelocationsOffset to the base in the same way,
                ' as False.
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Shadows hides the base helper, but the body makes the same call, so the returned
            ''' array does not depend on which helper is used.
            ''' </summary>
            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            ''' <summary>
            ''' Shadows makes this a new method, not an override. A call through a
            ''' TypedDataContext0-typed reference reaches only TypedDataContext0's version. The
            ''' chain is kept whole by the explicit MyBase call.
            ''' </summary>
            Public Shadows Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                ' Forwarding hands the same value to TypedDataContext0's field.
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub

            ''' <summary>
            ''' The count test against 0 cannot fail. The call continues to the base with count
            ''' checking turned off.
            ''' </summary>
            Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If validateLocationCount AndAlso locationReferences.Count < 0 Then
                    Return False
                End If
                expectedLocationsCount = 0
                ' Validation ends at the base with count checking off, so the offset found by the
                ' caller is kept.
                Return Main_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
            End Function
        End Class

        ''' <summary>
        ''' This is the read-only twin of TypedDataContext1. It adds no variables.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0"), Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Private Class Main_Expressions_TypedDataContext1_ForReadOnly
            Inherits Main_Expressions_TypedDataContext0_ForReadOnly

            ''' <summary>
            ''' This is the read-only chain's own copy of the offset at this level. It is filled by
            ''' forwarding from the derived read-only classes.
            ''' </summary>
            Private locationsOffset As Integer

            Private Shared expectedLocationsCount As Integer

            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                ' Passing False here keeps TypedDataContext0_ForReadOnly from computing an offset
                ' of its own.
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            ''' <summary>
            ''' This mirrors the writable version: it stores the offset here, then forwards it to
            ''' TypedDataContext0_ForReadOnly.
            ''' </summary>
            Public Shadows Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub

            ''' <summary>
            ''' The incoming offset is passed on unchanged, and the base is called with count
            ''' checking off.
            ''' </summary>
            Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If validateLocationCount AndAlso locationReferences.Count < 0 Then
                    Return False
                End If
                expectedLocationsCount = 0
                Return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
            End Function
        End Class

        ''' <summary>
        ''' This is the scope holding the ten workflow variables. Location layout relative to the
        ''' offset: 0 nombreEnregistrements, 1 dataTablePalmares, 2 tableauPalmares, 3
        ''' affichageJSON, 4 listeChemins, 5 cheminScriptPython, 6 racineApplicationsLocales, 7
        ''' librairiePython312, 8 environnementPython312, 9 numeroEnregistrement.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0"), Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Private Class Main_Expressions_TypedDataContext2
            Inherits Main_Expressions_TypedDataContext1

            ''' <summary>
            ''' The offset that this class's properties add to their slot numbers. It is set only
            ''' through SetLocationsOffset.
            ''' </summary>
            Private locationsOffset As Integer

            ''' <summary>
            ''' Validate sets this to 10. The constructors below read it.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer

            ''' <summary>
            ''' Integer variables are kept as fields, filled by GetValueTypeValues, instead of being
            ''' read through properties like the reference-typed ones.
            ''' </summary>
            Protected nombreEnregistrements As Integer

            ''' <summary>
            ''' Filled from slot 9 by GetValueTypeValues and written back by SetValueTypeValues.
            ''' Between those calls, expression bodies read and write the field, not the location.
            ''' </summary>
            Protected numeroEnregistrement As Integer

            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                ' Passing False stops the base from computing an offset from its own expected
                ' count. A base computing its own would be wrong here: for a TypedDataContext5
                ' given 12 locations, TypedDataContext2 would compute 12 - 10 = 2 instead of 0.
                ' The most derived level computes the offset once and hands it down through
                ' SetLocationsOffset.
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    ' With 10 locations the offset is 10 - 10 = 0. With 14 locations it is 4. This
                    ' class is the one built directly for ids 1, 3, 5, 6 and 8.
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    ' The same subtraction applies to resolved Location values on the uncached
                    ' path.
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                ' Trees built through this constructor keep an offset of 0.
                MyBase.New(locationReferences)
            End Sub

            Protected Property dataTablePalmares() As DataTable
                Get
                    ' The index must match the layout checked in Validate. Changing one without
                    ' the other reads the wrong variable and fails the CType.
                    Return CType(MyBase.GetVariableValue(1 + Me.locationsOffset), DataTable)
                End Get
                Set(ByVal value As DataTable)
                    ' The setter writes straight to the location. Reference-typed variables are
                    ' not kept in fields, so an assignment to them needs no write-back step.
                    MyBase.SetVariableValue(1 + Me.locationsOffset, value)
                End Set
            End Property

            Protected Property tableauPalmares() As JArray
                Get
                    ' Slot 2 holds tableauPalmares. A value there that is neither a JArray nor
                    ' Nothing makes this CType throw.
                    Return CType(MyBase.GetVariableValue(2 + Me.locationsOffset), JArray)
                End Get
                Set(ByVal value As JArray)
                    MyBase.SetVariableValue(2 + Me.locationsOffset, value)
                End Set
            End Property

            Protected Property affichageJSON() As String
                Get
                    ' Slot 3 holds affichageJSON, which is read by ids 13, 14 and 16.
                    Return CType(MyBase.GetVariableValue(3 + Me.locationsOffset), String)
                End Get
                Set(ByVal value As String)
                    MyBase.SetVariableValue(3 + Me.locationsOffset, value)
                End Set
            End Property

            Protected Property listeChemins() As String
                Get
                    ' Slot 4 holds listeChemins, which ids 8 and 9 use.
                    Return CType(MyBase.GetVariableValue(4 + Me.locationsOffset), String)
                End Get
                Set(ByVal value As String)
                    MyBase.SetVariableValue(4 + Me.locationsOffset, value)
                End Set
            End Property

            Protected Property cheminScriptPython() As String
                Get
                    ' Slot 5 holds cheminScriptPython, the base of the script path in id 12.
                    Return CType(MyBase.GetVariableValue(5 + Me.locationsOffset), String)
                End Get
                Set(ByVal value As String)
                    MyBase.SetVariableValue(5 + Me.locationsOffset, value)
                End Set
            End Property

            Protected Property racineApplicationsLocales() As String
                Get
                    ' Slot 6 holds racineApplicationsLocales, the prefix of the directory and DLL
                    ' paths.
                    Return CType(MyBase.GetVariableValue(6 + Me.locationsOffset), String)
                End Get
                Set(ByVal value As String)
                    MyBase.SetVariableValue(6 + Me.locationsOffset, value)
                End Set
            End Property

            Protected Property librairiePython312() As String
                Get
                    ' Slot 7 holds librairiePython312.
                    Return CType(MyBase.GetVariableValue(7 + Me.locationsOffset), String)
                End Get
                Set(ByVal value As String)
                    MyBase.SetVariableValue(7 + Me.locationsOffset, value)
                End Set
            End Property

            Protected Property environnementPython312() As String
                Get
                    ' Slot 8 holds environnementPython312.
                    Return CType(MyBase.GetVariableValue(8 + Me.locationsOffset), String)
                End Get
                Set(ByVal value As String)
                    MyBase.SetVariableValue(8 + Me.locationsOffset, value)
                End Set
            End Property

            ''' <summary>
            ''' This returns the same cache array as the other helpers, for the same arguments.
            ''' </summary>
            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            ''' <summary>
            ''' Each level declares its own private locationsOffset. The value must therefore be
            ''' forwarded to MyBase, or the properties declared in the base classes would keep
            ''' indexing with an offset of 0.
            ''' </summary>
            Public Shadows Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                ' This class's own field has to be set before the MyBase call, because no other
                ' code sets it.
                Me.locationsOffset = locationsOffsetValue
                ' Forwarding reaches TypedDataContext1 and then TypedDataContext0, so all three
                ' private fields end up with the same offset.
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub

            Friend Function __Expr1GetTree() As Expression
                ' This is the tree form of expression 1. It must stay equivalent to __Expr1Get,
                ' because the runtime may use either.
                Dim expressionTree As Expression(Of Func(Of String)) = Function() racineApplicationsLocales
                ' The lambda refers to a property of this class. It is passed to
                ' RewriteExpressionTree and the rewritten tree is returned.
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr1Get() As String
                ' This reads slot 6 plus offset through the property getter when it is called.
                Return racineApplicationsLocales
            End Function

            ''' <summary>
            ''' The Integer fields are loaded before the body runs, even though this body only reads
            ''' a String property, so every expression sees current loop values.
            ''' </summary>
            Public Function ValueType___Expr1Get() As String
                Me.GetValueTypeValues()
                Return Me.__Expr1Get()
            End Function

            <DebuggerHidden()>
            Public Sub __Expr1Set(ByVal value As String)
                ' This assigns through the racineApplicationsLocales property setter, which writes
                ' slot 6 plus offset at once.
                racineApplicationsLocales = value
            End Sub

            ''' <summary>
            ''' The order matters. The first step loads both Integer fields so the write-back at the
            ''' end does not overwrite the other Integer variable with a stale field value. The
            ''' middle step stores the new value. The last step pushes both fields back.
            ''' </summary>
            Public Sub ValueType___Expr1Set(ByVal value As String)
                Me.GetValueTypeValues()
                Me.__Expr1Set(value)
                Me.SetValueTypeValues()
            End Sub

            Friend Function __Expr3GetTree() As Expression
                ' This is the tree form of expression 3, reading environnementPython312. It stays
                ' in step with __Expr3Get.
                Dim expressionTree As Expression(Of Func(Of String)) = Function() environnementPython312
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr3Get() As String
                ' This reads slot 8 plus offset.
                Return environnementPython312
            End Function

            Public Function ValueType___Expr3Get() As String
                Me.GetValueTypeValues()
                Return Me.__Expr3Get()
            End Function

            <DebuggerHidden()>
            Public Sub __Expr3Set(ByVal value As String)
                ' The setter writes slot 8 plus offset directly. The surrounding ValueType wrapper
                ' adds the Integer load and write-back.
                environnementPython312 = value
            End Sub

            Public Sub ValueType___Expr3Set(ByVal value As String)
                ' This has the same three steps as the setter for expression 1, in the same order.
                Me.GetValueTypeValues()
                Me.__Expr3Set(value)
                Me.SetValueTypeValues()
            End Sub

            Friend Function __Expr5GetTree() As Expression
                ' This is the tree form of expression 5, reading librairiePython312.
                Dim expressionTree As Expression(Of Func(Of String)) = Function() librairiePython312
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr5Get() As String
                Return librairiePython312
            End Function

            Public Function ValueType___Expr5Get() As String
                Me.GetValueTypeValues()
                Return Me.__Expr5Get()
            End Function

            <DebuggerHidden()>
            Public Sub __Expr5Set(ByVal value As String)
                ' This writes slot 7 plus offset.
                librairiePython312 = value
            End Sub

            Public Sub ValueType___Expr5Set(ByVal value As String)
                ' Loading first keeps the later write-back from replacing the Integer variables
                ' with empty field values.
                Me.GetValueTypeValues()
                Me.__Expr5Set(value)
                Me.SetValueTypeValues()
            End Sub

            Friend Function __Expr6GetTree() As Expression
                ' This is the tree form of expression 6, reading cheminScriptPython.
                Dim expressionTree As Expression(Of Func(Of String)) = Function() cheminScriptPython
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr6Get() As String
                Return cheminScriptPython
            End Function

            Public Function ValueType___Expr6Get() As String
                Me.GetValueTypeValues()
                Return Me.__Expr6Get()
            End Function

            <DebuggerHidden()>
            Public Sub __Expr6Set(ByVal value As String)
                ' This writes slot 5 plus offset.
                cheminScriptPython = value
            End Sub

            Public Sub ValueType___Expr6Set(ByVal value As String)
                Me.GetValueTypeValues()
                Me.__Expr6Set(value)
                Me.SetValueTypeValues()
            End Sub

            Friend Function __Expr8GetTree() As Expression
                ' This is the tree form of expression 8, typed String for the reference request.
                Dim expressionTree As Expression(Of Func(Of String)) = Function() listeChemins
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr8Get() As String
                Return listeChemins
            End Function

            Public Function ValueType___Expr8Get() As String
                Me.GetValueTypeValues()
                Return Me.__Expr8Get()
            End Function

            <DebuggerHidden()>
            Public Sub __Expr8Set(ByVal value As String)
                ' This writes slot 4 plus offset.
                listeChemins = value
            End Sub

            Public Sub ValueType___Expr8Set(ByVal value As String)
                Me.GetValueTypeValues()
                Me.__Expr8Set(value)
                Me.SetValueTypeValues()
            End Sub

            ''' <summary>
            ''' The two Integer variables are copied into fields before an expression runs, so the
            ''' expression bodies read plain fields rather than going through the location list.
            ''' Index 0 holds nombreEnregistrements and index 9 holds numeroEnregistrement.
            ''' </summary>
            Protected Overrides Sub GetValueTypeValues()
                ' The value goes through CType from Object to Integer. A location holding Nothing
                ' becomes 0 under VB conversion rules, while a non-numeric value throws.
                Me.nombreEnregistrements = CType(MyBase.GetVariableValue(0 + Me.locationsOffset), Integer)
                ' Slot 9 is the last of the ten. With an offset of 4, this reads position 13.
                Me.numeroEnregistrement = CType(MyBase.GetVariableValue(9 + Me.locationsOffset), Integer)
                ' The base call runs after both fields are set. TypedDataContext1 and
                ' TypedDataContext0 do not override this method, so the call reaches
                ' CompiledDataContext.
                MyBase.GetValueTypeValues()
            End Sub

            ''' <summary>
            ''' Writes both Integer fields back to their locations. Any path that changes one of
            ''' these fields must end here, or the workflow never sees the new value.
            ''' </summary>
            Protected Overrides Sub SetValueTypeValues()
                ' Both fields are written back even when only one changed. The ValueType setters
                ' load both fields just before, so the unchanged variable receives the value it
                ' already had.
                MyBase.SetVariableValue(0 + Me.locationsOffset, Me.nombreEnregistrements)
                MyBase.SetVariableValue(9 + Me.locationsOffset, Me.numeroEnregistrement)
                ' The base call runs after this class's two writes.
                MyBase.SetValueTypeValues()
            End Sub

            Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                ' With fewer than 10 references, the index checks below would go out of range. The
                ' method returns False before any of them runs.
                If validateLocationCount AndAlso locationReferences.Count < 10 Then
                    Return False
                End If
                If validateLocationCount Then
                    ' This scope's variables are the last ten references. For example, with 14
                    ' references the offset is 4, so nombreEnregistrements is checked at index 4
                    ' and dataTablePalmares at index 5.
                    offset = locationReferences.Count - 10
                End If
                ' This shared count is what the constructors later subtract from locations.Count.
                ' Validate must therefore have run for this type before an instance is built with
                ' computelocationsOffset True. Until then the count is 0, and the offset would
                ' equal the whole count.
                expectedLocationsCount = 10
                ' Each position must carry exactly this name and type. Renaming, retyping or
                ' reordering a workflow variable makes Validate return False, and
                ' CanExecuteExpression then treats the expression as unknown.
                If locationReferences(offset + 1).Name <> "dataTablePalmares" OrElse locationReferences(offset + 1).Type IsNot GetType(DataTable) Then
                    Return False
                End If
                If locationReferences(offset + 2).Name <> "tableauPalmares" OrElse locationReferences(offset + 2).Type IsNot GetType(JArray) Then
                    Return False
                End If
                If locationReferences(offset + 3).Name <> "affichageJSON" OrElse locationReferences(offset + 3).Type IsNot GetType(String) Then
                    Return False
                End If
                If locationReferences(offset + 4).Name <> "listeChemins" OrElse locationReferences(offset + 4).Type IsNot GetType(String) Then
                    Return False
                End If
                If locationReferences(offset + 5).Name <> "cheminScriptPython" OrElse locationReferences(offset + 5).Type IsNot GetType(String) Then
                    Return False
                End If
                If locationReferences(offset + 6).Name <> "racineApplicationsLocales" OrElse locationReferences(offset + 6).Type IsNot GetType(String) Then
                    Return False
                End If
                If locationReferences(offset + 7).Name <> "librairiePython312" OrElse locationReferences(offset + 7).Type IsNot GetType(String) Then
                    Return False
                End If
                If locationReferences(offset + 8).Name <> "environnementPython312" OrElse locationReferences(offset + 8).Type IsNot GetType(String) Then
                    Return False
                End If
                ' Slots 0 and 9 are checked after slots 1 to 8. Each failure returns False at
                ' once, so the order only decides which mismatch is found first.
                If locationReferences(offset + 0).Name <> "nombreEnregistrements" OrElse locationReferences(offset + 0).Type IsNot GetType(Integer) Then
                    Return False
                End If
                If locationReferences(offset + 9).Name <> "numeroEnregistrement" OrElse locationReferences(offset + 9).Type IsNot GetType(Integer) Then
                    Return False
                End If
                ' The base is called with False so it checks with the offset already found here
                ' instead of recomputing it from its own smaller count.
                Return Main_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
            End Function
        End Class

        ''' <summary>
        ''' This is the read-only twin of TypedDataContext2. It has the same ten-slot layout but
        ''' exposes getters only, and is used for every expression that only reads.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0"), Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Private Class Main_Expressions_TypedDataContext2_ForReadOnly
            Inherits Main_Expressions_TypedDataContext1_ForReadOnly

            ''' <summary>
            ''' This is the read-only twin's own offset field, separate from the writable chain's
            ''' fields.
            ''' </summary>
            Private locationsOffset As Integer

            ''' <summary>
            ''' Set to 10 by this class's Validate. The writable class's count is a separate field.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer

            ''' <summary>
            ''' This field is loaded by GetValueTypeValues. This class has no write-back, so the
            ''' value stays inside the context.
            ''' </summary>
            Protected nombreEnregistrements As Integer

            Protected numeroEnregistrement As Integer

            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    ' This uses the same subtraction as the writable twin. With 10 locations the
                    ' offset is 0.
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    ' The uncached path uses the same rule, for example 12 Location values give an
                    ' offset of 2.
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                ' Trees built here keep an offset of 0.
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' These are getters only. An expression compiled against this class cannot assign to a
            ''' workflow variable.
            ''' </summary>
            Protected ReadOnly Property dataTablePalmares() As DataTable
                Get
                    ' Slot 1 is read with the same index rule as the writable class. The two
                    ' layouts must stay identical.
                    Return CType(MyBase.GetVariableValue(1 + Me.locationsOffset), DataTable)
                End Get
            End Property

            Protected ReadOnly Property tableauPalmares() As JArray
                Get
                    ' Slot 2 holds tableauPalmares.
                    Return CType(MyBase.GetVariableValue(2 + Me.locationsOffset), JArray)
                End Get
            End Property

            Protected ReadOnly Property affichageJSON() As String
                Get
                    ' Slot 3 holds affichageJSON.
                    Return CType(MyBase.GetVariableValue(3 + Me.locationsOffset), String)
                End Get
            End Property

            Protected ReadOnly Property listeChemins() As String
                Get
                    ' Slot 4 holds listeChemins.
                    Return CType(MyBase.GetVariableValue(4 + Me.locationsOffset), String)
                End Get
            End Property

            Protected ReadOnly Property cheminScriptPython() As String
                Get
                    ' Slot 5 holds cheminScriptPython.
                    Return CType(MyBase.GetVariableValue(5 + Me.locationsOffset), String)
                End Get
            End Property

            Protected ReadOnly Property racineApplicationsLocales() As String
                Get
                    ' Slot 6 holds racineApplicationsLocales.
                    Return CType(MyBase.GetVariableValue(6 + Me.locationsOffset), String)
                End Get
            End Property

            Protected ReadOnly Property librairiePython312() As String
                Get
                    ' Slot 7 holds librairiePython312.
                    Return CType(MyBase.GetVariableValue(7 + Me.locationsOffset), String)
                End Get
            End Property

            Protected ReadOnly Property environnementPython312() As String
                Get
                    ' Slot 8 holds environnementPython312.
                    Return CType(MyBase.GetVariableValue(8 + Me.locationsOffset), String)
                End Get
            End Property

            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                ' InvokeExpression calls this helper for ids 0, 2, 4, 7, 9, 10, 11 and 35.
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            ''' <summary>
            ''' This stores the offset here and then forwards it down the read-only chain.
            ''' </summary>
            Public Shadows Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub

            Friend Function __Expr0GetTree() As Expression
                ' This gives the current user's local application data folder. The result is
                ' stored in racineApplicationsLocales and is the root of every Python path below.
                Dim expressionTree As Expression(Of Func(Of String)) = Function() Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
                ' The rewritten tree is what GetExpressionTreeForExpression returns for id 0.
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr0Get() As String
                ' LocalApplicationData is a per-user folder, so the root, and every path built
                ' from it, depends on the account that runs the workflow.
                Return Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
            End Function

            Public Function ValueType___Expr0Get() As String
                ' Expression 0 reads no workflow variable, yet the Integer fields are loaded
                ' first, as in the other wrappers of this class.
                Me.GetValueTypeValues()
                Return Me.__Expr0Get()
            End Function

            Friend Function __Expr2GetTree() As Expression
                ' This is the tree form of expression 2, with the same suffix as __Expr2Get.
                Dim expressionTree As Expression(Of Func(Of String)) = Function() racineApplicationsLocales + "\Programs\Python\Python312\"
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr2Get() As String
                ' The trailing backslash makes this a directory path. For a root R the result is
                ' R\Programs\Python\Python312\.
                Return racineApplicationsLocales + "\Programs\Python\Python312\"
            End Function

            Public Function ValueType___Expr2Get() As String
                Me.GetValueTypeValues()
                ' This wrapper loads the Integer fields first, then builds the directory string.
                Return Me.__Expr2Get()
            End Function

            Friend Function __Expr4GetTree() As Expression
                ' This is the tree form of expression 4, with the same DLL suffix.
                Dim expressionTree As Expression(Of Func(Of String)) = Function() racineApplicationsLocales + "\Programs\Python\Python312\python312.dll"
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr4Get() As String
                ' This is the full path of the Python DLL under the same root, for example
                ' R\Programs\Python\Python312\python312.dll.
                Return racineApplicationsLocales + "\Programs\Python\Python312\python312.dll"
            End Function

            Public Function ValueType___Expr4Get() As String
                Me.GetValueTypeValues()
                ' This wrapper loads the Integer fields first, then builds the DLL path.
                Return Me.__Expr4Get()
            End Function

            Friend Function __Expr7GetTree() As Expression
                ' This is the tree form of the summary message. Any change to the text here also
                ' has to be made in __Expr7Get and in the matching CanExecuteExpression test.
                Dim expressionTree As Expression(Of Func(Of String)) = Function() "Chemin vers les applications locales : " & racineApplicationsLocales & vbCrLf & vbCrLf & "Répertoire environnement Python : " & environnementPython312 & vbCrLf & vbCrLf & "Chemin DLL Python : " & librairiePython312 & vbCrLf & vbCrLf & "Chemin de l'application Python : " & cheminScriptPython
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr7Get() As String
                ' Each vbCrLf pair leaves a blank line between the four labelled paths in the
                ' message.
                Return "Chemin vers les applications locales : " & racineApplicationsLocales & vbCrLf & vbCrLf & "Répertoire environnement Python : " & environnementPython312 & vbCrLf & vbCrLf & "Chemin DLL Python : " & librairiePython312 & vbCrLf & vbCrLf & "Chemin de l'application Python : " & cheminScriptPython
            End Function

            Public Function ValueType___Expr7Get() As String
                Me.GetValueTypeValues()
                ' This wrapper loads the Integer fields first, then builds the message.
                Return Me.__Expr7Get()
            End Function

            Friend Function __Expr9GetTree() As Expression
                ' The tree is typed Func(Of Object), matching the Object result of __Expr9Get.
                Dim expressionTree As Expression(Of Func(Of Object)) = Function() listeChemins
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr9Get() As Object
                ' This returns Object because the consumer of this expression takes Object. The
                ' String variable is returned unchanged.
                Return listeChemins
            End Function

            Public Function ValueType___Expr9Get() As Object
                Me.GetValueTypeValues()
                ' The String is returned as Object after the field load.
                Return Me.__Expr9Get()
            End Function

            Friend Function __Expr10GetTree() As Expression
                ' This is the tree form of expression 10, reading librairiePython312.
                Dim expressionTree As Expression(Of Func(Of String)) = Function() librairiePython312
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr10Get() As String
                ' This reads slot 7 plus offset.
                Return librairiePython312
            End Function

            Public Function ValueType___Expr10Get() As String
                Me.GetValueTypeValues()
                Return Me.__Expr10Get()
            End Function

            Friend Function __Expr11GetTree() As Expression
                ' This is the tree form of expression 11.
                Dim expressionTree As Expression(Of Func(Of String)) = Function() environnementPython312
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr11Get() As String
                ' This reads slot 8 plus offset.
                Return environnementPython312
            End Function

            Public Function ValueType___Expr11Get() As String
                Me.GetValueTypeValues()
                Return Me.__Expr11Get()
            End Function

            Friend Function __Expr35GetTree() As Expression
                ' This constant tree is typed Object, like __Expr35Get.
                Dim expressionTree As Expression(Of Func(Of Object)) = Function() "Fin du listage"
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr35Get() As Object
                ' This is a constant message, typed Object like the other display expressions.
                Return "Fin du listage"
            End Function

            Public Function ValueType___Expr35Get() As Object
                ' This loads the fields even though the message uses none of them.
                Me.GetValueTypeValues()
                Return Me.__Expr35Get()
            End Function

            ''' <summary>
            ''' The read-only context only loads the Integer fields. It has no write-back, so
            ''' nothing evaluated through it can change a workflow variable.
            ''' </summary>
            Protected Overrides Sub GetValueTypeValues()
                ' This is the same conversion as in the writable twin: a Nothing value in slot 0
                ' becomes 0.
                Me.nombreEnregistrements = CType(MyBase.GetVariableValue(0 + Me.locationsOffset), Integer)
                Me.numeroEnregistrement = CType(MyBase.GetVariableValue(9 + Me.locationsOffset), Integer)
                ' The base call follows the two field loads.
                MyBase.GetValueTypeValues()
            End Sub

            Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                ' Fewer than 10 references fail before any index is read.
                If validateLocationCount AndAlso locationReferences.Count < 10 Then
                    Return False
                End If
                If validateLocationCount Then
                    ' For example, with 12 references the offset is 2, so slot 1 is checked at
                    ' position 3.
                    offset = locationReferences.Count - 10
                End If
                ' This count is what the constructors subtract, so it has to be 10 before an
                ' instance is built with True.
                expectedLocationsCount = 10
                If locationReferences(offset + 1).Name <> "dataTablePalmares" OrElse locationReferences(offset + 1).Type IsNot GetType(DataTable) Then
                    Return False
                End If
                If locationReferences(offset + 2).Name <> "tableauPalmares" OrElse locationReferences(offset + 2).Type IsNot GetType(JArray) Then
                    Return False
                End If
                If locationReferences(offset + 3).Name <> "affichageJSON" OrElse locationReferences(offset + 3).Type IsNot GetType(String) Then
                    Return False
                End If
                If locationReferences(offset + 4).Name <> "listeChemins" OrElse locationReferences(offset + 4).Type IsNot GetType(String) Then
                    Return False
                End If
                If locationReferences(offset + 5).Name <> "cheminScriptPython" OrElse locationReferences(offset + 5).Type IsNot GetType(String) Then
                    Return False
                End If
                If locationReferences(offset + 6).Name <> "racineApplicationsLocales" OrElse locationReferences(offset + 6).Type IsNot GetType(String) Then
                    Return False
                End If
                If locationReferences(offset + 7).Name <> "librairiePython312" OrElse locationReferences(offset + 7).Type IsNot GetType(String) Then
                    Return False
                End If
                If locationReferences(offset + 8).Name <> "environnementPython312" OrElse locationReferences(offset + 8).Type IsNot GetType(String) Then
                    Return False
                End If
                If locationReferences(offset + 0).Name <> "nombreEnregistrements" OrElse locationReferences(offset + 0).Type IsNot GetType(Integer) Then
                    Return False
                End If
                If locationReferences(offset + 9).Name <> "numeroEnregistrement" OrElse locationReferences(offset + 9).Type IsNot GetType(Integer) Then
                    Return False
                End If
                ' The offset found here is passed down with count checking turned off.
                Return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
            End Function
        End Class

        ''' <summary>
        ''' This scope adds one slot at index 10 for PythonEngineSessionProperty, giving 11
        ''' locations in all. It is used by the expressions that run the script and load its output.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0"), Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Private Class Main_Expressions_TypedDataContext3
            Inherits Main_Expressions_TypedDataContext2

            ''' <summary>
            ''' This is TypedDataContext3's own offset field. Its one property, at slot 10, indexes
            ''' with it.
            ''' </summary>
            Private locationsOffset As Integer

            ''' <summary>
            ''' Validate sets this to 11.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer

            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    ' With 11 locations the offset is 0. With 13 it is 2, so
                    ' PythonEngineSessionProperty is read at position 12.
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    ' The uncached path uses the same rule for resolved Location values.
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                ' The reference-only constructor leaves the offset at 0 for trees.
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' The value is typed Object, so it is returned and stored without any cast.
            ''' </summary>
            Protected Property PythonEngineSessionProperty() As Object
                Get
                    Return MyBase.GetVariableValue(10 + Me.locationsOffset)
                End Get
                Set(ByVal value As Object)
                    ' The setter stores the Object as given. No conversion happens on the way in
                    ' or out.
                    MyBase.SetVariableValue(10 + Me.locationsOffset, value)
                End Set
            End Property

            ''' <summary>
            ''' InvokeExpression calls this for ids 13, 15, 18 and 20.
            ''' </summary>
            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            Public Shadows Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                ' Forwarding sets TypedDataContext2's field, which the inherited String, JArray
                ' and DataTable properties read. Without it, ids 13, 15 and 18 would index from 0.
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub

            Friend Function __Expr13GetTree() As Expression
                ' This is the tree form of expression 13, reading affichageJSON through the
                ' property inherited from TypedDataContext2.
                Dim expressionTree As Expression(Of Func(Of String)) = Function() affichageJSON
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr13Get() As String
                ' This reads slot 3 plus offset.
                Return affichageJSON
            End Function

            Public Function ValueType___Expr13Get() As String
                Me.GetValueTypeValues()
                Return Me.__Expr13Get()
            End Function

            <DebuggerHidden()>
            Public Sub __Expr13Set(ByVal value As String)
                ' This goes through the inherited setter, which writes slot 3 plus the offset held
                ' by TypedDataContext2.
                affichageJSON = value
            End Sub

            Public Sub ValueType___Expr13Set(ByVal value As String)
                ' The Integer fields are loaded before the assignment and pushed back after it.
                Me.GetValueTypeValues()
                Me.__Expr13Set(value)
                Me.SetValueTypeValues()
            End Sub

            Friend Function __Expr15GetTree() As Expression
                ' This is the tree form of expression 15, typed JArray.
                Dim expressionTree As Expression(Of Func(Of JArray)) = Function() tableauPalmares
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr15Get() As JArray
                ' This reads slot 2 plus offset.
                Return tableauPalmares
            End Function

            Public Function ValueType___Expr15Get() As JArray
                Me.GetValueTypeValues()
                Return Me.__Expr15Get()
            End Function

            <DebuggerHidden()>
            Public Sub __Expr15Set(ByVal value As JArray)
                ' This writes slot 2 plus offset through the inherited setter.
                tableauPalmares = value
            End Sub

            Public Sub ValueType___Expr15Set(ByVal value As JArray)
                Me.GetValueTypeValues()
                Me.__Expr15Set(value)
                ' This is the same load, assign and write-back order as in the other ValueType
                ' setters.
                Me.SetValueTypeValues()
            End Sub

            Friend Function __Expr18GetTree() As Expression
                ' This is the tree form of expression 18, typed DataTable.
                Dim expressionTree As Expression(Of Func(Of DataTable)) = Function() dataTablePalmares
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr18Get() As DataTable
                ' This reads slot 1 plus offset.
                Return dataTablePalmares
            End Function

            Public Function ValueType___Expr18Get() As DataTable
                Me.GetValueTypeValues()
                Return Me.__Expr18Get()
            End Function

            <DebuggerHidden()>
            Public Sub __Expr18Set(ByVal value As DataTable)
                ' This writes slot 1 plus offset.
                dataTablePalmares = value
            End Sub

            Public Sub ValueType___Expr18Set(ByVal value As DataTable)
                Me.GetValueTypeValues()
                Me.__Expr18Set(value)
                ' The write-back pushes both Integer fields after the table is stored.
                Me.SetValueTypeValues()
            End Sub

            Friend Function __Expr20GetTree() As Expression
                ' This tree reads the Integer field, not the location. The field has to be loaded
                ' before the tree's result means anything.
                Dim expressionTree As Expression(Of Func(Of Integer)) = Function() nombreEnregistrements
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr20Get() As Integer
                ' This returns the field value set by the most recent GetValueTypeValues call.
                Return nombreEnregistrements
            End Function

            Public Function ValueType___Expr20Get() As Integer
                Me.GetValueTypeValues()
                Return Me.__Expr20Get()
            End Function

            <DebuggerHidden()>
            Public Sub __Expr20Set(ByVal value As Integer)
                ' This changes only the field. The new value reaches slot 0 plus offset when
                ' SetValueTypeValues runs in the wrapper.
                nombreEnregistrements = value
            End Sub

            Public Sub ValueType___Expr20Set(ByVal value As Integer)
                Me.GetValueTypeValues()
                Me.__Expr20Set(value)
                ' Without this last step, the new record count would stay in the field and the
                ' workflow variable would keep its old value.
                Me.SetValueTypeValues()
            End Sub

            Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                ' Fewer than 11 references fail here.
                If validateLocationCount AndAlso locationReferences.Count < 11 Then
                    Return False
                End If
                If validateLocationCount Then
                    ' For example, with 13 references the offset is 2, so slot 10 is checked at
                    ' position 12.
                    offset = locationReferences.Count - 11
                End If
                ' This count is set before the name check below, so it is stored even when that
                ' check fails.
                expectedLocationsCount = 11
                ' Only the extra slot is checked here. The ten shared variables are checked by the
                ' TypedDataContext2 call below, at the same offset.
                If locationReferences(offset + 10).Name <> "PythonEngineSessionProperty" OrElse locationReferences(offset + 10).Type IsNot GetType(Object) Then
                    Return False
                End If
                ' This call also sets TypedDataContext2's count to 10 when it is reached.
                Return Main_Expressions_TypedDataContext2.Validate(locationReferences, False, offset)
            End Function
        End Class

        <GeneratedCode("UiPath.Workflow", "6.0.0.0"), Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Partial Private Class Main_Expressions_TypedDataContext3_ForReadOnly
            Inherits Main_Expressions_TypedDataContext2_ForReadOnly

            ''' <summary>
            ''' This is the read-only twin of TypedDataContext3. It has the same 11 slots, with
            ''' PythonEngineSessionProperty at index 10.
            ''' </summary>
            Private locationsOffset As Integer

            ''' <summary>
            ''' This read-only twin has its own count, set to 11 by its Validate.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer

            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    ' With 11 locations the offset is 0.
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            Protected ReadOnly Property PythonEngineSessionProperty() As Object
                Get
                    ' This getter returns the Object without a cast. This class has no setter.
                    Return MyBase.GetVariableValue(10 + Me.locationsOffset)
                End Get
            End Property

            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                ' InvokeExpression calls this for ids 12, 14, 16, 17, 19 and 21.
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            Public Shadows Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                ' Forwarding reaches TypedDataContext2_ForReadOnly, whose properties are read by
                ' expressions 12 to 21.
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub

            Friend Function __Expr12GetTree() As Expression
                ' This is the tree form of expression 12. The separator and script name must match
                ' __Expr12Get and the CanExecuteExpression text.
                Dim expressionTree As Expression(Of Func(Of String)) = Function() cheminScriptPython & "/palmares_tdf.py"
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr12Get() As String
                ' The script name is appended to cheminScriptPython with a forward slash.
                Return cheminScriptPython & "/palmares_tdf.py"
            End Function

            Public Function ValueType___Expr12Get() As String
                ' This loads the Integer fields, then returns the script path.
                Me.GetValueTypeValues()
                Return Me.__Expr12Get()
            End Function

            Friend Function __Expr14GetTree() As Expression
                ' This tree is typed Object, like __Expr14Get.
                Dim expressionTree As Expression(Of Func(Of Object)) = Function() "Fichier palmares_tdf.json : " + affichageJSON
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr14Get() As Object
                ' The JSON text returned by the script is prefixed with a label for display. + on
                ' two Strings concatenates them.
                Return "Fichier palmares_tdf.json : " + affichageJSON
            End Function

            Public Function ValueType___Expr14Get() As Object
                Me.GetValueTypeValues()
                ' This loads the fields, then returns the labelled JSON text.
                Return Me.__Expr14Get()
            End Function

            Friend Function __Expr16GetTree() As Expression
                ' This is the tree form of expression 16, reading affichageJSON.
                Dim expressionTree As Expression(Of Func(Of String)) = Function() affichageJSON
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr16Get() As String
                ' This reads slot 3 plus offset.
                Return affichageJSON
            End Function

            Public Function ValueType___Expr16Get() As String
                Me.GetValueTypeValues()
                Return Me.__Expr16Get()
            End Function

            Friend Function __Expr17GetTree() As Expression
                ' This tree repeats the full JsonConvert call, so it has to change together with
                ' __Expr17Get.
                Dim expressionTree As Expression(Of Func(Of DataTable)) = Function() Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(tableauPalmares.ToString())
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr17Get() As DataTable
                ' The JArray is turned back into JSON text and then read as a DataTable, with one
                ' column per object key. If tableauPalmares is Nothing, ToString throws a
                ' NullReferenceException before deserialisation starts. An empty array gives a
                ' table with no rows.
                Return Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(tableauPalmares.ToString())
            End Function

            Public Function ValueType___Expr17Get() As DataTable
                Me.GetValueTypeValues()
                ' This loads the fields, then converts the array.
                Return Me.__Expr17Get()
            End Function

            Friend Function __Expr19GetTree() As Expression
                ' This is the tree form of expression 19, reading the row count.
                Dim expressionTree As Expression(Of Func(Of Integer)) = Function() dataTablePalmares.Rows.Count
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr19Get() As Integer
                ' This value becomes nombreEnregistrements, which bounds the write loop. If
                ' dataTablePalmares is Nothing, this throws a NullReferenceException.
                Return dataTablePalmares.Rows.Count
            End Function

            Public Function ValueType___Expr19Get() As Integer
                Me.GetValueTypeValues()
                ' This loads the fields, then counts rows.
                Return Me.__Expr19Get()
            End Function

            Friend Function __Expr21GetTree() As Expression
                ' This tree reads the Integer field, so the field load has to come first.
                Dim expressionTree As Expression(Of Func(Of Object)) = Function() "Nombre d'enregistrements : " + nombreEnregistrements.ToString
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr21Get() As Object
                ' The Integer is turned into text before the + so both operands are Strings.
                Return "Nombre d'enregistrements : " + nombreEnregistrements.ToString
            End Function

            Public Function ValueType___Expr21Get() As Object
                Me.GetValueTypeValues()
                ' The load supplies the nombreEnregistrements value that the message prints.
                Return Me.__Expr21Get()
            End Function

            Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                ' Fewer than 11 references fail here.
                If validateLocationCount AndAlso locationReferences.Count < 11 Then
                    Return False
                End If
                If validateLocationCount Then
                    ' The offset is computed for the 11-slot layout.
                    offset = locationReferences.Count - 11
                End If
                expectedLocationsCount = 11
                ' This is the same slot check as in the writable twin, so both classes accept the
                ' same scopes.
                If locationReferences(offset + 10).Name <> "PythonEngineSessionProperty" OrElse locationReferences(offset + 10).Type IsNot GetType(Object) Then
                    Return False
                End If
                ' This passes the offset to the ten-variable read-only check.
                Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset)
            End Function
        End Class

        ''' <summary>
        ''' This is a sibling of TypedDataContext3 on the same base. It also uses index 10, but
        ''' there it holds ExcelProcessScopeTag. Which meaning index 10 has depends on the scope
        ''' that is validated.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0"), Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Private Class Main_Expressions_TypedDataContext4
            Inherits Main_Expressions_TypedDataContext2

            ''' <summary>
            ''' This is TypedDataContext4's own offset field. ExcelProcessScopeTag indexes with it.
            ''' </summary>
            Private locationsOffset As Integer

            ''' <summary>
            ''' Validate sets this to 11, the same count as TypedDataContext3 but in a separate
            ''' field.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer

            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    ' With 11 locations the offset is 0. In the shown code, TypedDataContext4 is
                    ' built only as the base of TypedDataContext5, which passes False here.
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' This uses the same slot number as PythonEngineSessionProperty in TypedDataContext3.
            ''' The two never share a context, because each class validates its own name at index
            ''' 10.
            ''' </summary>
            Protected Property ExcelProcessScopeTag() As UiPath.Excel.IExcelProcess
                Get
                    Return CType(MyBase.GetVariableValue(10 + Me.locationsOffset), UiPath.Excel.IExcelProcess)
                End Get
                Set(ByVal value As UiPath.Excel.IExcelProcess)
                    ' The setter writes the process object to slot 10 plus offset.
                    MyBase.SetVariableValue(10 + Me.locationsOffset, value)
                End Set
            End Property

            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                ' This helper has the same body as the others, so it returns the same array for
                ' the same arguments.
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            Public Shadows Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                ' Forwarding reaches TypedDataContext2, which serves the ten shared variables in
                ' the loop scope.
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub

            Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                ' Fewer than 11 references fail here.
                If validateLocationCount AndAlso locationReferences.Count < 11 Then
                    Return False
                End If
                If validateLocationCount Then
                    ' When TypedDataContext5 calls this with count checking off, this line is
                    ' skipped and its offset is kept.
                    offset = locationReferences.Count - 11
                End If
                expectedLocationsCount = 11
                ' The type must be exactly the IExcelProcess interface type. A variable declared
                ' with a class type would fail this test.
                If locationReferences(offset + 10).Name <> "ExcelProcessScopeTag" OrElse locationReferences(offset + 10).Type IsNot GetType(UiPath.Excel.IExcelProcess) Then
                    Return False
                End If
                ' This passes the offset to the ten-variable check.
                Return Main_Expressions_TypedDataContext2.Validate(locationReferences, False, offset)
            End Function
        End Class

        ''' <summary>
        ''' This is the read-only twin of TypedDataContext4, with ExcelProcessScopeTag at index 10.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0"), Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Private Class Main_Expressions_TypedDataContext4_ForReadOnly
            Inherits Main_Expressions_TypedDataContext2_ForReadOnly

            ''' <summary>
            ''' This is the read-only twin's own offset field.
            ''' </summary>
            Private locationsOffset As Integer

            Private Shared expectedLocationsCount As Integer

            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    ' In the shown code, TypedDataContext5_ForReadOnly reaches this constructor
                    ' with False.
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            Protected ReadOnly Property ExcelProcessScopeTag() As UiPath.Excel.IExcelProcess
                Get
                    ' This getter casts to IExcelProcess. A value of another type in slot 10
                    ' throws.
                    Return CType(MyBase.GetVariableValue(10 + Me.locationsOffset), UiPath.Excel.IExcelProcess)
                End Get
            End Property

            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            Public Shadows Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                ' This forwards to TypedDataContext2_ForReadOnly.
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub

            Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                ' Fewer than 11 references fail here.
                If validateLocationCount AndAlso locationReferences.Count < 11 Then
                    Return False
                End If
                If validateLocationCount Then
                    offset = locationReferences.Count - 11
                End If
                expectedLocationsCount = 11
                ' This is the same name and type check as in the writable twin.
                If locationReferences(offset + 10).Name <> "ExcelProcessScopeTag" OrElse locationReferences(offset + 10).Type IsNot GetType(UiPath.Excel.IExcelProcess) Then
                    Return False
                End If
                ' The ten shared variables are checked next, at the same offset.
                Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset)
            End Function
        End Class

        ''' <summary>
        ''' This is the innermost scope of the write loop: ten workflow variables, then
        ''' ExcelProcessScopeTag at index 10 and ExcelWorkbookScope at index 11, for 12 locations in
        ''' all.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0"), Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Private Class Main_Expressions_TypedDataContext5
            Inherits Main_Expressions_TypedDataContext4

            ''' <summary>
            ''' This is TypedDataContext5's own offset field. ExcelWorkbookScope indexes with it.
            ''' </summary>
            Private locationsOffset As Integer

            ''' <summary>
            ''' Validate sets this to 12.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer

            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    ' With 12 locations the offset is 0. With 15 it is 3, so ExcelWorkbookScope is
                    ' read at position 14.
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    ' The uncached path uses the same rule for Location values.
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                ' Trees keep an offset of 0.
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Index 11 sits above the 11 slots of TypedDataContext4, so the offset computed here
            ''' must also serve that base.
            ''' </summary>
            Protected Property ExcelWorkbookScope() As UiPath.Excel.WorkbookApplication
                Get
                    Return CType(MyBase.GetVariableValue(11 + Me.locationsOffset), UiPath.Excel.WorkbookApplication)
                End Get
                Set(ByVal value As UiPath.Excel.WorkbookApplication)
                    ' The setter writes the workbook object to slot 11 plus offset.
                    MyBase.SetVariableValue(11 + Me.locationsOffset, value)
                End Set
            End Property

            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                ' InvokeExpression calls this for ids 23 and 33.
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            Public Shadows Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                ' Forwarding reaches TypedDataContext4, then TypedDataContext2 and below, so every
                ' layer of the 12-slot layout uses the same offset.
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub

            Friend Function __Expr23GetTree() As Expression
                ' This is the tree form of expression 23, reading the Integer field.
                Dim expressionTree As Expression(Of Func(Of Integer)) = Function() numeroEnregistrement
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr23Get() As Integer
                ' This is the loop counter exposed as an assignment target. The runtime writes the
                ' start value, expression 22, through it.
                Return numeroEnregistrement
            End Function

            Public Function ValueType___Expr23Get() As Integer
                ' This loads the fields, so the returned index is the current value in slot 9 plus
                ' offset.
                Me.GetValueTypeValues()
                Return Me.__Expr23Get()
            End Function

            <DebuggerHidden()>
            Public Sub __Expr23Set(ByVal value As Integer)
                ' This changes only the field. The wrapper's final step stores it.
                numeroEnregistrement = value
            End Sub

            Public Sub ValueType___Expr23Set(ByVal value As Integer)
                Me.GetValueTypeValues()
                ' Between the load and the write-back, only numeroEnregistrement changes.
                Me.__Expr23Set(value)
                Me.SetValueTypeValues()
            End Sub

            Friend Function __Expr33GetTree() As Expression
                ' This is the same tree as expression 23, for the second target id.
                Dim expressionTree As Expression(Of Func(Of Integer)) = Function() numeroEnregistrement
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr33Get() As Integer
                ' This is the target for the increment, expression 32. Its setter path ends in
                ' SetValueTypeValues, so the new index reaches the workflow variable before the
                ' loop test runs again.
                Return numeroEnregistrement
            End Function

            Public Function ValueType___Expr33Get() As Integer
                ' The field load comes before the read, as in expression 23.
                Me.GetValueTypeValues()
                Return Me.__Expr33Get()
            End Function

            <DebuggerHidden()>
            Public Sub __Expr33Set(ByVal value As Integer)
                ' This changes the field only.
                numeroEnregistrement = value
            End Sub

            Public Sub ValueType___Expr33Set(ByVal value As Integer)
                Me.GetValueTypeValues()
                ' This pushes both fields back after the field is set.
                Me.__Expr33Set(value)
                Me.SetValueTypeValues()
            End Sub

            Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                ' Below 12 references this scope cannot hold its variables, so the expression is
                ' reported as unknown.
                If validateLocationCount AndAlso locationReferences.Count < 12 Then
                    ' This returns before any index is read.
                    Return False
                End If
                If validateLocationCount Then
                    ' For example, with 14 references the offset is 2.
                    offset = locationReferences.Count - 12
                End If
                ' This count is stored before the name check, so it is set even when that check
                ' fails.
                expectedLocationsCount = 12
                ' The name and type of the workbook slot are checked first. The rest is delegated
                ' to TypedDataContext4 with the same offset.
                If locationReferences(offset + 11).Name <> "ExcelWorkbookScope" OrElse locationReferences(offset + 11).Type IsNot GetType(UiPath.Excel.WorkbookApplication) Then
                    Return False
                End If
                ' This chain also stores 11 in TypedDataContext4's count and 10 in
                ' TypedDataContext2's count. The cached and uncached constructors of those levels
                ' rely on those counts only when built directly.
                Return Main_Expressions_TypedDataContext4.Validate(locationReferences, False, offset)
            End Function
        End Class

        ''' <summary>
        ''' This is the read-only twin of TypedDataContext5. It evaluates the loop start, the loop
        ''' test, the increment, and the cell addresses and values written on each pass.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0"), Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Private Class Main_Expressions_TypedDataContext5_ForReadOnly
            Inherits Main_Expressions_TypedDataContext4_ForReadOnly

            ''' <summary>
            ''' This is the read-only twin's own offset field.
            ''' </summary>
            Private locationsOffset As Integer

            ''' <summary>
            ''' Validate sets this to 12.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer

            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    ' With 12 locations the offset is 0.
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            Protected ReadOnly Property ExcelWorkbookScope() As UiPath.Excel.WorkbookApplication
                Get
                    ' This getter casts slot 11 plus offset to WorkbookApplication. This class has
                    ' no setter.
                    Return CType(MyBase.GetVariableValue(11 + Me.locationsOffset), UiPath.Excel.WorkbookApplication)
                End Get
            End Property

            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            Public Shadows Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                ' This forwards to TypedDataContext4_ForReadOnly and on down the read-only chain.
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub

            Friend Function __Expr22GetTree() As Expression
                ' This tree is a constant, so the offset plays no part in it.
                Dim expressionTree As Expression(Of Func(Of Integer)) = Function() 0
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr22Get() As Integer
                ' The loop counter starts at 0 because DataTable rows are indexed from 0.
                Return 0
            End Function

            Public Function ValueType___Expr22Get() As Integer
                ' The fields are loaded even though the constant reads neither of them.
                Me.GetValueTypeValues()
                Return Me.__Expr22Get()
            End Function

            Friend Function __Expr24GetTree() As Expression
                ' This is the tree form of expression 24, with the same plus-2 row rule.
                Dim expressionTree As Expression(Of Func(Of String)) = Function() "A" & (numeroEnregistrement + 2).ToString
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr24Get() As String
                ' Data rows start at spreadsheet row 2, which leaves row 1 free. Record index 0
                ' goes to A2, and record index 5 goes to A7.
                Return "A" & (numeroEnregistrement + 2).ToString
            End Function

            Public Function ValueType___Expr24Get() As String
                ' The load supplies the numeroEnregistrement value used in the address.
                Me.GetValueTypeValues()
                Return Me.__Expr24Get()
            End Function

            Friend Function __Expr25GetTree() As Expression
                ' This tree indexes the row with the Integer field, so the field has to be loaded
                ' first.
                Dim expressionTree As Expression(Of Func(Of String)) = Function() dataTablePalmares.Rows(numeroEnregistrement).Item("annee").ToString
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr25Get() As String
                ' The column names must match the keys of the JSON objects exactly. A missing
                ' column makes DataRow.Item throw an ArgumentException. The row index stays in
                ' range only as long as nombreEnregistrements still equals the row count taken by
                ' expression 19.
                Return dataTablePalmares.Rows(numeroEnregistrement).Item("annee").ToString
            End Function

            Public Function ValueType___Expr25Get() As String
                Me.GetValueTypeValues()
                ' This loads the fields, then reads the year cell of the current row.
                Return Me.__Expr25Get()
            End Function

            Friend Function __Expr26GetTree() As Expression
                ' This tree builds the B column address.
                Dim expressionTree As Expression(Of Func(Of String)) = Function() "B" & (numeroEnregistrement + 2).ToString
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr26Get() As String
                ' The column letter changes while the row rule stays the same: record index 0 goes
                ' to B2.
                Return "B" & (numeroEnregistrement + 2).ToString
            End Function

            Public Function ValueType___Expr26Get() As String
                Me.GetValueTypeValues()
                Return Me.__Expr26Get()
            End Function

            Friend Function __Expr27GetTree() As Expression
                ' This tree reads the vainqueur column.
                Dim expressionTree As Expression(Of Func(Of String)) = Function() dataTablePalmares.Rows(numeroEnregistrement).Item("vainqueur").ToString
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr27Get() As String
                ' The winner goes into column B of the same row as the year, using the same row
                ' index.
                Return dataTablePalmares.Rows(numeroEnregistrement).Item("vainqueur").ToString
            End Function

            Public Function ValueType___Expr27Get() As String
                Me.GetValueTypeValues()
                Return Me.__Expr27Get()
            End Function

            Friend Function __Expr28GetTree() As Expression
                ' This tree builds the C column address.
                Dim expressionTree As Expression(Of Func(Of String)) = Function() "C" & (numeroEnregistrement + 2).ToString
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr28Get() As String
                ' Record index 0 goes to C2.
                Return "C" & (numeroEnregistrement + 2).ToString
            End Function

            Public Function ValueType___Expr28Get() As String
                Me.GetValueTypeValues()
                Return Me.__Expr28Get()
            End Function

            Friend Function __Expr29GetTree() As Expression
                ' This tree reads the deuxieme column.
                Dim expressionTree As Expression(Of Func(Of String)) = Function() dataTablePalmares.Rows(numeroEnregistrement).Item("deuxieme").ToString
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr29Get() As String
                ' The second-placed rider goes into column C.
                Return dataTablePalmares.Rows(numeroEnregistrement).Item("deuxieme").ToString
            End Function

            Public Function ValueType___Expr29Get() As String
                Me.GetValueTypeValues()
                Return Me.__Expr29Get()
            End Function

            Friend Function __Expr30GetTree() As Expression
                ' This tree builds the D column address.
                Dim expressionTree As Expression(Of Func(Of String)) = Function() "D" & (numeroEnregistrement + 2).ToString
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr30Get() As String
                ' Record index 0 goes to D2.
                Return "D" & (numeroEnregistrement + 2).ToString
            End Function

            Public Function ValueType___Expr30Get() As String
                Me.GetValueTypeValues()
                Return Me.__Expr30Get()
            End Function

            Friend Function __Expr31GetTree() As Expression
                ' This tree reads the troisieme column.
                Dim expressionTree As Expression(Of Func(Of String)) = Function() dataTablePalmares.Rows(numeroEnregistrement).Item("troisieme").ToString
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr31Get() As String
                ' The third-placed rider goes into column D.
                Return dataTablePalmares.Rows(numeroEnregistrement).Item("troisieme").ToString
            End Function

            Public Function ValueType___Expr31Get() As String
                Me.GetValueTypeValues()
                Return Me.__Expr31Get()
            End Function

            Friend Function __Expr32GetTree() As Expression
                ' This tree adds 1 to the Integer field. Integer overflow would throw only near
                ' Integer.MaxValue.
                Dim expressionTree As Expression(Of Func(Of Integer)) = Function() numeroEnregistrement + 1
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr32Get() As Integer
                ' This step value is assigned back to numeroEnregistrement through expression 33.
                ' Without it the loop test never turns False.
                Return numeroEnregistrement + 1
            End Function

            Public Function ValueType___Expr32Get() As Integer
                ' This loads the current index before adding 1. For example, a stored 4 gives 5.
                Me.GetValueTypeValues()
                Return Me.__Expr32Get()
            End Function

            Friend Function __Expr34GetTree() As Expression
                ' This tree form must match __Expr34Get. Both read the Integer fields, so
                ' GetValueTypeValues has to run first.
                Dim expressionTree As Expression(Of Func(Of Boolean)) = Function() numeroEnregistrement < nombreEnregistrements
                ' This is the rewritten tree returned for id 34.
                Return MyBase.RewriteExpressionTree(expressionTree)
            End Function

            <DebuggerHidden()>
            Public Function __Expr34Get() As Boolean
                ' This is the loop test. With 0 rows it is False at once, so no cell is written.
                ' With 3 rows, numeroEnregistrement takes the values 0, 1 and 2, and the loop
                ' stops when it reaches 3.
                Return numeroEnregistrement < nombreEnregistrements
            End Function

            Public Function ValueType___Expr34Get() As Boolean
                ' The load refreshes both operands of the comparison from slots 9 and 0 plus
                ' offset.
                Me.GetValueTypeValues()
                Return Me.__Expr34Get()
            End Function

            Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                ' Fewer than 12 references fail here.
                If validateLocationCount AndAlso locationReferences.Count < 12 Then
                    Return False
                End If
                If validateLocationCount Then
                    ' For example, with 12 references the offset is 0.
                    offset = locationReferences.Count - 12
                End If
                expectedLocationsCount = 12
                ' The read-only chain checks the same name and type as the writable one, so both
                ' classes accept exactly the same scopes.
                If locationReferences(offset + 11).Name <> "ExcelWorkbookScope" OrElse locationReferences(offset + 11).Type IsNot GetType(UiPath.Excel.WorkbookApplication) Then
                    Return False
                End If
                ' The offset is passed to the 11-slot read-only check, which then checks the ten
                ' shared variables.
                Return Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locationReferences, False, offset)
            End Function
        End Class
    End Class
End Namespace
