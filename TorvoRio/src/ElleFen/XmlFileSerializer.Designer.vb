Namespace ElleFen

    Friend NotInheritable Class XmlFileSerializerToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As XmlFileSerializerToolboxLayout

    End Class

    Friend NotInheritable Class XmlFileSerializerConditionTable

        Protected Friend Shared ReadOnly nextVersion As XmlFileSerializerConditionTable

    End Class

    Friend NotInheritable Class XmlFileSerializerProjectScope

        Protected Friend Shared ReadOnly nextVersion As XmlFileSerializerProjectScope

    End Class

    Friend NotInheritable Class XmlFileSerializerPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As XmlFileSerializerPartitionSettings

    End Class

End Namespace
