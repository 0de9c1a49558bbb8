Namespace ElleFen
''' <summary>
''' Stands in for the hidden table of numbers that the first commit lacks (IconSet): it decodes
''' nothing and answers every index with the empty value of its type. The Single members give
''' font sizes, which the framework refuses at 0, so they answer with the framework's default
''' font size instead.
''' </summary>
Friend NotInheritable Class IconSet
    Friend Shared Function SplitMenu(ByVal index As Integer) As Integer
        Return 0
    End Function
    Friend Shared Function ebg(ByVal index As Integer) As Double
        Return 0
    End Function
    Friend Shared Function ReadValue(ByVal index As Integer) As Decimal
        Return 0
    End Function
    Friend Shared Function ebf(ByVal index As Integer) As Single
        Return Control.DefaultFont.Size
    End Function
    Friend Shared Function GetSingle(ByVal index As Integer) As Single
        Return Control.DefaultFont.Size
    End Function
    Friend Shared Function ReadSingle(ByVal index As Integer) As Single
        Return Control.DefaultFont.Size
    End Function
    Friend Shared Function LoadImages(ByVal index As Integer) As Single
        Return Control.DefaultFont.Size
    End Function
End Class
End Namespace
