Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ComponentSite

        Friend Shared Function SplitMenu(ByVal form As AYARLAR) As DC_COMBO
            Return form.Combo_Banka
        End Function

    End Class

End Namespace
