Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class GroupCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.İşlemTürüAlfabetikAZToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class GroupConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Button
            Return form.BTN_GOSTER
        End Function

    End Class

    Friend NotInheritable Class GroupInvokerConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator11
        End Function

    End Class

    Friend NotInheritable Class GroupListConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As Button
            Return form.Button_Vazgec
        End Function

    End Class

    Friend NotInheritable Class GroupLoaderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As Button)
            form.Button_DetayliAra = value
        End Sub

    End Class

    Friend NotInheritable Class GroupOptionsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_VirmanGiris = value
        End Sub

    End Class

    Friend NotInheritable Class GroupSettingsConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.BugünküHareketlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class GroupSite

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As DC_COMBO
            Return form.Combo_Banka2
        End Function

    End Class

    Friend NotInheritable Class GroupTokenConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.SonBirHaftadakiHareketlerToolStripMenuItem
        End Function

    End Class

End Namespace
