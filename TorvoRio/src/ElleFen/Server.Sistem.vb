Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ServerScope

        Friend Shared Function SplitMenu(ByVal form As AYARLAR) As DC_COMBO
            Return form.Combo_Yazici_Fis
        End Function

    End Class

End Namespace
