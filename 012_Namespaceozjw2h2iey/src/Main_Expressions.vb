' Supplies precompiled VB expressions for a workflow whose expressions read a string array, count
' it, build a count message, compare and increment an integer counter, strip an "_id" :
' ObjectId(...) entry from a text, and open a local JSON resource. The host first calls
' CanExecuteExpression with an expression's text, result type and visible variables. A match
' yields a numeric id, and that id then selects a branch in InvokeExpression or
' GetExpressionTreeForExpression. Each branch builds or reuses a nested typed data context, which
' maps workflow variables to location slots by a fixed index plus an offset. Those contexts form
' two inheritance chains, one writable and one ForReadOnly, and each level adds variables to the
' one below it.
Partial Public Class Main_Expressions
    Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    ''' <summary>
    ''' The root activity given to the constructor. It is passed to the data context activity
    ''' lookup, to every cache lookup and to each GetLocation call in the activity-context overload
    ''' of InvokeExpression.
    ''' </summary>
    Private rootActivity As Global.System.Activities.Activity
    
	''' <summary>
	''' Result of GetDataContextActivities for the root, held as Object. It stays Nothing until the
	''' first InvokeExpression call that has an activity context, and every later call reuses it.
	''' </summary>
	Private dataContextActivities As Object
    
	''' <summary>
	''' Assigned only in the constructor, to True, and forwarded unchanged with the root to the data
	''' context activity and cache lookups.
	''' </summary>
	Private forImplementation As Boolean
    
    ''' <summary>
    ''' Stores the root activity that every later data context lookup depends on. A null argument
    ''' throws ArgumentNullException naming rootActivity, so no instance exists without a root.
    ''' </summary>
    Public Sub New(ByVal rootActivity As Global.System.Activities.Activity)
        forImplementation = true
		' Comparing the Is Nothing test with False is a negated null test. Only a non-null root is
		' stored; Nothing falls through to the throw.
		If ((rootActivity Is Nothing)  _
                    = false) Then 
            Me.rootActivity = rootActivity
        Else
            Throw New Global.System.ArgumentNullException("rootActivity")
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext) As Object Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' Data context activities are looked up once per instance. The helper on
        ' TypedDataContext0_ForReadOnly only forwards to
        ' CompiledDataContext.GetDataContextActivities.
        If (Me.dataContextActivities Is Nothing) Then 
            Me.dataContextActivities = Main_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        If (expressionId = 0) Then 
            Dim dataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext()
            ' The count 4 matches the four context types this method stores in slots 0 to 3. Every
            ' branch passes the same count, so all branches agree on the array size even though
            ' they name different helper classes.
            dataContexts = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            ' Slot 0 is filled lazily. A context already in the slot is reused, so the location
            ' offset computed when it was created stays in force for later calls that receive the
            ' same array.
            If (dataContexts(0) Is Nothing) Then 
                ' Passing True makes the constructor compute the offset as locations.Count minus
                ' the expected count that Validate stored for this class, which is 4. With 4
                ' references the offset is 0; with 6 it is 2.
                dataContexts(0) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            ' The wrapper refreshes the value-type fields and then calls LocalResource.FromPath on
            ' the fixed file name. No workflow variable feeds this result.
            Return CType(dataContexts(0),Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr0Get()
        ElseIf (expressionId = 1) Then 
            Dim dataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext()
            ' Reference expressions use the writable TypedDataContext3 in slot 1, because the
            ' Location returned below must be able to write listeDocuments back.
            dataContexts = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(1) Is Nothing) Then 
                dataContexts(1) = New Main_Expressions_TypedDataContext3(locations, activityContext, true)
            End If
            Dim currentDataContext As Main_Expressions_TypedDataContext3
            currentDataContext = CType(dataContexts(1),Main_Expressions_TypedDataContext3)
            ' GetLocation receives the getter and setter pair together with the id, root and
            ' context. Both delegates act on listeDocuments at location index 0 plus the offset,
            ' so an assignment through the returned Location lands in that slot.
            Return currentDataContext.GetLocation(Of System.String())(AddressOf currentDataContext.ValueType___Expr1Get, AddressOf currentDataContext.ValueType___Expr1Set, expressionId, Me.rootActivity, activityContext)
        ElseIf (expressionId = 2) Then 
            Dim dataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext()
            ' Id 2 shares slot 0 with ids 0, 4, 5 and 11. All of them are read-only expressions
            ' over the same four-variable layout.
            dataContexts = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(0) Is Nothing) Then 
                dataContexts(0) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(dataContexts(0),Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr2Get()
        ElseIf (expressionId = 3) Then 
            Dim dataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext()
            dataContexts = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(1) Is Nothing) Then 
                dataContexts(1) = New Main_Expressions_TypedDataContext3(locations, activityContext, true)
            End If
            Dim currentDataContext As Main_Expressions_TypedDataContext3
            currentDataContext = CType(dataContexts(1),Main_Expressions_TypedDataContext3)
            ' nombreDocuments is an Integer held in a field. ValueType___Expr3Set therefore
            ' refreshes the fields, assigns the new value and then writes both integer fields back
            ' through SetValueTypeValues.
            Return currentDataContext.GetLocation(Of System.Int32)(AddressOf currentDataContext.ValueType___Expr3Get, AddressOf currentDataContext.ValueType___Expr3Set, expressionId, Me.rootActivity, activityContext)
        ElseIf (expressionId = 4) Then 
            Dim dataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext()
            dataContexts = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(0) Is Nothing) Then 
                dataContexts(0) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(dataContexts(0),Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr4Get()
        ElseIf (expressionId = 5) Then 
            Dim dataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext()
            dataContexts = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(0) Is Nothing) Then 
                dataContexts(0) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(dataContexts(0),Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr5Get()
        ElseIf (expressionId = 6) Then 
            Dim dataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext()
            ' Expressions on currentText and on the counter need the six-variable layout, so they
            ' use the TypedDataContext5_ForReadOnly instance kept in slot 2.
            dataContexts = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(2) Is Nothing) Then 
                dataContexts(2) = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(dataContexts(2),Main_Expressions_TypedDataContext5_ForReadOnly).ValueType___Expr6Get()
        ElseIf (expressionId = 7) Then 
            Dim dataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext()
            dataContexts = Main_Expressions_TypedDataContext5.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            ' compteurDocuments as an assignable target needs the writable TypedDataContext5. It
            ' is kept in slot 3, apart from the read-only context in slot 2.
            If (dataContexts(3) Is Nothing) Then 
                dataContexts(3) = New Main_Expressions_TypedDataContext5(locations, activityContext, true)
            End If
            Dim currentDataContext As Main_Expressions_TypedDataContext5
            currentDataContext = CType(dataContexts(3),Main_Expressions_TypedDataContext5)
            ' Writing through this Location sets compteurDocuments, and SetValueTypeValues then
            ' writes both compteurDocuments and nombreDocuments back, at indices 1 and 2 plus the
            ' offset.
            Return currentDataContext.GetLocation(Of System.Int32)(AddressOf currentDataContext.ValueType___Expr7Get, AddressOf currentDataContext.ValueType___Expr7Set, expressionId, Me.rootActivity, activityContext)
        ElseIf (expressionId = 8) Then 
            Dim dataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext()
            dataContexts = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(2) Is Nothing) Then 
                dataContexts(2) = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(dataContexts(2),Main_Expressions_TypedDataContext5_ForReadOnly).ValueType___Expr8Get()
        ElseIf (expressionId = 9) Then 
            Dim dataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext()
            dataContexts = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(2) Is Nothing) Then 
                dataContexts(2) = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(dataContexts(2),Main_Expressions_TypedDataContext5_ForReadOnly).ValueType___Expr9Get()
        ElseIf (expressionId = 10) Then 
            Dim dataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext()
            dataContexts = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(2) Is Nothing) Then 
                dataContexts(2) = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(dataContexts(2),Main_Expressions_TypedDataContext5_ForReadOnly).ValueType___Expr10Get()
        ElseIf (expressionId = 11) Then 
            Dim dataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext()
            dataContexts = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (dataContexts(0) Is Nothing) Then 
                dataContexts(0) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(dataContexts(0),Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr11Get()
        Else
            ' An id outside 0 to 11 returns Nothing rather than throwing. CanExecuteExpression
            ' reports -1 with False for any text it does not match.
            Return Nothing
        End If
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As System.Int32, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location)) As Object Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        If (expressionId = 0) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext3_ForReadOnly
            ' The offset is locations.Count minus the expected count that Validate stored, so
            ' Validate for this class must already have run. If it has not, the expected count is
            ' 0 and the offset equals locations.Count, which puts every variable index past the
            ' end of the list.
            currentDataContext = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return currentDataContext.ValueType___Expr0Get()
        ElseIf (expressionId = 1) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext3
            currentDataContext = New Main_Expressions_TypedDataContext3(locations, true)
            ' Two-argument GetLocation: this path supplies no root activity and no activity
            ' context.
            Return currentDataContext.GetLocation(Of System.String())(AddressOf currentDataContext.ValueType___Expr1Get, AddressOf currentDataContext.ValueType___Expr1Set)
        ElseIf (expressionId = 2) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext3_ForReadOnly
            currentDataContext = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return currentDataContext.ValueType___Expr2Get()
        ElseIf (expressionId = 3) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext3
            currentDataContext = New Main_Expressions_TypedDataContext3(locations, true)
            Return currentDataContext.GetLocation(Of System.Int32)(AddressOf currentDataContext.ValueType___Expr3Get, AddressOf currentDataContext.ValueType___Expr3Set)
        ElseIf (expressionId = 4) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext3_ForReadOnly
            currentDataContext = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return currentDataContext.ValueType___Expr4Get()
        ElseIf (expressionId = 5) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext3_ForReadOnly
            currentDataContext = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return currentDataContext.ValueType___Expr5Get()
        ElseIf (expressionId = 6) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext5_ForReadOnly
            currentDataContext = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return currentDataContext.ValueType___Expr6Get()
        ElseIf (expressionId = 7) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext5
            currentDataContext = New Main_Expressions_TypedDataContext5(locations, true)
            ' Same pattern as id 3, but on the six-variable writable layout, so an assignment to
            ' compteurDocuments is written back at index 1 plus the offset.
            Return currentDataContext.GetLocation(Of System.Int32)(AddressOf currentDataContext.ValueType___Expr7Get, AddressOf currentDataContext.ValueType___Expr7Set)
        ElseIf (expressionId = 8) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext5_ForReadOnly
            currentDataContext = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return currentDataContext.ValueType___Expr8Get()
        ElseIf (expressionId = 9) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext5_ForReadOnly
            currentDataContext = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return currentDataContext.ValueType___Expr9Get()
        ElseIf (expressionId = 10) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext5_ForReadOnly
            currentDataContext = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return currentDataContext.ValueType___Expr10Get()
        ElseIf (expressionId = 11) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext3_ForReadOnly
            currentDataContext = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return currentDataContext.ValueType___Expr11Get()
        Else
            ' Unknown ids give Nothing, as in the other overload.
            Return Nothing
        End If
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(ByVal type As Global.System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        If (((isReference = false)  _
                    AndAlso ((type Is GetType(UiPath.Platform.ResourceHandling.ILocalResource))  _
                    AndAlso ((expressionText = "LocalResource.FromPath(""voitures_sport_sauvegarde.json"")")  _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)))) = true) Then 
            ' Id 0 is a value of type ILocalResource for the fixed FromPath text. It still
            ' requires the four-variable read-only layout, although the text uses no variable.
            expressionId = 0
            Return true
        ElseIf (((isReference = true)  _
                    AndAlso ((type Is GetType(System.String()))  _
                    AndAlso ((expressionText = "listeDocuments")  _
                    AndAlso Main_Expressions_TypedDataContext3.Validate(locations, true, 0)))) = true) Then 
            ' Id 1 is listeDocuments as an assignable String() target, validated against the
            ' writable four-variable layout.
            expressionId = 1
            Return true
        ElseIf (((isReference = false)  _
                    AndAlso ((type Is GetType(System.Int32))  _
                    AndAlso ((expressionText = "listeDocuments.Count")  _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)))) = true) Then 
            ' Id 2 is listeDocuments.Count as an Int32 value. It is evaluated through
            ' Enumerable.Count.
            expressionId = 2
            Return true
        ElseIf (((isReference = true)  _
                    AndAlso ((type Is GetType(System.Int32))  _
                    AndAlso ((expressionText = "nombreDocuments")  _
                    AndAlso Main_Expressions_TypedDataContext3.Validate(locations, true, 0)))) = true) Then 
            ' Id 3 is nombreDocuments as an assignable Int32 target.
            expressionId = 3
            Return true
        ElseIf (((isReference = false)  _
                    AndAlso ((type Is GetType(System.Object))  _
                    AndAlso ((expressionText = """Nombre de documents : "" & nombreDocuments.ToString")  _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)))) = true) Then 
            ' Id 4 is the count message as Object. The text's doubled quotes are VB escapes for
            ' the quotes around the literal prefix.
            expressionId = 4
            Return true
        ElseIf (((isReference = false)  _
                    AndAlso ((type Is GetType(System.Collections.IEnumerable))  _
                    AndAlso ((expressionText = "listeDocuments")  _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)))) = true) Then 
            ' Id 5 has the same text as id 1 and is told apart by isReference False and the
            ' IEnumerable type. Because types are compared with Is, a value request typed String()
            ' for listeDocuments matches neither id and ends at -1.
            expressionId = 5
            Return true
        ElseIf (((isReference = false)  _
                    AndAlso ((type Is GetType(System.Int32))  _
                    AndAlso ((expressionText = "compteurDocuments + 1")  _
                    AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)))) = true) Then 
            ' Id 6 is compteurDocuments + 1 as Int32. It needs the six-variable read-only layout,
            ' so fewer than six references fail here.
            expressionId = 6
            Return true
        ElseIf (((isReference = true)  _
                    AndAlso ((type Is GetType(System.Int32))  _
                    AndAlso ((expressionText = "compteurDocuments")  _
                    AndAlso Main_Expressions_TypedDataContext5.Validate(locations, true, 0)))) = true) Then 
            ' Id 7 is compteurDocuments as an assignable Int32, validated against the writable
            ' six-variable layout.
            expressionId = 7
            Return true
        ElseIf (((isReference = false)  _
                    AndAlso ((type Is GetType(System.Object))  _
                    AndAlso ((expressionText = "currentText")  _
                    AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)))) = true) Then 
            ' Id 8 is currentText widened to Object.
            expressionId = 8
            Return true
        ElseIf (((isReference = false)  _
                    AndAlso ((type Is GetType(System.String))  _
                    AndAlso ((expressionText = "System.Text.RegularExpressions.Regex.Replace(currentText, """"""_id""""\s*:\s*ObjectId\("""".*?""""\),?\s*"", """")")  _
                    AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)))) = true) Then 
            ' Id 9 is the regex removal applied to currentText, typed String. Each doubled quote
            ' in this text stands for a single quote character in the expression.
            expressionId = 9
            Return true
        ElseIf (((isReference = false)  _
                    AndAlso ((type Is GetType(System.Boolean))  _
                    AndAlso ((expressionText = "compteurDocuments < nombreDocuments")  _
                    AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)))) = true) Then 
            ' Id 10 is the comparison compteurDocuments < nombreDocuments as Boolean.
            expressionId = 10
            Return true
        ElseIf (((isReference = false)  _
                    AndAlso ((type Is GetType(System.Object))  _
                    AndAlso ((expressionText = """Fin de l'export des documents de la collection 'voitures_sport'""")  _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)))) = true) Then 
            ' Id 11 is a constant message as Object, checked against the four-variable read-only
            ' layout.
            expressionId = 11
            Return true
        Else
            ' The ByRef id is set to -1 on failure, so a caller never keeps an id left over from
            ' an earlier match.
            expressionId = -1
            Return false
        End If
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As Global.System.Collections.Generic.IList(Of String) Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        Return New Global.System.Collections.Generic.List(Of String)()
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference)) As Global.System.Linq.Expressions.Expression Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        If (expressionId = 0) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext3_ForReadOnly
            ' Only the reference list is passed on; locationsOffset keeps its default of 0 at
            ' every level of the chain.
            currentDataContext = New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return currentDataContext.__Expr0GetTree
        ElseIf (expressionId = 1) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext3
            currentDataContext = New Main_Expressions_TypedDataContext3(locationReferences)
            Return currentDataContext.__Expr1GetTree
        ElseIf (expressionId = 2) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext3_ForReadOnly
            currentDataContext = New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return currentDataContext.__Expr2GetTree
        ElseIf (expressionId = 3) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext3
            currentDataContext = New Main_Expressions_TypedDataContext3(locationReferences)
            Return currentDataContext.__Expr3GetTree
        ElseIf (expressionId = 4) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext3_ForReadOnly
            currentDataContext = New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return currentDataContext.__Expr4GetTree
        ElseIf (expressionId = 5) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext3_ForReadOnly
            currentDataContext = New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return currentDataContext.__Expr5GetTree
        ElseIf (expressionId = 6) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext5_ForReadOnly
            currentDataContext = New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences)
            Return currentDataContext.__Expr6GetTree
        ElseIf (expressionId = 7) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext5
            currentDataContext = New Main_Expressions_TypedDataContext5(locationReferences)
            Return currentDataContext.__Expr7GetTree
        ElseIf (expressionId = 8) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext5_ForReadOnly
            currentDataContext = New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences)
            Return currentDataContext.__Expr8GetTree
        ElseIf (expressionId = 9) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext5_ForReadOnly
            currentDataContext = New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences)
            Return currentDataContext.__Expr9GetTree
        ElseIf (expressionId = 10) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext5_ForReadOnly
            currentDataContext = New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences)
            Return currentDataContext.__Expr10GetTree
        ElseIf (expressionId = 11) Then 
            Dim currentDataContext As Main_Expressions_TypedDataContext3_ForReadOnly
            currentDataContext = New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return currentDataContext.__Expr11GetTree
        Else
            ' Unknown ids yield no tree.
            Return Nothing
        End If
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
   Private Class Main_Expressions_TypedDataContext0
        Inherits Global.System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' Offset added to each variable index. This level defines no variables itself, but derived
        ''' levels push their offset down to it through SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Number of trailing location references this class expects. Validate writes it and the
        ''' constructors read it. It is Shared, so it holds whatever the last Validate call for this
        ''' class stored.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Hands locations and context to CompiledDataContext and, only when asked, computes the
        ''' offset as locations.Count minus the expected count. Derived constructors always pass
        ''' False, so only the class actually instantiated computes the offset.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                ' With an expected count of 0 at this level, the offset equals locations.Count.
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Counterpart for evaluation against concrete Location values without an activity context.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Used when building expression trees: it stores the references and computes no offset.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Forwards the root and flag unchanged to CompiledDataContext.GetDataContextActivities.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' Forwards to CompiledDataContext.GetCompiledDataContextCache. Each derived class repeats
        ''' this forwarder with Shadows, so naming a different class still results in the same
        ''' underlying call.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Bottom of the offset chain. Each derived SetLocationsOffset stores its own copy and then
        ''' calls MyBase, and the chain ends here.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' Base case of the Validate chain. There are no variables to check, so it records 0
        ''' expected locations and accepts.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            ' Recorded even when derived levels call with validateLocationCount False, so a later
            ' constructor of this exact class would use 0.
            Main_Expressions_TypedDataContext0.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
   Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits Global.System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' Same role as in TypedDataContext0, for the read-only chain.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Expected trailing reference count for this class, set to 0 by its Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Same offset rule as TypedDataContext0, for the read-only chain.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' InvokeExpression calls this once to fill dataContextActivities. It forwards directly to
        ''' CompiledDataContext.GetDataContextActivities.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' Base case of the read-only Validate chain: it records 0 and accepts.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
   Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions_TypedDataContext0
        
        ''' <summary>
        ''' Each level declares its own private offset because the base's private field is invisible
        ''' here. SetLocationsOffset keeps all the copies equal.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Shared per class; Validate sets it to 0 because this level adds no variables.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Calls the base constructor with False so the base does not compute an offset from its
        ''' own expected count. This level then computes the offset once and pushes it down the
        ''' chain.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Declared Shadows rather than Overrides. A call through Me in this class's constructor
        ''' therefore binds to this version, which stores the value here and then hands it to the
        ''' base level.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Adds no variable checks of its own.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            Main_Expressions_TypedDataContext1.expectedLocationsCount = 0
            ' Passes validateLocationCount False so the level below keeps the offset already
            ' worked out instead of recomputing it from its own count.
            Return Main_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
   Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions_TypedDataContext0_ForReadOnly
        
        ''' <summary>
        ''' Own copy of the offset for the read-only chain, kept in step by SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' As in TypedDataContext1: the base gets False and this level computes and propagates the
        ''' offset.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the offset here and forwards it to TypedDataContext0_ForReadOnly.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Adds no checks and forwards to the base with the caller's offset.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 0
            Return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
   Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1
        
        ''' <summary>
        ''' Offset used by listeDocuments and by this level's GetValueTypeValues and
        ''' SetValueTypeValues. Classes 3 to 5 inherit those members, so this copy must receive the
        ''' same offset through the SetLocationsOffset chain.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 3 by Validate, the number of variables at this level.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Snapshot of compteurDocuments, location index 1 plus offset. As a value type it is
        ''' copied into this field by GetValueTypeValues and written back by SetValueTypeValues, so
        ''' between those calls it may differ from the location.
        ''' </summary>
        Protected compteurDocuments As Integer
        
        ''' <summary>
        ''' Snapshot of nombreDocuments, location index 2 plus offset, with the same copy-in and
        ''' copy-out rules.
        ''' </summary>
        Protected nombreDocuments As Integer
        
        ''' <summary>
        ''' When this class is instantiated directly, the offset is Count minus 3.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' A reference-typed variable read and written straight through location index 0 plus
        ''' offset. No copy is kept, so each read reflects the location at that moment.
        ''' </summary>
        Protected Property listeDocuments() As String()
            Get
                Return CType(Me.GetVariableValue(0+ Me.locationsOffset),String())
            End Get
            Set
                Me.SetVariableValue(0+ Me.locationsOffset, value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Copies the two Integer variables from indices 1 and 2 plus offset into the fields, then
        ''' lets the base refresh its own values. The ValueType wrappers call this before every
        ''' evaluation. For example, with offset 2 it reads indices 3 and 4.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.compteurDocuments = CType(Me.GetVariableValue(1+ Me.locationsOffset),Integer)
            Me.nombreDocuments = CType(Me.GetVariableValue(2+ Me.locationsOffset),Integer)
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Inverse of GetValueTypeValues. It writes both fields back even when only one changed, so
        ''' the fields must be refreshed first, as the ValueType setters do.
        ''' </summary>
        Protected Overrides Sub SetValueTypeValues()
            Me.SetVariableValue(1+ Me.locationsOffset, Me.compteurDocuments)
            Me.SetVariableValue(2+ Me.locationsOffset, Me.nombreDocuments)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Checks the three variables this level adds. When validateLocationCount is True, the
        ''' offset is Count minus 3, so these variables are expected at the end of the list. When it
        ''' is False, as in a call from level 3, the caller's offset is used.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Fewer than three references cannot hold this layout, so the check fails before any
            ' indexing.
            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                Return false
            ElseIf validateLocationCount Then 
                ' For example, a Count of 5 gives an offset of 2, so references 2, 3 and 4 are
                ' checked.
                offset = (locationReferences.Count - 3)
            End If
            Main_Expressions_TypedDataContext2.expectedLocationsCount = 3
            ' Each variable must match both its name and its exact type: listeDocuments as
            ' String() at the offset, then compteurDocuments and nombreDocuments as Int32 at
            ' offset plus 1 and offset plus 2.
            If ((locationReferences(offset+ 0).Name <> "listeDocuments")  _
                        OrElse (locationReferences(offset+ 0).Type IsNot GetType(System.String()))) Then
                Return false
            ElseIf ((locationReferences(offset+ 1).Name <> "compteurDocuments")  _
                        OrElse (locationReferences(offset+ 1).Type IsNot GetType(System.Int32))) Then
                Return false
            ElseIf ((locationReferences(offset+ 2).Name <> "nombreDocuments")  _
                        OrElse (locationReferences(offset+ 2).Type IsNot GetType(System.Int32))) Then
                Return false
            End If
            ' Level 1 adds nothing and passes down to level 0, which records its own count and
            ' accepts.
            Return Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
   Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions_TypedDataContext1_ForReadOnly
        
        ''' <summary>
        ''' Own offset for the read-only level, used by listeDocuments and GetValueTypeValues below.
        ''' </summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' The read-only chain still copies the integers into fields so expressions can read them.
        ''' It has no SetValueTypeValues override, so changes to these fields are not written back
        ''' by this level.
        ''' </summary>
        Protected compteurDocuments As Integer
        
        Protected nombreDocuments As Integer
        
        ''' <summary>
        ''' Computes the offset from the expected count of 3 only when this class is instantiated
        ''' directly.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Getter only, so expressions compiled against this class cannot assign listeDocuments.
        ''' </summary>
        Protected ReadOnly Property listeDocuments() As String()
            Get
                Return CType(Me.GetVariableValue(0+ Me.locationsOffset),String())
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Same copy-in as the writable level, reading indices 1 and 2 plus offset.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.compteurDocuments = CType(Me.GetVariableValue(1+ Me.locationsOffset),Integer)
            Me.nombreDocuments = CType(Me.GetVariableValue(2+ Me.locationsOffset),Integer)
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Same name, type and position checks as TypedDataContext2.Validate, recorded for the
        ''' read-only class.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                Return false
            ElseIf validateLocationCount Then 
                offset = (locationReferences.Count - 3)
            End If
            Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 3
            If ((locationReferences(offset+ 0).Name <> "listeDocuments")  _
                        OrElse (locationReferences(offset+ 0).Type IsNot GetType(System.String()))) Then
                Return false
            ElseIf ((locationReferences(offset+ 1).Name <> "compteurDocuments")  _
                        OrElse (locationReferences(offset+ 1).Type IsNot GetType(System.Int32))) Then
                Return false
            ElseIf ((locationReferences(offset+ 2).Name <> "nombreDocuments")  _
                        OrElse (locationReferences(offset+ 2).Type IsNot GetType(System.Int32))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
   Private Class Main_Expressions_TypedDataContext3
        Inherits Main_Expressions_TypedDataContext2
        
        ''' <summary>
        ''' Offset used by MongoClient and propagated to the lower levels.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 4 by Validate and used by the constructor to compute offsets for slot 1 contexts.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' A direct instance with four references gets offset 0, and the value is pushed down to
        ''' levels 2, 1 and 0.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext3.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext3.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Reference-typed variable at location index 3 plus offset, read and written live.
        ''' </summary>
        Protected Property MongoClient() As Global.MongoDB.Driver.MongoClient
            Get
                Return CType(Me.GetVariableValue(3+ Me.locationsOffset),Global.MongoDB.Driver.MongoClient)
            End Get
            Set
                Me.SetVariableValue(3+ Me.locationsOffset, value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Builds a lambda returning listeDocuments. Its body reads the property through the getter
        ''' found by reflection on TypedDataContext2, with this context as a constant target. New
        ''' Type(-1) {} is an empty type array, which selects the parameterless getter. The tree is
        ''' passed through RewriteExpressionTree before it is returned.
        ''' </summary>
        Friend Function __Expr1GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of System.String()))
            exprTree = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of System.String()))(Global.System.Linq.Expressions.Expression.Property(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_listeDocuments", (System.Reflection.BindingFlags.NonPublic  _
                                Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public)), Nothing, New Global.System.Type(-1) {}, Nothing)))
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr1Get() As System.String()
            Return Me.listeDocuments
        End Function
        
        ''' <summary>
        ''' Refreshes the value-type fields before evaluating. listeDocuments itself is read live
        ''' from its location.
        ''' </summary>
        Public Function ValueType___Expr1Get() As System.String()
            Me.GetValueTypeValues
            Return Me.__Expr1Get
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr1Set(ByVal value As System.String())
            Me.listeDocuments = value
        End Sub
        
        ''' <summary>
        ''' Order matters: refresh the fields, assign, then write the fields back. Without the
        ''' refresh, SetValueTypeValues would write stale integers over the counters.
        ''' </summary>
        Public Sub ValueType___Expr1Set(ByVal value As System.String())
            Me.GetValueTypeValues
            Me.__Expr1Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr3GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of System.Int32))
            ' The tree reads the nombreDocuments field declared on TypedDataContext2, the same
            ' field that GetValueTypeValues fills, rather than the location itself.
            exprTree = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of System.Int32))(Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3)), GetType(Main_Expressions_TypedDataContext2).GetField("nombreDocuments", (System.Reflection.BindingFlags.NonPublic  _
                                Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public)))))
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr3Get() As System.Int32
            Return Me.nombreDocuments
        End Function
        
        ''' <summary>
        ''' The field must be refreshed first; otherwise it keeps the value from the last refresh or
        ''' its default of 0.
        ''' </summary>
        Public Function ValueType___Expr3Get() As System.Int32
            Me.GetValueTypeValues
            Return Me.__Expr3Get
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr3Set(ByVal value As System.Int32)
            Me.nombreDocuments = value
        End Sub
        
        ''' <summary>
        ''' Assigns nombreDocuments and writes both integer fields back, so compteurDocuments is
        ''' rewritten with the value just read.
        ''' </summary>
        Public Sub ValueType___Expr3Set(ByVal value As System.Int32)
            Me.GetValueTypeValues
            Me.__Expr3Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Needs at least four references and requires MongoClient of type MongoClient at offset
        ''' plus 3. It then checks the three level-2 variables at the same offset. With exactly four
        ''' references the offset is 0 and the expected order is listeDocuments, compteurDocuments,
        ''' nombreDocuments, MongoClient.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return false
            ElseIf validateLocationCount Then 
                offset = (locationReferences.Count - 4)
            End If
            Main_Expressions_TypedDataContext3.expectedLocationsCount = 4
            ' The name and exact type must both match, so a reference typed as a base or interface
            ' of MongoClient fails.
            If ((locationReferences(offset+ 3).Name <> "MongoClient")  _
                        OrElse (locationReferences(offset+ 3).Type IsNot GetType(Global.MongoDB.Driver.MongoClient))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
   Partial Private Class Main_Expressions_TypedDataContext3_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly
        
        ''' <summary>
        ''' Own offset for the read-only level 3, kept equal to the lower levels by
        ''' SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' This is the constructor used for slot 0. With the expected count of 4 it gives
                ' offset Count minus 4.
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Getter only: read-only expressions can read MongoClient from index 3 plus offset but
        ''' cannot assign it.
        ''' </summary>
        Protected ReadOnly Property MongoClient() As Global.MongoDB.Driver.MongoClient
            Get
                Return CType(Me.GetVariableValue(3+ Me.locationsOffset),Global.MongoDB.Driver.MongoClient)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Builds a call to the static LocalResource.FromPath(String), found by reflection with
        ''' Static and Public flags, with the file name as a constant argument.
        ''' </summary>
        Friend Function __Expr0GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of UiPath.Platform.ResourceHandling.ILocalResource))
            exprTree = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of UiPath.Platform.ResourceHandling.ILocalResource))(Global.System.Linq.Expressions.Expression.Call(Nothing, GetType(UiPath.Platform.ResourceHandling.LocalResource).GetMethod("FromPath", (System.Reflection.BindingFlags.NonPublic  _
                                Or (System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public)), Nothing, New Global.System.Type() {GetType(System.String)}, Nothing), New Global.System.Linq.Expressions.Expression() {Global.System.Linq.Expressions.Expression.Constant("voitures_sport_sauvegarde.json", GetType(System.String))}))
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr0Get() As UiPath.Platform.ResourceHandling.ILocalResource
            ' Each evaluation calls FromPath again and returns whatever it produces.
            Return UiPath.Platform.ResourceHandling.LocalResource.FromPath("voitures_sport_sauvegarde.json")
        End Function
        
        ''' <summary>
        ''' The field refresh has no effect on this result but keeps the same calling pattern as the
        ''' other wrappers.
        ''' </summary>
        Public Function ValueType___Expr0Get() As UiPath.Platform.ResourceHandling.ILocalResource
            Me.GetValueTypeValues
            Return Me.__Expr0Get
        End Function
        
        Friend Function __Expr2GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of System.Int32))
            ' The Count method is taken from a delegate bound to Enumerable.Count over
            ' IEnumerable(Of String). That picks the one-argument generic overload without a name
            ' lookup, and its single argument is the listeDocuments getter.
            exprTree = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of System.Int32))(Global.System.Linq.Expressions.Expression.Call(Nothing, New Global.System.Func(Of Global.System.Collections.Generic.IEnumerable(Of System.String), System.Int32)(AddressOf System.Linq.Enumerable.Count).Method, New Global.System.Linq.Expressions.Expression() {Global.System.Linq.Expressions.Expression.Property(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_listeDocuments", (System.Reflection.BindingFlags.NonPublic  _
                                Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public)), Nothing, New Global.System.Type(-1) {}, Nothing))}))
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr2Get() As System.Int32
            ' Enumerable.Count on a String() returns its length, for example 3 for a three-element
            ' array. An array that is Nothing raises ArgumentNullException.
            Return System.Linq.Enumerable.Count(Me.listeDocuments)
        End Function
        
        Public Function ValueType___Expr2Get() As System.Int32
            Me.GetValueTypeValues
            Return Me.__Expr2Get
        End Function
        
        Friend Function __Expr4GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of System.Object))
            ' Builds String.Concat(String, String) on the literal prefix and Int32.ToString()
            ' applied to the nombreDocuments field, then converts the string to Object to match
            ' the declared result type.
            exprTree = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of System.Object))(Global.System.Linq.Expressions.Expression.Convert(Global.System.Linq.Expressions.Expression.Call(Nothing, GetType(System.String).GetMethod("Concat", (System.Reflection.BindingFlags.NonPublic  _
                                Or (System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public)), Nothing, New Global.System.Type() {GetType(System.String), GetType(System.String)}, Nothing), New Global.System.Linq.Expressions.Expression() {Global.System.Linq.Expressions.Expression.Constant("Nombre de documents : ", GetType(System.String)), Global.System.Linq.Expressions.Expression.Call(Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("nombreDocuments", (System.Reflection.BindingFlags.NonPublic  _
                                        Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public)))), GetType(System.Int32).GetMethod("ToString", (System.Reflection.BindingFlags.NonPublic  _
                                        Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public)), Nothing, New Global.System.Type(-1) {}, Nothing), New Global.System.Linq.Expressions.Expression(-1) {})}), GetType(System.Object)))
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr4Get() As System.Object
            ' For example, with nombreDocuments equal to 12 the result is the prefix followed by
            ' 12. It depends on GetValueTypeValues having refreshed the field first.
            Return ("Nombre de documents : " & Me.nombreDocuments.ToString)
        End Function
        
        Public Function ValueType___Expr4Get() As System.Object
            Me.GetValueTypeValues
            Return Me.__Expr4Get
        End Function
        
        Friend Function __Expr5GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Collections.IEnumerable))
            ' Converts the String() property value to IEnumerable, a reference conversion that
            ' keeps the same array.
            exprTree = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.System.Collections.IEnumerable))(Global.System.Linq.Expressions.Expression.Convert(Global.System.Linq.Expressions.Expression.Property(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_listeDocuments", (System.Reflection.BindingFlags.NonPublic  _
                                Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public)), Nothing, New Global.System.Type(-1) {}, Nothing)), GetType(Global.System.Collections.IEnumerable)))
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr5Get() As Global.System.Collections.IEnumerable
            ' Returns the array itself typed as IEnumerable. An array that is Nothing is returned
            ' as Nothing rather than raising an error here.
            Return Me.listeDocuments
        End Function
        
        Public Function ValueType___Expr5Get() As Global.System.Collections.IEnumerable
            Me.GetValueTypeValues
            Return Me.__Expr5Get
        End Function
        
        Friend Function __Expr11GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of System.Object))
            ' A constant string converted to Object. No context member is involved.
            exprTree = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of System.Object))(Global.System.Linq.Expressions.Expression.Convert(Global.System.Linq.Expressions.Expression.Constant("Fin de l'export des documents de la collection 'voitures_sport'", GetType(System.String)), GetType(System.Object)))
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr11Get() As System.Object
            Return "Fin de l'export des documents de la collection 'voitures_sport'"
        End Function
        
        Public Function ValueType___Expr11Get() As System.Object
            Me.GetValueTypeValues
            Return Me.__Expr11Get
        End Function
        
        ''' <summary>
        ''' Same checks as TypedDataContext3.Validate, recorded for the read-only class.
        ''' CanExecuteExpression uses this Validate for ids 0, 2, 4, 5 and 11.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return false
            ElseIf validateLocationCount Then 
                offset = (locationReferences.Count - 4)
            End If
            Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount = 4
            If ((locationReferences(offset+ 3).Name <> "MongoClient")  _
                        OrElse (locationReferences(offset+ 3).Type IsNot GetType(Global.MongoDB.Driver.MongoClient))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
   Private Class Main_Expressions_TypedDataContext4
        Inherits Main_Expressions_TypedDataContext3
        
        ''' <summary>
        ''' Own offset for level 4, used by currentText.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 5 by Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext4.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext4.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Reference-typed variable at location index 4 plus offset.
        ''' </summary>
        Protected Property currentText() As String
            Get
                Return CType(Me.GetVariableValue(4+ Me.locationsOffset),String)
            End Get
            Set
                Me.SetVariableValue(4+ Me.locationsOffset, value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Needs at least five references and requires currentText as String at offset plus 4, then
        ''' delegates to level 3 with the same offset. With five references the offset is 0.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 5)) Then
                Return false
            ElseIf validateLocationCount Then 
                offset = (locationReferences.Count - 5)
            End If
            Main_Expressions_TypedDataContext4.expectedLocationsCount = 5
            ' The name and type check comes before the lower levels, so a mismatch here fails
            ' without checking them.
            If ((locationReferences(offset+ 4).Name <> "currentText")  _
                        OrElse (locationReferences(offset+ 4).Type IsNot GetType(System.String))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext3.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
   Private Class Main_Expressions_TypedDataContext4_ForReadOnly
        Inherits Main_Expressions_TypedDataContext3_ForReadOnly
        
        ''' <summary>
        ''' Own offset for read-only level 4.
        ''' </summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Getter only, reading location index 4 plus offset.
        ''' </summary>
        Protected ReadOnly Property currentText() As String
            Get
                Return CType(Me.GetVariableValue(4+ Me.locationsOffset),String)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Same checks as TypedDataContext4.Validate, on the read-only chain.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 5)) Then
                Return false
            ElseIf validateLocationCount Then 
                offset = (locationReferences.Count - 5)
            End If
            Main_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount = 5
            If ((locationReferences(offset+ 4).Name <> "currentText")  _
                        OrElse (locationReferences(offset+ 4).Type IsNot GetType(System.String))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
   Private Class Main_Expressions_TypedDataContext5
        Inherits Main_Expressions_TypedDataContext4
        
        ''' <summary>
        ''' Own offset for level 5, used by documentExport.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 6 by Validate; used when slot 3 contexts compute their offset.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' The constructor for slot 3. It computes Count minus 6 and pushes the offset through
        ''' levels 4 down to 0.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext5.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext5.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Reference-typed variable at location index 5 plus offset.
        ''' </summary>
        Protected Property documentExport() As String
            Get
                Return CType(Me.GetVariableValue(5+ Me.locationsOffset),String)
            End Get
            Set
                Me.SetVariableValue(5+ Me.locationsOffset, value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        ''' <summary>
        ''' The tree reads the compteurDocuments field declared on TypedDataContext2, with this
        ''' context as a constant target.
        ''' </summary>
        Friend Function __Expr7GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of System.Int32))
            exprTree = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of System.Int32))(Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext5)), GetType(Main_Expressions_TypedDataContext2).GetField("compteurDocuments", (System.Reflection.BindingFlags.NonPublic  _
                                Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public)))))
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr7Get() As System.Int32
            Return Me.compteurDocuments
        End Function
        
        ''' <summary>
        ''' Refreshes the fields from the locations so the counter returned is current.
        ''' </summary>
        Public Function ValueType___Expr7Get() As System.Int32
            Me.GetValueTypeValues
            Return Me.__Expr7Get
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr7Set(ByVal value As System.Int32)
            Me.compteurDocuments = value
        End Sub
        
        ''' <summary>
        ''' Refresh, assign, write back. SetValueTypeValues rewrites nombreDocuments too, with the
        ''' value just read.
        ''' </summary>
        Public Sub ValueType___Expr7Set(ByVal value As System.Int32)
            Me.GetValueTypeValues
            Me.__Expr7Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Needs six references, with documentExport as String at offset plus 5, then delegates
        ''' down. With exactly six the layout is listeDocuments, compteurDocuments, nombreDocuments,
        ''' MongoClient, currentText, documentExport.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 6)) Then
                Return false
            ElseIf validateLocationCount Then 
                offset = (locationReferences.Count - 6)
            End If
            Main_Expressions_TypedDataContext5.expectedLocationsCount = 6
            ' The first failing position stops the check, and the lower levels are not consulted.
            If ((locationReferences(offset+ 5).Name <> "documentExport")  _
                        OrElse (locationReferences(offset+ 5).Type IsNot GetType(System.String))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext4.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
   Private Class Main_Expressions_TypedDataContext5_ForReadOnly
        Inherits Main_Expressions_TypedDataContext4_ForReadOnly
        
        ''' <summary>
        ''' Own offset for read-only level 5.
        ''' </summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' The constructor for slot 2. It computes Count minus 6 and pushes the offset down
                ' the read-only chain.
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext5_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext5_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Getter only, reading location index 5 plus offset.
        ''' </summary>
        Protected ReadOnly Property documentExport() As String
            Get
                Return CType(Me.GetVariableValue(5+ Me.locationsOffset),String)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        Friend Function __Expr6GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of System.Int32))
            ' Uses AddChecked, so adding 1 to Int32.MaxValue raises OverflowException instead of
            ' wrapping to a negative value.
            exprTree = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of System.Int32))(Global.System.Linq.Expressions.Expression.AddChecked(Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext5_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("compteurDocuments", (System.Reflection.BindingFlags.NonPublic  _
                                Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public)))), Global.System.Linq.Expressions.Expression.Constant(1, GetType(System.Int32))))
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr6Get() As System.Int32
            ' For example, compteurDocuments 4 gives 5. The field must already be refreshed by
            ' GetValueTypeValues.
            Return (Me.compteurDocuments + 1)
        End Function
        
        Public Function ValueType___Expr6Get() As System.Int32
            Me.GetValueTypeValues
            Return Me.__Expr6Get
        End Function
        
        Friend Function __Expr8GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of System.Object))
            ' Reads currentText through its getter on TypedDataContext4_ForReadOnly and converts
            ' the result to Object.
            exprTree = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of System.Object))(Global.System.Linq.Expressions.Expression.Convert(Global.System.Linq.Expressions.Expression.Property(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext5_ForReadOnly)), GetType(Main_Expressions_TypedDataContext4_ForReadOnly).GetMethod("get_currentText", (System.Reflection.BindingFlags.NonPublic  _
                                Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public)), Nothing, New Global.System.Type(-1) {}, Nothing)), GetType(System.Object)))
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr8Get() As System.Object
            Return Me.currentText
        End Function
        
        Public Function ValueType___Expr8Get() As System.Object
            Me.GetValueTypeValues
            Return Me.__Expr8Get
        End Function
        
        Friend Function __Expr9GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of System.String))
            ' Calls the static Regex.Replace(String, String, String) overload with currentText as
            ' input, the pattern as a constant and an empty replacement, so every match is
            ' removed.
            exprTree = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of System.String))(Global.System.Linq.Expressions.Expression.Call(Nothing, GetType(System.Text.RegularExpressions.Regex).GetMethod("Replace", (System.Reflection.BindingFlags.NonPublic  _
                                Or (System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public)), Nothing, New Global.System.Type() {GetType(System.String), GetType(System.String), GetType(System.String)}, Nothing), New Global.System.Linq.Expressions.Expression() {Global.System.Linq.Expressions.Expression.Property(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext5_ForReadOnly)), GetType(Main_Expressions_TypedDataContext4_ForReadOnly).GetMethod("get_currentText", (System.Reflection.BindingFlags.NonPublic  _
                                    Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public)), Nothing, New Global.System.Type(-1) {}, Nothing)), Global.System.Linq.Expressions.Expression.Constant("""_id""\s*:\s*ObjectId\("".*?""\),?\s*", GetType(System.String)), Global.System.Linq.Expressions.Expression.Constant("", GetType(System.String))}))
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr9Get() As System.String
            ' Removes "_id", optional spaces, a colon, ObjectId(" up to the nearest "), an
            ' optional comma and the whitespace after it. For example, { "_id" : ObjectId("abc"),
            ' "nom" : "x" } becomes { "nom" : "x" }. Text with no match comes back unchanged, and
            ' a currentText of Nothing raises ArgumentNullException.
            Return System.Text.RegularExpressions.Regex.Replace(Me.currentText, """_id""\s*:\s*ObjectId\("".*?""\),?\s*", "")
        End Function
        
        Public Function ValueType___Expr9Get() As System.String
            Me.GetValueTypeValues
            Return Me.__Expr9Get
        End Function
        
        Friend Function __Expr10GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of System.Boolean))
            ' Builds LessThan over the compteurDocuments and nombreDocuments fields, both declared
            ' on TypedDataContext2_ForReadOnly.
            exprTree = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of System.Boolean))(Global.System.Linq.Expressions.Expression.LessThan(Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext5_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("compteurDocuments", (System.Reflection.BindingFlags.NonPublic  _
                                Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public)))), Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext5_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("nombreDocuments", (System.Reflection.BindingFlags.NonPublic  _
                                Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public))))))
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr10Get() As System.Boolean
            ' For example, 2 < 3 gives True and 3 < 3 gives False. Both fields come from the last
            ' GetValueTypeValues call.
            Return (Me.compteurDocuments < Me.nombreDocuments)
        End Function
        
        Public Function ValueType___Expr10Get() As System.Boolean
            Me.GetValueTypeValues
            Return Me.__Expr10Get
        End Function
        
        ''' <summary>
        ''' Same checks as TypedDataContext5.Validate, on the read-only chain. CanExecuteExpression
        ''' uses it for ids 6, 8, 9 and 10.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 6)) Then
                Return false
            ElseIf validateLocationCount Then 
                offset = (locationReferences.Count - 6)
            End If
            Main_Expressions_TypedDataContext5_ForReadOnly.expectedLocationsCount = 6
            If ((locationReferences(offset+ 5).Name <> "documentExport")  _
                        OrElse (locationReferences(offset+ 5).Type IsNot GetType(System.String))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
End Class
