Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class StoreEventArgsPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As Form, ByVal owner As IWin32Window) As DialogResult
            Return form.ShowDialog(owner)
        End Function

    End Class

    Partial Friend NotInheritable Class StoreScope

        Friend Shared Function SplitMenu() As Random
            Return New Random()
        End Function

    End Class

    Friend NotInheritable Class StoreTreePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As BASLA, ByVal value As Timer)
            form.Timer1 = value
        End Sub

    End Class

End Namespace
