Namespace ElleFen

    Friend NotInheritable Class XmlFileScopeToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As XmlFileScopeToolboxLayout

    End Class

    Friend NotInheritable Class XmlFileScopeProjectScope

        Protected Friend Shared ReadOnly nextVersion As XmlFileScopeProjectScope

    End Class

    Friend NotInheritable Class XmlFileScopePartitionSettings

        Protected Friend Shared ReadOnly nextVersion As XmlFileScopePartitionSettings

    End Class

End Namespace
