Namespace ElleFen

    Friend NotInheritable Class XmlFileSetToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As XmlFileSetToolboxLayout

    End Class

    Friend NotInheritable Class XmlFileSetConditionTable

        Protected Friend Shared ReadOnly nextVersion As XmlFileSetConditionTable

    End Class

    Friend NotInheritable Class XmlFileSetProjectScope

        Protected Friend Shared ReadOnly nextVersion As XmlFileSetProjectScope

    End Class

    Friend NotInheritable Class XmlFileSetPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As XmlFileSetPartitionSettings

    End Class

    Friend NotInheritable Class XmlFileSet

        Protected Friend Shared ReadOnly nextVersion As XmlFileSet

    End Class

End Namespace
