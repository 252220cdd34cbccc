Namespace Namespace_c060
Public Class Main_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    Private rootActivity As System.Activities.Activity
    
    Private dataContextActivities As Object
    
    Private forImplementation As Boolean
    
    Public Sub New(ByVal rootActivity As System.Activities.Activity)
        MyBase.New
        Me.forImplementation = true
        If (rootActivity Is Nothing) Then
            Throw New System.ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        If (Me.dataContextActivities Is Nothing) Then
            Me.dataContextActivities = Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        If (expressionId = 0) Then
            Dim cdc() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (cdc(0) Is Nothing) Then
                cdc(0) = New Main_Expressions_TypedDataContext3(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext3 = CType(cdc(0),Main_Expressions_TypedDataContext3)
            Return dataContext.GetLocation(Of Global.System.Data.DataTable)(AddressOf dataContext.ValueType___Expr0Get, AddressOf dataContext.ValueType___Expr0Set, expressionId, Me.rootActivity, activityContext)
        Else
            If (expressionId = 1) Then
                Dim cdc() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                If (cdc(0) Is Nothing) Then
                    cdc(0) = New Main_Expressions_TypedDataContext3(locations, activityContext, true)
                End If
                Dim dataContext As Main_Expressions_TypedDataContext3 = CType(cdc(0),Main_Expressions_TypedDataContext3)
                Return dataContext.GetLocation(Of Global.System.String)(AddressOf dataContext.ValueType___Expr1Get, AddressOf dataContext.ValueType___Expr1Set, expressionId, Me.rootActivity, activityContext)
            Else
                If (expressionId = 2) Then
                    Dim cdc() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                    If (cdc(1) Is Nothing) Then
                        cdc(1) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
                    End If
                    Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = CType(cdc(1),Main_Expressions_TypedDataContext3_ForReadOnly)
                    Return dataContext.ValueType___Expr2Get
                Else
                    If (expressionId = 3) Then
                        Dim cdc() As System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                        If (cdc(1) Is Nothing) Then
                            cdc(1) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
                        End If
                        Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = CType(cdc(1),Main_Expressions_TypedDataContext3_ForReadOnly)
                        Return dataContext.ValueType___Expr3Get
                    Else
                        Return Nothing
                    End If
                End If
            End If
        End If
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        If (expressionId = 0) Then
            Dim dataContext As Main_Expressions_TypedDataContext3 = New Main_Expressions_TypedDataContext3(locations, true)
            Return dataContext.GetLocation(Of Global.System.Data.DataTable)(AddressOf dataContext.ValueType___Expr0Get, AddressOf dataContext.ValueType___Expr0Set)
        Else
            If (expressionId = 1) Then
                Dim dataContext As Main_Expressions_TypedDataContext3 = New Main_Expressions_TypedDataContext3(locations, true)
                Return dataContext.GetLocation(Of Global.System.String)(AddressOf dataContext.ValueType___Expr1Get, AddressOf dataContext.ValueType___Expr1Set)
            Else
                If (expressionId = 2) Then
                    Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
                    Return dataContext.ValueType___Expr2Get
                Else
                    If (expressionId = 3) Then
                        Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
                        Return dataContext.ValueType___Expr3Get
                    Else
                        Return Nothing
                    End If
                End If
            End If
        End If
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(ByVal type As Global.System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        If (((isReference AndAlso (type Is GetType(Global.System.Data.DataTable))) _
                    AndAlso (expressionText = "donnesLues")) _
                    AndAlso Main_Expressions_TypedDataContext3.Validate(locations, true, 0)) Then
            expressionId = 0
            Return true
        Else
            If (((isReference AndAlso (type Is GetType(Global.System.String))) _
                        AndAlso (expressionText = "donneesAffichees")) _
                        AndAlso Main_Expressions_TypedDataContext3.Validate(locations, true, 0)) Then
                expressionId = 1
                Return true
            Else
                If (((Not isReference AndAlso (type Is GetType(Global.System.Data.DataTable))) _
                            AndAlso (expressionText = "donnesLues")) _
                            AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)) Then
                    expressionId = 2
                    Return true
                Else
                    If (((Not isReference AndAlso (type Is GetType(Global.System.Object))) _
                                AndAlso (expressionText = """Liste datée du "" + DateTime.Now.ToString + VbCrLf + VbCrLf + donneesAffichees")) _
                                AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)) Then
                        expressionId = 3
                        Return true
                    Else
                        expressionId = -1
                        Return false
                    End If
                End If
            End If
        End If
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean
        expressionId = -1
        Return false
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As Global.System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        Return New Global.System.Collections.Generic.List(Of String)
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference)) As Global.System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        If (expressionId = 0) Then
            Dim dataContext As Main_Expressions_TypedDataContext3 = New Main_Expressions_TypedDataContext3(locationReferences)
            Return dataContext.__Expr0GetTree()
        Else
            If (expressionId = 1) Then
                Dim dataContext As Main_Expressions_TypedDataContext3 = New Main_Expressions_TypedDataContext3(locationReferences)
                Return dataContext.__Expr1GetTree()
            Else
                If (expressionId = 2) Then
                    Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
                    Return dataContext.__Expr2GetTree()
                Else
                    If (expressionId = 3) Then
                        Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
                        Return dataContext.__Expr3GetTree()
                    Else
                        Return Nothing
                    End If
                End If
            End If
        End If
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        Private locationsOffset As Integer
        
        Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        Public Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            Main_Expressions_TypedDataContext0.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        Private locationsOffset As Integer
        
        Shared expectedLocationsCount As Integer
        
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
        
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        Public Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions_TypedDataContext0
        
        Private locationsOffset As Integer
        
        Shared expectedLocationsCount As Integer
        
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
        
        Protected Property A2 As String
            Get
                Return CType(MyBase.GetVariableValue((0 _
                                + Me.locationsOffset)),String)
            End Get
            Set
                MyBase.SetVariableValue((0 _
                            + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Shared Overloads Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 1)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 1)
            End If
            Main_Expressions_TypedDataContext1.expectedLocationsCount = 1
            If ((Not (locationReferences.Item((offset + 0)).Name = "A2") _
                        OrElse Not (locationReferences.Item((offset + 0)).Type Is GetType(Global.System.String)))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions_TypedDataContext0_ForReadOnly
        
        Private locationsOffset As Integer
        
        Shared expectedLocationsCount As Integer
        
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
        
        Protected ReadOnly Property A2 As String
            Get
                Return CType(MyBase.GetVariableValue((0 _
                                + Me.locationsOffset)),String)
            End Get
        End Property
        
        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Shared Overloads Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 1)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 1)
            End If
            Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 1
            If ((Not (locationReferences.Item((offset + 0)).Name = "A2") _
                        OrElse Not (locationReferences.Item((offset + 0)).Type Is GetType(Global.System.String)))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1
        
        Private locationsOffset As Integer
        
        Shared expectedLocationsCount As Integer
        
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
        
        Protected Property ExcelWorkbookScope As UiPath.Excel.WorkbookApplication
            Get
                Return CType(MyBase.GetVariableValue((1 _
                                + Me.locationsOffset)),UiPath.Excel.WorkbookApplication)
            End Get
            Set
                MyBase.SetVariableValue((1 _
                            + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Shared Overloads Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 2)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 2)
            End If
            Main_Expressions_TypedDataContext2.expectedLocationsCount = 2
            If ((Not (locationReferences.Item((offset + 1)).Name = "ExcelWorkbookScope") _
                        OrElse Not (locationReferences.Item((offset + 1)).Type Is GetType(UiPath.Excel.WorkbookApplication)))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions_TypedDataContext1_ForReadOnly
        
        Private locationsOffset As Integer
        
        Shared expectedLocationsCount As Integer
        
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
        
        Protected ReadOnly Property ExcelWorkbookScope As UiPath.Excel.WorkbookApplication
            Get
                Return CType(MyBase.GetVariableValue((1 _
                                + Me.locationsOffset)),UiPath.Excel.WorkbookApplication)
            End Get
        End Property
        
        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Shared Overloads Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 2)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 2)
            End If
            Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 2
            If ((Not (locationReferences.Item((offset + 1)).Name = "ExcelWorkbookScope") _
                        OrElse Not (locationReferences.Item((offset + 1)).Type Is GetType(UiPath.Excel.WorkbookApplication)))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext3
        Inherits Main_Expressions_TypedDataContext2
        
        Private locationsOffset As Integer
        
        Shared expectedLocationsCount As Integer
        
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
        
        Protected Property donnesLues As System.Data.DataTable
            Get
                Return CType(MyBase.GetVariableValue((2 _
                                + Me.locationsOffset)),System.Data.DataTable)
            End Get
            Set
                MyBase.SetVariableValue((2 _
                            + Me.locationsOffset), value)
            End Set
        End Property
        
        Protected Property donneesAffichees As String
            Get
                Return CType(MyBase.GetVariableValue((3 _
                                + Me.locationsOffset)),String)
            End Get
            Set
                MyBase.SetVariableValue((3 _
                            + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr0GetTree() As Global.System.Linq.Expressions.Expression
            Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Data.DataTable)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.System.Data.DataTable))(Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3)), GetType(Main_Expressions_TypedDataContext3).GetMethod("get_donnesLues", (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance))))
            Return MyBase.RewriteExpressionTree(expr)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr0Get() As System.Data.DataTable
            Return Me.donnesLues
        End Function
        
        Public Function ValueType___Expr0Get() As System.Data.DataTable
            Call MyBase.GetValueTypeValues
            Return Me.__Expr0Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr0Set(ByVal value As System.Data.DataTable)
            Me.donnesLues = value
        End Sub
        
        Public Sub ValueType___Expr0Set(ByVal value As System.Data.DataTable)
            Call MyBase.GetValueTypeValues
            Me.__Expr0Set(value)
            Call MyBase.SetValueTypeValues
        End Sub
        
        Friend Function __Expr1GetTree() As Global.System.Linq.Expressions.Expression
            Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3)), GetType(Main_Expressions_TypedDataContext3).GetMethod("get_donneesAffichees", (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance))))
            Return MyBase.RewriteExpressionTree(expr)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr1Get() As String
            Return Me.donneesAffichees
        End Function
        
        Public Function ValueType___Expr1Get() As String
            Call MyBase.GetValueTypeValues
            Return Me.__Expr1Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr1Set(ByVal value As String)
            Me.donneesAffichees = value
        End Sub
        
        Public Sub ValueType___Expr1Set(ByVal value As String)
            Call MyBase.GetValueTypeValues
            Me.__Expr1Set(value)
            Call MyBase.SetValueTypeValues
        End Sub
        
        Public Shared Overloads Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 4)
            End If
            Main_Expressions_TypedDataContext3.expectedLocationsCount = 4
            If ((Not (locationReferences.Item((offset + 2)).Name = "donnesLues") _
                        OrElse Not (locationReferences.Item((offset + 2)).Type Is GetType(System.Data.DataTable)))) Then
                Return false
            End If
            If ((Not (locationReferences.Item((offset + 3)).Name = "donneesAffichees") _
                        OrElse Not (locationReferences.Item((offset + 3)).Type Is GetType(String)))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext3_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly
        
        Private locationsOffset As Integer
        
        Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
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
        
        Protected ReadOnly Property donnesLues As System.Data.DataTable
            Get
                Return CType(MyBase.GetVariableValue((2 _
                                + Me.locationsOffset)),System.Data.DataTable)
            End Get
        End Property
        
        Protected ReadOnly Property donneesAffichees As String
            Get
                Return CType(MyBase.GetVariableValue((3 _
                                + Me.locationsOffset)),String)
            End Get
        End Property
        
        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr2GetTree() As Global.System.Linq.Expressions.Expression
            Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of System.Data.DataTable)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of System.Data.DataTable))(Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext3_ForReadOnly).GetMethod("get_donnesLues", (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance))))
            Return MyBase.RewriteExpressionTree(expr)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr2Get() As System.Data.DataTable
            Return Me.donnesLues
        End Function
        
        Public Function ValueType___Expr2Get() As System.Data.DataTable
            Call MyBase.GetValueTypeValues
            Return Me.__Expr2Get
        End Function
        
        Friend Function __Expr3GetTree() As Global.System.Linq.Expressions.Expression
            Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Object))(Global.System.Linq.Expressions.Expression.Convert(Global.System.Linq.Expressions.Expression.[Call](Nothing, GetType(String).GetMethod("Concat", (Global.System.Reflection.BindingFlags.Static Or (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Public)), Nothing, New Global.System.Type() {GetType(String), GetType(String), GetType(String), GetType(String)}, Nothing), New Global.System.Linq.Expressions.Expression() {Global.System.Linq.Expressions.Expression.Constant("Liste datée du ", GetType(String)), Global.System.Linq.Expressions.Expression.[Call](Global.System.Linq.Expressions.Expression.[Property](Nothing, GetType(Date).GetMethod("get_Now", (Global.System.Reflection.BindingFlags.Static Or (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Public)), Nothing, New Global.System.Type(-1) {}, Nothing)), GetType(Date).GetMethod("ToString", (Global.System.Reflection.BindingFlags.NonPublic Or (Global.System.Reflection.BindingFlags.Public Or Global.System.Reflection.BindingFlags.Instance)), Nothing, New Global.System.Type(-1) {}, Nothing), New Global.System.Linq.Expressions.Expression(-1) {}), Global.System.Linq.Expressions.Expression.Constant(vbCrLf & vbCrLf, GetType(String)), Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext3_ForReadOnly).GetMethod("get_donneesAffichees", (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance)))}), GetType(Object)))
            Return MyBase.RewriteExpressionTree(expr)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr3Get() As Object
            Return "Liste datée du " + Date.Now.ToString + vbCrLf + vbCrLf + Me.donneesAffichees
        End Function
        
        Public Function ValueType___Expr3Get() As Object
            Call MyBase.GetValueTypeValues
            Return Me.__Expr3Get
        End Function
        
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 4)
            End If
            Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount = 4
            If ((Not (locationReferences.Item((offset + 2)).Name = "donnesLues") _
                        OrElse Not (locationReferences.Item((offset + 2)).Type Is GetType(System.Data.DataTable)))) Then
                Return false
            End If
            If ((Not (locationReferences.Item((offset + 3)).Name = "donneesAffichees") _
                        OrElse Not (locationReferences.Item((offset + 3)).Type Is GetType(String)))) Then
                Return false
            End If
            Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
End Class
End Namespace
