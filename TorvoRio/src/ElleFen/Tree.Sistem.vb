Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class TreeNodeList

        Friend Shared Function SplitMenu(ByVal form As AYARLAR) As DC_COMBO
            Return form.Combo_Cari
        End Function

    End Class

End Namespace
