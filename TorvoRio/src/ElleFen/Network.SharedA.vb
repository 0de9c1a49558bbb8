Namespace ElleFen

    Friend NotInheritable Class NetworkSerializerToolboxLayout

        Friend Shared Function SplitMenu() As List(Of ActionProvider.IconScope)
            Return New List(Of ActionProvider.IconScope)()
        End Function

    End Class

End Namespace
