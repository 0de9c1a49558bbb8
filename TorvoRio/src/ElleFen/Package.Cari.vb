Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class PackageEventArgsConditionTable

        Friend Shared Function SplitMenu(ByVal rights As TorvoRio.Class_KullaniciYetki) As Boolean
            Return rights.CARI_HAREKETLERI_YAZDIR
        End Function

    End Class

    Partial Friend NotInheritable Class PackageScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_NakitTahsilat = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PackageTreeConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.ListeleToolStripMenuItem
        End Function

    End Class

    Partial Friend NotInheritable Class PackageTypeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ElleFen.ContextManager)
            form.VSeperator4 = value
        End Sub

    End Class

End Namespace
