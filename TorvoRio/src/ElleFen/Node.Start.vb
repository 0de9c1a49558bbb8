Namespace ElleFen

    Friend NotInheritable Class NodeInvokerPartitionSettings

        Friend Shared Function SplitMenu(ByVal point As Point) As Size
            Return New Size(point)
        End Function

    End Class

    Friend NotInheritable Class NodeScopeToolboxLayout

        Friend Shared Function SplitMenu() As PictureBox
            Return New PictureBox()
        End Function

    End Class

End Namespace
