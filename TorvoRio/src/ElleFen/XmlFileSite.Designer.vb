Namespace ElleFen

    Friend NotInheritable Class XmlFileSiteToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As XmlFileSiteToolboxLayout

    End Class

    Friend NotInheritable Class XmlFileSiteConditionTable

        Protected Friend Shared ReadOnly nextVersion As XmlFileSiteConditionTable

    End Class

    Friend NotInheritable Class XmlFileSiteProjectScope

        Protected Friend Shared ReadOnly nextVersion As XmlFileSiteProjectScope

    End Class

    Friend NotInheritable Class XmlFileSitePartitionSettings

        Protected Friend Shared ReadOnly nextVersion As XmlFileSitePartitionSettings

    End Class

End Namespace
