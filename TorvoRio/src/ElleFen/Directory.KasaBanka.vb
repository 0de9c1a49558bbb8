Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DirectoryDictionaryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.SonBirYıldakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class DirectoryEditorConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.İşlemTürüAlfabetikZAToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class DirectoryLoaderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As Button)
            form.BTN_YAZDIR = value
        End Sub

    End Class

    Friend NotInheritable Class DirectoryProviderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Label)
            form.LBL_GIRIS = value
        End Sub

    End Class

    Friend NotInheritable Class DirectoryResolverConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.SonİkiHaftadakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class DirectorySerializer

        Friend Shared Function SplitMenu(ByVal form As KASA_KARTI_EKLE) As DC_TEXT
            Return form.Text_Kodu
        End Function

    End Class

    Friend NotInheritable Class DirectoryServiceConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.AçıklamaAlfabetikAZToolStripMenuItem
        End Function

    End Class

End Namespace
