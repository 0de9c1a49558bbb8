' Shares one ListBox reference program-wide, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class QueueInfoCommandManager

    Friend Shared nextVersion As System.Windows.Forms.ListBox

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
