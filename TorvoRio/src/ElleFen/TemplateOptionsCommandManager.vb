' Shares one FORM_GERIBILDIRIM reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class TemplateOptionsCommandManager

    Friend Shared nextVersion As TorvoRio.FORM_GERIBILDIRIM

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
