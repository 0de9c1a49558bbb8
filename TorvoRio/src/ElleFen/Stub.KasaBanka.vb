Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class StubAttribute

        Friend Shared Function SplitMenu(ByVal form As KASA_KARTI_EKLE) As RadioButton
            Return form.Option_Aktif
        End Function

    End Class

    Friend NotInheritable Class StubEventArgsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Label)
            form.Label6 = value
        End Sub

    End Class

    Friend NotInheritable Class StubProviderConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.SonBirAydakiHareketlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class StubScope

        Friend Shared Function SplitMenu(ByVal form As KASA_HAREKET_EKLE) As DC_TEXT
            Return form.Text_EvrakNo
        End Function

    End Class

    Friend NotInheritable Class StubSiteConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Label
            Return form.Label7
        End Function

    End Class

    Friend NotInheritable Class StubStreamConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator13 = value
        End Sub

    End Class

    Friend NotInheritable Class StubTableConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.MenuButton_HizliAra
        End Function

    End Class

    Friend NotInheritable Class StubTokenToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As BANKA_ANA) As Button
            Return form.BTN_MENU
        End Function

    End Class

End Namespace
