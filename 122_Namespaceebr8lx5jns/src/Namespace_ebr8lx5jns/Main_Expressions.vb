Option Strict On
Option Explicit On
Option Infer Off

Namespace Namespace_ebr8lx5jns
''' <summary>
''' Evaluates a fixed set of 27 workflow expressions over nine workflow variables plus, for some
''' ids, a tenth location that is either PythonEngineSessionProperty or the loop element Item.
''' CanExecuteExpression turns an expression's exact text, result type and reference flag into an
''' id, and its Validate calls check the location layout and record each context class's expected
''' location count in shared fields. InvokeExpression builds or reuses the context class for that
''' id, whose constructor turns the recorded count into an offset into the location list, and
''' returns a value or a read-write Location. GetExpressionTreeForExpression returns a LINQ
''' expression tree for each id.
''' </summary>
Public Class Main_Expressions
  Implements System.Activities.XamlIntegration.ICompiledExpressionRoot

    ''' <summary>
    ''' Root activity whose compiled data contexts back every expression below. Set once in the
    ''' constructor and never replaced.
    ''' </summary>
    Private rootActivity As System.Activities.Activity
    ''' <summary>
    ''' Filled on the first call to the LocationReference overload of InvokeExpression and reused by
    ''' every later call on this instance.
    ''' </summary>
    Private dataContextActivities As Object
    ''' <summary>
    ''' Always True here. It is passed to every data-context lookup, so all lookups go through the
    ''' implementation view of the root activity.
    ''' </summary>
    Private forImplementation As Boolean = True

    ''' <summary>
    ''' The root activity passed in here is the one every cached data context and every reference
    ''' location resolves against.
    ''' </summary>
    Public Sub New(ByVal rootActivity As System.Activities.Activity)
        ' Fails fast on a missing root. Without this check the first expression call would hit a
        ' null root deep inside the data-context lookup.
        If Object.Equals(rootActivity, Nothing) Then Throw New System.ArgumentNullException("rootActivity")
        ' Stored for three later uses: the one-time data-context lookup, the cache lookup made on
        ' every call of the LocationReference overload of InvokeExpression, and the five-argument
        ' GetLocation calls that build reference Locations. The Location overload and the tree
        ' method never read it. An instance used only through them still needs a non-null root,
        ' but only because of the check above.
        Me.rootActivity = rootActivity
    End Sub

    ''' <summary>
    ''' Returns the constant "VB" on every call, whatever the id or state. The expression texts
    ''' compared in CanExecuteExpression are written in that language's syntax: &amp; and + join
    ''' strings, VbCrLf marks line breaks and quotes inside literals are doubled. A text written in
    ''' any other syntax finds no id.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.BrowsableAttribute(False)> _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function


    ''' <summary>
    ''' Runs expression number expressionId against the live activity context. Each expression uses
    ''' a cached data-context object from one of five fixed cache slots. Reference expressions
    ''' return a Location with a getter and setter. Value expressions return the computed value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.BrowsableAttribute(False)> _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' This test is the only place the field is filled. It runs before any id is examined, so
        ' even an unknown id triggers the lookup on a first call. The Location overload of
        ' InvokeExpression and GetExpressionTreeForExpression never read the field, so they work
        ' even while it is still Nothing.
        If Me.dataContextActivities Is Nothing Then
            ' Fetched lazily and only once. The value depends only on rootActivity and
            ' forImplementation, and neither changes after construction.
            Me.dataContextActivities = Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If

        ' Each If block below ends in Return, so at most one runs per call and the order of the
        ' blocks does not change the result. Every branch passes 5 as the cache length because
        ' five context classes are cached, each always in the same slot: 0 for
        ' TypedDataContext2_ForReadOnly, 1 for TypedDataContext2, 2 for
        ' TypedDataContext3_ForReadOnly, 3 for TypedDataContext4_ForReadOnly and 4 for
        ' TypedDataContext4. If a branch stored its class in another class's slot, the CType of
        ' the next branch reading that slot would throw.
        If expressionId = 0 Then
            'Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            ' The first expression that needs this slot creates the context. Later expressions of
            ' the same class reuse it, so its location offset is computed only once per cache.
            If dataContext(0) Is Nothing Then
                ' The True argument makes the constructor derive the location offset from
                ' locations.Count and the count that Validate stored. Validate for this class must
                ' therefore have run before this line.
                dataContext(0) = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
    
            ' A value expression hands back the computed object, so nothing the caller does with
            ' it reaches a workflow variable. Ids 0, 2, 4, 7, 9, 10, 11, 14, 16, 17 and 26 all use
            ' this slot-0 context. Whichever of them runs first creates it, and the others reuse
            ' it on the same cache array without recomputing its offset.
            Return CType(dataContext(0),Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr0Get()
        End If

        ' Id 1 is the first of seven reference branches that share slot 1: ids 1, 3, 5, 6, 8, 13
        ' and 15. Whichever of them runs first on a cache array constructs the TypedDataContext2.
        ' The offset fixed at that moment then serves all seven, so the location list passed on
        ' that first call sets the layout for the rest.
        If expressionId = 1 Then
            'racineApplicationsLocales
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If dataContext(1) Is Nothing Then
                dataContext(1) = New Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
    
            ' The getter and setter delegates below are bound to this cached instance. The
            ' returned Location therefore reads and writes through the offset that instance
            ' computed when it was first created, not through the list passed on this call.
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2 = CType(dataContext(1), Main_Expressions.Main_Expressions_TypedDataContext2)
            ' A reference expression hands back a Location instead of a value. Its getter and
            ' setter delegates write through to the workflow variable racineApplicationsLocales,
            ' so an Assign activity can store into it.
            Return _dataContext_.GetLocation(Of String)(New System.Func(Of String)(AddressOf _dataContext_.ValueType___Expr1Get), New System.Action(Of String)(AddressOf _dataContext_.ValueType___Expr1Set), expressionId, Me.rootActivity, activityContext)
        End If

        ' Id 2 appends a fixed folder literal to racineApplicationsLocales through the shared
        ' slot-0 context. Because the literal ends with a backslash, the result always ends with a
        ' separator. A root that already ends with one yields a doubled backslash: "C:\A\" gives
        ' "C:\A\\Programs\Python\Python312\".
        If expressionId = 2 Then
            'racineApplicationsLocales+"\Programs\Python\Python312\"
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If dataContext(0) Is Nothing Then
                dataContext(0) = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
    
            Return CType(dataContext(0),Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr2Get()
        End If

        ' Id 3 is the reference form of environnementPython312. It reuses the slot-1 context of id
        ' 1, so only its getter and setter delegates differ. Both delegates read and write index 7
        ' plus the offset that the context already holds.
        If expressionId = 3 Then
            'environnementPython312
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If dataContext(1) Is Nothing Then
                dataContext(1) = New Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
    
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2 = CType(dataContext(1), Main_Expressions.Main_Expressions_TypedDataContext2)
            ' The five-argument GetLocation also receives the id, the root activity and the
            ' activity context, all of which this overload has. The Location overload of
            ' InvokeExpression calls the two-argument form with only the delegates, so a change to
            ' how Locations are built has to be checked on both paths.
            Return _dataContext_.GetLocation(Of String)(New System.Func(Of String)(AddressOf _dataContext_.ValueType___Expr3Get), New System.Action(Of String)(AddressOf _dataContext_.ValueType___Expr3Set), expressionId, Me.rootActivity, activityContext)
        End If

        ' Id 4 uses the same root and the same slot-0 context as id 2, and the two results differ
        ' only in the file name that ends the literal. Example: a root of "C:\A" gives
        ' "C:\A\Programs\Python\Python312\python312.dll". An empty root leaves only the literal,
        ' which starts with a backslash.
        If expressionId = 4 Then
            'racineApplicationsLocales+"\Programs\Python\Python312\python312.dll"
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If dataContext(0) Is Nothing Then
                dataContext(0) = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
    
            Return CType(dataContext(0),Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr4Get()
        End If

        ' Id 5 makes librairiePython312 assignable through index 6 plus the slot-1 offset. The
        ' same text requested as a String without the reference flag is id 10, which goes through
        ' the read-only slot-0 context instead.
        If expressionId = 5 Then
            'librairiePython312
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If dataContext(1) Is Nothing Then
                dataContext(1) = New Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
    
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2 = CType(dataContext(1), Main_Expressions.Main_Expressions_TypedDataContext2)
            Return _dataContext_.GetLocation(Of String)(New System.Func(Of String)(AddressOf _dataContext_.ValueType___Expr5Get), New System.Action(Of String)(AddressOf _dataContext_.ValueType___Expr5Set), expressionId, Me.rootActivity, activityContext)
        End If

        ' Id 6 makes cheminScriptPython, index 4 plus the offset, assignable. Id 7 shows this
        ' variable in its summary text and id 12 joins it with "/Liste_personnes.py", so whatever
        ' is written here shapes both of those texts.
        If expressionId = 6 Then
            'cheminScriptPython
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If dataContext(1) Is Nothing Then
                dataContext(1) = New Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
    
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2 = CType(dataContext(1), Main_Expressions.Main_Expressions_TypedDataContext2)
            Return _dataContext_.GetLocation(Of String)(New System.Func(Of String)(AddressOf _dataContext_.ValueType___Expr6Get), New System.Action(Of String)(AddressOf _dataContext_.ValueType___Expr6Set), expressionId, Me.rootActivity, activityContext)
        End If

        ' Id 7 reads four of the nine variables through the slot-0 context:
        ' racineApplicationsLocales, environnementPython312, librairiePython312 and
        ' cheminScriptPython. Each is read once per evaluation, so the text shows the values at
        ' the moment of the call. A variable that is Nothing shows as empty text between its label
        ' and the next line break.
        If expressionId = 7 Then
            '"Chemin vers les applications locales : " & racineApplicationsLocales & VbCrLf & VbCrLf & "Répertoire environnement Python : " & environnementPython312 & VbCrLf & VbCrLf & "Chemin DLL Python : " & librairiePython312 & VbCrLf & VbCrLf & "Chemin de l'application Python : " & cheminScriptPython
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If dataContext(0) Is Nothing Then
                dataContext(0) = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
    
            Return CType(dataContext(0),Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr7Get()
        End If

        ' Ids 8 and 9 share the text listeChemins. Id 8 is the String reference and uses the
        ' read-write slot-1 context. Id 9 reads the same location through slot 0 and returns it
        ' typed as Object, so an assignment target and an Object-typed argument each get their own
        ' id.
        If expressionId = 8 Then
            'listeChemins
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If dataContext(1) Is Nothing Then
                dataContext(1) = New Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
    
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2 = CType(dataContext(1), Main_Expressions.Main_Expressions_TypedDataContext2)
            Return _dataContext_.GetLocation(Of String)(New System.Func(Of String)(AddressOf _dataContext_.ValueType___Expr8Get), New System.Action(Of String)(AddressOf _dataContext_.ValueType___Expr8Set), expressionId, Me.rootActivity, activityContext)
        End If

        If expressionId = 9 Then
            'listeChemins
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If dataContext(0) Is Nothing Then
                dataContext(0) = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
    
            Return CType(dataContext(0),Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr9Get()
        End If

        ' Ids 10 and 11 are the value forms of ids 5 and 3. They read the same locations, index 6
        ' and index 7 plus the offset, but through the read-only slot-0 context. That context has
        ' no setter, so these ids can only produce values.
        If expressionId = 10 Then
            'librairiePython312
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If dataContext(0) Is Nothing Then
                dataContext(0) = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
    
            Return CType(dataContext(0),Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr10Get()
        End If

        ' environnementPython312 as a String value. The result is exactly the stored text, or
        ' Nothing when the variable holds no string.
        If expressionId = 11 Then
            'environnementPython312
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If dataContext(0) Is Nothing Then
                dataContext(0) = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
    
            Return CType(dataContext(0),Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr11Get()
        End If

        If expressionId = 12 Then
            'cheminScriptPython & "/Liste_personnes.py"
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            ' Only the script-path expression uses the TypedDataContext3_ForReadOnly slot. That
            ' context adds PythonEngineSessionProperty as a tenth location.
            If dataContext(2) Is Nothing Then
                ' The constructor subtracts the count 10 recorded by
                ' TypedDataContext3_ForReadOnly.Validate. Example: with 11 locations the offset is
                ' 1, so cheminScriptPython comes from index 5 and PythonEngineSessionProperty from
                ' index 10. Slot 2 serves this id alone, so this context is created at most once
                ' per cache array.
                dataContext(2) = New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            End If
    
            ' The result is a String built from cheminScriptPython alone. This expression does not
            ' read PythonEngineSessionProperty; Validate only requires that location to be present
            ' in the layout.
            Return CType(dataContext(2),Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr12Get()
        End If

        ' Id 13 is the reference form of affichageJSON, index 2 plus the offset. Ids 14 and 16
        ' read the same variable through slot 0, so a value written through this Location is what
        ' they return when they run afterwards on the same workflow data.
        If expressionId = 13 Then
            'affichageJSON
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If dataContext(1) Is Nothing Then
                dataContext(1) = New Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
    
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2 = CType(dataContext(1), Main_Expressions.Main_Expressions_TypedDataContext2)
            Return _dataContext_.GetLocation(Of String)(New System.Func(Of String)(AddressOf _dataContext_.ValueType___Expr13Get), New System.Action(Of String)(AddressOf _dataContext_.ValueType___Expr13Set), expressionId, Me.rootActivity, activityContext)
        End If

        ' Id 14 was matched with type Object, so the concatenated String comes back typed as
        ' Object. The label and the variable are joined with nothing between them except the space
        ' that ends the label.
        If expressionId = 14 Then
            '"Fichier personnes.json : " + affichageJSON
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If dataContext(0) Is Nothing Then
                dataContext(0) = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
    
            Return CType(dataContext(0),Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr14Get()
        End If

        ' Id 15 is the only reference expression whose Location is not of type String. GetLocation
        ' is instantiated with JArray, so the setter delegate takes only a JArray and the getter
        ' returns one cast from index 1 plus the offset.
        If expressionId = 15 Then
            'tableauPersonnes
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If dataContext(1) Is Nothing Then
                dataContext(1) = New Main_Expressions.Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
    
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2 = CType(dataContext(1), Main_Expressions.Main_Expressions_TypedDataContext2)
            Return _dataContext_.GetLocation(Of Newtonsoft.Json.Linq.JArray)(New System.Func(Of Newtonsoft.Json.Linq.JArray)(AddressOf _dataContext_.ValueType___Expr15Get), New System.Action(Of Newtonsoft.Json.Linq.JArray)(AddressOf _dataContext_.ValueType___Expr15Set), expressionId, Me.rootActivity, activityContext)
        End If

        ' Id 16 is the String value form of affichageJSON. Id 13 exposes the same location as a
        ' reference, and id 14 prefixes it with a label.
        If expressionId = 16 Then
            'affichageJSON
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If dataContext(0) Is Nothing Then
                dataContext(0) = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
    
            Return CType(dataContext(0),Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr16Get()
        End If

        ' Id 17 returns tableauPersonnes typed as IEnumerable for a loop to walk. A Nothing array
        ' comes back as Nothing, not as an empty sequence. An empty JArray comes back as a
        ' sequence with no elements.
        If expressionId = 17 Then
            'tableauPersonnes
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If dataContext(0) Is Nothing Then
                dataContext(0) = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
    
            Return CType(dataContext(0),Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr17Get()
        End If

        If expressionId = 18 Then
            '""
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            ' Expressions 18 to 25 run inside the per-person loop. Their contexts add the loop
            ' variable Item as a tenth location after the nine workflow variables.
            If dataContext(3) Is Nothing Then
                ' Slot 3 holds the read-only per-person context, whose offset is the location
                ' count minus 10. Example: with 12 locations the offset is 2, so fichePersonne is
                ' read from index 2, requeteSQL from index 10 and Item from index 11.
                dataContext(3) = New Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
            End If
    
            ' The result does not depend on Item or on any variable. The branch still builds the
            ' ten-location context, because Validate for id 18 accepts only that layout.
            Return CType(dataContext(3),Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly).ValueType___Expr18Get()
        End If

        If expressionId = 19 Then
            'fichePersonne
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            ' Slot 4 holds the read-write per-person context, shared by ids 19, 21 and 24. Its
            ' setters use the same offset rule as slot 3. With 12 locations, for example, they
            ' write fichePersonne at index 2 and requeteSQL at index 10.
            If dataContext(4) Is Nothing Then
                dataContext(4) = New Main_Expressions.Main_Expressions_TypedDataContext4(locations, activityContext, True)
            End If
    
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext4 = CType(dataContext(4), Main_Expressions.Main_Expressions_TypedDataContext4)
            Return _dataContext_.GetLocation(Of String)(New System.Func(Of String)(AddressOf _dataContext_.ValueType___Expr19Get), New System.Action(Of String)(AddressOf _dataContext_.ValueType___Expr19Set), expressionId, Me.rootActivity, activityContext)
        End If

        ' Id 20 builds the per-person display text from the keys nom, prenom, age and genre of
        ' Item. JToken.ToString turns each field into text, so a numeric age prints without quotes
        ' and a key present with a JSON null prints as empty text.
        If expressionId = 20 Then
            '"Nom : " + Item("nom").ToString + VbCrLf + "Prénom : " + Item("prenom").ToString + VbCrLf + "Age : " + Item("age").ToString + VbCrLf +"Genre : " + Item("genre").ToString
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If dataContext(3) Is Nothing Then
                dataContext(3) = New Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
            End If
    
            ' Item is read through GetVariableValue on every evaluation, not captured when the
            ' cached context was built. One cached slot-3 context can therefore serve every
            ' element the loop yields.
            Return CType(dataContext(3),Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly).ValueType___Expr20Get()
        End If

        If expressionId = 21 Then
            'fichePersonne
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If dataContext(4) Is Nothing Then
                dataContext(4) = New Main_Expressions.Main_Expressions_TypedDataContext4(locations, activityContext, True)
            End If
    
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext4 = CType(dataContext(4), Main_Expressions.Main_Expressions_TypedDataContext4)
            Return _dataContext_.GetLocation(Of String)(New System.Func(Of String)(AddressOf _dataContext_.ValueType___Expr21Get), New System.Action(Of String)(AddressOf _dataContext_.ValueType___Expr21Set), expressionId, Me.rootActivity, activityContext)
        End If

        ' Id 22 reads fichePersonne, index 0 plus the offset, the location that ids 19 and 21
        ' write, and returns it typed as Object. It shares the slot-3 context with ids 18, 20, 23
        ' and 25.
        If expressionId = 22 Then
            'fichePersonne
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If dataContext(3) Is Nothing Then
                dataContext(3) = New Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
            End If
    
            Return CType(dataContext(3),Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly).ValueType___Expr22Get()
        End If

        ' Id 23 builds the insert statement for the current element. __Expr23Get runs here with no
        ' exception handling, so a failure to read age as Decimal, or a missing key, leaves
        ' InvokeExpression as an exception.
        If expressionId = 23 Then
            '"insert into personnes_webscraping (nom,prenom,age,genre) values (" + "'" + Item("nom").ToString + "'" + "," + "'" + Item("prenom").ToString + "'" +  "," + Item("age").ToString + "," + "'" + Item("genre").ToString + "'" + ")"
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If dataContext(3) Is Nothing Then
                dataContext(3) = New Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
            End If
    
            Return CType(dataContext(3),Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly).ValueType___Expr23Get()
        End If

        ' Id 24 writes requeteSQL, slot 8 of the nine variables, through the per-person context,
        ' and id 25 reads the same location back through slot 3. Example: with 12 locations the
        ' offset is 2, so both touch index 10.
        If expressionId = 24 Then
            'requeteSQL
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If dataContext(4) Is Nothing Then
                dataContext(4) = New Main_Expressions.Main_Expressions_TypedDataContext4(locations, activityContext, True)
            End If
    
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext4 = CType(dataContext(4), Main_Expressions.Main_Expressions_TypedDataContext4)
            Return _dataContext_.GetLocation(Of String)(New System.Func(Of String)(AddressOf _dataContext_.ValueType___Expr24Get), New System.Action(Of String)(AddressOf _dataContext_.ValueType___Expr24Set), expressionId, Me.rootActivity, activityContext)
        End If

        If expressionId = 25 Then
            'requeteSQL
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If dataContext(3) Is Nothing Then
                dataContext(3) = New Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
            End If
    
            Return CType(dataContext(3),Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly).ValueType___Expr25Get()
        End If

        ' Id 26 reads no variable. It still obtains the slot-0 context like every other value id
        ' of the nine-variable scope, and creates that context if it is the first of them to run.
        If expressionId = 26 Then
            '"Fin du listage"
            Dim dataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If dataContext(0) Is Nothing Then
                dataContext(0) = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
    
            Return CType(dataContext(0),Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr26Get()
        End If


        ' An id with no matching branch returns Nothing and raises no error. Valid ids run from 0
        ' to 26, as assigned by CanExecuteExpression.
        Return Nothing
    End Function


    ''' <summary>
    ''' Overload that takes already-resolved Location objects instead of references. It never uses
    ''' the cache: each call builds a new data context and computes the offset again.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.BrowsableAttribute(False)> _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' Each branch of this overload builds a new context from resolved Locations and the shared
        ' expected count, so Validate must have run for that class at some earlier point. Example:
        ' TypedDataContext2_ForReadOnly records 9, so with 11 Locations the offset is 2 and
        ' racineApplicationsLocales is read from index 7. Had no Validate run, the count would be
        ' 0 and the offset 11, past the end of the list.
        If expressionId = 0 Then
            'Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _dataContext_.ValueType___Expr0Get()
        End If

        If expressionId = 1 Then
            'racineApplicationsLocales
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2 = New Main_Expressions.Main_Expressions_TypedDataContext2(locations, True)
            ' The two-argument GetLocation gets only the delegates: no id, root activity or
            ' activity context is passed on this path. Each call also builds a new
            ' TypedDataContext2, so Locations from separate calls are backed by separate context
            ' objects over the same Location list.
            Return _dataContext_.GetLocation(Of String)(New System.Func(Of String)(AddressOf _dataContext_.ValueType___Expr1Get), New System.Action(Of String)(AddressOf _dataContext_.ValueType___Expr1Set))
        End If

        If expressionId = 2 Then
            'racineApplicationsLocales+"\Programs\Python\Python312\"
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            ' Value ids on this path evaluate directly on the new context and return the result.
            ' The context object is not kept anywhere once the call returns.
            Return _dataContext_.ValueType___Expr2Get()
        End If

        If expressionId = 3 Then
            'environnementPython312
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2 = New Main_Expressions.Main_Expressions_TypedDataContext2(locations, True)
            Return _dataContext_.GetLocation(Of String)(New System.Func(Of String)(AddressOf _dataContext_.ValueType___Expr3Get), New System.Action(Of String)(AddressOf _dataContext_.ValueType___Expr3Set))
        End If

        If expressionId = 4 Then
            'racineApplicationsLocales+"\Programs\Python\Python312\python312.dll"
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _dataContext_.ValueType___Expr4Get()
        End If

        If expressionId = 5 Then
            'librairiePython312
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2 = New Main_Expressions.Main_Expressions_TypedDataContext2(locations, True)
            Return _dataContext_.GetLocation(Of String)(New System.Func(Of String)(AddressOf _dataContext_.ValueType___Expr5Get), New System.Action(Of String)(AddressOf _dataContext_.ValueType___Expr5Set))
        End If

        If expressionId = 6 Then
            'cheminScriptPython
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2 = New Main_Expressions.Main_Expressions_TypedDataContext2(locations, True)
            Return _dataContext_.GetLocation(Of String)(New System.Func(Of String)(AddressOf _dataContext_.ValueType___Expr6Get), New System.Action(Of String)(AddressOf _dataContext_.ValueType___Expr6Set))
        End If

        If expressionId = 7 Then
            '"Chemin vers les applications locales : " & racineApplicationsLocales & VbCrLf & VbCrLf & "Répertoire environnement Python : " & environnementPython312 & VbCrLf & VbCrLf & "Chemin DLL Python : " & librairiePython312 & VbCrLf & VbCrLf & "Chemin de l'application Python : " & cheminScriptPython
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _dataContext_.ValueType___Expr7Get()
        End If

        If expressionId = 8 Then
            'listeChemins
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2 = New Main_Expressions.Main_Expressions_TypedDataContext2(locations, True)
            ' Ids 8 and 9 keep their split on this path too. The reference goes through
            ' TypedDataContext2 and the Object value through TypedDataContext2_ForReadOnly, each
            ' built for this call only.
            Return _dataContext_.GetLocation(Of String)(New System.Func(Of String)(AddressOf _dataContext_.ValueType___Expr8Get), New System.Action(Of String)(AddressOf _dataContext_.ValueType___Expr8Set))
        End If

        If expressionId = 9 Then
            'listeChemins
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _dataContext_.ValueType___Expr9Get()
        End If

        If expressionId = 10 Then
            'librairiePython312
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _dataContext_.ValueType___Expr10Get()
        End If

        If expressionId = 11 Then
            'environnementPython312
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _dataContext_.ValueType___Expr11Get()
        End If

        If expressionId = 12 Then
            'cheminScriptPython & "/Liste_personnes.py"
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            ' The ten-location class is built here as well, so the PythonEngineSessionProperty
            ' Location must be last in the list. The nine variables must sit directly before it
            ' for the offset of count minus 10 to line up.
            Return _dataContext_.ValueType___Expr12Get()
        End If

        If expressionId = 13 Then
            'affichageJSON
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2 = New Main_Expressions.Main_Expressions_TypedDataContext2(locations, True)
            Return _dataContext_.GetLocation(Of String)(New System.Func(Of String)(AddressOf _dataContext_.ValueType___Expr13Get), New System.Action(Of String)(AddressOf _dataContext_.ValueType___Expr13Set))
        End If

        If expressionId = 14 Then
            '"Fichier personnes.json : " + affichageJSON
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _dataContext_.ValueType___Expr14Get()
        End If

        If expressionId = 15 Then
            'tableauPersonnes
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2 = New Main_Expressions.Main_Expressions_TypedDataContext2(locations, True)
            ' The Location returned is typed JArray, matching the reference request that produced
            ' id 15. A caller storing through it must supply a JArray.
            Return _dataContext_.GetLocation(Of Newtonsoft.Json.Linq.JArray)(New System.Func(Of Newtonsoft.Json.Linq.JArray)(AddressOf _dataContext_.ValueType___Expr15Get), New System.Action(Of Newtonsoft.Json.Linq.JArray)(AddressOf _dataContext_.ValueType___Expr15Set))
        End If

        If expressionId = 16 Then
            'affichageJSON
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _dataContext_.ValueType___Expr16Get()
        End If

        If expressionId = 17 Then
            'tableauPersonnes
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _dataContext_.ValueType___Expr17Get()
        End If

        If expressionId = 18 Then
            '""
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, True)
            ' A new TypedDataContext4_ForReadOnly is built just to return an empty String. Its
            ' constructor still computes an offset from the count 10 stored by Validate.
            Return _dataContext_.ValueType___Expr18Get()
        End If

        If expressionId = 19 Then
            'fichePersonne
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext4 = New Main_Expressions.Main_Expressions_TypedDataContext4(locations, True)
            Return _dataContext_.GetLocation(Of String)(New System.Func(Of String)(AddressOf _dataContext_.ValueType___Expr19Get), New System.Action(Of String)(AddressOf _dataContext_.ValueType___Expr19Set))
        End If

        If expressionId = 20 Then
            '"Nom : " + Item("nom").ToString + VbCrLf + "Prénom : " + Item("prenom").ToString + VbCrLf + "Age : " + Item("age").ToString + VbCrLf +"Genre : " + Item("genre").ToString
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, True)
            ' Every call creates a new context, so nothing from an earlier element is held between
            ' evaluations on this path. The four Item lookups read whatever Location sits at index
            ' 9 plus the offset now.
            Return _dataContext_.ValueType___Expr20Get()
        End If

        If expressionId = 21 Then
            'fichePersonne
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext4 = New Main_Expressions.Main_Expressions_TypedDataContext4(locations, True)
            Return _dataContext_.GetLocation(Of String)(New System.Func(Of String)(AddressOf _dataContext_.ValueType___Expr21Get), New System.Action(Of String)(AddressOf _dataContext_.ValueType___Expr21Set))
        End If

        If expressionId = 22 Then
            'fichePersonne
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, True)
            Return _dataContext_.ValueType___Expr22Get()
        End If

        If expressionId = 23 Then
            '"insert into personnes_webscraping (nom,prenom,age,genre) values (" + "'" + Item("nom").ToString + "'" + "," + "'" + Item("prenom").ToString + "'" +  "," + Item("age").ToString + "," + "'" + Item("genre").ToString + "'" + ")"
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, True)
            ' The same __Expr23Get body runs here as on the cached path, including the quote
            ' doubling and the Decimal conversion of age.
            Return _dataContext_.ValueType___Expr23Get()
        End If

        If expressionId = 24 Then
            'requeteSQL
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext4 = New Main_Expressions.Main_Expressions_TypedDataContext4(locations, True)
            ' Id 24's setter writes requeteSQL at the offset derived from the count 10, not from
            ' the count 9 of TypedDataContext2, because this class passes False to its base
            ' constructor and then pushes its own offset down.
            Return _dataContext_.GetLocation(Of String)(New System.Func(Of String)(AddressOf _dataContext_.ValueType___Expr24Get), New System.Action(Of String)(AddressOf _dataContext_.ValueType___Expr24Set))
        End If

        If expressionId = 25 Then
            'requeteSQL
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, True)
            Return _dataContext_.ValueType___Expr25Get()
        End If

        If expressionId = 26 Then
            '"Fin du listage"
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return _dataContext_.ValueType___Expr26Get()
        End If


        ' Ids outside 0 to 26 fall through every test and get Nothing, which matches the behaviour
        ' of the other overload and of the tree method.
        Return Nothing
    End Function


    ''' <summary>
    ''' Maps an expression, given as its exact source text, result type and reference flag, to an
    ''' id. A match needs all three to be equal, plus a successful Validate of the location layout.
    ''' Any change to spacing or quoting in the workflow text stops the match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.BrowsableAttribute(False)> _
    Public Function CanExecuteExpression(ByVal type As Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression

        ' Expression 0 is read-only, so it matches only when isReference is False. The text is
        ' compared character by character, including the doubled quotes inside the literal.
        If Not isReference AndAlso type = GetType(String) AndAlso  expressionText = "Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)" Then
            ' Validate is called with validateLocationCount True and offset 0. Inside, the 0 is
            ' replaced by the count minus the class's layout size, so the layout is always matched
            ' against the last locations of the list. Example: with 11 locations,
            ' TypedDataContext2_ForReadOnly checks indexes 2 to 10.
            If Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
                ' expressionId is written only after Validate succeeds. On a failure the tests
                ' continue, and the ByRef value stays as passed until the final assignment of -1.
                expressionId = 0
                Return True
            End If
        End If


        ' For the same variable name, the reference form (isReference True) and the value form get
        ' different ids. Id 1 writes racineApplicationsLocales, and ids such as 10 and 11 read
        ' other variables.
        If isReference AndAlso type = GetType(String) AndAlso  expressionText = "racineApplicationsLocales" Then
            ' This is the read-write class's Validate. It checks the same nine names as the
            ' read-only one, but it writes the shared count that the slot-1 constructors read.
            If Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
                expressionId = 1
                Return True
            End If
        End If


        ' Inside the VB literal each doubled quote stands for one quote. The workflow text must
        ' therefore carry the folder literal in ordinary quotes, with no spaces around the +.
        If Not isReference AndAlso type = GetType(String) AndAlso  expressionText = "racineApplicationsLocales+""\Programs\Python\Python312\""" Then
            If Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 2
                Return True
            End If
        End If


        ' Reference request for environnementPython312. The same text requested as a plain String
        ' value gives id 11 further down.
        If isReference AndAlso type = GetType(String) AndAlso  expressionText = "environnementPython312" Then
            If Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
                expressionId = 3
                Return True
            End If
        End If


        ' This text differs from the id 2 text only by the file name at the end. Either comparison
        ' needs the whole text to be equal, so neither can match the other's text.
        If Not isReference AndAlso type = GetType(String) AndAlso  expressionText = "racineApplicationsLocales+""\Programs\Python\Python312\python312.dll""" Then
            If Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 4
                Return True
            End If
        End If


        ' isReference is tested first in both conditions, so this branch and the id 10 branch for
        ' the same text can never match the same request.
        If isReference AndAlso type = GetType(String) AndAlso  expressionText = "librairiePython312" Then
            If Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
                expressionId = 5
                Return True
            End If
        End If


        ' Reference request for cheminScriptPython. No value form of the bare name appears in the
        ' list, so a String value request for it ends with -1.
        If isReference AndAlso type = GetType(String) AndAlso  expressionText = "cheminScriptPython" Then
            If Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
                expressionId = 6
                Return True
            End If
        End If


        ' The comparison covers every character, so the & operators, the single spaces around them
        ' and the spelling VbCrLf must match the workflow text exactly. Writing + in place of &,
        ' or adding a space, loses the match.
        If Not isReference AndAlso type = GetType(String) AndAlso  expressionText = """Chemin vers les applications locales : "" & racineApplicationsLocales & VbCrLf & VbCrLf & ""Répertoire environnement Python : "" & environnementPython312 & VbCrLf & VbCrLf & ""Chemin DLL Python : "" & librairiePython312 & VbCrLf & VbCrLf & ""Chemin de l'application Python : "" & cheminScriptPython" Then
            If Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 7
                Return True
            End If
        End If


        ' Matched as a String reference, although id 9 reads the same name as Object.
        If isReference AndAlso type = GetType(String) AndAlso  expressionText = "listeChemins" Then
            If Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
                expressionId = 8
                Return True
            End If
        End If


        ' The same text "listeChemins" matches id 8 as a String reference and id 9 as an Object
        ' value. The requested type is what picks the id.
        If Not isReference AndAlso type = GetType(Object) AndAlso  expressionText = "listeChemins" Then
            If Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 9
                Return True
            End If
        End If


        ' librairiePython312 as a String value gives id 10, whereas the same text as a reference
        ' gave id 5 above.
        If Not isReference AndAlso type = GetType(String) AndAlso  expressionText = "librairiePython312" Then
            If Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 10
                Return True
            End If
        End If


        ' Value request for environnementPython312. Its two ids, 3 and 11, are far apart in the
        ' list, but the isReference test keeps either from shadowing the other.
        If Not isReference AndAlso type = GetType(String) AndAlso  expressionText = "environnementPython312" Then
            If Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 11
                Return True
            End If
        End If


        ' This is the only candidate whose layout must end with PythonEngineSessionProperty after
        ' the nine variables. In a scope without that location, this text gets no id.
        If Not isReference AndAlso type = GetType(String) AndAlso  expressionText = "cheminScriptPython & ""/Liste_personnes.py""" Then
            If Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 12
                Return True
            End If
        End If


        ' Reference request for affichageJSON. Its String value form is id 16, and its labelled
        ' Object form is id 14.
        If isReference AndAlso type = GetType(String) AndAlso  expressionText = "affichageJSON" Then
            If Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
                expressionId = 13
                Return True
            End If
        End If


        ' Requested as Object, not String, so a String request for this same text ends with -1.
        If Not isReference AndAlso type = GetType(Object) AndAlso  expressionText = """Fichier personnes.json : "" + affichageJSON" Then
            If Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 14
                Return True
            End If
        End If


        ' The requested type must be exactly JArray. A reference request for tableauPersonnes
        ' typed JToken or Object does not match.
        If isReference AndAlso type = GetType(Newtonsoft.Json.Linq.JArray) AndAlso  expressionText = "tableauPersonnes" Then
            If Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
                expressionId = 15
                Return True
            End If
        End If


        ' String value request for affichageJSON. The labelled text matches id 14 only when the
        ' whole text, label included, is requested as Object.
        If Not isReference AndAlso type = GetType(String) AndAlso  expressionText = "affichageJSON" Then
            If Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 16
                Return True
            End If
        End If


        ' The loop source is matched as IEnumerable, not JArray. A value request for
        ' tableauPersonnes with any other type does not match here.
        If Not isReference AndAlso type = GetType(System.Collections.IEnumerable) AndAlso  expressionText = "tableauPersonnes" Then
            If Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 17
                Return True
            End If
        End If


        ' Matches the empty literal, written as two doubled quotes in the source text. It
        ' validates against the per-person context, so it resolves only inside the loop scope
        ' where Item exists.
        If Not isReference AndAlso type = GetType(String) AndAlso  expressionText = """""" Then
            If Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 18
                Return True
            End If
        End If


        ' Reference request for fichePersonne in the loop scope. It validates TypedDataContext4,
        ' which requires Item typed JToken in the last location.
        If isReference AndAlso type = GetType(String) AndAlso  expressionText = "fichePersonne" Then
            If Main_Expressions.Main_Expressions_TypedDataContext4.Validate(locations, True, 0) Then
                expressionId = 19
                Return True
            End If
        End If


        ' The expected text has no space between the last + and the Genre label, so the workflow
        ' text must keep exactly that spacing to match.
        If Not isReference AndAlso type = GetType(String) AndAlso  expressionText = """Nom : "" + Item(""nom"").ToString + VbCrLf + ""Prénom : "" + Item(""prenom"").ToString + VbCrLf + ""Age : "" + Item(""age"").ToString + VbCrLf +""Genre : "" + Item(""genre"").ToString" Then
            If Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 20
                Return True
            End If
        End If


        If isReference AndAlso type = GetType(String) AndAlso  expressionText = "fichePersonne" Then
            If Main_Expressions.Main_Expressions_TypedDataContext4.Validate(locations, True, 0) Then
                expressionId = 21
                Return True
            End If
        End If


        ' Object value request for fichePersonne in the loop scope, read through the slot-3
        ' context.
        If Not isReference AndAlso type = GetType(Object) AndAlso  expressionText = "fichePersonne" Then
            If Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 22
                Return True
            End If
        End If


        ' The expected text holds two spaces before one of the comma literals. Like every other
        ' character, they are part of the match.
        If Not isReference AndAlso type = GetType(String) AndAlso  expressionText = """insert into personnes_webscraping (nom,prenom,age,genre) values ("" + ""'"" + Item(""nom"").ToString + ""'"" + "","" + ""'"" + Item(""prenom"").ToString + ""'"" +  "","" + Item(""age"").ToString + "","" + ""'"" + Item(""genre"").ToString + ""'"" + "")""" Then
            If Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 23
                Return True
            End If
        End If


        ' Reference request for requeteSQL. The variable is one of the nine, but here it is
        ' written through the ten-location loop context.
        If isReference AndAlso type = GetType(String) AndAlso  expressionText = "requeteSQL" Then
            If Main_Expressions.Main_Expressions_TypedDataContext4.Validate(locations, True, 0) Then
                expressionId = 24
                Return True
            End If
        End If


        ' String value request for requeteSQL in the loop scope. Outside that scope, where no Item
        ' comes last, this text gets no id.
        If Not isReference AndAlso type = GetType(String) AndAlso  expressionText = "requeteSQL" Then
            If Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 25
                Return True
            End If
        End If


        ' Requested as Object. The constant is validated against the nine-variable layout although
        ' it reads none of those variables.
        If Not isReference AndAlso type = GetType(Object) AndAlso  expressionText = """Fin du listage""" Then
            If Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 26
                Return True
            End If
        End If


        ' When nothing matches, the id is set to -1 and False is returned. The caller must not
        ' pass -1 to InvokeExpression, which would return Nothing.
        expressionId = -1
        Return False
    End Function


    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.BrowsableAttribute(False)> _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        ' No expression declares required locations, so a new empty list is returned for every id.
        Return New System.Collections.Generic.List(Of String)()
    End Function

    ''' <summary>
    ''' Builds a LINQ expression tree for the given id from a new data context that has no activity
    ''' context. Unknown ids return Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.BrowsableAttribute(False)> _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression


        ' Every branch here uses the one-argument constructor, which sets no offset, so
        ' locationsOffset stays 0 at every level. The trees capture the context only as a constant
        ' and name its getters. Each tree passes through RewriteExpressionTree before it is
        ' returned.
        If expressionId = 0 Then
            'Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            ' Id 0's tree calls Environment.GetFolderPath with a constant and captures no
            ' variable, so the references passed in do not change its shape.
            Return _dataContext_.__Expr0GetTree()
        End If

        If expressionId = 1 Then
            'racineApplicationsLocales
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2 = New Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)
            ' Reference ids get a getter-only tree, the same shape a value id would get. No tree
            ' names a setter.
            Return _dataContext_.__Expr1GetTree()
        End If

        If expressionId = 2 Then
            'racineApplicationsLocales+"\Programs\Python\Python312\"
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return _dataContext_.__Expr2GetTree()
        End If

        If expressionId = 3 Then
            'environnementPython312
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2 = New Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)
            Return _dataContext_.__Expr3GetTree()
        End If

        If expressionId = 4 Then
            'racineApplicationsLocales+"\Programs\Python\Python312\python312.dll"
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return _dataContext_.__Expr4GetTree()
        End If

        If expressionId = 5 Then
            'librairiePython312
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2 = New Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)
            Return _dataContext_.__Expr5GetTree()
        End If

        If expressionId = 6 Then
            'cheminScriptPython
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2 = New Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)
            Return _dataContext_.__Expr6GetTree()
        End If

        If expressionId = 7 Then
            '"Chemin vers les applications locales : " & racineApplicationsLocales & VbCrLf & VbCrLf & "Répertoire environnement Python : " & environnementPython312 & VbCrLf & VbCrLf & "Chemin DLL Python : " & librairiePython312 & VbCrLf & VbCrLf & "Chemin de l'application Python : " & cheminScriptPython
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return _dataContext_.__Expr7GetTree()
        End If

        If expressionId = 8 Then
            'listeChemins
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2 = New Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)
            Return _dataContext_.__Expr8GetTree()
        End If

        If expressionId = 9 Then
            'listeChemins
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            ' Id 9's tree wraps the getter in a Convert to Object, matching the Object type that
            ' CanExecuteExpression requires for that id.
            Return _dataContext_.__Expr9GetTree()
        End If

        If expressionId = 10 Then
            'librairiePython312
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return _dataContext_.__Expr10GetTree()
        End If

        If expressionId = 11 Then
            'environnementPython312
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return _dataContext_.__Expr11GetTree()
        End If

        If expressionId = 12 Then
            'cheminScriptPython & "/Liste_personnes.py"
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return _dataContext_.__Expr12GetTree()
        End If

        If expressionId = 13 Then
            'affichageJSON
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2 = New Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)
            Return _dataContext_.__Expr13GetTree()
        End If

        If expressionId = 14 Then
            '"Fichier personnes.json : " + affichageJSON
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return _dataContext_.__Expr14GetTree()
        End If

        If expressionId = 15 Then
            'tableauPersonnes
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2 = New Main_Expressions.Main_Expressions_TypedDataContext2(locationReferences)
            ' The tree for id 15 is typed Func(Of JArray). It is the only tree here whose result
            ' is not String, Object or IEnumerable.
            Return _dataContext_.__Expr15GetTree()
        End If

        If expressionId = 16 Then
            'affichageJSON
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return _dataContext_.__Expr16GetTree()
        End If

        If expressionId = 17 Then
            'tableauPersonnes
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            ' Id 17's tree converts the JArray getter result to IEnumerable, the type its match in
            ' CanExecuteExpression requires.
            Return _dataContext_.__Expr17GetTree()
        End If

        If expressionId = 18 Then
            '""
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences)
            ' Id 18's tree is a bare empty-string constant with no getter in it.
            Return _dataContext_.__Expr18GetTree()
        End If

        If expressionId = 19 Then
            'fichePersonne
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext4 = New Main_Expressions.Main_Expressions_TypedDataContext4(locationReferences)
            Return _dataContext_.__Expr19GetTree()
        End If

        If expressionId = 20 Then
            '"Nom : " + Item("nom").ToString + VbCrLf + "Prénom : " + Item("prenom").ToString + VbCrLf + "Age : " + Item("age").ToString + VbCrLf +"Genre : " + Item("genre").ToString
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences)
            ' Id 20's tree repeats the Item getter once per key, four times in all, and follows
            ' each with the JToken indexer and ToString.
            Return _dataContext_.__Expr20GetTree()
        End If

        If expressionId = 21 Then
            'fichePersonne
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext4 = New Main_Expressions.Main_Expressions_TypedDataContext4(locationReferences)
            Return _dataContext_.__Expr21GetTree()
        End If

        If expressionId = 22 Then
            'fichePersonne
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences)
            Return _dataContext_.__Expr22GetTree()
        End If

        If expressionId = 23 Then
            '"insert into personnes_webscraping (nom,prenom,age,genre) values (" + "'" + Item("nom").ToString + "'" + "," + "'" + Item("prenom").ToString + "'" +  "," + Item("age").ToString + "," + "'" + Item("genre").ToString + "'" + ")"
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences)
            Return _dataContext_.__Expr23GetTree()
        End If

        If expressionId = 24 Then
            'requeteSQL
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext4 = New Main_Expressions.Main_Expressions_TypedDataContext4(locationReferences)
            ' Ids 24 and 25 both read requeteSQL in their trees. Id 24 names the getter on
            ' TypedDataContext2 and id 25 the one on TypedDataContext2_ForReadOnly.
            Return _dataContext_.__Expr24GetTree()
        End If

        If expressionId = 25 Then
            'requeteSQL
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences)
            Return _dataContext_.__Expr25GetTree()
        End If

        If expressionId = 26 Then
            '"Fin du listage"
            Dim _dataContext_ As Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return _dataContext_.__Expr26GetTree()
        End If


        ' Unknown ids return Nothing rather than throwing, as in both InvokeExpression overloads.
        Return Nothing
    End Function


    ''' <summary>
    ''' Base of the plain (read-write) context chain. It declares no variables of its own, so its
    ''' expected location count is always 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.BrowsableAttribute(False)> _
    Private Class Main_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext

        ''' <summary>
        ''' Private to this class. Every subclass keeps its own copy, and SetLocationsOffset in each
        ''' subclass keeps all the copies equal.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Shared by all instances and written by Validate. The constructors read it, so the last
        ''' Validate call for this class decides the offset of every instance created afterwards.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Subclasses call this with computelocationsOffset False. The most derived constructor
        ''' then sets the offset through the overridable SetLocationsOffset, and the chain of
        ''' overrides reaches this level last.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' CompiledDataContext receives the references and the activity context here.
            ' GetVariableValue and SetVariableValue in the subclasses index into what it holds,
            ' using the fixed index plus the offset.
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                ' With an expected count of 0, the offset equals locations.Count. Subclasses avoid
                ' that by passing False here and computing the offset themselves.
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Same rule as the constructor above, for already-resolved Location objects. The Location
        ''' overload of InvokeExpression reaches it through the subclasses.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Used for expression trees. No offset is set, so locationsOffset keeps its default 0 at
        ''' this and every derived level.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Thin pass-through so InvokeExpression can reach the protected static lookup on
        ''' CompiledDataContext.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' Each subclass shadows this helper with an identical body. Whichever class name
        ''' InvokeExpression calls it through, the same library call runs with the same five
        ''' arguments, so the returned array depends only on those arguments.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the offset that every variable index in the derived classes is added to.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Writes only this level's private field. This is the end of the override chain, so it
            ' calls nothing further.
            Me.locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' The offset argument is not read at this level. The only write is the constant 0 below,
        ''' and the method returns True whenever the count check passes.
        ''' </summary>
        Public Overloads Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 0 Then
                Return False
            End If
 
            ' Records that this level has no locations of its own. The only failure path is the
            ' count check above.
            Main_Expressions_TypedDataContext0.expectedLocationsCount = 0

            Return True
        End Function
    End Class

    ''' <summary>
    ''' Read-only counterpart of TypedDataContext0. It has the same layout and is the base of the
    ''' chain whose properties have no setters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.BrowsableAttribute(False)> _
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext

        ''' <summary>
        ''' Private to this class. The read-only subclasses keep their own copies and reach this one
        ''' only through SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Separate from the read-write chain's shared count. Validating one chain therefore never
        ''' changes the counts read by the other chain's constructors.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' TypedDataContext1_ForReadOnly calls this with False, so the subtraction below does not
        ''' run when a derived class is built.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Tree-building constructor. It sets no offset, leaving the field at 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' This is the copy InvokeExpression calls to fetch the data-context activities, once per
        ''' instance of Main_Expressions.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' Same forwarding body as the helper of TypedDataContext0.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' End of the read-only override chain. It only stores the value it is given.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' Reached from TypedDataContext1_ForReadOnly with validateLocationCount False, so on that
        ''' path only the assignment of 0 has any effect.
        ''' </summary>
        Public Overloads Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 0 Then
                Return False
            End If
 
            Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0

            Return True
        End Function
    End Class

    ''' <summary>
    ''' Empty middle level of the chain. It holds no variables and only forwards offset and
    ''' validation to TypedDataContext0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.BrowsableAttribute(False)> _
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions.Main_Expressions_TypedDataContext0

        ''' <summary>
        ''' Kept equal to the base field by SetLocationsOffset. This level declares no variables, so
        ''' no property here reads it.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Always 0 once Validate has run. A TypedDataContext1 built with True would therefore get
        ''' an offset equal to the full location count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' Passes False so the base does not compute an offset from its own expected count of
            ' 0. The offset is set once, below, from this level's count.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Tree-building constructor. It passes the references straight to the base without setting
        ''' any offset.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Shadows the base helper with an identical call, so each class exposes the lookup under
        ''' its own name.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' Pushes the same offset down so that the private locationsOffset at every level holds
            ' the same value.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Reached from TypedDataContext2.Validate with validateLocationCount False and the offset
        ''' that level has already fixed.
        ''' </summary>
        Public Overloads Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 0 Then
                Return False
            End If
 
            Main_Expressions_TypedDataContext1.expectedLocationsCount = 0

            ' Passes False so the base uses the offset already fixed by the caller instead of
            ' recomputing it from the list length.
            Return Main_Expressions.Main_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-only counterpart of TypedDataContext1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.BrowsableAttribute(False)> _
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly

        ''' <summary>
        ''' Same role as in TypedDataContext1, on the read-only chain. No property at this level
        ''' reads it.
        ''' </summary>
        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' Passes False so the base adds nothing. The read-only class that builds on this one
            ' also passes False here, so the offset comes only from the most derived level.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the value and forwards it to TypedDataContext0_ForReadOnly, so both levels hold
        ''' the same offset.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Public Overloads Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 0 Then
                Return False
            End If
 
            Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 0

            ' Hands the caller's offset down unchanged. The base level does not read it.
            Return Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-write context for the nine workflow variables. It backs the reference expressions 1, 3,
    ''' 5, 6, 8, 13 and 15. The variables sit in the last nine location slots, in the order checked
    ''' by Validate below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.BrowsableAttribute(False)> _
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions.Main_Expressions_TypedDataContext1

        ''' <summary>
        ''' This level's offset copy. Every property below adds it to a fixed index, so it must hold
        ''' the same value as the copies in any subclass, which SetLocationsOffset ensures.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Set to 9 by this class's Validate. TypedDataContext3.Validate and
        ''' TypedDataContext4.Validate call that method too, so they also write 9 here, but their
        ''' own constructors subtract their own count of 10 and pass False to this level.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' Passes False so the offset is computed only once, below, using this class's expected
            ' count of 9.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                ' Example: with 12 locations and an expected count of 9, the offset is 3, so
                ' fichePersonne is read from slot 3 and requeteSQL from slot 11.
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Location-based twin of the constructor above. Example: 9 Locations give offset 0, and 10
        ''' give offset 1, which moves requeteSQL from index 8 to index 9.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Slot 0 after the offset. The index must match the order that Validate checks, or this
        ''' property would read another variable's value and fail the String cast.
        ''' </summary>
        Protected Property fichePersonne() As String
            Get
                Return CType(Me.GetVariableValue(0 + Me.locationsOffset),String)
            End Get
            Set
                Me.SetVariableValue(0 + Me.locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' Slot 1 is the JSON array of persons. It is cast to JArray, so any other stored type
        ''' makes CType throw.
        ''' </summary>
        Protected Property tableauPersonnes() As Newtonsoft.Json.Linq.JArray
            Get
                Return CType(Me.GetVariableValue(1 + Me.locationsOffset),Newtonsoft.Json.Linq.JArray)
            End Get
            Set
                Me.SetVariableValue(1 + Me.locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' Slot 2 holds the JSON display text. Ids 13, 14 and 16 all reach it, one as a reference
        ''' and two as values.
        ''' </summary>
        Protected Property affichageJSON() As String
            Get
                Return CType(Me.GetVariableValue(2 + Me.locationsOffset),String)
            End Get
            Set
                Me.SetVariableValue(2 + Me.locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' Slot 3. Example: with an offset of 1 this reads and writes index 4.
        ''' </summary>
        Protected Property listeChemins() As String
            Get
                Return CType(Me.GetVariableValue(3 + Me.locationsOffset),String)
            End Get
            Set
                Me.SetVariableValue(3 + Me.locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' Slot 4, the folder that id 12 joins with the script file name.
        ''' </summary>
        Protected Property cheminScriptPython() As String
            Get
                Return CType(Me.GetVariableValue(4 + Me.locationsOffset),String)
            End Get
            Set
                Me.SetVariableValue(4 + Me.locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' Slot 5, the root from which ids 2, 4 and 7 build their texts.
        ''' </summary>
        Protected Property racineApplicationsLocales() As String
            Get
                Return CType(Me.GetVariableValue(5 + Me.locationsOffset),String)
            End Get
            Set
                Me.SetVariableValue(5 + Me.locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' Slot 6. It is assignable through id 5 and read as a value by ids 7 and 10.
        ''' </summary>
        Protected Property librairiePython312() As String
            Get
                Return CType(Me.GetVariableValue(6 + Me.locationsOffset),String)
            End Get
            Set
                Me.SetVariableValue(6 + Me.locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' Slot 7. It is assignable through id 3 and read by ids 7 and 11.
        ''' </summary>
        Protected Property environnementPython312() As String
            Get
                Return CType(Me.GetVariableValue(7 + Me.locationsOffset),String)
            End Get
            Set
                Me.SetVariableValue(7 + Me.locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' Slot 8, the last of the nine. In the ten-location subclasses,
        ''' PythonEngineSessionProperty or Item follows it directly in slot 9.
        ''' </summary>
        Protected Property requeteSQL() As String
            Get
                Return CType(Me.GetVariableValue(8 + Me.locationsOffset),String)
            End Get
            Set
                Me.SetVariableValue(8 + Me.locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' Same lookup as the base, shadowed so that InvokeExpression can call it through this
        ''' class name.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' Sets this level's offset first and then every base level's, so properties declared
            ' at any level read the same slots.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub


        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            ' The tree reads the property through its getter, found by reflection as a non-public
            ' instance method because the property is Protected. Renaming the property makes
            ' GetMethod return Nothing, and the tree build then fails.
            Dim exprTree As Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_racineApplicationsLocales", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            ' RewriteExpressionTree is inherited from CompiledDataContext. Every tree method in
            ' these classes returns its result rather than the raw lambda.
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        ''' <summary>
        ''' DebuggerHidden keeps the debugger from stopping inside this one-line read.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr1Get() As String
            Return Me.racineApplicationsLocales
        End Function

        ''' <summary>
        ''' The public entry that InvokeExpression binds as the getter delegate for id 1.
        ''' </summary>
        Public Function ValueType___Expr1Get() As String
            ' Refreshes the context's value-type copies before the variable is read.
            GetValueTypeValues()
            Return __Expr1Get()
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Sub __Expr1Set(ByVal value As String)
            Me.racineApplicationsLocales = value
        End Sub

        Public Sub ValueType___Expr1Set(ByVal value As String)
            ' Order matters: fetch the value-type copies, apply the write, then push them back
            ' with SetValueTypeValues.
            GetValueTypeValues()
            __Expr1Set(value)
            SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Same shape as the tree for id 1; only the getter name differs. The lookup finds the
        ''' getter only while environnementPython312 stays a non-public instance property of this
        ''' class.
        ''' </summary>
        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_environnementPython312", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr3Get() As String
            Return Me.environnementPython312
        End Function

        Public Function ValueType___Expr3Get() As String
            GetValueTypeValues()
            Return __Expr3Get()
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Sub __Expr3Set(ByVal value As String)
            Me.environnementPython312 = value
        End Sub

        ''' <summary>
        ''' Bound as the setter of the id 3 Location. As in every setter wrapper, the assignment
        ''' sits between the two value-type calls.
        ''' </summary>
        Public Sub ValueType___Expr3Set(ByVal value As String)
            GetValueTypeValues()
            __Expr3Set(value)
            SetValueTypeValues()
        End Sub

        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_librairiePython312", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr5Get() As String
            Return Me.librairiePython312
        End Function

        Public Function ValueType___Expr5Get() As String
            GetValueTypeValues()
            Return __Expr5Get()
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Sub __Expr5Set(ByVal value As String)
            Me.librairiePython312 = value
        End Sub

        ''' <summary>
        ''' Setter delegate for id 5. It writes index 6 plus the offset.
        ''' </summary>
        Public Sub ValueType___Expr5Set(ByVal value As String)
            GetValueTypeValues()
            __Expr5Set(value)
            SetValueTypeValues()
        End Sub

        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_cheminScriptPython", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr6Get() As String
            Return Me.cheminScriptPython
        End Function

        Public Function ValueType___Expr6Get() As String
            GetValueTypeValues()
            Return __Expr6Get()
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Sub __Expr6Set(ByVal value As String)
            Me.cheminScriptPython = value
        End Sub

        ''' <summary>
        ''' Setter delegate for id 6. It writes index 4 plus the offset.
        ''' </summary>
        Public Sub ValueType___Expr6Set(ByVal value As String)
            GetValueTypeValues()
            __Expr6Set(value)
            SetValueTypeValues()
        End Sub

        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_listeChemins", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr8Get() As String
            Return Me.listeChemins
        End Function

        Public Function ValueType___Expr8Get() As String
            GetValueTypeValues()
            Return __Expr8Get()
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Sub __Expr8Set(ByVal value As String)
            Me.listeChemins = value
        End Sub

        ''' <summary>
        ''' Setter delegate for id 8. It writes index 3 plus the offset.
        ''' </summary>
        Public Sub ValueType___Expr8Set(ByVal value As String)
            GetValueTypeValues()
            __Expr8Set(value)
            SetValueTypeValues()
        End Sub

        Friend Function __Expr13GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_affichageJSON", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr13Get() As String
            Return Me.affichageJSON
        End Function

        Public Function ValueType___Expr13Get() As String
            GetValueTypeValues()
            Return __Expr13Get()
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Sub __Expr13Set(ByVal value As String)
            Me.affichageJSON = value
        End Sub

        ''' <summary>
        ''' Setter delegate for id 13. It writes index 2 plus the offset.
        ''' </summary>
        Public Sub ValueType___Expr13Set(ByVal value As String)
            GetValueTypeValues()
            __Expr13Set(value)
            SetValueTypeValues()
        End Sub

        Friend Function __Expr15GetTree() As System.Linq.Expressions.Expression
            ' The lambda is typed Func(Of JArray) to match the property type, unlike the String
            ' lambdas of the other reference ids.
            Dim exprTree As Expressions.Expression(Of System.Func(Of Newtonsoft.Json.Linq.JArray)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Newtonsoft.Json.Linq.JArray))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_tableauPersonnes", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr15Get() As Newtonsoft.Json.Linq.JArray
            Return Me.tableauPersonnes
        End Function

        Public Function ValueType___Expr15Get() As Newtonsoft.Json.Linq.JArray
            GetValueTypeValues()
            Return __Expr15Get()
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Sub __Expr15Set(ByVal value As Newtonsoft.Json.Linq.JArray)
            Me.tableauPersonnes = value
        End Sub

        ''' <summary>
        ''' Setter delegate for id 15. It writes index 1 plus the offset, typed JArray.
        ''' </summary>
        Public Sub ValueType___Expr15Set(ByVal value As Newtonsoft.Json.Linq.JArray)
            GetValueTypeValues()
            __Expr15Set(value)
            SetValueTypeValues()
        End Sub

        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Fewer than nine locations cannot hold this layout, so the check rejects the list
            ' before any index below could fall out of range.
            If validateLocationCount AndAlso locationReferences.Count < 9 Then
                ' Returning here also leaves expectedLocationsCount unchanged, because the
                ' assignment below has not run yet.
                Return False
            End If

            If validateLocationCount Then
                ' Only when counting is requested does this level take the last nine locations.
                ' Otherwise it keeps the offset handed down by a subclass that has more locations.
                ' Example: a subclass with 10 locations passes an offset of Count - 10.
                offset = locationReferences.Count - 9
            End If
            ' Stored for the constructors. It is written even if a name check below then fails.
            Main_Expressions_TypedDataContext2.expectedLocationsCount = 9

            ' Each slot must match both the name and the exact type. The first mismatch rejects
            ' the whole layout, and CanExecuteExpression then moves on to the next candidate.
            If Not (locationReferences(offset + 0).Name = "fichePersonne" AndAlso locationReferences(offset + 0).Type Is GetType(String)) Then Return False
            ' Types are compared with Is, so a location typed as a subclass of JArray, or as
            ' JToken, fails this check.
            If Not (locationReferences(offset + 1).Name = "tableauPersonnes" AndAlso locationReferences(offset + 1).Type Is GetType(Newtonsoft.Json.Linq.JArray)) Then Return False
            If Not (locationReferences(offset + 2).Name = "affichageJSON" AndAlso locationReferences(offset + 2).Type Is GetType(String)) Then Return False
            If Not (locationReferences(offset + 3).Name = "listeChemins" AndAlso locationReferences(offset + 3).Type Is GetType(String)) Then Return False
            If Not (locationReferences(offset + 4).Name = "cheminScriptPython" AndAlso locationReferences(offset + 4).Type Is GetType(String)) Then Return False
            If Not (locationReferences(offset + 5).Name = "racineApplicationsLocales" AndAlso locationReferences(offset + 5).Type Is GetType(String)) Then Return False
            If Not (locationReferences(offset + 6).Name = "librairiePython312" AndAlso locationReferences(offset + 6).Type Is GetType(String)) Then Return False
            If Not (locationReferences(offset + 7).Name = "environnementPython312" AndAlso locationReferences(offset + 7).Type Is GetType(String)) Then Return False
            ' requeteSQL is the last of the nine. In the ten-location layouts, the extra location
            ' must follow it directly.
            If Not (locationReferences(offset + 8).Name = "requeteSQL" AndAlso locationReferences(offset + 8).Type Is GetType(String)) Then Return False

            ' Passes False so the empty base levels reuse this offset.
            Return Main_Expressions.Main_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Read-only view of the same nine variables. It backs every value expression that needs no
    ''' loop variable. Its properties have no setters, so expressions built on it cannot assign.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.BrowsableAttribute(False)> _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly

        ''' <summary>
        ''' This level's offset on the read-only chain. The nine getters below all add it to their
        ''' index.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Set to 9 by this class's Validate, which TypedDataContext3_ForReadOnly.Validate and
        ''' TypedDataContext4_ForReadOnly.Validate also call. Each class's constructor still
        ''' subtracts only its own count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' Passes False for the same reason as in TypedDataContext2: the offset is set once,
            ' from this class's count of 9.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Location-based constructor that the Location overload of InvokeExpression uses for the
        ''' nine-variable value ids.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Same slot order as TypedDataContext2. Both classes are validated against the same names,
        ''' so the two layouts must change together.
        ''' </summary>
        Protected ReadOnly Property fichePersonne() As String
            Get
                Return CType(Me.GetVariableValue(0 + Me.locationsOffset),String)
            End Get
        End Property

        ''' <summary>
        ''' Slot 1, read-only. Id 17 hands it out as IEnumerable.
        ''' </summary>
        Protected ReadOnly Property tableauPersonnes() As Newtonsoft.Json.Linq.JArray
            Get
                Return CType(Me.GetVariableValue(1 + Me.locationsOffset),Newtonsoft.Json.Linq.JArray)
            End Get
        End Property

        Protected ReadOnly Property affichageJSON() As String
            Get
                Return CType(Me.GetVariableValue(2 + Me.locationsOffset),String)
            End Get
        End Property

        Protected ReadOnly Property listeChemins() As String
            Get
                Return CType(Me.GetVariableValue(3 + Me.locationsOffset),String)
            End Get
        End Property

        Protected ReadOnly Property cheminScriptPython() As String
            Get
                Return CType(Me.GetVariableValue(4 + Me.locationsOffset),String)
            End Get
        End Property

        Protected ReadOnly Property racineApplicationsLocales() As String
            Get
                Return CType(Me.GetVariableValue(5 + Me.locationsOffset),String)
            End Get
        End Property

        Protected ReadOnly Property librairiePython312() As String
            Get
                Return CType(Me.GetVariableValue(6 + Me.locationsOffset),String)
            End Get
        End Property

        Protected ReadOnly Property environnementPython312() As String
            Get
                Return CType(Me.GetVariableValue(7 + Me.locationsOffset),String)
            End Get
        End Property

        ''' <summary>
        ''' Slot 8. Id 25 reads it through the derived TypedDataContext4_ForReadOnly.
        ''' </summary>
        Protected ReadOnly Property requeteSQL() As String
            Get
                Return CType(Me.GetVariableValue(8 + Me.locationsOffset),String)
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Forwards the offset so that TypedDataContext1_ForReadOnly and
        ''' TypedDataContext0_ForReadOnly hold the same value.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub


        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            ' A call to Environment.GetFolderPath with a constant enum argument. It reads no
            ' variables, so the tree has no location dependency.
            Dim exprTree As Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Call(Nothing, GetType(Environment).GetMethod("GetFolderPath", System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {GetType(System.Environment.SpecialFolder)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Constant(System.Environment.SpecialFolder.LocalApplicationData)}), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr0Get() As String
            ' On Windows this gives the current user's local application data folder. The default
            ' call returns an empty string when the folder does not exist.
            Return Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData)
        End Function

        ''' <summary>
        ''' The refresh runs even though id 0 reads no variable. Every value wrapper follows the
        ''' same refresh-then-evaluate order.
        ''' </summary>
        Public Function ValueType___Expr0Get() As String
            GetValueTypeValues()
            Return __Expr0Get()
        End Function

        ''' <summary>
        ''' Concat(String, String) is looked up by its exact parameter list, and the getter is found
        ''' as a non-public instance method of this class.
        ''' </summary>
        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Call(Nothing, GetType(String).GetMethod("Concat", System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {GetType(String), GetType(String)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_racineApplicationsLocales", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)), System.Linq.Expressions.Expression.Constant("\Programs\Python\Python312\")}), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr2Get() As String
            ' Example: "D:\Local" gives "D:\Local\Programs\Python\Python312\". A Nothing or empty
            ' root gives just "\Programs\Python\Python312\", because string concatenation treats
            ' Nothing as empty.
            Return Me.racineApplicationsLocales + "\Programs\Python\Python312\"
        End Function

        Public Function ValueType___Expr2Get() As String
            GetValueTypeValues()
            Return __Expr2Get()
        End Function

        ''' <summary>
        ''' Same tree shape as id 2, with the longer literal that ends in the file name.
        ''' </summary>
        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Call(Nothing, GetType(String).GetMethod("Concat", System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {GetType(String), GetType(String)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_racineApplicationsLocales", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)), System.Linq.Expressions.Expression.Constant("\Programs\Python\Python312\python312.dll")}), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr4Get() As String
            ' Example: "D:\Local" gives "D:\Local\Programs\Python\Python312\python312.dll". The
            ' file name is fixed, so another Python version needs a different literal here.
            Return Me.racineApplicationsLocales + "\Programs\Python\Python312\python312.dll"
        End Function

        Public Function ValueType___Expr4Get() As String
            GetValueTypeValues()
            Return __Expr4Get()
        End Function

        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            ' The line breaks are folded into the literal pieces, so String.Concat(String()) joins
            ' four labels and four variable reads.
            Dim exprTree As Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Call(Nothing, GetType(String).GetMethod("Concat", System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {GetType(String())}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.NewArrayInit(GetType(String), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Constant("Chemin vers les applications locales : "), System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_racineApplicationsLocales", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)), System.Linq.Expressions.Expression.Constant(vbCrLf + vbCrLf + "Répertoire environnement Python : "), System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_environnementPython312", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)), System.Linq.Expressions.Expression.Constant(vbCrLf + vbCrLf + "Chemin DLL Python : "), System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_librairiePython312", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)), System.Linq.Expressions.Expression.Constant(vbCrLf + vbCrLf + "Chemin de l'application Python : "), System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_cheminScriptPython", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing))})}), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr7Get() As String
            ' Example: root "R", environment "E", library "L" and script "S" give "Chemin vers les
            ' applications locales : R", a blank line, "Répertoire environnement Python : E", and
            ' so on, with two CR LF pairs between the entries. A Nothing variable shows as empty
            ' text.
            Return "Chemin vers les applications locales : " + Me.racineApplicationsLocales + vbCrLf + vbCrLf + "Répertoire environnement Python : " + Me.environnementPython312 + vbCrLf + vbCrLf + "Chemin DLL Python : " + Me.librairiePython312 + vbCrLf + vbCrLf + "Chemin de l'application Python : " + Me.cheminScriptPython
        End Function

        Public Function ValueType___Expr7Get() As String
            GetValueTypeValues()
            Return __Expr7Get()
        End Function

        ''' <summary>
        ''' String is a reference type, so the Convert to Object changes only the static type of the
        ''' lambda's result, not the value.
        ''' </summary>
        Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As Expressions.Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_listeChemins", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)), GetType(Object)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr9Get() As Object
            ' Read as Object because the consuming activity asks for Object. The value is still
            ' the String stored in listeChemins.
            Return Me.listeChemins
        End Function

        Public Function ValueType___Expr9Get() As Object
            GetValueTypeValues()
            Return __Expr9Get()
        End Function

        ''' <summary>
        ''' A bare getter tree. The value form of librairiePython312 is requested as String, so it
        ''' needs no conversion.
        ''' </summary>
        Friend Function __Expr10GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_librairiePython312", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr10Get() As String
            Return Me.librairiePython312
        End Function

        Public Function ValueType___Expr10Get() As String
            GetValueTypeValues()
            Return __Expr10Get()
        End Function

        ''' <summary>
        ''' Same bare getter shape as id 10, for environnementPython312.
        ''' </summary>
        Friend Function __Expr11GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_environnementPython312", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr11Get() As String
            Return Me.environnementPython312
        End Function

        Public Function ValueType___Expr11Get() As String
            GetValueTypeValues()
            Return __Expr11Get()
        End Function

        ''' <summary>
        ''' The Concat result is converted to Object so the lambda matches Func(Of Object), the type
        ''' that id 14 was matched with.
        ''' </summary>
        Friend Function __Expr14GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As Expressions.Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Call(Nothing, GetType(String).GetMethod("Concat", System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {GetType(String), GetType(String)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Constant("Fichier personnes.json : "), System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_affichageJSON", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing))}), GetType(Object)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr14Get() As Object
            ' Example: affichageJSON "[]" gives "Fichier personnes.json : []". A Nothing value
            ' leaves just the label.
            Return "Fichier personnes.json : " + Me.affichageJSON
        End Function

        Public Function ValueType___Expr14Get() As Object
            GetValueTypeValues()
            Return __Expr14Get()
        End Function

        ''' <summary>
        ''' Bare getter tree for affichageJSON, typed String.
        ''' </summary>
        Friend Function __Expr16GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_affichageJSON", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr16Get() As String
            Return Me.affichageJSON
        End Function

        Public Function ValueType___Expr16Get() As String
            GetValueTypeValues()
            Return __Expr16Get()
        End Function

        ''' <summary>
        ''' Convert to IEnumerable is a reference conversion that JArray satisfies, so the tree
        ''' needs no element-by-element work.
        ''' </summary>
        Friend Function __Expr17GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As Expressions.Expression(Of System.Func(Of System.Collections.IEnumerable)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Collections.IEnumerable))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_tableauPersonnes", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)), GetType(System.Collections.IEnumerable)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr17Get() As System.Collections.IEnumerable
            ' JArray is returned as IEnumerable for the loop. Each element the loop yields is a
            ' JToken, which matches the Item location in TypedDataContext4.
            Return Me.tableauPersonnes
        End Function

        Public Function ValueType___Expr17Get() As System.Collections.IEnumerable
            GetValueTypeValues()
            Return __Expr17Get()
        End Function

        ''' <summary>
        ''' A constant typed String and then converted to Object. Like id 0, it captures no
        ''' variable.
        ''' </summary>
        Friend Function __Expr26GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As Expressions.Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("Fin du listage", GetType(String)), GetType(Object)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr26Get() As Object
            ' A constant message that reads no variables, boxed as Object for the consuming
            ' activity.
            Return "Fin du listage"
        End Function

        Public Function ValueType___Expr26Get() As Object
            GetValueTypeValues()
            Return __Expr26Get()
        End Function

        ''' <summary>
        ''' Same checks as TypedDataContext2.Validate. The two must stay in step, because pairs such
        ''' as ids 8 and 9 each validate one of the classes against the same list.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 9 Then
                Return False
            End If

            If validateLocationCount Then
                offset = locationReferences.Count - 9
            End If
            Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 9

            If Not (locationReferences(offset + 0).Name = "fichePersonne" AndAlso locationReferences(offset + 0).Type Is GetType(String)) Then Return False
            If Not (locationReferences(offset + 1).Name = "tableauPersonnes" AndAlso locationReferences(offset + 1).Type Is GetType(Newtonsoft.Json.Linq.JArray)) Then Return False
            If Not (locationReferences(offset + 2).Name = "affichageJSON" AndAlso locationReferences(offset + 2).Type Is GetType(String)) Then Return False
            If Not (locationReferences(offset + 3).Name = "listeChemins" AndAlso locationReferences(offset + 3).Type Is GetType(String)) Then Return False
            If Not (locationReferences(offset + 4).Name = "cheminScriptPython" AndAlso locationReferences(offset + 4).Type Is GetType(String)) Then Return False
            If Not (locationReferences(offset + 5).Name = "racineApplicationsLocales" AndAlso locationReferences(offset + 5).Type Is GetType(String)) Then Return False
            If Not (locationReferences(offset + 6).Name = "librairiePython312" AndAlso locationReferences(offset + 6).Type Is GetType(String)) Then Return False
            If Not (locationReferences(offset + 7).Name = "environnementPython312" AndAlso locationReferences(offset + 7).Type Is GetType(String)) Then Return False
            If Not (locationReferences(offset + 8).Name = "requeteSQL" AndAlso locationReferences(offset + 8).Type Is GetType(String)) Then Return False

            ' Chains into the empty read-only levels with the offset fixed here or by the calling
            ' subclass.
            Return Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Adds PythonEngineSessionProperty as the tenth location on top of the nine workflow
    ''' variables. This is the scope in which the script path is computed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.BrowsableAttribute(False)> _
    Private Class Main_Expressions_TypedDataContext3
        Inherits Main_Expressions.Main_Expressions_TypedDataContext2

        ''' <summary>
        ''' Offset copy for the ten-location session layout. PythonEngineSessionProperty adds 9 to
        ''' it.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Set to 10 by this Validate. The chained call into TypedDataContext2.Validate sets that
        ''' class's count to 9, which this class's constructor never uses, because it passes False
        ''' down.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Example: with 10 locations, the base levels get no offset from their own counts, and
        ''' SetLocationsOffset then sets 0 on every level.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext3.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext3.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Slot 9 after the offset, directly after requeteSQL in slot 8.
        ''' </summary>
        Protected Property PythonEngineSessionProperty() As Object
            Get
                ' CType to Object adds no conversion. The value is returned as stored.
                Return CType(Me.GetVariableValue(9 + Me.locationsOffset),Object)
            End Get
            Set
                Me.SetVariableValue(9 + Me.locationsOffset, value)
            End Set
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Forwards to TypedDataContext2, so the nine inherited properties read at the offset of
        ''' this ten-location layout.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Fewer than ten locations fail at once, before slot 9 can be indexed.
        ''' </summary>
        Public Overloads Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 10 Then
                Return False
            End If

            If validateLocationCount Then
                ' Example: with 10 locations, the offset is 0, PythonEngineSessionProperty sits in
                ' slot 9 and the nine variables in slots 0 to 8.
                offset = locationReferences.Count - 10
            End If
            Main_Expressions_TypedDataContext3.expectedLocationsCount = 10

            ' The type must be exactly Object. A location declared with any other type fails this
            ' check.
            If Not (locationReferences(offset + 9).Name = "PythonEngineSessionProperty" AndAlso locationReferences(offset + 9).Type Is GetType(Object)) Then Return False

            ' Passes the same offset and False, so TypedDataContext2 checks slots 0 to 8 relative
            ' to that offset without recomputing it.
            Return Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-only counterpart of TypedDataContext3. It backs expression 12 only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.BrowsableAttribute(False)> _
    Private Class Main_Expressions_TypedDataContext3_ForReadOnly
        Inherits Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly

        ''' <summary>
        ''' Offset copy for the read-only session layout. After construction with True it equals the
        ''' location count minus 10.
        ''' </summary>
        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Called with True from the id 12 branch of InvokeExpression, so this is where the count
        ''' 10 is subtracted.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Slot 9, read-only. Id 12 reads cheminScriptPython, not this property.
        ''' </summary>
        Protected ReadOnly Property PythonEngineSessionProperty() As Object
            Get
                Return CType(Me.GetVariableValue(9 + Me.locationsOffset),Object)
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub


        Friend Function __Expr12GetTree() As System.Linq.Expressions.Expression
            ' The getter is looked up on TypedDataContext2_ForReadOnly, the class that declares
            ' cheminScriptPython. The constant, however, is this derived instance.
            Dim exprTree As Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Call(Nothing, GetType(String).GetMethod("Concat", System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {GetType(String), GetType(String)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_cheminScriptPython", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)), System.Linq.Expressions.Expression.Constant("/Liste_personnes.py")}), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr12Get() As String
            ' Example: "D:\scripts" gives "D:\scripts/Liste_personnes.py". The forward slash is
            ' part of the literal.
            Return Me.cheminScriptPython + "/Liste_personnes.py"
        End Function

        Public Function ValueType___Expr12Get() As String
            GetValueTypeValues()
            Return __Expr12Get()
        End Function

        Public Overloads Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 10 Then
                Return False
            End If

            If validateLocationCount Then
                ' Example: 12 locations give offset 2, so the name check below reads index 11.
                offset = locationReferences.Count - 10
            End If
            Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount = 10

            ' Only the extra slot is checked here. The chained call checks the nine variables at
            ' the same offset.
            If Not (locationReferences(offset + 9).Name = "PythonEngineSessionProperty" AndAlso locationReferences(offset + 9).Type Is GetType(Object)) Then Return False

            Return Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Adds the loop variable Item, a JToken, as the tenth location. This read-write form backs the
    ''' assignable expressions fichePersonne (19 and 21) and requeteSQL (24).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.BrowsableAttribute(False)> _
    Private Class Main_Expressions_TypedDataContext4
        Inherits Main_Expressions.Main_Expressions_TypedDataContext2

        ''' <summary>
        ''' Offset copy for the loop layout. Item adds 9 to it.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Set to 10 by this Validate. The constructors of this class read only this value, never
        ''' the 9 held by TypedDataContext2.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Called with True from the slot-4 branches of InvokeExpression. Example: 10 locations
        ''' give offset 0, with fichePersonne at index 0 and Item at index 9.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext4.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext4.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected Property Item() As Newtonsoft.Json.Linq.JToken
            Get
                ' Slot 9 after the offset. Validate requires the location there to be named Item
                ' with type JToken.
                Return CType(Me.GetVariableValue(9 + Me.locationsOffset),Newtonsoft.Json.Linq.JToken)
            End Get
            Set
                Me.SetVariableValue(9 + Me.locationsOffset, value)
            End Set
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Forwards to TypedDataContext2, so fichePersonne and requeteSQL, which are declared
        ''' there, are written at this layout's offset.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub


        Friend Function __Expr19GetTree() As System.Linq.Expressions.Expression
            ' The getter comes from TypedDataContext2, which declares fichePersonne. The constant
            ' stays this TypedDataContext4 instance.
            Dim exprTree As Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext4)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_fichePersonne", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        ''' <summary>
        ''' DebuggerHidden on each one-line accessor keeps the debugger from stopping inside it.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr19Get() As String
            Return Me.fichePersonne
        End Function

        ''' <summary>
        ''' Getter delegate for id 19. fichePersonne is declared on TypedDataContext2 and read at
        ''' the offset set by this class.
        ''' </summary>
        Public Function ValueType___Expr19Get() As String
            GetValueTypeValues()
            Return __Expr19Get()
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Sub __Expr19Set(ByVal value As String)
            Me.fichePersonne = value
        End Sub

        ''' <summary>
        ''' Setter delegate for id 19. It writes index 0 plus the offset.
        ''' </summary>
        Public Sub ValueType___Expr19Set(ByVal value As String)
            GetValueTypeValues()
            __Expr19Set(value)
            SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Identical to the tree for id 19: both name the fichePersonne getter of
        ''' TypedDataContext2.
        ''' </summary>
        Friend Function __Expr21GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext4)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_fichePersonne", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr21Get() As String
            Return Me.fichePersonne
        End Function

        Public Function ValueType___Expr21Get() As String
            GetValueTypeValues()
            Return __Expr21Get()
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Sub __Expr21Set(ByVal value As String)
            Me.fichePersonne = value
        End Sub

        ''' <summary>
        ''' Setter delegate for id 21, with the same body as the one for id 19.
        ''' </summary>
        Public Sub ValueType___Expr21Set(ByVal value As String)
            GetValueTypeValues()
            __Expr21Set(value)
            SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' The requeteSQL getter is found on TypedDataContext2, where the property is declared.
        ''' </summary>
        Friend Function __Expr24GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext4)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_requeteSQL", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr24Get() As String
            Return Me.requeteSQL
        End Function

        Public Function ValueType___Expr24Get() As String
            GetValueTypeValues()
            Return __Expr24Get()
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Sub __Expr24Set(ByVal value As String)
            Me.requeteSQL = value
        End Sub

        ''' <summary>
        ''' Setter delegate for id 24. It writes index 8 plus the offset, which is index 10 with 12
        ''' locations.
        ''' </summary>
        Public Sub ValueType___Expr24Set(ByVal value As String)
            GetValueTypeValues()
            __Expr24Set(value)
            SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Validates the loop layout for the read-write class, with the same count rule as its
        ''' read-only counterpart.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 10 Then
                Return False
            End If

            If validateLocationCount Then
                ' Example: 11 locations give offset 1, so Item must be at index 10 and
                ' fichePersonne at index 1.
                offset = locationReferences.Count - 10
            End If
            ' Written before the Item check, so the constructors of this class read 10 even after
            ' a failed match.
            Main_Expressions_TypedDataContext4.expectedLocationsCount = 10

            ' Only the extra slot is checked here. Slots 0 to 8 are checked by the base call below
            ' with the same offset.
            If Not (locationReferences(offset + 9).Name = "Item" AndAlso locationReferences(offset + 9).Type Is GetType(Newtonsoft.Json.Linq.JToken)) Then Return False

            ' The nine variables are checked with validateLocationCount False. The Count < 9 test
            ' in that method is skipped, and the offset from this level is kept.
            Return Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-only counterpart of TypedDataContext4. It backs the per-person display text, the insert
    ''' statement and the reads of fichePersonne and requeteSQL.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.BrowsableAttribute(False)> _
    Private Class Main_Expressions_TypedDataContext4_ForReadOnly
        Inherits Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly

        ''' <summary>
        ''' Offset copy for the read-only loop layout. The Item getter adds 9 to it.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Set to 10 by Validate, and read by the constructors used for slot 3 and by the Location
        ''' overload.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Called with True from the slot-3 branches. The base constructors get False and receive
        ''' the offset through SetLocationsOffset.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' The current loop element. For an object element, Item("key") returns Nothing when the
        ''' key is absent.
        ''' </summary>
        Protected ReadOnly Property Item() As Newtonsoft.Json.Linq.JToken
            Get
                Return CType(Me.GetVariableValue(9 + Me.locationsOffset),Newtonsoft.Json.Linq.JToken)
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Forwards to TypedDataContext2_ForReadOnly, so fichePersonne and requeteSQL, which are
        ''' declared there, are read at this layout's offset.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub


        ''' <summary>
        ''' A constant-only tree that refers to no getter of this class.
        ''' </summary>
        Friend Function __Expr18GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Constant("", GetType(String)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr18Get() As String
            ' Used to reset a text variable to empty at the start of each loop pass.
            Return String.Empty
        End Function

        ''' <summary>
        ''' Value wrapper for id 18. The refresh runs before the constant is returned.
        ''' </summary>
        Public Function ValueType___Expr18Get() As String
            GetValueTypeValues()
            Return __Expr18Get()
        End Function

        Friend Function __Expr20GetTree() As System.Linq.Expressions.Expression
            ' Four JToken lookups, each followed by ToString, interleaved with five label
            ' constants and joined by String.Concat(String()).
            Dim exprTree As Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Call(Nothing, GetType(String).GetMethod("Concat", System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {GetType(String())}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.NewArrayInit(GetType(String), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Constant("Nom : "), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly).GetMethod("get_Item", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing)), GetType(Newtonsoft.Json.Linq.JToken).GetMethod("get_Item", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {GetType(Object)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("nom"), GetType(Object))}), GetType(Newtonsoft.Json.Linq.JToken).GetMethod("ToString", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing), New System.Linq.Expressions.Expression(-1) {}), System.Linq.Expressions.Expression.Constant(vbCrLf + "Prénom : "), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly).GetMethod("get_Item", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing)), GetType(Newtonsoft.Json.Linq.JToken).GetMethod("get_Item", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {GetType(Object)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("prenom"), GetType(Object))}), GetType(Newtonsoft.Json.Linq.JToken).GetMethod("ToString", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing), New System.Linq.Expressions.Expression(-1) {}), System.Linq.Expressions.Expression.Constant(vbCrLf + "Age : "), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly).GetMethod("get_Item", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing)), GetType(Newtonsoft.Json.Linq.JToken).GetMethod("get_Item", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {GetType(Object)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("age"), GetType(Object))}), GetType(Newtonsoft.Json.Linq.JToken).GetMethod("ToString", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing), New System.Linq.Expressions.Expression(-1) {}), System.Linq.Expressions.Expression.Constant(vbCrLf + "Genre : "), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly).GetMethod("get_Item", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing)), GetType(Newtonsoft.Json.Linq.JToken).GetMethod("get_Item", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {GetType(Object)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("genre"), GetType(Object))}), GetType(Newtonsoft.Json.Linq.JToken).GetMethod("ToString", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing), New System.Linq.Expressions.Expression(-1) {})})}), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr20Get() As String
            ' Example: {"nom":"Ab","prenom":"Cd","age":30,"genre":"F"} gives "Nom : Ab", "Prénom :
            ' Cd", "Age : 30" and "Genre : F" on separate CR LF lines. A missing key makes Item
            ' return Nothing, and the ToString call then throws.
            Return "Nom : " + Me.Item(CType("nom",Object)).ToString() + vbCrLf + "Prénom : " + Me.Item(CType("prenom",Object)).ToString() + vbCrLf + "Age : " + Me.Item(CType("age",Object)).ToString() + vbCrLf + "Genre : " + Me.Item(CType("genre",Object)).ToString()
        End Function

        ''' <summary>
        ''' Value wrapper for id 20. It runs the refresh and then the four indexer calls.
        ''' </summary>
        Public Function ValueType___Expr20Get() As String
            GetValueTypeValues()
            Return __Expr20Get()
        End Function

        ''' <summary>
        ''' Names the fichePersonne getter of the base class and converts its String result to
        ''' Object.
        ''' </summary>
        Friend Function __Expr22GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As Expressions.Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_fichePersonne", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)), GetType(Object)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr22Get() As Object
            ' Returned as Object for the consuming activity. The value is the String stored in
            ' fichePersonne.
            Return Me.fichePersonne
        End Function

        Public Function ValueType___Expr22Get() As Object
            GetValueTypeValues()
            Return __Expr22Get()
        End Function

        Friend Function __Expr23GetTree() As System.Linq.Expressions.Expression
            ' Each field is read with JToken.get_Item(Object) and then ToString. The pieces,
            ' including the quote-and-comma literals, are joined by String.Concat(String()).
            Dim exprTree As Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Call(Nothing, GetType(String).GetMethod("Concat", System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {GetType(String())}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.NewArrayInit(GetType(String), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Constant("insert into personnes_webscraping (nom,prenom,age,genre) values ('"), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly).GetMethod("get_Item", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing)), GetType(Newtonsoft.Json.Linq.JToken).GetMethod("get_Item", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {GetType(Object)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("nom"), GetType(Object))}), GetType(Newtonsoft.Json.Linq.JToken).GetMethod("ToString", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing), New System.Linq.Expressions.Expression(-1) {}), System.Linq.Expressions.Expression.Constant("','"), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly).GetMethod("get_Item", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing)), GetType(Newtonsoft.Json.Linq.JToken).GetMethod("get_Item", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {GetType(Object)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("prenom"), GetType(Object))}), GetType(Newtonsoft.Json.Linq.JToken).GetMethod("ToString", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing), New System.Linq.Expressions.Expression(-1) {}), System.Linq.Expressions.Expression.Constant("',"), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly).GetMethod("get_Item", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing)), GetType(Newtonsoft.Json.Linq.JToken).GetMethod("get_Item", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {GetType(Object)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("age"), GetType(Object))}), GetType(Newtonsoft.Json.Linq.JToken).GetMethod("ToString", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing), New System.Linq.Expressions.Expression(-1) {}), System.Linq.Expressions.Expression.Constant(",'"), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly).GetMethod("get_Item", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing)), GetType(Newtonsoft.Json.Linq.JToken).GetMethod("get_Item", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {GetType(Object)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("genre"), GetType(Object))}), GetType(Newtonsoft.Json.Linq.JToken).GetMethod("ToString", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing), New System.Linq.Expressions.Expression(-1) {}), System.Linq.Expressions.Expression.Constant("')")})}), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr23Get() As String
            ' Every single quote in nom, prenom and genre is doubled, and age is converted to
            ' Decimal and written with the invariant culture. Example: nom "O'Ab", prenom "Cd",
            ' age 1.5, genre "F" gives insert into personnes_webscraping (nom,prenom,age,genre)
            ' values ('O''Ab','Cd',1.5,'F'), with a dot under any culture. If age is missing or
            ' cannot be converted to Decimal, this call throws.
            Return "insert into personnes_webscraping (nom,prenom,age,genre) values ('" + Me.Item(CType("nom",Object)).ToString().Replace("'", "''") + "','" + Me.Item(CType("prenom",Object)).ToString().Replace("'", "''") + "'," + Me.Item(CType("age",Object)).ToObject(Of Decimal)().ToString(System.Globalization.CultureInfo.InvariantCulture) + ",'" + Me.Item(CType("genre",Object)).ToString().Replace("'", "''") + "')"
        End Function

        ''' <summary>
        ''' Value wrapper for id 23. Any exception from the Decimal conversion passes through
        ''' unchanged.
        ''' </summary>
        Public Function ValueType___Expr23Get() As String
            GetValueTypeValues()
            Return __Expr23Get()
        End Function

        ''' <summary>
        ''' Names the requeteSQL getter of TypedDataContext2_ForReadOnly, where the read-only
        ''' property is declared.
        ''' </summary>
        Friend Function __Expr25GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_requeteSQL", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(exprTree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr25Get() As String
            ' Reads back the statement stored for the current person, so that it can be passed on
            ' as a value.
            Return Me.requeteSQL
        End Function

        Public Function ValueType___Expr25Get() As String
            GetValueTypeValues()
            Return __Expr25Get()
        End Function

        ''' <summary>
        ''' Read-only loop layout check, used by ids 18, 20, 22, 23 and 25.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 10 Then
                Return False
            End If

            If validateLocationCount Then
                ' Same rule as TypedDataContext4: the last ten locations form the layout, and Item
                ' sits in slot 9 after the offset.
                offset = locationReferences.Count - 10
            End If
            ' Written before the Item check, as in the read-write class.
            Main_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount = 10

            ' Item must be typed exactly JToken, so a location typed JObject fails the Is
            ' comparison.
            If Not (locationReferences(offset + 9).Name = "Item" AndAlso locationReferences(offset + 9).Type Is GetType(Newtonsoft.Json.Linq.JToken)) Then Return False

            ' The base check reuses this offset with False, so the nine shared variables must sit
            ' directly before Item.
            Return Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset)
        End Function

    End Class


End Class
End Namespace
