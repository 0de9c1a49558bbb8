' Shares one TextBox reference program-wide, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class ToolboxLayoutCommandManager

    Friend Shared nextVersion As System.Windows.Forms.TextBox

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
