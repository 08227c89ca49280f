''' <summary>
''' Exchanges two variables of one type in place, through ByRef parameters and a temporary copy.
''' </summary>
Public Class GenericSwap(Of GenericType)

    Public Sub Swap(ByRef item1Type As GenericType, _
                    ByRef item2Type As GenericType)

        Dim tempValue As GenericType
        tempValue = item1Type
        item1Type = item2Type
        item2Type = tempValue

    End Sub

End Class
