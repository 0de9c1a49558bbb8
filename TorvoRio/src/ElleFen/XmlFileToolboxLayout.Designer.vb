Namespace ElleFen

    Friend NotInheritable Class XmlFileToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As XmlFileToolboxLayout

    End Class

End Namespace
