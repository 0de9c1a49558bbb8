Namespace ElleFen

    Friend NotInheritable Class XmlFileStreamToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As XmlFileStreamToolboxLayout

    End Class

    Friend NotInheritable Class XmlFileStreamConditionTable

        Protected Friend Shared ReadOnly nextVersion As XmlFileStreamConditionTable

    End Class

    Friend NotInheritable Class XmlFileStreamProjectScope

        Protected Friend Shared ReadOnly nextVersion As XmlFileStreamProjectScope

    End Class

    Friend NotInheritable Class XmlFileStream

        Protected Friend Shared ReadOnly nextVersion As XmlFileStream

    End Class

End Namespace
