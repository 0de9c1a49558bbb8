' Shares one Graphics reference program-wide, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class TreeNodeTableCommandManager

    Friend Shared nextVersion As System.Drawing.Graphics

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
