Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class NodeList

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DC_COMBO
            Return form.Combo_Kefil_Cari
        End Function

    End Class

End Namespace
