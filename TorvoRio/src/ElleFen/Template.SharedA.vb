Namespace ElleFen

    Friend NotInheritable Class TemplateSerializerPartitionSettings

        Friend Shared Function SplitMenu(ByVal value As Integer, ByVal other As Integer) As Integer
            Return value.CompareTo(other)
        End Function

    End Class

End Namespace
