' Returns the length of a Byte array; passing Nothing throws NullReferenceException.
Namespace ElleFen
Friend NotInheritable Class FunctionFactoryPartitionSettings

    Friend Shared Function SplitMenu(ByVal x() As Byte) As Integer
        Return x.Length
    End Function

End Class
End Namespace
