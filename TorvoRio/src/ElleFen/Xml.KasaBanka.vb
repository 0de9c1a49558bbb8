Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class XmlFileCollectionConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As Button)
            form.BTN_GOSTER = value
        End Sub

    End Class

    Friend NotInheritable Class XmlFileFactoryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As Button)
            form.BTN_SIL = value
        End Sub

    End Class

    Friend NotInheritable Class XmlFileManagerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.AçıklamaAkfabetikZAToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class XmlFileQueueConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As Button
            Return form.Button_ParaSayma
        End Function

    End Class

    Partial Friend NotInheritable Class XmlFileSettings

        Friend Shared Function SplitMenu(ByVal form As KASA_HAREKET_EKLE) As DC_TEXT
            Return form.Text_Aciklama
        End Function

    End Class

    Partial Friend NotInheritable Class XmlFileSiteConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As DC_TEXT)
            form.TEXT1 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class XmlFileStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.SıfırlaToolStripMenuItem
        End Function

    End Class

    Partial Friend NotInheritable Class XmlFileToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As BANKA_ANA) As Button
            Return form.BTN_GOSTER
        End Function

    End Class

End Namespace
