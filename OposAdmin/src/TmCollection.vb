''' <summary>
''' The gradient stops of a TmGradientPanel, first stop first.
''' </summary>
Public Class TmCollection
    Inherits CollectionBase

    Public Function Add(ByVal Value As TmColorWithAlpha) As Integer
        Return List.Add(Value)
    End Function

    Default Public ReadOnly Property Item(ByVal Index As Integer) As TmColorWithAlpha
        Get
            Return CType(List(Index), TmColorWithAlpha)
        End Get
    End Property

End Class
