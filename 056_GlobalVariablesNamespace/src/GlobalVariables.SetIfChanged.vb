Partial Public Module GlobalVariables
    ''' <summary>
    ''' Stores the value in the field and returns True when it differs from what the field held.
    ''' </summary>
    Private Function SetIfChanged(Of T)(value As T, ByRef field As T) As Boolean
        If Collections.Generic.EqualityComparer(Of T).Default.Equals(field, value) Then Return False
        field = value
        Return True
    End Function
End Module
