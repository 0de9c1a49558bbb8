Namespace ElleFen

    Friend NotInheritable Class XmlFileTokenToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As XmlFileTokenToolboxLayout

    End Class

    Friend NotInheritable Class XmlFileTokenConditionTable

        Protected Friend Shared ReadOnly nextVersion As XmlFileTokenConditionTable

    End Class

    Friend NotInheritable Class XmlFileTokenProjectScope

        Protected Friend Shared ReadOnly nextVersion As XmlFileTokenProjectScope

    End Class

    Friend NotInheritable Class XmlFileTokenPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As XmlFileTokenPartitionSettings

    End Class

    Friend NotInheritable Class XmlFileToken

        Protected Friend Shared ReadOnly nextVersion As XmlFileToken

    End Class

End Namespace
