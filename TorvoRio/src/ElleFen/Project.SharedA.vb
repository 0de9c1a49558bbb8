Namespace ElleFen

    Partial Friend NotInheritable Class ProjectSerializerPartitionSettings

        Friend Shared Function SplitMenu(ByVal capacity As Integer) As System.Text.StringBuilder
            Return New System.Text.StringBuilder(capacity)
        End Function

    End Class

End Namespace
