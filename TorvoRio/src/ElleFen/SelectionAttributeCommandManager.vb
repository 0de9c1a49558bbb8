' Shares one Label reference program-wide, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class SelectionAttributeCommandManager

    Friend Shared nextVersion As System.Windows.Forms.Label

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
