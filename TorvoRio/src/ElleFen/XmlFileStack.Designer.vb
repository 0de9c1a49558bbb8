Namespace ElleFen

    Friend NotInheritable Class XmlFileStackToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As XmlFileStackToolboxLayout

    End Class

    Friend NotInheritable Class XmlFileStackPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As XmlFileStackPartitionSettings

    End Class

    Friend NotInheritable Class XmlFileStackConditionTable

        Protected Friend Shared ReadOnly nextVersion As XmlFileStackConditionTable

    End Class

    Friend NotInheritable Class XmlFileStackProjectScope

        Protected Friend Shared ReadOnly nextVersion As XmlFileStackProjectScope

    End Class

End Namespace
