Namespace ElleFen

    Friend NotInheritable Class XmlFileSettingsToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As XmlFileSettingsToolboxLayout

    End Class

    Friend NotInheritable Class XmlFileSettingsProjectScope

        Protected Friend Shared ReadOnly nextVersion As XmlFileSettingsProjectScope

    End Class

    Friend NotInheritable Class XmlFileSettingsConditionTable

        Protected Friend Shared ReadOnly nextVersion As XmlFileSettingsConditionTable

    End Class

    Friend NotInheritable Class XmlFileSettingsPartitionSettings

        Friend Shared ReadOnly nextVersion As XmlFileSettingsPartitionSettings

    End Class

    Friend NotInheritable Class XmlFileSettings

        Protected Friend Shared ReadOnly nextVersion As XmlFileSettings

    End Class

End Namespace
