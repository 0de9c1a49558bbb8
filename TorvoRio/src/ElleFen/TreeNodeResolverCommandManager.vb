' Shares one Bitmap reference program-wide, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class TreeNodeResolverCommandManager

    Friend Shared nextVersion As System.Drawing.Bitmap

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
