Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class RegistryCollection

        Friend Shared Function SplitMenu(ByVal form As Object) As TextBoxBase
            Return form.TXT_FIRMA_ADI
        End Function

    End Class

    Friend NotInheritable Class RegistryEditor

        Friend Shared Function SplitMenu(ByVal form As AYARLAR) As DC_COMBO
            Return form.Combo_Yedekleme_Zaman
        End Function

    End Class

End Namespace
