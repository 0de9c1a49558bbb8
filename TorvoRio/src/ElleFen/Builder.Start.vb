Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class BuilderListToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FIRMA_BILGILERI) As TextBox
            Return form.TXT_FIRMA_ILCESI
        End Function

    End Class

    Friend NotInheritable Class BuilderQueue

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_HAREKET_EKLE) As Control
            Return form.Text_Aciklama
        End Function

    End Class

    Friend NotInheritable Class BuilderScope

        Friend Shared Function SplitMenu(ByVal form As Form) As Boolean
            Return form.Visible
        End Function

    End Class

End Namespace
