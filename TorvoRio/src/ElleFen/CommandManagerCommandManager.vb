' Shared ToolStripMenuItem field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class CommandManagerCommandManager
    Friend Shared nextVersion As System.Windows.Forms.ToolStripMenuItem

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
