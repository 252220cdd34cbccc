Public Module GlobalVariables
    Private Delegate Sub PropertyChangedHandler(propertyName As String, propertyValue As Object)

    ''' <summary>
    ''' Outside code can reach this private event only through SubscribeToPropertyChanged, and
    ''' raising it with no handlers attached does nothing.
    ''' </summary>
    Private Event PropertyChanged As PropertyChangedHandler

    Private _genrePersonne As String = Nothing
    Public Property genrePersonne As String
        Get
            Return _genrePersonne
        End Get
        Set(value As String)
            ' The event fires only on a real change, so assigning the same string twice notifies
            ' once. The name passed is the property's own name, which is the same string
            ' ForceNotifyPropertyChanged looks up.
            If SetIfChanged(value, _genrePersonne) Then
                RaiseEvent PropertyChanged("genrePersonne", value)
            End If
        End Set
    End Property

    Private _agePersonne As String = Nothing
    Public Property agePersonne As String
        Get
            Return _agePersonne
        End Get
        Set(value As String)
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

    Private _fichePersonne As String = Nothing
    Public Property fichePersonne As String
        Get
            Return _fichePersonne
        End Get
        Set(value As String)
            If SetIfChanged(value, _fichePersonne) Then
                RaiseEvent PropertyChanged("fichePersonne", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stores the value in the field and returns True when it differs from what the field held.
    ''' </summary>
    Private Function SetIfChanged(Of T)(value As T, ByRef field As T) As Boolean
        ' For String, the default comparer is ordinal and case-sensitive. So "Dupont" replacing
        ' "dupont" counts as a change, while Nothing replacing Nothing does not.
        If Collections.Generic.EqualityComparer(Of T).Default.Equals(field, value) Then Return False
        field = value
        Return True
    End Function

    Friend Sub SubscribeToPropertyChanged(callback As Action(Of String, Object))
        ' Each call adds a new wrapping lambda, so subscribing the same callback twice makes it
        ' run twice per change.
        AddHandler PropertyChanged, Sub(name, value) callback.Invoke(name, value)
    End Sub

    Friend Sub ForceNotifyPropertyChanged(propertyName As String)
        ' Module members are Shared, so the Static flag finds them. The lookup is case-sensitive,
        ' and an unknown name yields Nothing, which raises no event.
        Dim [property] = GetType(GlobalVariables).GetProperty(propertyName, Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static)
        If [property] IsNot Nothing Then
            ' The target is Nothing because the property is static. The event is raised even when
            ' the value has not changed.
            RaiseEvent PropertyChanged(propertyName, [property].GetValue(Nothing))
        End If
    End Sub

End Module
