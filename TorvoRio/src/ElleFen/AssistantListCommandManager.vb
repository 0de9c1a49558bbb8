' Shared Windows Forms Form field, Nothing until assigned; the private method is empty.
Namespace ElleFen
Friend NotInheritable Class AssistantListCommandManager
    Friend Shared nextVersion As System.Windows.Forms.Form

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
