Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class QueueAttributeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_Adı = value
        End Sub

    End Class

    Partial Friend NotInheritable Class QueueCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.MenuButton_IptalSil
        End Function

    End Class

    Partial Friend NotInheritable Class QueueDesignerConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.SonBirYıldakiHareketlerToolStripMenuItem
        End Function

    End Class

    Partial Friend NotInheritable Class QueueDictionaryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_ISLEM_NO = value
        End Sub

    End Class

    Partial Friend NotInheritable Class QueueEventArgsConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As DC_TEXT
            Return form.TEXT1
        End Function

    End Class

    Partial Friend NotInheritable Class QueueListConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As CheckBox)
            form.CheckBox_Yazdir = value
        End Sub

    End Class

    Partial Friend NotInheritable Class QueueQueueConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.MenuButton_CariOdeme
        End Function

    End Class

    Partial Friend NotInheritable Class QueueSetConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.MenuButton_BankayaYatirilan
        End Function

    End Class

    Partial Friend NotInheritable Class QueueStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As DataGridViewTextBoxColumn
            Return form.C_TARIH
        End Function

    End Class

    Partial Friend NotInheritable Class QueueTreeConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.ÖnceEnYüksekÇıkanTutarToolStripMenuItem
        End Function

    End Class

End Namespace
