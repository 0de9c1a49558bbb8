Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class OptionsInvokerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal ayarlar As Class_Ayarlar)
            ayarlar.AYARLAR_GOSTER()
        End Sub

    End Class

End Namespace
