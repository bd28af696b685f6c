''' <summary>
''' Stores objects under case-insensitive string keys, because every public member here upper-cases
''' the key before using the underlying dictionary. The overridden hooks reject any key whose
''' runtime type is not String. Keys and Values therefore report keys in upper case, not as they
''' were given.
''' </summary>
Public Class VbCollection
    Inherits System.Collections.DictionaryBase

    Default Public Property Item(ByVal sKey As String) As Object
        Get
            ' A key added as "abc" is stored as "ABC", so reading "Abc" finds it. A null key fails
            ' at ToUpper before any lookup.
            Return Me.Dictionary.Item(sKey.ToUpper)
        End Get
        Set(ByVal Value As Object)
            Me.Dictionary.Item(sKey.ToUpper) = Value
        End Set
    End Property

    Public ReadOnly Property Keys() As System.Collections.ICollection
        Get
            Return Me.Dictionary.Keys
        End Get
    End Property

    Public ReadOnly Property Values() As System.Collections.ICollection
        Get
            Return Me.Dictionary.Values
        End Get
    End Property

    Public Sub Add(ByVal value As Object, ByVal sKey As String)
        ' A second key that differs only in case maps to the same stored key and is refused as a
        ' duplicate.
        Me.Dictionary.Add(sKey.ToUpper, value)
    End Sub

    Public Function Contains(ByVal sKey As String) As Boolean
        Return Me.Dictionary.Contains(sKey.ToUpper)
    End Function

    Public Sub Remove(ByVal sKey As String)
        Me.Dictionary.Remove(sKey.ToUpper)
    End Sub

    Protected Overrides Sub OnInsert(ByVal key As Object, ByVal value As Object)
        If Not key.GetType Is System.Type.GetType("System.String") Then
            Throw New System.ArgumentException("key must be of type String.", "key")
        End If
    End Sub

    Protected Overrides Sub OnRemove(ByVal key As Object, ByVal value As Object)
        If Not key.GetType Is System.Type.GetType("System.String") Then
            Throw New System.ArgumentException("key must be of type String.", "key")
        End If
    End Sub

    Protected Overrides Sub OnSet(ByVal key As Object, ByVal oldValue As Object, ByVal newValue As Object)
        If Not key.GetType Is System.Type.GetType("System.String") Then
            Throw New System.ArgumentException("key must be of type String.", "key")
        End If
    End Sub

    Protected Overrides Sub OnValidate(ByVal key As Object, ByVal value As Object)
        ' The check compares exact types, so only String keys pass, including ones supplied
        ' through the base IDictionary interface rather than these wrappers.
        If Not key.GetType Is System.Type.GetType("System.String") Then
            Throw New System.ArgumentException("key must be of type String.", "key")
        End If
    End Sub

End Class
