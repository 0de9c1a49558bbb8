Namespace ElleFen

    Friend NotInheritable Class XmlFileTypeToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As XmlFileTypeToolboxLayout

    End Class

    Friend NotInheritable Class XmlFileTypeConditionTable

        Protected Friend Shared ReadOnly nextVersion As XmlFileTypeConditionTable

    End Class

    Friend NotInheritable Class XmlFileTypeProjectScope

        Protected Friend Shared ReadOnly nextVersion As XmlFileTypeProjectScope

    End Class

    Friend NotInheritable Class XmlFileTypePartitionSettings

        Protected Friend Shared ReadOnly nextVersion As XmlFileTypePartitionSettings

    End Class

    Friend NotInheritable Class XmlFileType

        Friend Shared ReadOnly nextVersion As XmlFileType

    End Class

End Namespace
