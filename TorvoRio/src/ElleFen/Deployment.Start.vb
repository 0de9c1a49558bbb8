Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class DeploymentConverter

        Friend Shared Sub SplitMenu(ByVal button As Button, ByVal value As Image)
            button.Image = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DeploymentConverterPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As ANA) As DataGridView
            Return form.DGV_GIDERLERBILGI
        End Function

    End Class

    Partial Friend NotInheritable Class DeploymentSerializerPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As FIRMA_BILGILERI) As CheckBox
            Return form.CHECK_FIRMA
        End Function

    End Class

End Namespace
