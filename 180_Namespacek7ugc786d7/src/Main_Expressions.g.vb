Option Strict Off


Public Class Main_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    Private rootActivity As System.Activities.Activity
    
    Private dataContextActivities As Object
    
    Private forImplementation As Boolean = true
    
    Public Sub New(rootActivity As System.Activities.Activity)
        MyBase.New
        If (rootActivity Is Nothing) Then
            Throw New System.ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(expressionId As Integer, locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        If (Me.dataContextActivities Is Nothing) Then
            Me.dataContextActivities = Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        If (expressionId = 0) Then
            Dim context As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            If (context(0) Is Nothing) Then
                context(0) = New Main_Expressions_TypedDataContext3(locations, activityContext, true)
            End If
            Dim typedContext As Main_Expressions_TypedDataContext3 = DirectCast(context(0),Main_Expressions_TypedDataContext3)
            Return typedContext.GetLocation(Of String())(AddressOf typedContext.ValueType___Expr0Get, AddressOf typedContext.ValueType___Expr0Set, expressionId, Me.rootActivity, activityContext)
        Else
            If (expressionId = 1) Then
                Dim context As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                If (context(1) Is Nothing) Then
                    context(1) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
                End If
                Dim typedContext As Main_Expressions_TypedDataContext3_ForReadOnly = DirectCast(context(1),Main_Expressions_TypedDataContext3_ForReadOnly)
                Return typedContext.ValueType___Expr1Get
            Else
                If (expressionId = 2) Then
                    Dim context As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                    If (context(2) Is Nothing) Then
                        context(2) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
                    End If
                    Dim typedContext As Main_Expressions_TypedDataContext4_ForReadOnly = DirectCast(context(2),Main_Expressions_TypedDataContext4_ForReadOnly)
                    Return typedContext.ValueType___Expr2Get
                Else
                    If (expressionId = 3) Then
                        Dim context As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                        If (context(3) Is Nothing) Then
                            context(3) = New Main_Expressions_TypedDataContext4(locations, activityContext, true)
                        End If
                        Dim typedContext As Main_Expressions_TypedDataContext4 = DirectCast(context(3),Main_Expressions_TypedDataContext4)
                        Return typedContext.GetLocation(Of Integer)(AddressOf typedContext.ValueType___Expr3Get, AddressOf typedContext.ValueType___Expr3Set, expressionId, Me.rootActivity, activityContext)
                    Else
                        If (expressionId = 4) Then
                            Dim context As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                            If (context(2) Is Nothing) Then
                                context(2) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
                            End If
                            Dim typedContext As Main_Expressions_TypedDataContext4_ForReadOnly = DirectCast(context(2),Main_Expressions_TypedDataContext4_ForReadOnly)
                            Return typedContext.ValueType___Expr4Get
                        Else
                            If (expressionId = 5) Then
                                Dim context As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                                If (context(3) Is Nothing) Then
                                    context(3) = New Main_Expressions_TypedDataContext4(locations, activityContext, true)
                                End If
                                Dim typedContext As Main_Expressions_TypedDataContext4 = DirectCast(context(3),Main_Expressions_TypedDataContext4)
                                Return typedContext.GetLocation(Of String)(AddressOf typedContext.ValueType___Expr5Get, AddressOf typedContext.ValueType___Expr5Set, expressionId, Me.rootActivity, activityContext)
                            Else
                                If (expressionId = 6) Then
                                    Dim context As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                                    If (context(1) Is Nothing) Then
                                        context(1) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
                                    End If
                                    Dim typedContext As Main_Expressions_TypedDataContext3_ForReadOnly = DirectCast(context(1),Main_Expressions_TypedDataContext3_ForReadOnly)
                                    Return typedContext.ValueType___Expr6Get
                                Else
                                    If (expressionId = 7) Then
                                        Dim context As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                                        If (context(1) Is Nothing) Then
                                            context(1) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
                                        End If
                                        Dim typedContext As Main_Expressions_TypedDataContext3_ForReadOnly = DirectCast(context(1),Main_Expressions_TypedDataContext3_ForReadOnly)
                                        Return typedContext.ValueType___Expr7Get
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        Return Nothing
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(expressionId As Integer, locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        If (expressionId = 0) Then
            Dim typedContext As Main_Expressions_TypedDataContext3 = New Main_Expressions_TypedDataContext3(locations,true)
            Return typedContext.GetLocation(Of String())(AddressOf typedContext.ValueType___Expr0Get, AddressOf typedContext.ValueType___Expr0Set)
        Else
            If (expressionId = 1) Then
                Dim typedContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locations,true)
                Return typedContext.ValueType___Expr1Get
            Else
                If (expressionId = 2) Then
                    Dim typedContext As Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions_TypedDataContext4_ForReadOnly(locations,true)
                    Return typedContext.ValueType___Expr2Get
                Else
                    If (expressionId = 3) Then
                        Dim typedContext As Main_Expressions_TypedDataContext4 = New Main_Expressions_TypedDataContext4(locations,true)
                        Return typedContext.GetLocation(Of Integer)(AddressOf typedContext.ValueType___Expr3Get, AddressOf typedContext.ValueType___Expr3Set)
                    Else
                        If (expressionId = 4) Then
                            Dim typedContext As Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions_TypedDataContext4_ForReadOnly(locations,true)
                            Return typedContext.ValueType___Expr4Get
                        Else
                            If (expressionId = 5) Then
                                Dim typedContext As Main_Expressions_TypedDataContext4 = New Main_Expressions_TypedDataContext4(locations,true)
                                Return typedContext.GetLocation(Of String)(AddressOf typedContext.ValueType___Expr5Get, AddressOf typedContext.ValueType___Expr5Set)
                            Else
                                If (expressionId = 6) Then
                                    Dim typedContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locations,true)
                                    Return typedContext.ValueType___Expr6Get
                                Else
                                    If (expressionId = 7) Then
                                        Dim typedContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locations,true)
                                        Return typedContext.ValueType___Expr7Get
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        Return Nothing
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(type As System.Type, expressionText As String, isReference As Boolean, locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        If (((isReference = true)  _
                    AndAlso ((type Is GetType(String()))  _
                    AndAlso (expressionText = "listeCollections"))) _
                    AndAlso Main_Expressions_TypedDataContext3.Validate(locations,true,0)) Then
            expressionId = 0
            Return true
        End If
        If (((isReference = false)  _
                    AndAlso ((type Is GetType(System.Collections.IEnumerable))  _
                    AndAlso (expressionText = "listeCollections"))) _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations,true,0)) Then
            expressionId = 1
            Return true
        End If
        If (((isReference = false)  _
                    AndAlso ((type Is GetType(Integer))  _
                    AndAlso (expressionText = "numeroCollection + 1"))) _
                    AndAlso Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations,true,0)) Then
            expressionId = 2
            Return true
        End If
        If (((isReference = true)  _
                    AndAlso ((type Is GetType(Integer))  _
                    AndAlso (expressionText = "numeroCollection"))) _
                    AndAlso Main_Expressions_TypedDataContext4.Validate(locations,true,0)) Then
            expressionId = 3
            Return true
        End If
        If (((isReference = false)  _
                    AndAlso ((type Is GetType(String))  _
                    AndAlso (expressionText = "affichageListeCollections & VbCrLf & ""- "" & currentText"))) _
                    AndAlso Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations,true,0)) Then
            expressionId = 4
            Return true
        End If
        If (((isReference = true)  _
                    AndAlso ((type Is GetType(String))  _
                    AndAlso (expressionText = "affichageListeCollections"))) _
                    AndAlso Main_Expressions_TypedDataContext4.Validate(locations,true,0)) Then
            expressionId = 5
            Return true
        End If
        If (((isReference = false)  _
                    AndAlso ((type Is GetType(Object))  _
                    AndAlso (expressionText = "affichageListeCollections"))) _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations,true,0)) Then
            expressionId = 6
            Return true
        End If
        If (((isReference = false)  _
                    AndAlso ((type Is GetType(Object))  _
                    AndAlso (expressionText = """Fin du listage du nom des collections MongoDB de la BDD 'voitures_sport'"""))) _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations,true,0)) Then
            expressionId = 7
            Return true
        End If
        expressionId = -1
        Return false
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(expressionText As String, isReference As Boolean, locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean
        Throw New System.NotImplementedException
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetRequiredLocations(expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        Return New System.Collections.Generic.List(Of String)
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetExpressionTreeForExpression(expressionId As Integer, locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        If (expressionId = 0) Then
            Return New Main_Expressions_TypedDataContext3(locationReferences).__Expr0GetTree
        Else
            If (expressionId = 1) Then
                Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr1GetTree
            Else
                If (expressionId = 2) Then
                    Return New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr2GetTree
                Else
                    If (expressionId = 3) Then
                        Return New Main_Expressions_TypedDataContext4(locationReferences).__Expr3GetTree
                    Else
                        If (expressionId = 4) Then
                            Return New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr4GetTree
                        Else
                            If (expressionId = 5) Then
                                Return New Main_Expressions_TypedDataContext4(locationReferences).__Expr5GetTree
                            Else
                                If (expressionId = 6) Then
                                    Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr6GetTree
                                Else
                                    If (expressionId = 7) Then
                                        Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr7GetTree
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        Return Nothing
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As System.Activities.Activity, forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot,forImplementation)
        End Function
        
        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities,activityContext,compiledRoot,forImplementation,compiledDataContextCount)
        End Function
        
        Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        Public Shared Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As System.Activities.Activity, forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot,forImplementation)
        End Function
        
        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities,activityContext,compiledRoot,forImplementation,compiledDataContextCount)
        End Function
        
        Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        Public Shared Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions.Main_Expressions_TypedDataContext0
        
        Private locationsOffset As Integer
        
        Private Shadows Shared expectedLocationsCount As Integer
        
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities,activityContext,compiledRoot,forImplementation,compiledDataContextCount)
        End Function
        
        Public Overloads Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Overloads Shared Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            expectedLocationsCount = 0
            If Main_Expressions_TypedDataContext0.Validate(locationReferences,false,offset) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shadows Shared expectedLocationsCount As Integer
        
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities,activityContext,compiledRoot,forImplementation,compiledDataContextCount)
        End Function
        
        Public Overloads Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Overloads Shared Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            expectedLocationsCount = 0
            If Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences,false,offset) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions.Main_Expressions_TypedDataContext1
        
        Private locationsOffset As Integer
        
        Private Shadows Shared expectedLocationsCount As Integer
        
        Protected numeroCollection As Integer
        
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected Property affichageListeCollections As String
            Get
                Return CStr(MyBase.GetVariableValue(0 + Me.locationsOffset))
            End Get
            Set
                MyBase.SetVariableValue(0 + Me.locationsOffset, value)
            End Set
        End Property
        
        Protected Property listeCollections As String()
            Get
                Return DirectCast(MyBase.GetVariableValue(1 + Me.locationsOffset),String())
            End Get
            Set
                MyBase.SetVariableValue(1 + Me.locationsOffset, value)
            End Set
        End Property
        
        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities,activityContext,compiledRoot,forImplementation,compiledDataContextCount)
        End Function
        
        Public Overloads Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Protected Overrides Sub GetValueTypeValues()
            MyBase.GetValueTypeValues
        End Sub
        
        Protected Overrides Sub SetValueTypeValues()
            MyBase.SetValueTypeValues
        End Sub
        
        Public Overloads Shared Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 2)) Then
                Return false
            End If
            If validateLocationCount Then
	offset = locationReferences.Count - 2
            End If
            expectedLocationsCount = 2
            If ((Not (locationReferences(offset+0).Name = "affichageListeCollections")  _
                        OrElse (Not (locationReferences(offset+0).Type Is GetType(String))))  _
                        OrElse (Not (locationReferences(offset+1).Name = "listeCollections")  _
                        OrElse (Not (locationReferences(offset+1).Type Is GetType(String()))))) Then
                Return false
            End If
            If Main_Expressions_TypedDataContext1.Validate(locationReferences,false,offset) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shadows Shared expectedLocationsCount As Integer
        
        Protected numeroCollection As Integer
        
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property affichageListeCollections As String
            Get
                Return CStr(MyBase.GetVariableValue(0 + Me.locationsOffset))
            End Get
        End Property
        
        Protected ReadOnly Property listeCollections As String()
            Get
                Return DirectCast(MyBase.GetVariableValue(1 + Me.locationsOffset),String())
            End Get
        End Property
        
        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities,activityContext,compiledRoot,forImplementation,compiledDataContextCount)
        End Function
        
        Public Overloads Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Protected Overrides Sub GetValueTypeValues()
            MyBase.GetValueTypeValues
        End Sub
        
        Public Overloads Shared Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 2)) Then
                Return false
            End If
            If validateLocationCount Then
	offset = locationReferences.Count - 2
            End If
            expectedLocationsCount = 2
            If ((Not (locationReferences(offset+0).Name = "affichageListeCollections")  _
                        OrElse (Not (locationReferences(offset+0).Type Is GetType(String))))  _
                        OrElse (Not (locationReferences(offset+1).Name = "listeCollections")  _
                        OrElse (Not (locationReferences(offset+1).Type Is GetType(String()))))) Then
                Return false
            End If
            If Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences,false,offset) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext3
        Inherits Main_Expressions.Main_Expressions_TypedDataContext2
        
        Private locationsOffset As Integer
        
        Private Shadows Shared expectedLocationsCount As Integer
        
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected Property MongoClient() As MongoDB.Driver.MongoClient
            Get
                Return DirectCast(MyBase.GetVariableValue(2 + Me.locationsOffset),MongoDB.Driver.MongoClient)
            End Get
            Set
                MyBase.SetVariableValue(2 + Me.locationsOffset, value)
            End Set
        End Property
        
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities,activityContext,compiledRoot,forImplementation,compiledDataContextCount)
        End Function
        
        Public Overloads Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            Dim dynamicLambda As System.Linq.Expressions.Expression(Of System.Func(Of String())) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String()))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext3)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_listeCollections", (System.Reflection.BindingFlags.NonPublic  _
                                Or System.Reflection.BindingFlags.Instance))), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(dynamicLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr0Get() As String()
            Return Me.listeCollections
        End Function
        
        Public Function ValueType___Expr0Get() As String()
            MyBase.GetValueTypeValues
            Return Me.__Expr0Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr0Set(value As String())
            Me.listeCollections = value
        End Sub
        
        Public Sub ValueType___Expr0Set(value As String())
            MyBase.GetValueTypeValues
            Me.__Expr0Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        Public Overloads Shared Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                Return false
            End If
            If validateLocationCount Then
	offset = locationReferences.Count - 3
            End If
            expectedLocationsCount = 3
            If ((Not (locationReferences(offset+2).Name = "MongoClient")  _
                        OrElse (Not (locationReferences(offset+2).Type Is GetType(MongoDB.Driver.MongoClient))))) Then
                Return false
            End If
            If Main_Expressions_TypedDataContext2.Validate(locationReferences,false,offset) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext3_ForReadOnly
        Inherits Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shadows Shared expectedLocationsCount As Integer
        
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property MongoClient As MongoDB.Driver.MongoClient
            Get
                Return DirectCast(MyBase.GetVariableValue(2 + Me.locationsOffset),MongoDB.Driver.MongoClient)
            End Get
        End Property
        
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities,activityContext,compiledRoot,forImplementation,compiledDataContextCount)
        End Function
        
        Public Overloads Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            Dim dynamicLambda As System.Linq.Expressions.Expression(Of System.Func(Of System.Collections.IEnumerable)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Collections.IEnumerable))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_listeCollections", (System.Reflection.BindingFlags.NonPublic  _
                                Or System.Reflection.BindingFlags.Instance))), GetType(System.Collections.IEnumerable)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(dynamicLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr1Get() As System.Collections.IEnumerable
            Return Me.listeCollections
        End Function
        
        Public Function ValueType___Expr1Get() As System.Collections.IEnumerable
            MyBase.GetValueTypeValues
            Return Me.__Expr1Get
        End Function
        
        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            Dim dynamicLambda As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_affichageListeCollections", (System.Reflection.BindingFlags.NonPublic  _
                                Or System.Reflection.BindingFlags.Instance))), GetType(Object)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(dynamicLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr6Get() As Object
            Return Me.affichageListeCollections
        End Function
        
        Public Function ValueType___Expr6Get() As Object
            MyBase.GetValueTypeValues
            Return Me.__Expr6Get
        End Function
        
        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            Dim dynamicLambda As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("Fin du listage du nom des collections MongoDB de la BDD 'voitures_sport'", GetType(String)), GetType(Object)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(dynamicLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr7Get() As Object
            Return "Fin du listage du nom des collections MongoDB de la BDD 'voitures_sport'"
        End Function
        
        Public Function ValueType___Expr7Get() As Object
            MyBase.GetValueTypeValues
            Return Me.__Expr7Get
        End Function
        
        Public Overloads Shared Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                Return false
            End If
            If validateLocationCount Then
	offset = locationReferences.Count - 3
            End If
            expectedLocationsCount = 3
            If ((Not (locationReferences(offset+2).Name = "MongoClient")  _
                        OrElse (Not (locationReferences(offset+2).Type Is GetType(MongoDB.Driver.MongoClient))))) Then
                Return false
            End If
            If Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences,false,offset) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext4
        Inherits Main_Expressions.Main_Expressions_TypedDataContext3
        
        Private locationsOffset As Integer
        
        Private Shadows Shared expectedLocationsCount As Integer
        
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected Property currentText() As String
            Get
                Return CStr(MyBase.GetVariableValue(3 + Me.locationsOffset))
            End Get
            Set
                MyBase.SetVariableValue(3 + Me.locationsOffset, value)
            End Set
        End Property
        
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities,activityContext,compiledRoot,forImplementation,compiledDataContextCount)
        End Function
        
        Public Overloads Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            Dim dynamicLambda As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Integer))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext4)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2).GetField("numeroCollection", (System.Reflection.BindingFlags.NonPublic  _
                                Or System.Reflection.BindingFlags.Instance))), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(dynamicLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr3Get() As Integer
            Return Me.numeroCollection
        End Function
        
        Public Function ValueType___Expr3Get() As Integer
            MyBase.GetValueTypeValues
            Return Me.__Expr3Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr3Set(value As Integer)
            Me.numeroCollection = value
        End Sub
        
        Public Sub ValueType___Expr3Set(value As Integer)
            MyBase.GetValueTypeValues
            Me.__Expr3Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            Dim dynamicLambda As System.Linq.Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext4)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_affichageListeCollections", (System.Reflection.BindingFlags.NonPublic  _
                                Or System.Reflection.BindingFlags.Instance))), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(dynamicLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr5Get() As String
            Return Me.affichageListeCollections
        End Function
        
        Public Function ValueType___Expr5Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr5Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr5Set(value As String)
            Me.affichageListeCollections = value
        End Sub
        
        Public Sub ValueType___Expr5Set(value As String)
            MyBase.GetValueTypeValues
            Me.__Expr5Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        Public Overloads Shared Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If validateLocationCount Then
	offset = locationReferences.Count - 4
            End If
            expectedLocationsCount = 4
            If ((Not (locationReferences(offset+3).Name = "currentText")  _
                        OrElse (Not (locationReferences(offset+3).Type Is GetType(String))))) Then
                Return false
            End If
            If Main_Expressions_TypedDataContext3.Validate(locationReferences,false,offset) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext4_ForReadOnly
        Inherits Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shadows Shared expectedLocationsCount As Integer
        
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property currentText As String
            Get
                Return CStr(MyBase.GetVariableValue(3 + Me.locationsOffset))
            End Get
        End Property
        
        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities,activityContext,compiledRoot,forImplementation,compiledDataContextCount)
        End Function
        
        Public Overloads Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            Dim dynamicLambda As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Integer))(System.Linq.Expressions.Expression.AddChecked(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroCollection", (System.Reflection.BindingFlags.NonPublic  _
                                    Or System.Reflection.BindingFlags.Instance))), System.Linq.Expressions.Expression.Constant(1, GetType(Integer))), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(dynamicLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr2Get() As Integer
            Return (Me.numeroCollection + 1)
        End Function
        
        Public Function ValueType___Expr2Get() As Integer
            MyBase.GetValueTypeValues
            Return Me.__Expr2Get
        End Function
        
        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            Dim dynamicLambda As System.Linq.Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.[Call](Nothing, GetType(String).GetMethod("Concat", (System.Reflection.BindingFlags.Public  _
                                Or (System.Reflection.BindingFlags.NonPublic  _
                                Or System.Reflection.BindingFlags.[Static])), Nothing, New System.Type(2) {GetType(String), GetType(String), GetType(String)}, Nothing), New System.Linq.Expressions.Expression(2) {System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_affichageListeCollections", (System.Reflection.BindingFlags.NonPublic  _
                                        Or System.Reflection.BindingFlags.Instance))), System.Linq.Expressions.Expression.Constant(vbCrLf & "- ", GetType(String)), System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly).GetMethod("get_currentText", (System.Reflection.BindingFlags.NonPublic  _
                                        Or System.Reflection.BindingFlags.Instance)))}), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(dynamicLambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr4Get() As String
            Return (Me.affichageListeCollections & (vbCrLf & ("- " & Me.currentText)))
        End Function
        
        Public Function ValueType___Expr4Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr4Get
        End Function
        
        Public Overloads Shared Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If validateLocationCount Then
	offset = locationReferences.Count - 4
            End If
            expectedLocationsCount = 4
            If ((Not (locationReferences(offset+3).Name = "currentText")  _
                        OrElse (Not (locationReferences(offset+3).Type Is GetType(String))))) Then
                Return false
            End If
            If Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locationReferences,false,offset) Then
                Return true
            End If
            Return false
        End Function
    End Class
End Class
