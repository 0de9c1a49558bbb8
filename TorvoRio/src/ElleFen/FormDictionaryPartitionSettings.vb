' Shared CheckBox field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class FormDictionaryPartitionSettings
    Friend Shared nextVersion As System.Windows.Forms.CheckBox

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
