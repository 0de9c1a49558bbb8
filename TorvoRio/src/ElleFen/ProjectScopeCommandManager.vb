' Shares one ComboBox reference program-wide, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class ProjectScopeCommandManager

    Friend Shared nextVersion As System.Windows.Forms.ComboBox

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
