' Shared Windows Forms Panel field, Nothing until assigned; the private method is empty.
Namespace ElleFen
Friend NotInheritable Class ImageInvokerPartitionSettings
    Friend Shared nextVersion As System.Windows.Forms.Panel

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
