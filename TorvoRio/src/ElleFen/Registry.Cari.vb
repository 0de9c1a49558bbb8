Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class RegistryTokenConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As DataGridView)
            form.DGV_CARI = value
        End Sub

    End Class

End Namespace
