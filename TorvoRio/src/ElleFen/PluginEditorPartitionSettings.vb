' Shares one Class_FormDizayn reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class PluginEditorPartitionSettings

    Friend Shared nextVersion As TorvoRio.Class_FormDizayn

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
