Namespace ElleFen

    Partial Friend NotInheritable Class PackageCollectionPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_HAREKET) As Button
            Return form.Button_Kaydet
        End Function

    End Class

    Partial Friend NotInheritable Class PackageConverterPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_HAREKET) As Label
            Return form.Label_IslemKartBakiye
        End Function

    End Class

    Partial Friend NotInheritable Class PackageLoaderToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.ÖnceEnYüksekFaturaTutarıToolStripMenuItem
        End Function

    End Class

End Namespace
