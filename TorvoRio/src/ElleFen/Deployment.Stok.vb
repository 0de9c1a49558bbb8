Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class DeploymentDictionaryPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DataGridViewButtonColumn
            Return form.DataGridViewButtonColumn1
        End Function

    End Class

    Partial Friend NotInheritable Class DeploymentInfoPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DataGridViewButtonColumn)
            form.C_BIRIM_SIL = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DeploymentLayoutPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As Label
            Return form.Label2
        End Function

    End Class

    Partial Friend NotInheritable Class DeploymentTokenPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As Label)
            form.Label1 = value
        End Sub

    End Class

End Namespace
