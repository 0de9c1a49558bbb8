Namespace ElleFen

    Friend NotInheritable Class XmlFileTreeToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As XmlFileTreeToolboxLayout

    End Class

    Friend NotInheritable Class XmlFileTreeConditionTable

        Protected Friend Shared ReadOnly nextVersion As XmlFileTreeConditionTable

    End Class

    Friend NotInheritable Class XmlFileTreeProjectScope

        Protected Friend Shared ReadOnly nextVersion As XmlFileTreeProjectScope

    End Class

    Friend NotInheritable Class XmlFileTreePartitionSettings

        Protected Friend Shared ReadOnly nextVersion As XmlFileTreePartitionSettings

    End Class

    Friend NotInheritable Class XmlFileTree

        Friend Shared ReadOnly nextVersion As XmlFileTree

    End Class

End Namespace
