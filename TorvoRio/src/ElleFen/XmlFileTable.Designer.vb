Namespace ElleFen

    Friend NotInheritable Class XmlFileTableToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As XmlFileTableToolboxLayout

    End Class

    Friend NotInheritable Class XmlFileTableConditionTable

        Protected Friend Shared ReadOnly nextVersion As XmlFileTableConditionTable

    End Class

    Friend NotInheritable Class XmlFileTableProjectScope

        Protected Friend Shared ReadOnly nextVersion As XmlFileTableProjectScope

    End Class

    Friend NotInheritable Class XmlFileTablePartitionSettings

        Friend Shared ReadOnly nextVersion As XmlFileTablePartitionSettings

    End Class

    Friend NotInheritable Class XmlFileTable

        Protected Friend Shared ReadOnly nextVersion As XmlFileTable

    End Class

End Namespace
