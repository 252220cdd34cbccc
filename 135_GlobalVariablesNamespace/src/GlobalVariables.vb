Public Module GlobalVariables
    ''' <summary>
    ''' Outside code cannot handle this private event directly and must subscribe through
    ''' SubscribeToPropertyChanged.
    ''' </summary>
    Private Delegate Sub PropertyChangedHandler(propertyName As String, propertyValue As Object)

    Private Event PropertyChanged As PropertyChangedHandler

    Private _genrePersonne As String = Nothing
    Public Property genrePersonne As String
        Get
            Return _genrePersonne
        End Get
        Set(value As String)
            ' Listeners are told only when SetIfChanged returns True.
            If SetIfChanged(value, _genrePersonne) Then
                RaiseEvent PropertyChanged("genrePersonne", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nothing on an Integer is 0, so an unset age reads as 0.
    ''' </summary>
    Private _agePersonne As Integer = Nothing
    Public Property agePersonne As Integer
        Get
            Return _agePersonne
        End Get
        Set(value As Integer)
            If SetIfChanged(value, _agePersonne) Then
                RaiseEvent PropertyChanged("agePersonne", value)
            End If
        End Set
    End Property

    Private _prenomPersonne As String = Nothing
    Public Property prenomPersonne As String
        Get
            Return _prenomPersonne
        End Get
        Set(value As String)
            If SetIfChanged(value, _prenomPersonne) Then
                RaiseEvent PropertyChanged("prenomPersonne", value)
            End If
        End Set
    End Property

    Private _nomPersonne As String = Nothing
    Public Property nomPersonne As String
        Get
            Return _nomPersonne
        End Get
        Set(value As String)
            If SetIfChanged(value, _nomPersonne) Then
                RaiseEvent PropertyChanged("nomPersonne", value)
            End If
        End Set
    End Property

    Friend Sub SubscribeToPropertyChanged(callback As Action(Of String, Object))
        ' Each call adds another handler, and none is ever removed. Subscribing the same callback
        ' twice makes it run twice per change.
        AddHandler PropertyChanged, Sub(name, value) callback.Invoke(name, value)
    End Sub

    Friend Sub ForceNotifyPropertyChanged(propertyName As String)
        ' The name must match exactly, including case. An unknown name raises nothing.
        Dim [property] = GetType(GlobalVariables).GetProperty(propertyName, Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static)
        If [property] IsNot Nothing Then
            RaiseEvent PropertyChanged(propertyName, [property].GetValue(Nothing))
        End If
    End Sub

End Module
