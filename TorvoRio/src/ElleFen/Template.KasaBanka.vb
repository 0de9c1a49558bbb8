Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class TemplateContextToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As BANKA_ANA) As ToolStripMenuItem
            Return form.SıfırlaToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class TemplateDictionaryConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.AçıklamaAkfabetikZAToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class TemplateFactoryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator11 = value
        End Sub

    End Class

    Friend NotInheritable Class TemplateInfoConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_KasaBankayaYatirilan
        End Function

    End Class

    Friend NotInheritable Class TemplateManagerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Button)
            form.BTN_SORGULA = value
        End Sub

    End Class

    Friend NotInheritable Class TemplateOptionsConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_VirmanCikis
        End Function

    End Class

    Friend NotInheritable Class TemplateSiteConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As Panel
            Return form.Panel1
        End Function

    End Class

    Friend NotInheritable Class TemplateTableToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As BANKA_ANA) As Button
            Return form.BTN_EKLE
        End Function

    End Class

End Namespace
