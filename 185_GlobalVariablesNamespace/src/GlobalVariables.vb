' Holds module-wide values and notifies subscribers by property name. Setters raise
' PropertyChanged only when SetIfChanged returns True, while ForceNotifyPropertyChanged re-sends a
' property's current value, read by reflection.
Partial Public Module GlobalVariables

    Private Delegate Sub PropertyChangedHandler(propertyName As String, propertyValue As Object)
    Private Event PropertyChanged As PropertyChangedHandler

    Private _scriptPython As Object = Nothing
    Public Property scriptPython As Object
        Get
            Return _scriptPython
        End Get
        Set(ByVal value As Object)
            If SetIfChanged(value, _scriptPython) Then
                RaiseEvent PropertyChanged(NameOf(scriptPython), value)
            End If
        End Set
    End Property

    ' Methods to handle bindings
    Friend Sub SubscribeToPropertyChanged(callback As Action(Of String, Object))
        ' Each call adds a separate handler, so a callback subscribed twice runs twice per change.
        AddHandler PropertyChanged, Sub(name, value) callback(name, value)
    End Sub

    Friend Sub ForceNotifyPropertyChanged(propertyName As String)
        Dim property_info = GetType(GlobalVariables).GetProperty(propertyName, Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        ' A name that matches no property of this module raises nothing. GetValue(Nothing) works
        ' because module members are static.
        If property_info IsNot Nothing Then
            RaiseEvent PropertyChanged(propertyName, property_info.GetValue(Nothing))
        End If
    End Sub
End Module
