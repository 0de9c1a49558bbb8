Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AspectStack

        Friend Shared Function SplitMenu(ByVal form As AYARLAR) As DC_COMBO
            Return form.Combo_Kasa
        End Function

    End Class

End Namespace
