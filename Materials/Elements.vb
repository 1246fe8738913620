' Keeps Element objects in a CollectionBase list, with typed adding, indexing and removal by
' position.
Namespace Materials
Partial Public Class Elements
    Inherits CollectionBase

    Public Sub Add(ByVal AElement As Element)
        List.Add(AElement)
    End Sub

    Public Sub Remove(ByVal index As Integer)
        ' An index outside 0 to Count - 1 is ignored silently instead of raising an error.
        If index > Count - 1 Or index < 0 Then
            Return
        End If
        List.RemoveAt(index)
    End Sub

    Default Public ReadOnly Property Item(ByVal index As Integer) As Element
        Get
            Return CType(List(index), Element)
        End Get
    End Property

End Class
End Namespace
