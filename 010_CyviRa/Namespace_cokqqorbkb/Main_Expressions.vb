#Region "Imports"

Imports System
Imports System.Activities
Imports System.Activities.XamlIntegration
Imports System.Linq.Expressions

Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.CompilerServices
Imports System.Collections.Generic
Imports System.Data
Imports Newtonsoft.Json.Linq

#End Region


Namespace Namespace_cokqqorbkb
''' <summary>
''' Evaluates the 35 expressions of CyviRa's Main, ids 0 to 34. CanExecuteExpression maps a text to an
''' id; the other members evaluate that id, locate it, or describe it as a tree. The main sequence's
''' eleven variables are seen everywhere; the Python scope adds its session argument, the Excel process
''' scope its process and, inside it, the workbook scope its workbook, where the rows are written.
''' </summary>
Public Class Main_Expressions
    Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    ''' <summary>
    ''' Root activity of the workflow these expressions belong to. The constructor guarantees it is
    ''' set. Every cache lookup and every GetLocation call in the context-aware InvokeExpression
    ''' passes it along, so cached data contexts and locations stay tied to this one workflow.
    ''' </summary>
    Private rootActivity As Activity
    
    ''' <summary>
    ''' Handle returned by the data-context helper for the root activity. It starts as Nothing and
    ''' is filled on the first context-aware InvokeExpression call. After that it is reused by every
    ''' later call on this instance, so the lookup runs once per Main_Expressions object.
    ''' </summary>
    Private dataContextActivities As Object
    
    ''' <summary>
    ''' Passed unchanged to both helpers that resolve data-context activities and caches. Nothing in
    ''' this class assigns it again, so every lookup made here uses True.
    ''' </summary>
    Private forImplementation As Boolean = true
    
    ''' <summary>
    ''' Takes the workflow root that all later cache lookups are keyed on. One instance serves every
    ''' expression id from 0 to 34.
    ''' </summary>
    Public Sub New(ByVal rootActivity As Activity)
        ' Failing here, with the parameter name, stops a missing root from turning into a
        ' NullReferenceException later, deep inside the first evaluation.
        If (rootActivity Is Nothing) Then
            Throw New ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub
    
    ''' <summary>
    ''' Reports the language of the expression texts that CanExecuteExpression compares against.
    ''' Those texts are Visual Basic source, for example the &amp; and + concatenations and the
    ''' DeserializeObject(Of DataTable) call.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        ' The answer is fixed and does not depend on any expression id.
        Return "VB"
    End Function
    
    ''' <summary>
    ''' Evaluates an expression during a run, using the id that CanExecuteExpression handed out.
    ''' Each branch picks the data-context class whose slot layout fits the scope of that expression
    ''' and fetches the per-activity cache array. It creates that class's instance at its fixed
    ''' index if none is there yet. It then returns either a plain value or a location object built
    ''' from a getter and setter pair; the location form is used for reference expressions, which an
    ''' activity writes into. Ids outside 0 to 34 fall through to Nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext) As Object Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' The helper runs only on the first pass. Its inputs, rootActivity and forImplementation,
        ' never change for this instance, so one result serves every later call.
        If dataContextActivities Is Nothing Then
             dataContextActivities  = Main_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(rootActivity, forImplementation)
        End If
        ' Id 0, the local application data folder. It reads no workflow variable, yet it still
        ' uses the read-only main-sequence context at index 0, which it shares with every other
        ' read-only main-sequence expression.
        If (expressionId = 0) Then
            ' The last argument, 6, is the length of the array kept for each activity context.
            ' Each data-context class always uses the same index in it: 0 read-only main, 1
            ' writable main, 2 read-only Python scope, 4 read-only workbook scope, 5 writable
            ' workbook scope.
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            ' The first evaluation in this activity context creates the instance, and later
            ' evaluations reuse it. Because of this reuse, every getter refreshes the Integer
            ' copies before it reads them.
            If dataContexts(0) Is Nothing Then
                ' The third argument, True, asks the constructor to compute the slot offset from
                ' the number of locations. That computation depends on the static count that
                ' Validate stored while CanExecuteExpression matched the text, so Validate must
                ' have run first.
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            ' The folder path comes back boxed as Object. No location is built, because the
            ' expression is only read.
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr0Get()
        End If
        ' Id 1: racineApplicationsLocales as a writable reference. The activity that fills this
        ' variable writes through the returned location into slot 7 after the offset.
        If (expressionId = 1) Then
            ' Writable contexts live at index 1, separate from the read-only instance at index 0,
            ' so one scope can hold both kinds at the same time.
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            ' Created once per activity context. Ids 3, 5, 6, 8, 13, 15, 18 and 20 reuse this same
            ' instance.
            If dataContexts(1) Is Nothing Then
                dataContexts(1) = new Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(1), Main_Expressions_TypedDataContext2)
            ' GetLocation(Of String) wraps the getter and setter delegates. The id, the root
            ' activity and the activity context are passed with them into the base class. A write
            ' goes through ValueType___Expr1Set, which also writes the two Integer variables back.
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr1Get, AddressOf dataContext.ValueType___Expr1Set, expressionId, rootActivity, activityContext)
        End If
        ' Id 2: the Python folder, built by value from racineApplicationsLocales in the read-only
        ' context.
        If (expressionId = 2) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            ' The result keeps a trailing backslash. For a root R it is
            ' R\Programs\Python\Python312\.
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr2Get()
        End If
        ' Id 3: environnementPython312 as a writable String location. Its delegates read and write
        ' slot 9 after the offset.
        If (expressionId = 3) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(1) Is Nothing Then
                dataContexts(1) = new Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(1), Main_Expressions_TypedDataContext2)
            ' Same pattern as id 1, with the getter and setter pair of slot 9. The cached instance
            ' at index 1 is reused, not rebuilt.
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr3Get, AddressOf dataContext.ValueType___Expr3Set, expressionId, rootActivity, activityContext)
        End If
        ' Id 4: the full path of python312.dll under the same folder as id 2, read-only.
        If (expressionId = 4) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            ' For a root R the result is R\Programs\Python\Python312\python312.dll, with no
            ' trailing separator.
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr4Get()
        End If
        ' Id 5: librairiePython312 as a writable location in slot 8. The value form of the same
        ' text is id 10.
        If (expressionId = 5) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(1) Is Nothing Then
                dataContexts(1) = new Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(1), Main_Expressions_TypedDataContext2)
            ' The setter refreshes both Integer fields, assigns slot 8, then writes the Integers
            ' back with the values just read, so they come out unchanged.
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr5Get, AddressOf dataContext.ValueType___Expr5Set, expressionId, rootActivity, activityContext)
        End If
        ' Id 6: cheminScriptPython as a writable location in slot 6. Id 12 later builds the script
        ' path from this variable.
        If (expressionId = 6) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(1) Is Nothing Then
                dataContexts(1) = new Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(1), Main_Expressions_TypedDataContext2)
            ' The String location returned here is the only way the caller changes slot 6. The
            ' data context itself keeps no copy of the string.
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr6Get, AddressOf dataContext.ValueType___Expr6Set, expressionId, rootActivity, activityContext)
        End If
        ' Id 7: one multi-line summary of the four path variables, read through the read-only
        ' context.
        If (expressionId = 7) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            ' Each label and its value are followed by two CR LF pairs, so the four entries come
            ' out separated by blank lines.
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr7Get()
        End If
        ' Id 8: listeChemins as a writable String location in slot 5. Id 9 has the same text but
        ' is a value request typed Object.
        If (expressionId = 8) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(1) Is Nothing Then
                dataContexts(1) = new Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(1), Main_Expressions_TypedDataContext2)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr8Get, AddressOf dataContext.ValueType___Expr8Set, expressionId, rootActivity, activityContext)
        End If
        ' Id 9: listeChemins read by value and boxed as Object. CanExecuteExpression reaches it
        ' only when the caller asks for type Object.
        If (expressionId = 9) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr9Get()
        End If
        ' Id 10: librairiePython312 read by value. Its reference twin is id 5.
        If (expressionId = 10) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr10Get()
        End If
        ' Id 11: environnementPython312 read by value. Its reference twin is id 3.
        If (expressionId = 11) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr11Get()
        End If
        ' Id 12 is the only expression evaluated inside the Python scope. Its class adds slot 11
        ' for the session argument, and its instance lives at index 2 of the cache array.
        If (expressionId = 12) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(2) Is Nothing Then
                dataContexts(2) = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            
            ' Joins cheminScriptPython and the script name with a forward slash. For example,
            ' C:\scripts becomes C:\scripts/Liste_vainqueurs_tdf.py.
            Return CType(dataContexts(2), Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr12Get()
        End If
        ' Id 13: affichageJSON as a writable String location in slot 4. Id 16 reads the same
        ' variable by value.
        If (expressionId = 13) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(1) Is Nothing Then
                dataContexts(1) = new Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(1), Main_Expressions_TypedDataContext2)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr13Get, AddressOf dataContext.ValueType___Expr13Set, expressionId, rootActivity, activityContext)
        End If
        ' Id 14: the JSON display message, returned as Object from the read-only context.
        If (expressionId = 14) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            ' The label comes directly before the content of affichageJSON, with no separator
            ' added.
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr14Get()
        End If
        ' Id 15: tableauPalmares as a writable location in slot 3. The location is typed JArray,
        ' so the delegate pair stores and returns the array object itself.
        If (expressionId = 15) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(1) Is Nothing Then
                dataContexts(1) = new Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(1), Main_Expressions_TypedDataContext2)
            ' GetLocation(Of JArray) must match the type CanExecuteExpression checked. A request
            ' typed any other way never reaches this branch.
            Return dataContext.GetLocation(Of Global.Newtonsoft.Json.Linq.JArray)(AddressOf dataContext.ValueType___Expr15Get, AddressOf dataContext.ValueType___Expr15Set, expressionId, rootActivity, activityContext)
        End If
        ' Id 16: affichageJSON read by value as String, the value twin of id 13.
        If (expressionId = 16) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr16Get()
        End If
        ' Id 17: tableauPalmares turned into a DataTable, read-only.
        If (expressionId = 17) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            ' The conversion calls ToString on tableauPalmares. Slot 3 must therefore already hold
            ' an array when this runs; Nothing there raises a NullReferenceException.
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr17Get()
        End If
        ' Id 18: dataTablePalmares as a writable DataTable location in slot 1. This is where the
        ' table from id 17 can be stored.
        If (expressionId = 18) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(1) Is Nothing Then
                dataContexts(1) = new Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(1), Main_Expressions_TypedDataContext2)
            ' Typed DataTable, matching the exact type that Validate and CanExecuteExpression
            ' require for slot 1.
            Return dataContext.GetLocation(Of Global.System.Data.DataTable)(AddressOf dataContext.ValueType___Expr18Get, AddressOf dataContext.ValueType___Expr18Set, expressionId, rootActivity, activityContext)
        End If
        ' Id 19: the row count of dataTablePalmares, returned as an Integer value.
        If (expressionId = 19) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            ' dataTablePalmares must be set before this runs. An empty table yields 0.
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr19Get()
        End If
        ' Id 20: nombreEnregistrements as a writable Integer location in slot 0.
        If (expressionId = 20) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(1) Is Nothing Then
                dataContexts(1) = new Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(1), Main_Expressions_TypedDataContext2)
            ' Because the variable is a value type, a write goes through ValueType___Expr20Set.
            ' That method refreshes the fields, changes nombreEnregistrements, then copies both
            ' Integer fields back to slots 0 and 10.
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr20Get, AddressOf dataContext.ValueType___Expr20Set, expressionId, rootActivity, activityContext)
        End If
        ' Id 21: the record-count message, returned as Object through the read-only main context.
        If (expressionId = 21) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            ' For a count of 12 the result is "Nombre d'enregistrements : 12".
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr21Get()
        End If
        ' Id 22: the constant 1, evaluated inside the workbook scope. It uses the read-only
        ' workbook context at index 4 even though it reads no variable.
        If (expressionId = 22) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(4) Is Nothing Then
                dataContexts(4) = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            
            ' The result is always 1, the first record number the workbook loop starts from.
            Return CType(dataContexts(4), Main_Expressions_TypedDataContext5_ForReadOnly).ValueType___Expr22Get()
        End If
        ' Id 23: numeroEnregistrement as a writable Integer location inside the workbook scope. It
        ' uses the writable workbook context at index 5.
        If (expressionId = 23) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext5.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(5) Is Nothing Then
                dataContexts(5) = new Main_Expressions_TypedDataContext5(locations, activityContext, true)
            End If
            
            Dim dataContext = CType(dataContexts(5), Main_Expressions_TypedDataContext5)
            ' The delegates belong to Context5. The field and its write-back come from Context2,
            ' whose private offset the SetLocationsOffset chain set to the same value.
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr23Get, AddressOf dataContext.ValueType___Expr23Set, expressionId, rootActivity, activityContext)
        End If
        ' Id 24: the column A cell address for the current record.
        If (expressionId = 24) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(4) Is Nothing Then
                dataContexts(4) = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            
            ' The row is the record number plus one. Record 1 gives "A2" and record 5 gives "A6".
            Return CType(dataContexts(4), Main_Expressions_TypedDataContext5_ForReadOnly).ValueType___Expr24Get()
        End If
        ' Id 25: the annee column of the current record, as text.
        If (expressionId = 25) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(4) Is Nothing Then
                dataContexts(4) = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            
            ' DataTable rows are zero-based, so the row index is numeroEnregistrement minus 1.
            ' Record 1 reads Rows(0).
            Return CType(dataContexts(4), Main_Expressions_TypedDataContext5_ForReadOnly).ValueType___Expr25Get()
        End If
        ' Id 26: the column B address, with the same plus-one row as id 24. Record 3 gives "B4".
        If (expressionId = 26) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(4) Is Nothing Then
                dataContexts(4) = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            
            ' Column B on the same row as id 24. The letter is the only difference between ids 24,
            ' 26, 28 and 30.
            Return CType(dataContexts(4), Main_Expressions_TypedDataContext5_ForReadOnly).ValueType___Expr26Get()
        End If
        ' Id 27: the vainqueur column of the current record.
        If (expressionId = 27) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(4) Is Nothing Then
                dataContexts(4) = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            
            ' Same row arithmetic as id 25. Record 2 reads Rows(1).Item("vainqueur").
            Return CType(dataContexts(4), Main_Expressions_TypedDataContext5_ForReadOnly).ValueType___Expr27Get()
        End If
        ' Id 28: the column C address for the current record.
        If (expressionId = 28) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(4) Is Nothing Then
                dataContexts(4) = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            
            ' Record 10 gives "C11".
            Return CType(dataContexts(4), Main_Expressions_TypedDataContext5_ForReadOnly).ValueType___Expr28Get()
        End If
        ' Id 29: the deuxieme column of the current record.
        If (expressionId = 29) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(4) Is Nothing Then
                dataContexts(4) = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            
            ' A DBNull cell gives an empty string, because DBNull.ToString returns "".
            Return CType(dataContexts(4), Main_Expressions_TypedDataContext5_ForReadOnly).ValueType___Expr29Get()
        End If
        ' Id 30: the column D address for the current record.
        If (expressionId = 30) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(4) Is Nothing Then
                dataContexts(4) = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            
            ' Record 1 gives "D2", matching the rows of ids 24, 26 and 28.
            Return CType(dataContexts(4), Main_Expressions_TypedDataContext5_ForReadOnly).ValueType___Expr30Get()
        End If
        ' Id 31: the troisieme column of the current record.
        If (expressionId = 31) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(4) Is Nothing Then
                dataContexts(4) = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            
            ' Like ids 25, 27 and 29, this needs numeroEnregistrement between 1 and the row count.
            ' Record 0 would ask for Rows(-1).
            Return CType(dataContexts(4), Main_Expressions_TypedDataContext5_ForReadOnly).ValueType___Expr31Get()
        End If
        ' Id 32: the next record number. The value is computed but not stored here.
        If (expressionId = 32) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(4) Is Nothing Then
                dataContexts(4) = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            
            ' Record 4 gives 5. Storing the result is left to whatever writes through id 23.
            Return CType(dataContexts(4), Main_Expressions_TypedDataContext5_ForReadOnly).ValueType___Expr32Get()
        End If
        ' Id 33: the loop test, comparing the current record with the total.
        If (expressionId = 33) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(4) Is Nothing Then
                dataContexts(4) = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            
            ' With nombreEnregistrements 3, the test holds for 1, 2 and 3 and fails at 4. With 0
            ' records it already fails at 1.
            Return CType(dataContexts(4), Main_Expressions_TypedDataContext5_ForReadOnly).ValueType___Expr33Get()
        End If
        ' Id 34: the constant end message, read through the read-only main context.
        If (expressionId = 34) Then
            Dim dataContexts as Global.System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 6)
            If dataContexts(0) Is Nothing Then
                dataContexts(0) = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            
            ' The end message is boxed as Object to match the type requested for it.
            Return CType(dataContexts(0), Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr34Get()
        End If
        ' Ids outside 0 to 34 reach this line and get Nothing rather than an exception.
        Return  Nothing
    End Function
    
    ''' <summary>
    ''' Overload used with runtime Location objects and no activity context. Each id picks the same
    ''' class as the other overload, but every call builds a fresh data context, so nothing is
    ''' cached between calls. Reference ids return a location from the two-delegate GetLocation,
    ''' without id, root or context.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location)) As Object Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' Id 0: a read-only main context is built only to host the getter; no variable is read.
        If (expressionId = 0) Then
            ' True makes the constructor compute the offset from the Location count and the static
            ' count left by Validate. For example, 11 locations give offset 0.
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr0Get()
        End If
        ' Id 1: a writable main context serves racineApplicationsLocales, slot 7.
        If (expressionId = 1) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2(locations, true)
            ' Only the delegates are passed. The returned location reads and writes through this
            ' new context instance.
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr1Get, AddressOf dataContext.ValueType___Expr1Set)
        End If
        ' Id 2: the Python folder path, built fresh from the current root variable.
        If (expressionId = 2) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr2Get()
        End If
        ' Id 3: writable location for environnementPython312, slot 9.
        If (expressionId = 3) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr3Get, AddressOf dataContext.ValueType___Expr3Set)
        End If
        ' Id 4: the DLL path, built fresh from racineApplicationsLocales.
        If (expressionId = 4) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr4Get()
        End If
        ' Id 5: writable location for librairiePython312, slot 8.
        If (expressionId = 5) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr5Get, AddressOf dataContext.ValueType___Expr5Set)
        End If
        ' Id 6: writable location for cheminScriptPython, slot 6.
        If (expressionId = 6) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr6Get, AddressOf dataContext.ValueType___Expr6Set)
        End If
        ' Id 7: the four-path summary string.
        If (expressionId = 7) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr7Get()
        End If
        ' Id 8: writable location for listeChemins, slot 5.
        If (expressionId = 8) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr8Get, AddressOf dataContext.ValueType___Expr8Set)
        End If
        ' Id 9: listeChemins by value, as Object.
        If (expressionId = 9) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr9Get()
        End If
        ' Id 10: librairiePython312 by value.
        If (expressionId = 10) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr10Get()
        End If
        ' Id 11: environnementPython312 by value.
        If (expressionId = 11) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr11Get()
        End If
        ' Id 12 needs the Python-scope layout, so the Location list must end with the session
        ' argument in slot 11.
        If (expressionId = 12) Then
            Dim dataContext = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr12Get()
        End If
        ' Id 13: writable location for affichageJSON, slot 4.
        If (expressionId = 13) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr13Get, AddressOf dataContext.ValueType___Expr13Set)
        End If
        ' Id 14: the JSON message, built from the current affichageJSON.
        If (expressionId = 14) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr14Get()
        End If
        ' Id 15: writable JArray location for tableauPalmares, slot 3.
        If (expressionId = 15) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of Global.Newtonsoft.Json.Linq.JArray)(AddressOf dataContext.ValueType___Expr15Get, AddressOf dataContext.ValueType___Expr15Set)
        End If
        ' Id 16: affichageJSON by value.
        If (expressionId = 16) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr16Get()
        End If
        ' Id 17: a new DataTable is built from tableauPalmares on every call.
        If (expressionId = 17) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr17Get()
        End If
        ' Id 18: writable DataTable location, slot 1.
        If (expressionId = 18) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of Global.System.Data.DataTable)(AddressOf dataContext.ValueType___Expr18Get, AddressOf dataContext.ValueType___Expr18Set)
        End If
        ' Id 19: the current row count of dataTablePalmares.
        If (expressionId = 19) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr19Get()
        End If
        ' Id 20: writable Integer location for nombreEnregistrements. Writes copy both Integer
        ' fields back.
        If (expressionId = 20) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr20Get, AddressOf dataContext.ValueType___Expr20Set)
        End If
        ' Id 21: the count message.
        If (expressionId = 21) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr21Get()
        End If
        ' Id 22: the constant 1, using the read-only workbook layout with 13 expected slots.
        If (expressionId = 22) Then
            Dim dataContext = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr22Get()
        End If
        ' Id 23: writable Integer location for numeroEnregistrement in the workbook scope.
        If (expressionId = 23) Then
            Dim dataContext = new Main_Expressions_TypedDataContext5(locations, true)
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr23Get, AddressOf dataContext.ValueType___Expr23Set)
        End If
        ' Id 24: the column A address for the current record.
        If (expressionId = 24) Then
            Dim dataContext = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr24Get()
        End If
        ' Id 25: the annee field of record numeroEnregistrement.
        If (expressionId = 25) Then
            Dim dataContext = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr25Get()
        End If
        ' Id 26: the column B address.
        If (expressionId = 26) Then
            Dim dataContext = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr26Get()
        End If
        ' Id 27: the vainqueur field.
        If (expressionId = 27) Then
            Dim dataContext = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr27Get()
        End If
        ' Id 28: the column C address.
        If (expressionId = 28) Then
            Dim dataContext = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr28Get()
        End If
        ' Id 29: the deuxieme field.
        If (expressionId = 29) Then
            Dim dataContext = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr29Get()
        End If
        ' Id 30: the column D address.
        If (expressionId = 30) Then
            Dim dataContext = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr30Get()
        End If
        ' Id 31: the troisieme field.
        If (expressionId = 31) Then
            Dim dataContext = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr31Get()
        End If
        ' Id 32: the record number plus one.
        If (expressionId = 32) Then
            Dim dataContext = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr32Get()
        End If
        ' Id 33: the loop test against nombreEnregistrements.
        If (expressionId = 33) Then
            Dim dataContext = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr33Get()
        End If
        ' Id 34: the end message, using the read-only main layout.
        If (expressionId = 34) Then
            Dim dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr34Get()
        End If
        ' Unknown ids give Nothing here as well.
        Return  Nothing
    End Function
    
    ''' <summary>
    ''' Maps an expression request to an id. A branch matches only when the direction (isReference),
    ''' the requested type, the exact text and the shape of the location references all agree. The
    ''' first matching branch sets expressionId and returns True. Validate is tested last in each
    ''' condition, so it runs only after the cheaper tests pass, and it stores the static count that
    ''' the constructors later need.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(ByVal type As Global.System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' Id 0. Texts are compared as whole strings, so a change in spacing in the workflow text
        ' means no match. Validate with True takes the offset as the count minus 11, so the
        ' main-sequence variables must be the last eleven references.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 0
            Return true
        End If
        ' Id 1: the bare variable name as a String reference. Validate runs on the writable class,
        ' which stores that class's own static count.
        If ((isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "racineApplicationsLocales") _
                    AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 1
            Return true
        End If
        ' Id 2: doubled quotes inside the literal stand for single quote characters in the
        ' workflow text.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "racineApplicationsLocales+""\Programs\Python\Python312\""") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 2
            Return true
        End If
        ' Id 3: environnementPython312 requested as a reference.
        If ((isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "environnementPython312") _
                    AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 3
            Return true
        End If
        ' Id 4: the DLL path expression, requested by value as String.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "racineApplicationsLocales+""\Programs\Python\Python312\python312.dll""") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 4
            Return true
        End If
        ' Id 5: librairiePython312 as a reference; the value form is id 10.
        If ((isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "librairiePython312") _
                    AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 5
            Return true
        End If
        ' Id 6: cheminScriptPython as a reference; it has no value form in this list.
        If ((isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "cheminScriptPython") _
                    AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 6
            Return true
        End If
        ' Id 7: the long summary text. The whole concatenation, including the VbCrLf spellings,
        ' must match character for character.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = """Chemin vers les applications locales : "" & racineApplicationsLocales & VbCrLf & VbCrLf & ""Répertoire environnement Python : "" & environnementPython312 & VbCrLf & VbCrLf & ""Chemin DLL Python : "" & librairiePython312 & VbCrLf & VbCrLf & ""Chemin de l'application Python : "" & cheminScriptPython") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 7
            Return true
        End If
        ' Id 8: listeChemins as a String reference.
        If ((isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "listeChemins") _
                    AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 8
            Return true
        End If
        ' Id 9: same text as id 8. Only isReference False and the requested type Object tell them
        ' apart.
        If ((Not isReference  _
                    AndAlso (type Is GetType(Object))  _
                    AndAlso (expressionText = "listeChemins") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 9
            Return true
        End If
        ' Id 10: librairiePython312 by value. The same text as a reference falls to id 5 earlier.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "librairiePython312") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 10
            Return true
        End If
        ' Id 11: environnementPython312 by value.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "environnementPython312") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 11
            Return true
        End If
        ' Id 12 validates against the Python-scope layout: at least 12 references, the last being
        ' PythonEngineSessionProperty of type Object. The same text outside that scope finds no
        ' match.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "cheminScriptPython & ""/Liste_vainqueurs_tdf.py""") _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 12
            Return true
        End If
        ' Id 13: affichageJSON as a String reference.
        If ((isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "affichageJSON") _
                    AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 13
            Return true
        End If
        ' Id 14: the JSON message, requested as Object.
        If ((Not isReference  _
                    AndAlso (type Is GetType(Object))  _
                    AndAlso (expressionText = """Fichier vainqueurs_tdf.json : "" + affichageJSON") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 14
            Return true
        End If
        ' Id 15: tableauPalmares, matched only when the requested type is exactly JArray.
        If ((isReference  _
                    AndAlso (type Is GetType(Global.Newtonsoft.Json.Linq.JArray))  _
                    AndAlso (expressionText = "tableauPalmares") _
                    AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 15
            Return true
        End If
        ' Id 16: affichageJSON by value as String.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "affichageJSON") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 16
            Return true
        End If
        ' Id 17: the deserialization text, requested as DataTable.
        If ((Not isReference  _
                    AndAlso (type Is GetType(Global.System.Data.DataTable))  _
                    AndAlso (expressionText = "Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(tableauPalmares.ToString())") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 17
            Return true
        End If
        ' Id 18: dataTablePalmares as a DataTable reference.
        If ((isReference  _
                    AndAlso (type Is GetType(Global.System.Data.DataTable))  _
                    AndAlso (expressionText = "dataTablePalmares") _
                    AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 18
            Return true
        End If
        ' Id 19: the row count, requested as Integer.
        If ((Not isReference  _
                    AndAlso (type Is GetType(Integer))  _
                    AndAlso (expressionText = "dataTablePalmares.Rows.Count") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 19
            Return true
        End If
        ' Id 20: nombreEnregistrements as an Integer reference.
        If ((isReference  _
                    AndAlso (type Is GetType(Integer))  _
                    AndAlso (expressionText = "nombreEnregistrements") _
                    AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 20
            Return true
        End If
        ' Id 21: the count message, requested as Object.
        If ((Not isReference  _
                    AndAlso (type Is GetType(Object))  _
                    AndAlso (expressionText = """Nombre d'enregistrements : "" + nombreEnregistrements.ToString") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 21
            Return true
        End If
        ' Id 22: the text "1" matches only here, and only when the last reference is
        ' ExcelWorkbookScope. The same literal in another scope falls through to -1.
        If ((Not isReference  _
                    AndAlso (type Is GetType(Integer))  _
                    AndAlso (expressionText = "1") _
                    AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 22
            Return true
        End If
        ' Id 23: numeroEnregistrement as a reference. The writable workbook Validate checks slots
        ' 12 and 11 before the main eleven.
        If ((isReference  _
                    AndAlso (type Is GetType(Integer))  _
                    AndAlso (expressionText = "numeroEnregistrement") _
                    AndAlso Main_Expressions_TypedDataContext5.Validate(locations, true, 0))) Then
            expressionId = 23
            Return true
        End If
        ' Id 24: written without spaces around +. Id 32 is spelled "numeroEnregistrement + 1" with
        ' spaces, and each matches only its own spelling.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = """A"" & (numeroEnregistrement+1).ToString") _
                    AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 24
            Return true
        End If
        ' Id 25: the row lookup for column annee.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "dataTablePalmares.Rows(numeroEnregistrement-1).Item(""annee"").ToString") _
                    AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 25
            Return true
        End If
        ' Id 26: the B address text.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = """B"" & (numeroEnregistrement+1).ToString") _
                    AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 26
            Return true
        End If
        ' Id 27: the row lookup for column vainqueur.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "dataTablePalmares.Rows(numeroEnregistrement-1).Item(""vainqueur"").ToString") _
                    AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 27
            Return true
        End If
        ' Id 28: the C address text.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = """C"" & (numeroEnregistrement+1).ToString") _
                    AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 28
            Return true
        End If
        ' Id 29: the row lookup for column deuxieme.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "dataTablePalmares.Rows(numeroEnregistrement-1).Item(""deuxieme"").ToString") _
                    AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 29
            Return true
        End If
        ' Id 30: the D address text.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = """D"" & (numeroEnregistrement+1).ToString") _
                    AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 30
            Return true
        End If
        ' Id 31: the row lookup for column troisieme.
        If ((Not isReference  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "dataTablePalmares.Rows(numeroEnregistrement-1).Item(""troisieme"").ToString") _
                    AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 31
            Return true
        End If
        ' Id 32: the increment, requested as Integer.
        If ((Not isReference  _
                    AndAlso (type Is GetType(Integer))  _
                    AndAlso (expressionText = "numeroEnregistrement + 1") _
                    AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 32
            Return true
        End If
        ' Id 33: the comparison, requested as Boolean and written without spaces around <=.
        If ((Not isReference  _
                    AndAlso (type Is GetType(Boolean))  _
                    AndAlso (expressionText = "numeroEnregistrement<=nombreEnregistrements") _
                    AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 33
            Return true
        End If
        ' Id 34: the quoted end message. The workflow text includes the surrounding quotes,
        ' written here doubled.
        If ((Not isReference  _
                    AndAlso (type Is GetType(Object))  _
                    AndAlso (expressionText = """Fin du listage""") _
                    AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 34
            Return true
        End If
        ' No branch matched. The id is set to -1 so the caller never gets a stale value through
        ' the ByRef parameter.
        expressionId = -1
        Return false
    End Function
    
    ''' <summary>
    ''' Returns a new empty list for every id, including unknown ones, so this class never asks for
    ''' locations beyond those passed to the other methods.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As Global.System.Collections.Generic.IList(Of String) Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        Return  New Global.System.Collections.Generic.List(Of String)
    End Function
    
    ''' <summary>
    ''' Builds each context from location references alone, with no runtime values, and returns the
    ''' expression tree of that id's getter. The id-to-class mapping is the same as in
    ''' InvokeExpression, and unknown ids give Nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference)) As Global.System.Linq.Expressions.Expression Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' Id 0: read-only main context. The references-only constructor computes no offset.
        If (expressionId = 0) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr0GetTree()
        End If
        If (expressionId = 1) Then
            ' Id 1: the tree of the writable getter. Only the getter appears; the setter is not
            ' part of the tree.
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
            ' Id 12 is the only tree built on the Python-scope class.
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr12GetTree()
        End If
        If (expressionId = 13) Then
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr13GetTree()
        End If
        If (expressionId = 14) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr14GetTree()
        End If
        If (expressionId = 15) Then
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr15GetTree()
        End If
        If (expressionId = 16) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr16GetTree()
        End If
        If (expressionId = 17) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr17GetTree()
        End If
        If (expressionId = 18) Then
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr18GetTree()
        End If
        If (expressionId = 19) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr19GetTree()
        End If
        If (expressionId = 20) Then
            Return New Main_Expressions_TypedDataContext2(locationReferences).__Expr20GetTree()
        End If
        If (expressionId = 21) Then
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr21GetTree()
        End If
        If (expressionId = 22) Then
            ' Ids 22 to 33 use the workbook classes. Id 23 is the only writable one among them.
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
            Return New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences).__Expr33GetTree()
        End If
        If (expressionId = 34) Then
            ' Id 34 goes back to the read-only main context.
            Return New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr34GetTree()
        End If
        ' Same fallback as the two InvokeExpression overloads.
        Return  Nothing
    End Function
    
    ''' <summary>
    ''' Root of the chain. It declares no variables and expects no slots of its own.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0
        Inherits Global.System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' Offset of this class's slots. Each class in the chain keeps its own private copy, and
        ''' the chained SetLocationsOffset gives every copy the same value.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Static count stored by Validate and shared by all instances of this class. At this level
        ''' it is only ever set to 0.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Runtime constructor. With True it takes the offset as the reference count minus the
        ''' stored count.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Same as above, for a list of Location values.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' References-only form, used when building expression trees. No offset is computed, so it
        ''' stays 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Called once by InvokeExpression, through the read-only root class, to resolve the
        ''' data-context activities. It only forwards to CompiledDataContext.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
             Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' compiledDataContextCount sets the length of the per-activity array. Every caller passes
        ''' 6.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' End of the SetLocationsOffset chain. It only stores the value.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' Bottom of every Validate chain. Derived classes call it with validateLocationCount False
        ''' after checking their own slots. It declares no slots, so it accepts the list.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                 Return false
            End If
            ' Zero slots at this level, so a constructor here would take the full count as the
            ' offset.
            expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Root of the chain. It declares no variables and expects no slots of its own.
    ''' Read-only: no setters and no write-back of the value-type variables.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits Global.System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' Private offset of the read-only root. The derived read-only classes pass their value
        ''' down to it.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Stays 0 once Validate has run.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Same offset rule as the writable root. Derived classes call it with False, so it never
        ''' computes an offset of its own for them.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Location-based form of the constructor above.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Tree-building form. It takes references only and leaves the offset at 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' The only helper InvokeExpression uses to resolve data-context activities, whatever class
        ''' the expression later uses.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
             Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' Forwards to the shared cache call. Each derived class declares its own Shadows copy with
        ''' the same body.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' End of the read-only chain. It stores the offset and calls nothing further.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' Accepts the list, because the read-only root declares no variables.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                 Return false
            End If
            ' Records that this level expects no slots.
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
        ''' Context1's private offset, set by the chain. No slot of its own is read through it.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 0 by Validate, since this level adds no slots.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Passes False to the base so that only the most-derived constructor computes an offset.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                 ' Runs only when this class is constructed directly with True. Then the offset is
                 ' the count minus 0.
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Location-based form, with the same False-to-base rule.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Tree-building form.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Shadows the base helper with an identical forwarding body, so each class can be called
        ''' by its own name in InvokeExpression.
        ''' </summary>
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the offset, then passes it on so that Context0 holds the same value.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
             MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Adds no checks of its own and passes the caller's offset down unchanged.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                 Return false
            End If
            expectedLocationsCount = 0
            ' False keeps the base from recomputing the offset from the count.
            Return  Main_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds no variables. It only passes construction, the offset and validation down to Context0.
    ''' Read-only: no setters and no write-back of the value-type variables.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions_TypedDataContext0_ForReadOnly
        
        ''' <summary>
        ''' Read-only twin of Context1's offset field.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 0 by this class's Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Passes False to the read-only root, so the root never computes its own offset.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Location-based form.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Tree-building form.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Same forwarding helper, shadowed under this class's name.
        ''' </summary>
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the value, then hands it down to the read-only root.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
             MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' A pass-through level in the read-only Validate chain.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                 Return false
            End If
            expectedLocationsCount = 0
            ' Keeps the offset chosen by the caller.
            Return  Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' The eleven variables of the main sequence at slots 0 to 10 after the offset: the Integers
    ''' nombreEnregistrements at 0 and numeroEnregistrement at 10, the table at 1, the JSON array at 3, the
    ''' strings at 2 and 4 to 9.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1
        
        ''' <summary>
        ''' Offset used by every slot access in this class. For 14 references it is 3, so slot 0 is
        ''' reference 3.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 11 by Validate. The constructor subtracts it from the location count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Copy of slot 0, refreshed by GetValueTypeValues before every evaluation and written back
        ''' by SetValueTypeValues after every write. Expressions read this field, not the location.
        ''' </summary>
        Protected nombreEnregistrements As Integer
        
        ''' <summary>
        ''' Copy of slot 10, kept in the same way as nombreEnregistrements.
        ''' </summary>
        Protected numeroEnregistrement As Integer
        
        ''' <summary>
        ''' Runtime constructor for the main-sequence layout. With True the offset is the count
        ''' minus 11, so 11 references give 0 and 13 give 2.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False stops Context1 and Context0 from computing offsets from their own stored count
            ' of 0, which would give the full count.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                 ' This call binds to this class's SetLocationsOffset, which stores the value and
                 ' then passes it down the chain.
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Location-based form, with the same offset rule.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Tree-building form. The offset stays 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Slot 1. Variables of reference type are exposed as properties that read and write the
        ''' slot directly; only the two Integers are held as fields.
        ''' </summary>
        Protected Property dataTablePalmares() As Global.System.Data.DataTable
            Get
                ' The CType cast fails at run time if slot 1 holds something other than a
                ' DataTable.
                Return  CType(Me.GetVariableValue((1 + locationsOffset)),Global.System.Data.DataTable)
            End Get
            Set
                Me.SetVariableValue((1 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 2, a String.
        ''' </summary>
        Protected Property annee() As String
            Get
                Return  CType(Me.GetVariableValue((2 + locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((2 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 3, the JSON array. Id 15 writes it and id 17 reads it.
        ''' </summary>
        Protected Property tableauPalmares() As Global.Newtonsoft.Json.Linq.JArray
            Get
                Return  CType(Me.GetVariableValue((3 + locationsOffset)),Global.Newtonsoft.Json.Linq.JArray)
            End Get
            Set
                Me.SetVariableValue((3 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 4, the JSON text shown by ids 14 and 16.
        ''' </summary>
        Protected Property affichageJSON() As String
            Get
                Return  CType(Me.GetVariableValue((4 + locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((4 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 5, listeChemins.
        ''' </summary>
        Protected Property listeChemins() As String
            Get
                Return  CType(Me.GetVariableValue((5 + locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((5 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 6, the folder of the Python script.
        ''' </summary>
        Protected Property cheminScriptPython() As String
            Get
                Return  CType(Me.GetVariableValue((6 + locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((6 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 7, the local application data root.
        ''' </summary>
        Protected Property racineApplicationsLocales() As String
            Get
                Return  CType(Me.GetVariableValue((7 + locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((7 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 8, the DLL path.
        ''' </summary>
        Protected Property librairiePython312() As String
            Get
                Return  CType(Me.GetVariableValue((8 + locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((8 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 9, the Python folder.
        ''' </summary>
        Protected Property environnementPython312() As String
            Get
                Return  CType(Me.GetVariableValue((9 + locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((9 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards to the shared cache. InvokeExpression calls it for index 1.
        ''' </summary>
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores this level's offset, then passes it on so that Context1 and Context0 match.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
             MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
         ''' <summary>
         ''' Builds a lambda that calls __Expr1Get on this instance, found by reflection through its
         ''' name string. Renaming __Expr1Get without changing the string makes GetMethod return
         ''' Nothing and the tree building fail.
         ''' </summary>
         Friend Function __Expr1GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("__Expr1Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            ' The raw lambda is passed to the base class's RewriteExpressionTree, and its result
            ' is what GetExpressionTreeForExpression returns.
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr1Get() As String
            ' Reads slot 7 through the property.
            Return Me.racineApplicationsLocales
        End Function
        
        ''' <summary>
        ''' Refreshes the Integer fields first. Every getter does this because the instance is
        ''' cached, even when, as here, the variable read is a String.
        ''' </summary>
        Friend Function ValueType___Expr1Get() As String
            Me.GetValueTypeValues()
            Return __Expr1Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr1Set(ByVal value As String)
            ' Assigns slot 7 directly through the property setter.
            Me.racineApplicationsLocales = value
        End Sub
        
        ''' <summary>
        ''' The order is refresh, assign, write back. Without the refresh, SetValueTypeValues would
        ''' overwrite slots 0 and 10 with field values left over from an earlier evaluation of this
        ''' cached instance.
        ''' </summary>
        Friend Sub ValueType___Expr1Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr1Set(value)
            Me.SetValueTypeValues()
        End Sub
        
         ''' <summary>
         ''' Tree for id 3. The method name string must match __Expr3Get.
         ''' </summary>
         Friend Function __Expr3GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("__Expr3Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr3Get() As String
            ' Reads slot 9.
            Return Me.environnementPython312
        End Function
        
        ''' <summary>
        ''' The refresh comes before the read, as in every ValueType getter.
        ''' </summary>
        Friend Function ValueType___Expr3Get() As String
            Me.GetValueTypeValues()
            Return __Expr3Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr3Set(ByVal value As String)
            ' Writes slot 9.
            Me.environnementPython312 = value
        End Sub
        
        ''' <summary>
        ''' A write to slot 9 also writes back both Integers unchanged.
        ''' </summary>
        Friend Sub ValueType___Expr3Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr3Set(value)
            Me.SetValueTypeValues()
        End Sub
        
         ''' <summary>
         ''' Tree for id 5, looked up by the name __Expr5Get.
         ''' </summary>
         Friend Function __Expr5GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("__Expr5Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr5Get() As String
            ' Reads slot 8.
            Return Me.librairiePython312
        End Function
        
        ''' <summary>
        ''' Value getter for id 5.
        ''' </summary>
        Friend Function ValueType___Expr5Get() As String
            Me.GetValueTypeValues()
            Return __Expr5Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr5Set(ByVal value As String)
            ' Writes slot 8.
            Me.librairiePython312 = value
        End Sub
        
        ''' <summary>
        ''' Same refresh, assign and write-back sequence as ValueType___Expr1Set.
        ''' </summary>
        Friend Sub ValueType___Expr5Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr5Set(value)
            Me.SetValueTypeValues()
        End Sub
        
         ''' <summary>
         ''' Tree for id 6.
         ''' </summary>
         Friend Function __Expr6GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("__Expr6Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr6Get() As String
            ' Reads slot 6.
            Return Me.cheminScriptPython
        End Function
        
        ''' <summary>
        ''' Value getter for id 6.
        ''' </summary>
        Friend Function ValueType___Expr6Get() As String
            Me.GetValueTypeValues()
            Return __Expr6Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr6Set(ByVal value As String)
            ' Writes slot 6.
            Me.cheminScriptPython = value
        End Sub
        
        ''' <summary>
        ''' Setter used by the location of id 6.
        ''' </summary>
        Friend Sub ValueType___Expr6Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr6Set(value)
            Me.SetValueTypeValues()
        End Sub
        
         ''' <summary>
         ''' Tree for id 8.
         ''' </summary>
         Friend Function __Expr8GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("__Expr8Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr8Get() As String
            ' Reads slot 5.
            Return Me.listeChemins
        End Function
        
        ''' <summary>
        ''' Value getter for id 8.
        ''' </summary>
        Friend Function ValueType___Expr8Get() As String
            Me.GetValueTypeValues()
            Return __Expr8Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr8Set(ByVal value As String)
            ' Writes slot 5.
            Me.listeChemins = value
        End Sub
        
        ''' <summary>
        ''' Setter used by the location of id 8.
        ''' </summary>
        Friend Sub ValueType___Expr8Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr8Set(value)
            Me.SetValueTypeValues()
        End Sub
        
         ''' <summary>
         ''' Tree for id 13.
         ''' </summary>
         Friend Function __Expr13GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("__Expr13Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr13Get() As String
            ' Reads slot 4.
            Return Me.affichageJSON
        End Function
        
        ''' <summary>
        ''' Value getter for id 13.
        ''' </summary>
        Friend Function ValueType___Expr13Get() As String
            Me.GetValueTypeValues()
            Return __Expr13Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr13Set(ByVal value As String)
            ' Writes slot 4.
            Me.affichageJSON = value
        End Sub
        
        ''' <summary>
        ''' Setter used by the location of id 13.
        ''' </summary>
        Friend Sub ValueType___Expr13Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr13Set(value)
            Me.SetValueTypeValues()
        End Sub
        
         ''' <summary>
         ''' Tree for id 15, typed Func(Of JArray).
         ''' </summary>
         Friend Function __Expr15GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.Newtonsoft.Json.Linq.JArray)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.Newtonsoft.Json.Linq.JArray))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("__Expr15Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr15Get() As Global.Newtonsoft.Json.Linq.JArray
            ' Reads slot 3 as a JArray.
            Return Me.tableauPalmares
        End Function
        
        ''' <summary>
        ''' Value getter for id 15.
        ''' </summary>
        Friend Function ValueType___Expr15Get() As Global.Newtonsoft.Json.Linq.JArray
            Me.GetValueTypeValues()
            Return __Expr15Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr15Set(ByVal value As Global.Newtonsoft.Json.Linq.JArray)
            ' Stores the array object in slot 3.
            Me.tableauPalmares = value
        End Sub
        
        ''' <summary>
        ''' Setter used by the location of id 15.
        ''' </summary>
        Friend Sub ValueType___Expr15Set(ByVal value As Global.Newtonsoft.Json.Linq.JArray)
            Me.GetValueTypeValues()
            Me.__Expr15Set(value)
            Me.SetValueTypeValues()
        End Sub
        
         ''' <summary>
         ''' Tree for id 18, typed Func(Of DataTable).
         ''' </summary>
         Friend Function __Expr18GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Data.DataTable)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.System.Data.DataTable))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("__Expr18Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr18Get() As Global.System.Data.DataTable
            ' Reads slot 1.
            Return Me.dataTablePalmares
        End Function
        
        ''' <summary>
        ''' Value getter for id 18.
        ''' </summary>
        Friend Function ValueType___Expr18Get() As Global.System.Data.DataTable
            Me.GetValueTypeValues()
            Return __Expr18Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr18Set(ByVal value As Global.System.Data.DataTable)
            ' Stores the table in slot 1.
            Me.dataTablePalmares = value
        End Sub
        
        ''' <summary>
        ''' Setter used by the location of id 18.
        ''' </summary>
        Friend Sub ValueType___Expr18Set(ByVal value As Global.System.Data.DataTable)
            Me.GetValueTypeValues()
            Me.__Expr18Set(value)
            Me.SetValueTypeValues()
        End Sub
        
         ''' <summary>
         ''' Tree for id 20, typed Func(Of Integer).
         ''' </summary>
         Friend Function __Expr20GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Integer)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Integer))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("__Expr20Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr20Get() As Integer
            ' Reads the field copy, which is current only after GetValueTypeValues has run.
            Return Me.nombreEnregistrements
        End Function
        
        ''' <summary>
        ''' The refresh makes the field match slot 0 before it is returned.
        ''' </summary>
        Friend Function ValueType___Expr20Get() As Integer
            Me.GetValueTypeValues()
            Return __Expr20Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr20Set(ByVal value As Integer)
            ' Changes only the field; the slot is updated later by SetValueTypeValues.
            Me.nombreEnregistrements = value
        End Sub
        
        ''' <summary>
        ''' Here the write-back is what actually stores the new count. Skipping SetValueTypeValues
        ''' would lose the assignment.
        ''' </summary>
        Friend Sub ValueType___Expr20Set(ByVal value As Integer)
            Me.GetValueTypeValues()
            Me.__Expr20Set(value)
            Me.SetValueTypeValues()
        End Sub
        
         ''' <summary>
         ''' Copies slots 0 and 10 into the fields, then lets the base class do its own refresh.
         ''' </summary>
         Protected Overrides Sub GetValueTypeValues()
            ' CType to Integer fails if the slot holds a value that cannot convert.
            nombreEnregistrements = CType(Me.GetVariableValue((0 + locationsOffset)),Integer)
            numeroEnregistrement = CType(Me.GetVariableValue((10 + locationsOffset)),Integer)
             MyBase.GetValueTypeValues
        End Sub
        
         ''' <summary>
         ''' Writes both fields back to their slots, including the one the caller did not change.
         ''' </summary>
         Protected Overrides Sub SetValueTypeValues()
            Me.SetVariableValue((0 + locationsOffset), nombreEnregistrements)
            Me.SetVariableValue((10 + locationsOffset), numeroEnregistrement)
             MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Checks that the references end with the eleven main-sequence variables, in order, with
        ''' the right names and exact types.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Fewer than 11 references fails at once, before any index is computed, so no negative
            ' index is read.
            If (validateLocationCount AndAlso (locationReferences.Count < 11)) Then
                 Return false
            End If
            If validateLocationCount Then
                 ' The variables are taken from the end of the list. With 13 references the offset
                 ' is 2, so slots 0 to 10 are references 2 to 12.
                 offset = (locationReferences.Count - 11)
            End If
            ' Stored in the static field for the constructor's later offset calculation.
            expectedLocationsCount = 11
            ' Every slot must match both its name and its exact type. A subtype of the declared
            ' type does not match.
            If ((Not (locationReferences(offset + 0).Name = "nombreEnregistrements")  _
                        OrElse Not (locationReferences(offset + 0).Type Is GetType(Integer)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 1).Name = "dataTablePalmares")  _
                        OrElse Not (locationReferences(offset + 1).Type Is GetType(Global.System.Data.DataTable)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 2).Name = "annee")  _
                        OrElse Not (locationReferences(offset + 2).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 3).Name = "tableauPalmares")  _
                        OrElse Not (locationReferences(offset + 3).Type Is GetType(Global.Newtonsoft.Json.Linq.JArray)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 4).Name = "affichageJSON")  _
                        OrElse Not (locationReferences(offset + 4).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 5).Name = "listeChemins")  _
                        OrElse Not (locationReferences(offset + 5).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 6).Name = "cheminScriptPython")  _
                        OrElse Not (locationReferences(offset + 6).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 7).Name = "racineApplicationsLocales")  _
                        OrElse Not (locationReferences(offset + 7).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 8).Name = "librairiePython312")  _
                        OrElse Not (locationReferences(offset + 8).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 9).Name = "environnementPython312")  _
                        OrElse Not (locationReferences(offset + 9).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 10).Name = "numeroEnregistrement")  _
                        OrElse Not (locationReferences(offset + 10).Type Is GetType(Integer)))) Then
                Return false
            End If
            ' The parent is called with False so that it keeps this offset.
            Return  Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' The eleven variables of the main sequence at slots 0 to 10 after the offset: the Integers
    ''' nombreEnregistrements at 0 and numeroEnregistrement at 10, the table at 1, the JSON array at 3, the
    ''' strings at 2 and 4 to 9.
    ''' Read-only: no setters and no write-back of the value-type variables.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions_TypedDataContext1_ForReadOnly
        
        ''' <summary>
        ''' Private offset for the read-only main layout.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 11 by this class's Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Read-only copy of slot 0, refreshed before each evaluation and never written back.
        ''' </summary>
        Protected nombreEnregistrements As Integer
        
        ''' <summary>
        ''' Read-only copy of slot 10.
        ''' </summary>
        Protected numeroEnregistrement As Integer
        
        ''' <summary>
        ''' The offset rule is the count minus 11, computed only by the most-derived constructor.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False to the parent, for the same reason as in the writable class.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Location-based form.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Tree-building form.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Read-only access to slot 1. This class declares no setters.
        ''' </summary>
        Protected ReadOnly Property dataTablePalmares() As Global.System.Data.DataTable
            Get
                Return  CType(Me.GetVariableValue((1 + locationsOffset)),Global.System.Data.DataTable)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 2.
        ''' </summary>
        Protected ReadOnly Property annee() As String
            Get
                Return  CType(Me.GetVariableValue((2 + locationsOffset)),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 3.
        ''' </summary>
        Protected ReadOnly Property tableauPalmares() As Global.Newtonsoft.Json.Linq.JArray
            Get
                Return  CType(Me.GetVariableValue((3 + locationsOffset)),Global.Newtonsoft.Json.Linq.JArray)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 4.
        ''' </summary>
        Protected ReadOnly Property affichageJSON() As String
            Get
                Return  CType(Me.GetVariableValue((4 + locationsOffset)),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 5.
        ''' </summary>
        Protected ReadOnly Property listeChemins() As String
            Get
                Return  CType(Me.GetVariableValue((5 + locationsOffset)),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 6.
        ''' </summary>
        Protected ReadOnly Property cheminScriptPython() As String
            Get
                Return  CType(Me.GetVariableValue((6 + locationsOffset)),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 7.
        ''' </summary>
        Protected ReadOnly Property racineApplicationsLocales() As String
            Get
                Return  CType(Me.GetVariableValue((7 + locationsOffset)),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 8.
        ''' </summary>
        Protected ReadOnly Property librairiePython312() As String
            Get
                Return  CType(Me.GetVariableValue((8 + locationsOffset)),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 9.
        ''' </summary>
        Protected ReadOnly Property environnementPython312() As String
            Get
                Return  CType(Me.GetVariableValue((9 + locationsOffset)),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Forwarding helper that InvokeExpression calls for index 0.
        ''' </summary>
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the offset, then passes it on to Context1_ForReadOnly and the read-only root.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
             MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
         ''' <summary>
         ''' Tree for id 0.
         ''' </summary>
         Friend Function __Expr0GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("__Expr0Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr0Get() As String
            ' Asks the operating system for the folder. No workflow variable is involved.
            Return Global.System.Environment.GetFolderPath(Global.System.Environment.SpecialFolder.LocalApplicationData)
        End Function
        
        ''' <summary>
        ''' Refreshes the fields even though id 0 uses none of them.
        ''' </summary>
        Friend Function ValueType___Expr0Get() As String
            Me.GetValueTypeValues()
            Return __Expr0Get
        End Function
        
         ''' <summary>
         ''' Tree for id 2.
         ''' </summary>
         Friend Function __Expr2GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("__Expr2Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr2Get() As String
            ' Concatenates with +. With two Strings this joins them as text.
            Return (Me.racineApplicationsLocales + "\Programs\Python\Python312\")
        End Function
        
        ''' <summary>
        ''' Value getter for id 2.
        ''' </summary>
        Friend Function ValueType___Expr2Get() As String
            Me.GetValueTypeValues()
            Return __Expr2Get
        End Function
        
         ''' <summary>
         ''' Tree for id 4.
         ''' </summary>
         Friend Function __Expr4GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("__Expr4Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr4Get() As String
            ' Adds the DLL file name to the same prefix as id 2.
            Return (Me.racineApplicationsLocales + "\Programs\Python\Python312\python312.dll")
        End Function
        
        ''' <summary>
        ''' Value getter for id 4.
        ''' </summary>
        Friend Function ValueType___Expr4Get() As String
            Me.GetValueTypeValues()
            Return __Expr4Get
        End Function
        
         ''' <summary>
         ''' Tree for id 7.
         ''' </summary>
         Friend Function __Expr7GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("__Expr7Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr7Get() As String
            ' Reads four slots, 7, 9, 8 and 6, in that order, with a label before each.
            Return ("Chemin vers les applications locales : " & Me.racineApplicationsLocales & vbCrLf & vbCrLf & "Répertoire environnement Python : " & Me.environnementPython312 & vbCrLf & vbCrLf & "Chemin DLL Python : " & Me.librairiePython312 & vbCrLf & vbCrLf & "Chemin de l'application Python : " & Me.cheminScriptPython)
        End Function
        
        ''' <summary>
        ''' Value getter for id 7.
        ''' </summary>
        Friend Function ValueType___Expr7Get() As String
            Me.GetValueTypeValues()
            Return __Expr7Get
        End Function
        
         ''' <summary>
         ''' Tree for id 9, typed Func(Of Object).
         ''' </summary>
         Friend Function __Expr9GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Object))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("__Expr9Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr9Get() As Object
            ' Returns the String from slot 5, boxed as Object.
            Return Me.listeChemins
        End Function
        
        ''' <summary>
        ''' Value getter for id 9.
        ''' </summary>
        Friend Function ValueType___Expr9Get() As Object
            Me.GetValueTypeValues()
            Return __Expr9Get
        End Function
        
         ''' <summary>
         ''' Tree for id 10.
         ''' </summary>
         Friend Function __Expr10GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("__Expr10Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr10Get() As String
            ' Reads slot 8.
            Return Me.librairiePython312
        End Function
        
        ''' <summary>
        ''' Value getter for id 10.
        ''' </summary>
        Friend Function ValueType___Expr10Get() As String
            Me.GetValueTypeValues()
            Return __Expr10Get
        End Function
        
         ''' <summary>
         ''' Tree for id 11.
         ''' </summary>
         Friend Function __Expr11GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("__Expr11Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr11Get() As String
            ' Reads slot 9.
            Return Me.environnementPython312
        End Function
        
        ''' <summary>
        ''' Value getter for id 11.
        ''' </summary>
        Friend Function ValueType___Expr11Get() As String
            Me.GetValueTypeValues()
            Return __Expr11Get
        End Function
        
         ''' <summary>
         ''' Tree for id 14.
         ''' </summary>
         Friend Function __Expr14GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Object))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("__Expr14Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr14Get() As Object
            ' Label joined with the content of slot 4.
            Return ("Fichier vainqueurs_tdf.json : " + Me.affichageJSON)
        End Function
        
        ''' <summary>
        ''' Value getter for id 14.
        ''' </summary>
        Friend Function ValueType___Expr14Get() As Object
            Me.GetValueTypeValues()
            Return __Expr14Get
        End Function
        
         ''' <summary>
         ''' Tree for id 16.
         ''' </summary>
         Friend Function __Expr16GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("__Expr16Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr16Get() As String
            ' Reads slot 4 as a String.
            Return Me.affichageJSON
        End Function
        
        ''' <summary>
        ''' Value getter for id 16.
        ''' </summary>
        Friend Function ValueType___Expr16Get() As String
            Me.GetValueTypeValues()
            Return __Expr16Get
        End Function
        
         ''' <summary>
         ''' Tree for id 17.
         ''' </summary>
         Friend Function __Expr17GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Data.DataTable)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.System.Data.DataTable))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("__Expr17Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr17Get() As Global.System.Data.DataTable
            ' JArray.ToString produces JSON text, which Newtonsoft.Json parses back into a new
            ' DataTable. Each call builds a separate table.
            Return Global.Newtonsoft.Json.JsonConvert.DeserializeObject(Of Global.System.Data.DataTable)(Me.tableauPalmares.ToString())
        End Function
        
        ''' <summary>
        ''' Value getter for id 17.
        ''' </summary>
        Friend Function ValueType___Expr17Get() As Global.System.Data.DataTable
            Me.GetValueTypeValues()
            Return __Expr17Get
        End Function
        
         ''' <summary>
         ''' Tree for id 19.
         ''' </summary>
         Friend Function __Expr19GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Integer)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Integer))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("__Expr19Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr19Get() As Integer
            ' A Nothing table makes .Rows fail with a NullReferenceException.
            Return Me.dataTablePalmares.Rows.Count
        End Function
        
        ''' <summary>
        ''' Value getter for id 19.
        ''' </summary>
        Friend Function ValueType___Expr19Get() As Integer
            Me.GetValueTypeValues()
            Return __Expr19Get
        End Function
        
         ''' <summary>
         ''' Tree for id 21.
         ''' </summary>
         Friend Function __Expr21GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Object))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("__Expr21Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr21Get() As Object
            ' Reads the field copy of slot 0. For 7 the result is "Nombre d'enregistrements : 7".
            Return ("Nombre d'enregistrements : " + Me.nombreEnregistrements.ToString)
        End Function
        
        ''' <summary>
        ''' The refresh here is what makes the count current.
        ''' </summary>
        Friend Function ValueType___Expr21Get() As Object
            Me.GetValueTypeValues()
            Return __Expr21Get
        End Function
        
         ''' <summary>
         ''' Tree for id 34.
         ''' </summary>
         Friend Function __Expr34GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Object))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("__Expr34Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr34Get() As Object
            ' A fixed text that reads no slot.
            Return "Fin du listage"
        End Function
        
        ''' <summary>
        ''' Value getter for id 34.
        ''' </summary>
        Friend Function ValueType___Expr34Get() As Object
            Me.GetValueTypeValues()
            Return __Expr34Get
        End Function
        
         ''' <summary>
         ''' Refreshes both Integer fields. The read-only class has no matching write-back.
         ''' </summary>
         Protected Overrides Sub GetValueTypeValues()
            nombreEnregistrements = CType(Me.GetVariableValue((0 + locationsOffset)),Integer)
            numeroEnregistrement = CType(Me.GetVariableValue((10 + locationsOffset)),Integer)
             MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Same eleven-slot check as the writable class, used by the read-only ids.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Fewer than 11 references fails at once.
            If (validateLocationCount AndAlso (locationReferences.Count < 11)) Then
                 Return false
            End If
            If validateLocationCount Then
                 ' Offset from the end of the list. For example, 12 references give offset 1.
                 offset = (locationReferences.Count - 11)
            End If
            ' Read later by the constructor of this class.
            expectedLocationsCount = 11
            ' Checks slot 0 for name and exact type Integer.
            If ((Not (locationReferences(offset + 0).Name = "nombreEnregistrements")  _
                        OrElse Not (locationReferences(offset + 0).Type Is GetType(Integer)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 1).Name = "dataTablePalmares")  _
                        OrElse Not (locationReferences(offset + 1).Type Is GetType(Global.System.Data.DataTable)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 2).Name = "annee")  _
                        OrElse Not (locationReferences(offset + 2).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 3).Name = "tableauPalmares")  _
                        OrElse Not (locationReferences(offset + 3).Type Is GetType(Global.Newtonsoft.Json.Linq.JArray)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 4).Name = "affichageJSON")  _
                        OrElse Not (locationReferences(offset + 4).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 5).Name = "listeChemins")  _
                        OrElse Not (locationReferences(offset + 5).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 6).Name = "cheminScriptPython")  _
                        OrElse Not (locationReferences(offset + 6).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 7).Name = "racineApplicationsLocales")  _
                        OrElse Not (locationReferences(offset + 7).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 8).Name = "librairiePython312")  _
                        OrElse Not (locationReferences(offset + 8).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 9).Name = "environnementPython312")  _
                        OrElse Not (locationReferences(offset + 9).Type Is GetType(String)))) Then
                Return false
            End If
            If ((Not (locationReferences(offset + 10).Name = "numeroEnregistrement")  _
                        OrElse Not (locationReferences(offset + 10).Type Is GetType(Integer)))) Then
                Return false
            End If
            ' Continues the chain at the read-only Context1, with False and the same offset.
            Return  Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds slot 11, PythonEngineSessionProperty, the argument the Python scope hands to its body.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext3
        Inherits Main_Expressions_TypedDataContext2
        
        ''' <summary>
        ''' Offset for the Python-scope layout, the count minus 12.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 12 by Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' With 12 references the offset is 0, so slot 11 is the last reference.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False keeps Context2 from computing its own count-minus-11 offset, which here would
            ' be one too high.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Location-based form.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Tree-building form.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Slot 11, untyped Object, so no cast is applied.
        ''' </summary>
        Protected Property PythonEngineSessionProperty() As Object
            Get
                Return  Me.GetVariableValue((11 + locationsOffset))
            End Get
            Set
                Me.SetVariableValue((11 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Forwarding helper under this class's name.
        ''' </summary>
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Passes the offset down so that Context2's slots 0 to 10 use it too.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
             MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Checks only slot 11, then lets Context2 check slots 0 to 10 with the same offset.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' At least 12 references are required.
            If (validateLocationCount AndAlso (locationReferences.Count < 12)) Then
                 Return false
            End If
            If validateLocationCount Then
                 ' The offset is the count minus 12, so slot 11 is the last reference.
                 offset = (locationReferences.Count - 12)
            End If
            expectedLocationsCount = 12
            ' The name must be PythonEngineSessionProperty and the type exactly Object.
            If ((Not (locationReferences(offset + 11).Name = "PythonEngineSessionProperty")  _
                        OrElse Not (locationReferences(offset + 11).Type Is GetType(Object)))) Then
                Return false
            End If
            ' False keeps Context2 from recomputing the offset as the count minus 11.
            Return  Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds slot 11, PythonEngineSessionProperty, the argument the Python scope hands to its body.
    ''' Read-only: no setters and no write-back of the value-type variables.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext3_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly
        
        ''' <summary>
        ''' Offset for the read-only Python-scope layout.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 12 by Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' This constructor serves index 2 of the cache array, the only one used for id 12.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False to the parent.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Location-based form.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Tree-building form.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Read-only access to slot 11.
        ''' </summary>
        Protected ReadOnly Property PythonEngineSessionProperty() As Object
            Get
                Return  Me.GetVariableValue((11 + locationsOffset))
            End Get
        End Property
        
        ''' <summary>
        ''' InvokeExpression calls this helper for id 12.
        ''' </summary>
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Passes the offset down the read-only chain.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
             MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
         ''' <summary>
         ''' Tree for id 12.
         ''' </summary>
         Friend Function __Expr12GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext3_ForReadOnly).GetMethod("__Expr12Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr12Get() As String
            ' Uses & and a forward slash. A cheminScriptPython of D:\py gives
            ' D:\py/Liste_vainqueurs_tdf.py.
            Return (Me.cheminScriptPython & "/Liste_vainqueurs_tdf.py")
        End Function
        
        ''' <summary>
        ''' Value getter for id 12.
        ''' </summary>
        Friend Function ValueType___Expr12Get() As String
            Me.GetValueTypeValues()
            Return __Expr12Get
        End Function
        
        ''' <summary>
        ''' Read-only twin of Context3.Validate.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' At least 12 references are required.
            If (validateLocationCount AndAlso (locationReferences.Count < 12)) Then
                 Return false
            End If
            If validateLocationCount Then
                 ' Offset from the end of the list.
                 offset = (locationReferences.Count - 12)
            End If
            ' Stored for the constructor of index 2.
            expectedLocationsCount = 12
            ' Checks slot 11 for name and exact type.
            If ((Not (locationReferences(offset + 11).Name = "PythonEngineSessionProperty")  _
                        OrElse Not (locationReferences(offset + 11).Type Is GetType(Object)))) Then
                Return false
            End If
            ' Continues with the read-only main check at the same offset.
            Return  Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds slot 11, ExcelProcessScopeTag, the process the Excel process scope hands to its body.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext4
        Inherits Main_Expressions_TypedDataContext2
        
        ''' <summary>
        ''' Offset for the Excel process layout. Context5 also uses it as the parent of the workbook
        ''' layout.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 12 by Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' With True, the offset is the count minus 12.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False to Context2.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Location-based form.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Tree-building form.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Slot 11 here holds the Excel process. It occupies the same position that Context3 gives
        ''' to the Python session.
        ''' </summary>
        Protected Property ExcelProcessScopeTag() As Global.UiPath.Excel.IExcelProcess
            Get
                ' The cast fails if slot 11 holds anything other than an IExcelProcess.
                Return  CType(Me.GetVariableValue((11 + locationsOffset)),Global.UiPath.Excel.IExcelProcess)
            End Get
            Set
                Me.SetVariableValue((11 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Forwarding helper under this class's name.
        ''' </summary>
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Passes the offset down to Context2 and beyond.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
             MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Checks slot 11 for the Excel process, then the main eleven.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' At least 12 references are required.
            If (validateLocationCount AndAlso (locationReferences.Count < 12)) Then
                 Return false
            End If
            If validateLocationCount Then
                 ' Offset from the end. When Context5 calls in with False, its own offset is kept
                 ' instead.
                 offset = (locationReferences.Count - 12)
            End If
            expectedLocationsCount = 12
            ' The type must be exactly IExcelProcess.
            If ((Not (locationReferences(offset + 11).Name = "ExcelProcessScopeTag")  _
                        OrElse Not (locationReferences(offset + 11).Type Is GetType(Global.UiPath.Excel.IExcelProcess)))) Then
                Return false
            End If
            ' Continues at Context2 with the same offset.
            Return  Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds slot 11, ExcelProcessScopeTag, the process the Excel process scope hands to its body.
    ''' Read-only: no setters and no write-back of the value-type variables.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext4_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly
        
        ''' <summary>
        ''' Read-only offset for the Excel process layout.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 12 by Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Constructs with the count-minus-12 offset when asked.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False to the read-only main class.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Location-based form.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Tree-building form.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Read-only access to slot 11.
        ''' </summary>
        Protected ReadOnly Property ExcelProcessScopeTag() As Global.UiPath.Excel.IExcelProcess
            Get
                Return  CType(Me.GetVariableValue((11 + locationsOffset)),Global.UiPath.Excel.IExcelProcess)
            End Get
        End Property
        
        ''' <summary>
        ''' Forwarding helper.
        ''' </summary>
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Chains the offset downward.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
             MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Read-only twin of Context4.Validate.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' At least 12 references are required.
            If (validateLocationCount AndAlso (locationReferences.Count < 12)) Then
                 Return false
            End If
            If validateLocationCount Then
                 ' Offset from the end of the list.
                 offset = (locationReferences.Count - 12)
            End If
            ' Stored for direct construction with True.
            expectedLocationsCount = 12
            ' Checks slot 11 for the Excel process.
            If ((Not (locationReferences(offset + 11).Name = "ExcelProcessScopeTag")  _
                        OrElse Not (locationReferences(offset + 11).Type Is GetType(Global.UiPath.Excel.IExcelProcess)))) Then
                Return false
            End If
            ' Continues at the read-only main class.
            Return  Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds slot 12, ExcelWorkbookScope, the workbook the Excel application scope hands to its body.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext5
        Inherits Main_Expressions_TypedDataContext4
        
        ''' <summary>
        ''' Offset for the workbook layout, the count minus 13.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 13 by Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' With 13 references the offset is 0. Slot 12 is the workbook and slot 11 the process.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False keeps Context4 and Context2 from computing offsets against 12 and 11.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Location-based form.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Tree-building form.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Slot 12, the workbook.
        ''' </summary>
        Protected Property ExcelWorkbookScope() As Global.UiPath.Excel.WorkbookApplication
            Get
                ' The cast fails unless slot 12 holds a WorkbookApplication.
                Return  CType(Me.GetVariableValue((12 + locationsOffset)),Global.UiPath.Excel.WorkbookApplication)
            End Get
            Set
                Me.SetVariableValue((12 + locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' InvokeExpression calls this helper for index 5.
        ''' </summary>
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Sends the offset through Context4 and Context2, so every inherited slot lines up.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
             MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
         ''' <summary>
         ''' Tree for id 23.
         ''' </summary>
         Friend Function __Expr23GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Integer)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Integer))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext5)), GetType(Main_Expressions_TypedDataContext5).GetMethod("__Expr23Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr23Get() As Integer
            ' Reads the numeroEnregistrement field inherited from Context2.
            Return Me.numeroEnregistrement
        End Function
        
        ''' <summary>
        ''' Refreshes the fields through Context2's GetValueTypeValues before reading.
        ''' </summary>
        Friend Function ValueType___Expr23Get() As Integer
            Me.GetValueTypeValues()
            Return __Expr23Get
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Sub __Expr23Set(ByVal value As Integer)
            ' Changes only the field.
            Me.numeroEnregistrement = value
        End Sub
        
        ''' <summary>
        ''' The write-back through Context2's SetValueTypeValues stores the new record number in
        ''' slot 10.
        ''' </summary>
        Friend Sub ValueType___Expr23Set(ByVal value As Integer)
            Me.GetValueTypeValues()
            Me.__Expr23Set(value)
            Me.SetValueTypeValues()
        End Sub
        
        ''' <summary>
        ''' Checks slot 12, then hands on to Context4 for slot 11 and to Context2 for the main
        ''' eleven.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' At least 13 references are required.
            If (validateLocationCount AndAlso (locationReferences.Count < 13)) Then
                 Return false
            End If
            If validateLocationCount Then
                 ' For example, 15 references give offset 2, so the workbook is reference 14.
                 offset = (locationReferences.Count - 13)
            End If
            ' Stored for the index 5 constructor.
            expectedLocationsCount = 13
            ' The name must be ExcelWorkbookScope and the type exactly WorkbookApplication.
            If ((Not (locationReferences(offset + 12).Name = "ExcelWorkbookScope")  _
                        OrElse Not (locationReferences(offset + 12).Type Is GetType(Global.UiPath.Excel.WorkbookApplication)))) Then
                Return false
            End If
            ' Context4 checks slot 11 with the same offset.
            Return  Main_Expressions_TypedDataContext4.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds slot 12, ExcelWorkbookScope, the workbook the Excel application scope hands to its body.
    ''' Read-only: no setters and no write-back of the value-type variables.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext5_ForReadOnly
        Inherits Main_Expressions_TypedDataContext4_ForReadOnly
        
        ''' <summary>
        ''' Offset for the read-only workbook layout.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 13 by Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' This constructor serves index 4, shared by ids 22 and 24 to 33.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False to the read-only Excel process class.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Location-based form.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                 Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Tree-building form.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Read-only access to slot 12.
        ''' </summary>
        Protected ReadOnly Property ExcelWorkbookScope() As Global.UiPath.Excel.WorkbookApplication
            Get
                Return  CType(Me.GetVariableValue((12 + locationsOffset)),Global.UiPath.Excel.WorkbookApplication)
            End Get
        End Property
        
        ''' <summary>
        ''' Forwarding helper for index 4.
        ''' </summary>
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
             Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Passes the offset down the read-only chain.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
             MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
         ''' <summary>
         ''' Tree for id 22.
         ''' </summary>
         Friend Function __Expr22GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Integer)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Integer))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext5_ForReadOnly)), GetType(Main_Expressions_TypedDataContext5_ForReadOnly).GetMethod("__Expr22Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr22Get() As Integer
            ' A literal. The refresh in the value getter has no effect on it.
            Return 1
        End Function
        
        ''' <summary>
        ''' Value getter for id 22.
        ''' </summary>
        Friend Function ValueType___Expr22Get() As Integer
            Me.GetValueTypeValues()
            Return __Expr22Get
        End Function
        
         ''' <summary>
         ''' Tree for id 24.
         ''' </summary>
         Friend Function __Expr24GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext5_ForReadOnly)), GetType(Main_Expressions_TypedDataContext5_ForReadOnly).GetMethod("__Expr24Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr24Get() As String
            ' Reads the refreshed field. Record 3 gives "A4".
            Return ("A" & (Me.numeroEnregistrement + 1).ToString)
        End Function
        
        ''' <summary>
        ''' Value getter for id 24.
        ''' </summary>
        Friend Function ValueType___Expr24Get() As String
            Me.GetValueTypeValues()
            Return __Expr24Get
        End Function
        
         ''' <summary>
         ''' Tree for id 25.
         ''' </summary>
         Friend Function __Expr25GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext5_ForReadOnly)), GetType(Main_Expressions_TypedDataContext5_ForReadOnly).GetMethod("__Expr25Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr25Get() As String
            ' A column named annee that is missing makes Item throw, and a record outside 1 to
            ' Rows.Count makes Rows throw.
            Return Me.dataTablePalmares.Rows(Me.numeroEnregistrement - 1).Item("annee").ToString
        End Function
        
        ''' <summary>
        ''' Value getter for id 25.
        ''' </summary>
        Friend Function ValueType___Expr25Get() As String
            Me.GetValueTypeValues()
            Return __Expr25Get
        End Function
        
         ''' <summary>
         ''' Tree for id 26.
         ''' </summary>
         Friend Function __Expr26GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext5_ForReadOnly)), GetType(Main_Expressions_TypedDataContext5_ForReadOnly).GetMethod("__Expr26Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr26Get() As String
            ' Record 3 gives "B4".
            Return ("B" & (Me.numeroEnregistrement + 1).ToString)
        End Function
        
        ''' <summary>
        ''' Value getter for id 26.
        ''' </summary>
        Friend Function ValueType___Expr26Get() As String
            Me.GetValueTypeValues()
            Return __Expr26Get
        End Function
        
         ''' <summary>
         ''' Tree for id 27.
         ''' </summary>
         Friend Function __Expr27GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext5_ForReadOnly)), GetType(Main_Expressions_TypedDataContext5_ForReadOnly).GetMethod("__Expr27Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr27Get() As String
            ' Reads the vainqueur column of row numeroEnregistrement minus 1.
            Return Me.dataTablePalmares.Rows(Me.numeroEnregistrement - 1).Item("vainqueur").ToString
        End Function
        
        ''' <summary>
        ''' Value getter for id 27.
        ''' </summary>
        Friend Function ValueType___Expr27Get() As String
            Me.GetValueTypeValues()
            Return __Expr27Get
        End Function
        
         ''' <summary>
         ''' Tree for id 28.
         ''' </summary>
         Friend Function __Expr28GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext5_ForReadOnly)), GetType(Main_Expressions_TypedDataContext5_ForReadOnly).GetMethod("__Expr28Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr28Get() As String
            ' Record 3 gives "C4".
            Return ("C" & (Me.numeroEnregistrement + 1).ToString)
        End Function
        
        ''' <summary>
        ''' Value getter for id 28.
        ''' </summary>
        Friend Function ValueType___Expr28Get() As String
            Me.GetValueTypeValues()
            Return __Expr28Get
        End Function
        
         ''' <summary>
         ''' Tree for id 29.
         ''' </summary>
         Friend Function __Expr29GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext5_ForReadOnly)), GetType(Main_Expressions_TypedDataContext5_ForReadOnly).GetMethod("__Expr29Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr29Get() As String
            ' Reads the deuxieme column of the same zero-based row.
            Return Me.dataTablePalmares.Rows(Me.numeroEnregistrement - 1).Item("deuxieme").ToString
        End Function
        
        ''' <summary>
        ''' Value getter for id 29.
        ''' </summary>
        Friend Function ValueType___Expr29Get() As String
            Me.GetValueTypeValues()
            Return __Expr29Get
        End Function
        
         ''' <summary>
         ''' Tree for id 30.
         ''' </summary>
         Friend Function __Expr30GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext5_ForReadOnly)), GetType(Main_Expressions_TypedDataContext5_ForReadOnly).GetMethod("__Expr30Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr30Get() As String
            ' Record 3 gives "D4".
            Return ("D" & (Me.numeroEnregistrement + 1).ToString)
        End Function
        
        ''' <summary>
        ''' Value getter for id 30.
        ''' </summary>
        Friend Function ValueType___Expr30Get() As String
            Me.GetValueTypeValues()
            Return __Expr30Get
        End Function
        
         ''' <summary>
         ''' Tree for id 31.
         ''' </summary>
         Friend Function __Expr31GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext5_ForReadOnly)), GetType(Main_Expressions_TypedDataContext5_ForReadOnly).GetMethod("__Expr31Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr31Get() As String
            ' Reads the troisieme column of the same zero-based row.
            Return Me.dataTablePalmares.Rows(Me.numeroEnregistrement - 1).Item("troisieme").ToString
        End Function
        
        ''' <summary>
        ''' Value getter for id 31.
        ''' </summary>
        Friend Function ValueType___Expr31Get() As String
            Me.GetValueTypeValues()
            Return __Expr31Get
        End Function
        
         ''' <summary>
         ''' Tree for id 32.
         ''' </summary>
         Friend Function __Expr32GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Integer)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Integer))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext5_ForReadOnly)), GetType(Main_Expressions_TypedDataContext5_ForReadOnly).GetMethod("__Expr32Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr32Get() As Integer
            ' Returns the next number without changing slot 10.
            Return (Me.numeroEnregistrement + 1)
        End Function
        
        ''' <summary>
        ''' Value getter for id 32.
        ''' </summary>
        Friend Function ValueType___Expr32Get() As Integer
            Me.GetValueTypeValues()
            Return __Expr32Get
        End Function
        
         ''' <summary>
         ''' Tree for id 33, typed Func(Of Boolean).
         ''' </summary>
         Friend Function __Expr33GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambdaExpression As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Boolean)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Boolean))(Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext5_ForReadOnly)), GetType(Main_Expressions_TypedDataContext5_ForReadOnly).GetMethod("__Expr33Get", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance, Nothing, New Global.System.Type() {}, Nothing)))
            Return Me.RewriteExpressionTree(lambdaExpression)
        End Function
        
         <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Friend Function __Expr33Get() As Boolean
            ' Both operands are refreshed field copies of slots 10 and 0.
            Return (Me.numeroEnregistrement <= Me.nombreEnregistrements)
        End Function
        
        ''' <summary>
        ''' The refresh matters here because both Integers change between loop passes while the
        ''' instance is reused.
        ''' </summary>
        Friend Function ValueType___Expr33Get() As Boolean
            Me.GetValueTypeValues()
            Return __Expr33Get
        End Function
        
        ''' <summary>
        ''' Read-only twin of Context5.Validate.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' At least 13 references are required.
            If (validateLocationCount AndAlso (locationReferences.Count < 13)) Then
                 Return false
            End If
            If validateLocationCount Then
                 ' Offset from the end. With 13 references, slot 12 is reference 12.
                 offset = (locationReferences.Count - 13)
            End If
            ' Stored for the index 4 constructor.
            expectedLocationsCount = 13
            ' Checks slot 12 for the workbook.
            If ((Not (locationReferences(offset + 12).Name = "ExcelWorkbookScope")  _
                        OrElse Not (locationReferences(offset + 12).Type Is GetType(Global.UiPath.Excel.WorkbookApplication)))) Then
                Return false
            End If
            ' Continues at the read-only Excel process class with the same offset.
            Return  Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
End Class
End Namespace
