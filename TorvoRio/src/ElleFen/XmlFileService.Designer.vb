Namespace ElleFen

    Friend NotInheritable Class XmlFileServiceToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As XmlFileServiceToolboxLayout

    End Class

    Friend NotInheritable Class XmlFileServiceConditionTable

        Protected Friend Shared ReadOnly nextVersion As XmlFileServiceConditionTable

    End Class

    Friend NotInheritable Class XmlFileServiceProjectScope

        Protected Friend Shared ReadOnly nextVersion As XmlFileServiceProjectScope

    End Class

    Friend NotInheritable Class XmlFileServicePartitionSettings

        Protected Friend Shared ReadOnly nextVersion As XmlFileServicePartitionSettings

    End Class

End Namespace
