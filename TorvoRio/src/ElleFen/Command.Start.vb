Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class CommandSetPartitionSettings

        Friend Shared Sub SplitMenu(ByVal yetki As Class_KullaniciYetki, ByVal kullanici As Long)
            yetki.YETKILERI_YUKLE(kullanici)
        End Sub

    End Class

    Friend NotInheritable Class CommandTableToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FIRMA_BILGILERI) As TextBox
            Return form.TXT_FIRMA_ADI
        End Function

    End Class

End Namespace
