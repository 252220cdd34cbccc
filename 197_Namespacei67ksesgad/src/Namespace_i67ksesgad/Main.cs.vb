Namespace GalmeZa
''' <summary>
''' Maps each expression text used by the workflow to a numeric id, then evaluates that id against
''' the workflow's variables. The nested typed data context classes give named access to those
''' variables. CanExecuteExpression assigns the id. Both InvokeExpression overloads and
''' GetExpressionTreeForExpression branch on that same id, so ids 0 to 9 must mean the same
''' expression in all four methods.
''' </summary>
Public Class Main_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    ''' <summary>
    ''' Activity whose data context activities and cache are looked up. It is set once in the
    ''' constructor and is also passed to every GetLocation and cache call.
    ''' </summary>
    Private rootActivity As System.Activities.Activity
    ''' <summary>
    ''' Filled on the first call to the LocationReference overload of InvokeExpression and reused
    ''' after that. It stays Nothing until then, because the constructor does not compute it.
    ''' </summary>
    Private dataContextActivities As Object
    ''' <summary>
    ''' Starts as True, and nothing shown assigns it again. Every cache lookup and
    ''' data-context-activities lookup therefore uses the same flag.
    ''' </summary>
    Private forImplementation As Boolean = True

    Public Sub New(ByVal rootActivity As System.Activities.Activity)
        ' Fails fast here, because every later lookup dereferences the root through the base
        ' CompiledDataContext helpers and could not work without it.
        If rootActivity Is Nothing Then
            Throw New System.ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub

    ''' <summary>
    ''' Always returns the fixed string "VB", whatever state the object is in. It tells the caller
    ''' that the expression texts matched in CanExecuteExpression are Visual Basic.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), _
     System.ComponentModel.Browsable(False)> _
    Public Function GetLanguage() As String _
        Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function

    ''' <summary>
    ''' Evaluates an id chosen by CanExecuteExpression against a running activity context. Ids 0, 1,
    ''' 6 and 7 are reference expressions: they return a location wrapper built from a getter/setter
    ''' pair. The other ids are value expressions: they return the computed value itself. Any id
    ''' outside 0 to 9 falls through every branch and returns Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), _
     System.ComponentModel.Browsable(False)> _
    Public Function InvokeExpression( _
            ByVal expressionId As Integer,  _
            ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference),  _
            ByVal activityContext As System.Activities.ActivityContext) _
        As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        If dataContextActivities Is Nothing Then
            ' Lazy one-time lookup. Every branch below passes this value into the cache helper, so
            ' it must be filled before any branch runs.
            dataContextActivities = Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(rootActivity, forImplementation)
        End If
        If expressionId = 0 Then
            ' The cache array has four slots (the last argument). This method keeps one context
            ' type per slot: 0 holds TypedDataContext2, 1 holds TypedDataContext2_ForReadOnly, 2
            ' holds TypedDataContext3_ForReadOnly and 3 holds TypedDataContext3. Ids that share a
            ' slot must cast to the same type, or the CType below would fail.
            Dim dataContextCollection As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            ' A context is created only when its slot is empty, so ids 0 and 1 reuse one
            ' TypedDataContext2 within the same cache. Passing True computes the locations offset
            ' from the count that Validate recorded.
            If dataContextCollection(0) Is Nothing Then
                dataContextCollection(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2 = CType(dataContextCollection(0), Main_Expressions_TypedDataContext2)
            If True Then
                ' Reference expression: it hands back a location whose reads go through
                ' ValueType___Expr0Get and whose writes go through ValueType___Expr0Set. An
                ' assignment to it therefore writes the dataTableCSV variable.
                Return dataContext.GetLocation(Of System.Data.DataTable)(AddressOf dataContext.ValueType___Expr0Get, AddressOf dataContext.ValueType___Expr0Set, expressionId, rootActivity, activityContext)
            End If
        End If
        If expressionId = 1 Then
            Dim dataContextCollection As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContextCollection(0) Is Nothing Then
                dataContextCollection(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2 = CType(dataContextCollection(0), Main_Expressions_TypedDataContext2)
            If True Then
                Return dataContext.GetLocation(Of System.Data.DataTable)(AddressOf dataContext.ValueType___Expr1Get, AddressOf dataContext.ValueType___Expr1Set, expressionId, rootActivity, activityContext)
            End If
        End If
        If expressionId = 2 Then
            ' Value expressions 2, 3 and 9 use the read-only context in slot 1. Its properties
            ' have no setters, so these ids can only read variables.
            Dim dataContextCollection As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContextCollection(1) Is Nothing Then
                dataContextCollection(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(dataContextCollection(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            If True Then
                ' Returns the computed text directly, not a location, because expression 2 is not
                ' a reference.
                Return dataContext.ValueType___Expr2Get
            End If
        End If
        If expressionId = 3 Then
            Dim dataContextCollection As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContextCollection(1) Is Nothing Then
                dataContextCollection(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(dataContextCollection(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            If True Then
                Return dataContext.ValueType___Expr3Get
            End If
        End If
        If expressionId = 4 Then
            ' Ids 4, 5 and 8 share slot 2. They need the four-variable read-only context, because
            ' they read ligne or requeteSQL through it.
            Dim dataContextCollection As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContextCollection(2) Is Nothing Then
                dataContextCollection(2) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = CType(dataContextCollection(2), Main_Expressions_TypedDataContext3_ForReadOnly)
            If True Then
                Return dataContext.ValueType___Expr4Get
            End If
        End If
        If expressionId = 5 Then
            Dim dataContextCollection As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContextCollection(2) Is Nothing Then
                dataContextCollection(2) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = CType(dataContextCollection(2), Main_Expressions_TypedDataContext3_ForReadOnly)
            If True Then
                Return dataContext.ValueType___Expr5Get
            End If
        End If
        If expressionId = 6 Then
            ' Ids 6 and 7 share slot 3. It holds the writable four-variable context, which is
            ' needed to assign requeteSQL and dataTablePersonnes.
            Dim dataContextCollection As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContextCollection(3) Is Nothing Then
                dataContextCollection(3) = New Main_Expressions_TypedDataContext3(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext3 = CType(dataContextCollection(3), Main_Expressions_TypedDataContext3)
            If True Then
                ' Uses the String location type because requeteSQL is a String. Ids 0, 1 and 7 use
                ' DataTable instead.
                Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr6Get, AddressOf dataContext.ValueType___Expr6Set, expressionId, rootActivity, activityContext)
            End If
        End If
        If expressionId = 7 Then
            Dim dataContextCollection As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContextCollection(3) Is Nothing Then
                dataContextCollection(3) = New Main_Expressions_TypedDataContext3(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext3 = CType(dataContextCollection(3), Main_Expressions_TypedDataContext3)
            If True Then
                Return dataContext.GetLocation(Of System.Data.DataTable)(AddressOf dataContext.ValueType___Expr7Get, AddressOf dataContext.ValueType___Expr7Set, expressionId, rootActivity, activityContext)
            End If
        End If
        If expressionId = 8 Then
            Dim dataContextCollection As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContextCollection(2) Is Nothing Then
                dataContextCollection(2) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = CType(dataContextCollection(2), Main_Expressions_TypedDataContext3_ForReadOnly)
            If True Then
                Return dataContext.ValueType___Expr8Get
            End If
        End If
        If expressionId = 9 Then
            Dim dataContextCollection As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If dataContextCollection(1) Is Nothing Then
                dataContextCollection(1) = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = CType(dataContextCollection(1), Main_Expressions_TypedDataContext2_ForReadOnly)
            If True Then
                Return dataContext.ValueType___Expr9Get
            End If
        End If
        ' Reached for any id outside 0 to 9, for example the -1 that CanExecuteExpression sets
        ' when nothing matches.
        Return Nothing
    End Function

    ''' <summary>
    ''' Overload that takes already-resolved locations rather than references plus a context. Each
    ''' call builds a new data context and skips the cache, so contexts are not shared between
    ''' calls. The id-to-type mapping matches the overload above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), _
     System.ComponentModel.Browsable(False)> _
    Public Function InvokeExpression( _
            ByVal expressionId As Integer,  _
            ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location)) _
        As Object _
        Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        If expressionId = 0 Then
            ' Passing True computes the offset from expectedLocationsCount, a Shared field that
            ' only Validate sets. Validate for this type must therefore already have run, as it
            ' does inside CanExecuteExpression; otherwise the offset equals the full list count.
            Dim dataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, True)
            If True Then
                ' This GetLocation overload receives only the getter and setter, because there is
                ' no activity context or root to pass here.
                Return dataContext.GetLocation(Of System.Data.DataTable)(AddressOf dataContext.ValueType___Expr0Get, AddressOf dataContext.ValueType___Expr0Set)
            End If
        End If
        If expressionId = 1 Then
            Dim dataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, True)
            If True Then
                Return dataContext.GetLocation(Of System.Data.DataTable)(AddressOf dataContext.ValueType___Expr1Get, AddressOf dataContext.ValueType___Expr1Set)
            End If
        End If
        If expressionId = 2 Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            If True Then
                Return dataContext.ValueType___Expr2Get
            End If
        End If
        If expressionId = 3 Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            If True Then
                Return dataContext.ValueType___Expr3Get
            End If
        End If
        If expressionId = 4 Then
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            If True Then
                Return dataContext.ValueType___Expr4Get
            End If
        End If
        If expressionId = 5 Then
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            If True Then
                Return dataContext.ValueType___Expr5Get
            End If
        End If
        If expressionId = 6 Then
            Dim dataContext As Main_Expressions_TypedDataContext3 = New Main_Expressions_TypedDataContext3(locations, True)
            If True Then
                Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr6Get, AddressOf dataContext.ValueType___Expr6Set)
            End If
        End If
        If expressionId = 7 Then
            Dim dataContext As Main_Expressions_TypedDataContext3 = New Main_Expressions_TypedDataContext3(locations, True)
            If True Then
                Return dataContext.GetLocation(Of System.Data.DataTable)(AddressOf dataContext.ValueType___Expr7Get, AddressOf dataContext.ValueType___Expr7Set)
            End If
        End If
        If expressionId = 8 Then
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            If True Then
                Return dataContext.ValueType___Expr8Get
            End If
        End If
        If expressionId = 9 Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            If True Then
                Return dataContext.ValueType___Expr9Get
            End If
        End If
        ' Unknown ids return Nothing, as in the other overload.
        Return Nothing
    End Function

    ''' <summary>
    ''' Tries the ten known expressions in order and stops at the first one whose reference flag,
    ''' result type and exact text (compared with =) all match and whose Validate accepts the
    ''' locations. On a match it stores the id and returns True. Texts that appear twice are
    ''' separated by isReference: for example, "dataTableCSV" gives id 0 as a reference and id 3 as
    ''' a DataTable value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), _
     System.ComponentModel.Browsable(False)> _
    Public Function CanExecuteExpression( _
            ByVal type As System.Type,  _
            ByVal expressionText As String,  _
            ByVal isReference As Boolean,  _
            ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference),  _
            ByRef expressionId As Integer) _
        As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' Validate is called with True so that it derives the offset from the end of the list and
        ' records expectedLocationsCount, which the constructors later read.
        If isReference AndAlso type Is GetType(System.Data.DataTable) AndAlso expressionText = "dataTableCSV" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            expressionId = 0
            Return True
        End If
        ' Same text as id 7, but this check comes first and needs only the three variables of
        ' TypedDataContext2. It therefore wins whenever the list passes that shorter check.
        If isReference AndAlso type Is GetType(System.Data.DataTable) AndAlso expressionText = "dataTablePersonnes" AndAlso Main_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            expressionId = 1
            Return True
        End If
        ' The string literal doubles its inner quotes because it holds the exact source text of
        ' the expression, quotes included.
        If Not isReference AndAlso type Is GetType(Object) AndAlso expressionText = """Nombre de personnes avant import : "" + dataTablePersonnes.Rows.Count.ToString" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 2
            Return True
        End If
        ' Read-only value form of "dataTableCSV". It differs from id 0 only because isReference is
        ' False.
        If Not isReference AndAlso type Is GetType(System.Data.DataTable) AndAlso expressionText = "dataTableCSV" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 3
            Return True
        End If
        ' Requires the four-variable read-only context, because the expression reads ligne(0) to
        ' ligne(3).
        If Not isReference AndAlso type Is GetType(Object) AndAlso expressionText = """Enregistrement fichier CSV : "" + VbCrLf + ""Nom : "" + ligne(0).ToString + VbCrLf + ""Prénom : "" + ligne(1).ToString + VbCrLf + ""Age : "" + ligne(2).ToString + VbCrLf + ""Genre : "" + ligne(3).ToString" AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 4
            Return True
        End If
        ' Matched by the text as written in the workflow, while __Expr5Get is what actually runs
        ' once id 5 is chosen.
        If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = """insert into personnes (nom, prenom, age, genre) values ("" + ""'"" + ligne(0).ToString + ""','"" + ligne(1).ToString + ""','"" + ligne(2).ToString.ToString + ""','"" + ligne(3).ToString + ""'""+ "")""" AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 5
            Return True
        End If
        ' Requires TypedDataContext3, so a list without a trailing DataRow named ligne fails here
        ' even if requeteSQL is present.
        If isReference AndAlso type Is GetType(String) AndAlso expressionText = "requeteSQL" AndAlso Main_Expressions_TypedDataContext3.Validate(locations, True, 0) Then
            expressionId = 6
            Return True
        End If
        ' Only reached when the id 1 check above failed for the same text, type and flag.
        If isReference AndAlso type Is GetType(System.Data.DataTable) AndAlso expressionText = "dataTablePersonnes" AndAlso Main_Expressions_TypedDataContext3.Validate(locations, True, 0) Then
            expressionId = 7
            Return True
        End If
        ' Read-only counterpart of id 6, selected when the result is consumed as a String value
        ' rather than assigned.
        If Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "requeteSQL" AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 8
            Return True
        End If
        ' A constant message, but it is still validated against the three-variable context because
        ' it is served from the same cache slot as ids 2 and 3.
        If Not isReference AndAlso type Is GetType(Object) AndAlso expressionText = """Le fichier CSV 'personnes_en_plus.csv' a été importé""" AndAlso Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 9
            Return True
        End If
        ' Sets -1 so that the InvokeExpression and GetExpressionTreeForExpression branches all
        ' fall through to Nothing if the id is used anyway.
        expressionId = -1
        Return False
    End Function

    ''' <summary>
    ''' Returns a new, empty list for every id. Callers therefore get no names of required locations
    ''' from this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), _
     System.ComponentModel.Browsable(False)> _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) _
        As System.Collections.Generic.IList(Of String) _
        Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        Return New System.Collections.Generic.List(Of String)()
    End Function

    ''' <summary>
    ''' Builds a LINQ expression tree for the id, using the same context type the InvokeExpression
    ''' overloads use for that id. The lambda in each __ExprNGetTree mirrors the body of the
    ''' matching __ExprNGet. Unknown ids return Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), _
     System.ComponentModel.Browsable(False)> _
    Public Function GetExpressionTreeForExpression( _
            ByVal expressionId As Integer,  _
            ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) _
        As System.Linq.Expressions.Expression _
        Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        If expressionId = 0 Then
            ' The constructor without a flag sets no locations offset, so locationsOffset stays 0
            ' in every level of the hierarchy for tree building.
            Dim dataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locationReferences)
            If True Then
                Return dataContext.__Expr0GetTree()
            End If
        End If
        If expressionId = 1 Then
            Dim dataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locationReferences)
            If True Then
                Return dataContext.__Expr1GetTree()
            End If
        End If
        If expressionId = 2 Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            If True Then
                Return dataContext.__Expr2GetTree()
            End If
        End If
        If expressionId = 3 Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            If True Then
                Return dataContext.__Expr3GetTree()
            End If
        End If
        If expressionId = 4 Then
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            If True Then
                Return dataContext.__Expr4GetTree()
            End If
        End If
        If expressionId = 5 Then
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            If True Then
                Return dataContext.__Expr5GetTree()
            End If
        End If
        If expressionId = 6 Then
            Dim dataContext As Main_Expressions_TypedDataContext3 = New Main_Expressions_TypedDataContext3(locationReferences)
            If True Then
                Return dataContext.__Expr6GetTree()
            End If
        End If
        If expressionId = 7 Then
            Dim dataContext As Main_Expressions_TypedDataContext3 = New Main_Expressions_TypedDataContext3(locationReferences)
            If True Then
                Return dataContext.__Expr7GetTree()
            End If
        End If
        If expressionId = 8 Then
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            If True Then
                Return dataContext.__Expr8GetTree()
            End If
        End If
        If expressionId = 9 Then
            Dim dataContext As Main_Expressions_TypedDataContext2_ForReadOnly = New Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            If True Then
                Return dataContext.__Expr9GetTree()
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Root of the writable context chain. It declares no variables, expects zero locations and
    ''' holds the shared helpers that reach the base CompiledDataContext cache and data context
    ''' activities.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), _
     System.ComponentModel.Browsable(False)> _
    Private Class Main_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext

        ''' <summary>
        ''' Index shift added to every variable index in this level. Derived constructors keep it
        ''' equal to theirs through the SetLocationsOffset chain.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Shared by every instance of this class and written only by Validate. Its value is
        ''' whatever the most recent Validate call left.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        Public Sub New( _
                ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), _
                ByVal activityContext As System.Activities.ActivityContext, _
                ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                ' The offset is the number of extra locations ahead of the ones this class
                ' expects. For example, 6 locations with 4 expected gives an offset of 2, so
                ' variable index 0 maps to location 2.
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            ' Used for expression trees only. No offset is set here.
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Function GetDataContextActivitiesHelper( _
                ByVal compiledRoot As System.Activities.Activity, _
                ByVal forImplementation As Boolean) As Object
            ' Thin wrapper so that Main_Expressions can reach the protected base helper through
            ' this nested type.
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        Friend Shadows Shared Function GetCompiledDataContextCacheHelper( _
                ByVal dataContextActivities As Object, _
                ByVal activityContext As System.Activities.ActivityContext, _
                ByVal compiledRoot As System.Activities.Activity, _
                ByVal forImplementation As Boolean, _
                ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            ' Declared Shadows and repeated in each subclass, so that each type exposes the same
            ' base cache call under its own name.
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Overridable so that a derived constructor's single call sets the offset at every
            ' level through the chained overrides.
            Me.locationsOffset = locationsOffsetValue
        End Sub

        Public Shared Function Validate( _
                ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), _
                ByVal validateLocationCount As Boolean, _
                ByVal offset As Integer) As Boolean
            ' A list count cannot be negative, so with zero expected variables this check accepts
            ' any list.
            If validateLocationCount AndAlso (locationReferences.Count < 0) Then
                Return False
            Else
                ' Records zero expected locations for this level's constructors before returning
                ' True.
                expectedLocationsCount = 0
                Return True
            End If
        End Function
    End Class

    ''' <summary>
    ''' Read-only twin of TypedDataContext0. It is the root of the ForReadOnly chain, which the
    ''' value expressions use so that they cannot assign variables.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), _
     System.ComponentModel.Browsable(False)> _
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New( _
                ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), _
                ByVal activityContext As System.Activities.ActivityContext, _
                ByVal computelocationsOffset As Boolean)
            ' Same offset rule as the writable root: the offset is the count minus
            ' expectedLocationsCount when requested.
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Function GetDataContextActivitiesHelper( _
                ByVal compiledRoot As System.Activities.Activity, _
                ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        Friend Shadows Shared Function GetCompiledDataContextCacheHelper( _
                ByVal dataContextActivities As Object, _
                ByVal activityContext As System.Activities.ActivityContext, _
                ByVal compiledRoot As System.Activities.Activity, _
                ByVal forImplementation As Boolean, _
                ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' The end of the read-only override chain, storing the offset that the derived levels
            ' passed down.
            Me.locationsOffset = locationsOffsetValue
        End Sub

        Public Shared Function Validate( _
                ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), _
                ByVal validateLocationCount As Boolean, _
                ByVal offset As Integer) As Boolean
            ' As in TypedDataContext0, with zero expected variables this accepts any list.
            If validateLocationCount AndAlso (locationReferences.Count < 0) Then
                Return False
            Else
                expectedLocationsCount = 0
                Return True
            End If
        End Function
    End Class

    ''' <summary>
    ''' Middle level that adds no variables. It exists only to pass the offset and validation down
    ''' from TypedDataContext2 to the root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), _
     System.ComponentModel.Browsable(False)> _
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions.Main_Expressions_TypedDataContext0

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New( _
                ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), _
                ByVal activityContext As System.Activities.ActivityContext, _
                ByVal computelocationsOffset As Boolean)
            ' False stops the base from computing its own offset from its own shared count. Only
            ' the most derived constructor computes the offset, and it pushes that value down
            ' through SetLocationsOffset.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shadows Shared Function GetCompiledDataContextCacheHelper( _
                ByVal dataContextActivities As Object, _
                ByVal activityContext As System.Activities.ActivityContext, _
                ByVal compiledRoot As System.Activities.Activity, _
                ByVal forImplementation As Boolean, _
                ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' Stores the offset locally and then forwards the same value, so that each level's
            ' private locationsOffset ends up equal.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Public Shadows Shared Function Validate( _
                ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), _
                ByVal validateLocationCount As Boolean, _
                ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso (locationReferences.Count < 0) Then
                Return False
            Else
                expectedLocationsCount = 0
                ' Passes False and the caller's offset, so that the root does not recompute the
                ' offset from the list count.
                Return Main_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
            End If
        End Function
    End Class

    ''' <summary>
    ''' Read-only counterpart of TypedDataContext1. It adds no variables and only passes the offset
    ''' and validation along.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), _
     System.ComponentModel.Browsable(False)> _
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New( _
                ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), _
                ByVal activityContext As System.Activities.ActivityContext, _
                ByVal computelocationsOffset As Boolean)
            ' Passes False for the same reason as the writable chain: the most derived type alone
            ' decides the offset.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shadows Shared Function GetCompiledDataContextCacheHelper( _
                ByVal dataContextActivities As Object, _
                ByVal activityContext As System.Activities.ActivityContext, _
                ByVal compiledRoot As System.Activities.Activity, _
                ByVal forImplementation As Boolean, _
                ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' Forwards the same offset to the read-only root.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Public Shadows Shared Function Validate( _
                ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), _
                ByVal validateLocationCount As Boolean, _
                ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso (locationReferences.Count < 0) Then
                Return False
            Else
                expectedLocationsCount = 0
                ' Passes validation through to the read-only root with the offset already fixed.
                Return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
            End If
        End Function
    End Class

    ''' <summary>
    ''' Writable context for the three workflow variables dataTablePersonnes, dataTableCSV and
    ''' requeteSQL, stored in that order. It serves ids 0 and 1, and through TypedDataContext3 it
    ''' also serves ids 6 and 7.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), _
     System.ComponentModel.Browsable(False)> _
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions.Main_Expressions_TypedDataContext1

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New( _
                ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), _
                ByVal activityContext As System.Activities.ActivityContext, _
                ByVal computelocationsOffset As Boolean)
            ' Passes False to the base. When this object is really a TypedDataContext3, that
            ' class's constructor sets the offset after this one returns.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                ' Only reached when this is the most derived type, as with ids 0 and 1. It then
                ' uses the count of 3 that Validate stored.
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' The index is the position within the trailing block of three locations, shifted by
        ''' locationsOffset. With 5 locations the offset is 2, so this reads location 2.
        ''' </summary>
        Protected Property dataTablePersonnes() As System.Data.DataTable
            Get
                Return CType(Me.GetVariableValue((0 + locationsOffset)), System.Data.DataTable)
            End Get
            Set(ByVal value As System.Data.DataTable)
                Me.SetVariableValue((0 + locationsOffset), value)
            End Set
        End Property

        Protected Property dataTableCSV() As System.Data.DataTable
            Get
                ' Index 1 after the offset. It depends on Validate having confirmed that
                ' dataTableCSV sits directly after dataTablePersonnes.
                Return CType(Me.GetVariableValue((1 + locationsOffset)), System.Data.DataTable)
            End Get
            Set(ByVal value As System.Data.DataTable)
                Me.SetVariableValue((1 + locationsOffset), value)
            End Set
        End Property

        Protected Property requeteSQL() As String
            Get
                ' Index 2 after the offset. The String cast matches the type that Validate checked
                ' for requeteSQL.
                Return CType(Me.GetVariableValue((2 + locationsOffset)), String)
            End Get
            Set(ByVal value As String)
                Me.SetVariableValue((2 + locationsOffset), value)
            End Set
        End Property

        Friend Shadows Shared Function GetCompiledDataContextCacheHelper( _
                ByVal dataContextActivities As Object, _
                ByVal activityContext As System.Activities.ActivityContext, _
                ByVal compiledRoot As System.Activities.Activity, _
                ByVal forImplementation As Boolean, _
                ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' Keeps this level's private offset, which the properties above read, equal to the one
            ' passed to TypedDataContext1 and the root.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            ' The lambda reads the property, so RewriteExpressionTree receives a tree built on
            ' this context's variable access.
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = Function() Me.dataTableCSV
            Return MyBase.RewriteExpressionTree(lambda)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
         Public Function __Expr0Get() As System.Data.DataTable
            Return Me.dataTableCSV
        End Function

        Public Function ValueType___Expr0Get() As System.Data.DataTable
            ' Calls GetValueTypeValues before reading, as every ValueType_ getter in this file
            ' does.
            Me.GetValueTypeValues()
            Return Me.__Expr0Get()
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
         Public Sub __Expr0Set(ByVal value As System.Data.DataTable)
            Me.dataTableCSV = value
        End Sub

        Public Sub ValueType___Expr0Set(ByVal value As System.Data.DataTable)
            ' Calls GetValueTypeValues, then writes, then calls SetValueTypeValues. The write sits
            ' between the two calls, and all three run each time a value is assigned through the
            ' location.
            Me.GetValueTypeValues()
            Me.__Expr0Set(value)
            Me.SetValueTypeValues()
        End Sub

        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = Function() Me.dataTablePersonnes
            Return MyBase.RewriteExpressionTree(lambda)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
         Public Function __Expr1Get() As System.Data.DataTable
            ' The same value access as id 0, but for the dataTablePersonnes variable (index 0).
            Return Me.dataTablePersonnes
        End Function

        Public Function ValueType___Expr1Get() As System.Data.DataTable
            Me.GetValueTypeValues()
            Return Me.__Expr1Get()
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
         Public Sub __Expr1Set(ByVal value As System.Data.DataTable)
            Me.dataTablePersonnes = value
        End Sub

        Public Sub ValueType___Expr1Set(ByVal value As System.Data.DataTable)
            ' Same three-step order as ValueType___Expr0Set, for the dataTablePersonnes variable.
            Me.GetValueTypeValues()
            Me.__Expr1Set(value)
            Me.SetValueTypeValues()
        End Sub

        Public Shadows Shared Function Validate( _
                ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), _
                ByVal validateLocationCount As Boolean, _
                ByVal offset As Integer) As Boolean
            ' At least three locations are needed, because the last three are taken as this
            ' level's variables.
            If validateLocationCount AndAlso (locationReferences.Count < 3) Then
                Return False
            Else
                If validateLocationCount Then
                    ' The variables are matched against the tail of the list. For example, with 5
                    ' references the offset is 2, so positions 2, 3 and 4 must be
                    ' dataTablePersonnes, dataTableCSV and requeteSQL.
                    offset = (locationReferences.Count - 3)
                End If
                ' Written before the name checks, so even a failed validation leaves 3 here for
                ' the constructors.
                expectedLocationsCount = 3
                ' Each position must match both name and type exactly. A reordered or retyped
                ' variable makes the whole expression unavailable through this context.
                If (locationReferences(offset + 0).Name <> "dataTablePersonnes") OrElse (locationReferences(offset + 0).Type IsNot GetType(System.Data.DataTable)) Then
                    Return False
                End If
                If (locationReferences(offset + 1).Name <> "dataTableCSV") OrElse (locationReferences(offset + 1).Type IsNot GetType(System.Data.DataTable)) Then
                    Return False
                End If
                If (locationReferences(offset + 2).Name <> "requeteSQL") OrElse (locationReferences(offset + 2).Type IsNot GetType(String)) Then
                    Return False
                End If
                ' Passes False and the computed offset, so that the lower levels check against the
                ' same positions instead of recomputing them.
                Return Main_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
            End If
        End Function
    End Class

    ''' <summary>
    ''' Read-only view of the same three variables in the same order. It serves ids 2, 3 and 9, and
    ''' through TypedDataContext3_ForReadOnly it also serves ids 4, 5 and 8.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), _
     System.ComponentModel.Browsable(False)> _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New( _
                ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), _
                ByVal activityContext As System.Activities.ActivityContext, _
                ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                ' Runs only when this is the most derived type, using the count of 3 that its own
                ' Validate stored.
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected ReadOnly Property dataTablePersonnes() As System.Data.DataTable
            Get
                ' Same index rule as the writable twin, but with no setter, so reads are all this
                ' type allows.
                Return CType(Me.GetVariableValue((0 + locationsOffset)), System.Data.DataTable)
            End Get
        End Property

        Protected ReadOnly Property dataTableCSV() As System.Data.DataTable
            Get
                Return CType(Me.GetVariableValue((1 + locationsOffset)), System.Data.DataTable)
            End Get
        End Property

        Protected ReadOnly Property requeteSQL() As String
            Get
                Return CType(Me.GetVariableValue((2 + locationsOffset)), String)
            End Get
        End Property

        Friend Shadows Shared Function GetCompiledDataContextCacheHelper( _
                ByVal dataContextActivities As Object, _
                ByVal activityContext As System.Activities.ActivityContext, _
                ByVal compiledRoot As System.Activities.Activity, _
                ByVal forImplementation As Boolean, _
                ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' Forwards the offset up the read-only chain.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            ' Concatenates the label with the row count of dataTablePersonnes. For example, 12
            ' rows gives the label followed by "12". If the table is Nothing, the access throws
            ' instead.
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function() CObj((("Nombre de personnes avant import : " + Me.dataTablePersonnes.Rows.Count.ToString)))
            Return MyBase.RewriteExpressionTree(lambda)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
         Public Function __Expr2Get() As Object
            ' Same body as the tree lambda above. The two must stay identical, so that tree-based
            ' and direct evaluation agree.
            Return CObj((("Nombre de personnes avant import : " + Me.dataTablePersonnes.Rows.Count.ToString)))
        End Function

        Public Function ValueType___Expr2Get() As Object
            Me.GetValueTypeValues()
            Return Me.__Expr2Get()
        End Function

        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = Function() Me.dataTableCSV
            Return MyBase.RewriteExpressionTree(lambda)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
         Public Function __Expr3Get() As System.Data.DataTable
            ' Returns the table object held in the variable, not a separate one, so any change
            ' made to it is seen through the variable.
            Return Me.dataTableCSV
        End Function

        Public Function ValueType___Expr3Get() As System.Data.DataTable
            Me.GetValueTypeValues()
            Return Me.__Expr3Get()
        End Function

        Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression
            ' A constant string boxed as Object. The tree still goes through RewriteExpressionTree
            ' like the others.
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function() CObj(("Le fichier CSV 'personnes_en_plus.csv' a été importé"))
            Return MyBase.RewriteExpressionTree(lambda)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
         Public Function __Expr9Get() As Object
            Return CObj(("Le fichier CSV 'personnes_en_plus.csv' a été importé"))
        End Function

        Public Function ValueType___Expr9Get() As Object
            Me.GetValueTypeValues()
            ' Calls GetValueTypeValues even though this constant reads no variable, the same
            ' pattern as every other getter.
            Return Me.__Expr9Get()
        End Function

        Public Shadows Shared Function Validate( _
                ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), _
                ByVal validateLocationCount As Boolean, _
                ByVal offset As Integer) As Boolean
            ' Same tail check as the writable TypedDataContext2.Validate, with its own shared
            ' count set to 3.
            If validateLocationCount AndAlso (locationReferences.Count < 3) Then
                Return False
            Else
                If validateLocationCount Then
                    offset = (locationReferences.Count - 3)
                End If
                expectedLocationsCount = 3
                ' The name and type must match at the offset position, as in the writable version.
                ' The two Validate methods must agree, because CanExecuteExpression uses both for
                ' the same variables.
                If (locationReferences(offset + 0).Name <> "dataTablePersonnes") OrElse (locationReferences(offset + 0).Type IsNot GetType(System.Data.DataTable)) Then
                    Return False
                End If
                If (locationReferences(offset + 1).Name <> "dataTableCSV") OrElse (locationReferences(offset + 1).Type IsNot GetType(System.Data.DataTable)) Then
                    Return False
                End If
                If (locationReferences(offset + 2).Name <> "requeteSQL") OrElse (locationReferences(offset + 2).Type IsNot GetType(String)) Then
                    Return False
                End If
                ' Continues validation down the read-only chain with the offset already fixed.
                Return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
            End If
        End Function
    End Class

    ''' <summary>
    ''' Writable context that adds a fourth variable, ligne (a DataRow), after the three it
    ''' inherits. Its Validate therefore expects four trailing locations. It serves ids 6 and 7 from
    ''' cache slot 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), _
     System.ComponentModel.Browsable(False)> _
    Private Class Main_Expressions_TypedDataContext3
        Inherits Main_Expressions.Main_Expressions_TypedDataContext2

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New( _
                ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), _
                ByVal activityContext As System.Activities.ActivityContext, _
                ByVal computelocationsOffset As Boolean)
            ' Passes False so that TypedDataContext2 does not apply its own count of 3. The offset
            ' must come from this class's count of 4, or the inherited properties would be shifted
            ' by one.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                ' For example, with 4 locations and 4 expected, the offset is 0.
                ' SetLocationsOffset then sets 0 in this class, TypedDataContext2,
                ' TypedDataContext1 and the root.
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected Property ligne() As System.Data.DataRow
            Get
                ' Index 3 after the offset, just after requeteSQL. This is the fourth trailing
                ' location.
                Return CType(Me.GetVariableValue((3 + locationsOffset)), System.Data.DataRow)
            End Get
            Set(ByVal value As System.Data.DataRow)
                Me.SetVariableValue((3 + locationsOffset), value)
            End Set
        End Property

        Friend Shadows Shared Function GetCompiledDataContextCacheHelper( _
                ByVal dataContextActivities As Object, _
                ByVal activityContext As System.Activities.ActivityContext, _
                ByVal compiledRoot As System.Activities.Activity, _
                ByVal forImplementation As Boolean, _
                ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' Passes the four-variable offset down, so the inherited properties of
            ' TypedDataContext2 read the right locations.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            ' Reads the inherited requeteSQL through this level, because id 6 is served from the
            ' four-variable context.
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() Me.requeteSQL
            Return MyBase.RewriteExpressionTree(lambda)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
         Public Function __Expr6Get() As String
            Return Me.requeteSQL
        End Function

        Public Function ValueType___Expr6Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr6Get()
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
         Public Sub __Expr6Set(ByVal value As String)
            Me.requeteSQL = value
        End Sub

        Public Sub ValueType___Expr6Set(ByVal value As String)
            ' Same order as the other setters: GetValueTypeValues, then the assignment to
            ' requeteSQL, then SetValueTypeValues.
            Me.GetValueTypeValues()
            Me.__Expr6Set(value)
            Me.SetValueTypeValues()
        End Sub

        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = Function() Me.dataTablePersonnes
            Return MyBase.RewriteExpressionTree(lambda)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
         Public Function __Expr7Get() As System.Data.DataTable
            ' Inherited variable read through the four-variable context. It differs from id 1 only
            ' in the context type used.
            Return Me.dataTablePersonnes
        End Function

        Public Function ValueType___Expr7Get() As System.Data.DataTable
            Me.GetValueTypeValues()
            Return Me.__Expr7Get()
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
         Public Sub __Expr7Set(ByVal value As System.Data.DataTable)
            Me.dataTablePersonnes = value
        End Sub

        Public Sub ValueType___Expr7Set(ByVal value As System.Data.DataTable)
            ' Writes dataTablePersonnes through the four-variable context, with the same calls
            ' before and after the write.
            Me.GetValueTypeValues()
            Me.__Expr7Set(value)
            Me.SetValueTypeValues()
        End Sub

        Public Shadows Shared Function Validate( _
                ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), _
                ByVal validateLocationCount As Boolean, _
                ByVal offset As Integer) As Boolean
            ' At least four locations are required: ligne plus the three inherited variables.
            If validateLocationCount AndAlso (locationReferences.Count < 4) Then
                Return False
            Else
                If validateLocationCount Then
                    ' With 6 references the offset is 2. Position 5 must be ligne, and positions 2
                    ' to 4 are checked by TypedDataContext2.
                    offset = (locationReferences.Count - 4)
                End If
                expectedLocationsCount = 4
                ' Only the new variable is checked here. The inherited three are checked by the
                ' base Validate with the same offset.
                If (locationReferences(offset + 3).Name <> "ligne") OrElse (locationReferences(offset + 3).Type IsNot GetType(System.Data.DataRow)) Then
                    Return False
                End If
                ' Passes False, so the base keeps this offset instead of recomputing Count - 3,
                ' which would be off by one.
                Return Main_Expressions_TypedDataContext2.Validate(locationReferences, False, offset)
            End If
        End Function
    End Class

    ''' <summary>
    ''' Read-only context with ligne added after the three inherited variables. It serves ids 4, 5
    ''' and 8 from cache slot 2, all of which only read variables.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never), _
     System.ComponentModel.Browsable(False)> _
    Private Class Main_Expressions_TypedDataContext3_ForReadOnly
        Inherits Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New( _
                ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), _
                ByVal activityContext As System.Activities.ActivityContext, _
                ByVal computelocationsOffset As Boolean)
            ' Passes False for the same reason as TypedDataContext3: the offset must come from the
            ' count of 4 set by this class's Validate.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected ReadOnly Property ligne() As System.Data.DataRow
            Get
                ' Reads location 3 after the offset with no setter, so value expressions can index
                ' the row but not replace it.
                Return CType(Me.GetVariableValue((3 + locationsOffset)), System.Data.DataRow)
            End Get
        End Property

        Friend Shadows Shared Function GetCompiledDataContextCacheHelper( _
                ByVal dataContextActivities As Object, _
                ByVal activityContext As System.Activities.ActivityContext, _
                ByVal compiledRoot As System.Activities.Activity, _
                ByVal forImplementation As Boolean, _
                ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            ' Builds four labelled lines from ligne(0) to ligne(3), joined by vbCrLf. A row with
            ' fewer than four columns throws when indexed, and a DBNull field prints as empty
            ' text.
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function() CObj(((((((((((((("Enregistrement fichier CSV : " + vbCrLf) + "Nom : ") + Me.ligne(0).ToString) + vbCrLf) + "Prénom : ") + Me.ligne(1).ToString) + vbCrLf) + "Age : ") + Me.ligne(2).ToString) + vbCrLf) + "Genre : ") + Me.ligne(3).ToString)))
            Return MyBase.RewriteExpressionTree(lambda)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
         Public Function __Expr4Get() As Object
            ' Direct form of the lambda above. For a row Dupont, Jean, 30, M, the result is the
            ' title line followed by the lines "Nom : Dupont", "Prénom : Jean", "Age : 30" and
            ' "Genre : M".
            Return CObj(((((((((((((("Enregistrement fichier CSV : " + vbCrLf) + "Nom : ") + Me.ligne(0).ToString) + vbCrLf) + "Prénom : ") + Me.ligne(1).ToString) + vbCrLf) + "Age : ") + Me.ligne(2).ToString) + vbCrLf) + "Genre : ") + Me.ligne(3).ToString)))
        End Function

        Public Function ValueType___Expr4Get() As Object
            Me.GetValueTypeValues()
            Return Me.__Expr4Get()
        End Function

        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            ' Builds an insert statement from the first four fields of ligne, in column order nom,
            ' prenom, age, genre. Each field is wrapped in single quotes after its own single
            ' quotes are doubled.
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() "insert into personnes (nom, prenom, age, genre) values (" + "'" + ligne(0).ToString.Replace("'", "''") + "','" + ligne(1).ToString.Replace("'", "''") + "','" + ligne(2).ToString.ToString.Replace("'", "''") + "','" + ligne(3).ToString.Replace("'", "''") + "'" + ")"
            Return MyBase.RewriteExpressionTree(lambda)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
         Public Function __Expr5Get() As String
            ' For example, a row O'Brien, Ann, 30, F gives: insert into personnes (nom, prenom,
            ' age, genre) values ('O''Brien','Ann','30','F'). The age field is turned into text,
            ' so it is quoted like the others.
            Return "insert into personnes (nom, prenom, age, genre) values (" + "'" + ligne(0).ToString.Replace("'", "''") + "','" + ligne(1).ToString.Replace("'", "''") + "','" + ligne(2).ToString.ToString.Replace("'", "''") + "','" + ligne(3).ToString.Replace("'", "''") + "'" + ")"
        End Function

        Public Function ValueType___Expr5Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr5Get()
        End Function

        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            ' Reads requeteSQL as a value. It is the read-only counterpart of id 6 and is served
            ' from the four-variable read-only context.
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() Me.requeteSQL
            Return MyBase.RewriteExpressionTree(lambda)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
         Public Function __Expr8Get() As String
            Return Me.requeteSQL
        End Function

        Public Function ValueType___Expr8Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr8Get()
        End Function

        Public Shadows Shared Function Validate( _
                ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), _
                ByVal validateLocationCount As Boolean, _
                ByVal offset As Integer) As Boolean
            ' Same four-location rule as the writable TypedDataContext3. The two must agree,
            ' because ids from both are picked for the same workflow variables.
            If validateLocationCount AndAlso (locationReferences.Count < 4) Then
                Return False
            Else
                If validateLocationCount Then
                    offset = (locationReferences.Count - 4)
                End If
                expectedLocationsCount = 4
                ' Checks only ligne at the fourth trailing position. The inherited three are
                ' checked below with the same offset.
                If (locationReferences(offset + 3).Name <> "ligne") OrElse (locationReferences(offset + 3).Type IsNot GetType(System.Data.DataRow)) Then
                    Return False
                End If
                ' Passes False and the offset, so the read-only base checks positions offset to
                ' offset+2 instead of the last three.
                Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset)
            End If
        End Function
    End Class
End Class
End Namespace
