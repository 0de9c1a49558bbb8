' Shared Windows Forms Control field, Nothing until assigned; the private method is empty.
Namespace ElleFen
Friend NotInheritable Class BookmarkTableCommandManager
    Friend Shared nextVersion As System.Windows.Forms.Control

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
