''' <summary>
''' Gives CollectionBase's untyped list a typed add, remove and indexer, casting each stored item
''' back to the element type on read.
''' </summary>
Public Class genericCollection(Of generictype)
    Inherits CollectionBase

    Public Function add(ByVal value As generictype) As Integer
        Return List.Add(value)
    End Function

    Public Sub remove(ByVal value As generictype)
        List.Remove(value)
    End Sub

    Default Public ReadOnly Property item(ByVal index As Integer) As generictype
        Get
            Return CType(List.Item(index), generictype)
        End Get
    End Property
End Class
