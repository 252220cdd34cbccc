' Keeps a shared Python object in a module property and tells registered callbacks when it is set
' to a new value. Callbacks register through SubscribeToPropertyChanged, and
' ForceNotifyPropertyChanged re-sends the current value of a named property on demand.
Imports UiPath.Python
Partial Public Module GlobalVariables

    Private Delegate Sub PropertyChangedHandler(ByVal propertyName As String, ByVal propertyValue As Object)

    Private Event PropertyChanged As PropertyChangedHandler

    Private _scriptPython As PythonObject = Nothing
    Public Property scriptPython As PythonObject
        Get
            Return _scriptPython
        End Get
        Set(ByVal value As PythonObject)
            ' Subscribers are notified only when SetIfChanged returns True.
            If SetIfChanged(value, _scriptPython) Then RaiseEvent PropertyChanged(NameOf(scriptPython), value)
        End Set
    End Property

    Friend Sub SubscribeToPropertyChanged(ByVal callback As System.Action(Of String, Object))
        AddHandler PropertyChanged, Sub(name, value) callback.Invoke(name, value)
    End Sub

    Friend Sub ForceNotifyPropertyChanged(ByVal propertyName As String)
        Dim propertyInfo = GetType(GlobalVariables).GetProperty(propertyName)
        ' Names with no matching public property are ignored; GetValue(Nothing) works because
        ' module members are shared.
        If propertyInfo IsNot Nothing Then RaiseEvent PropertyChanged(propertyName, propertyInfo.GetValue(Nothing))
    End Sub
End Module
