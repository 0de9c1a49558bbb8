Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class SymbolDesignerPartitionSettings

        Friend Shared Function SplitMenu(ByVal yetki As Class_KullaniciYetki) As Boolean
            Return yetki.STOK_EKRANI
        End Function

    End Class

    Friend NotInheritable Class SymbolEditorPartitionSettings

        Friend Shared Function SplitMenu(ByVal point As Point, ByVal size As Size) As Point
            Return point + size
        End Function

    End Class

    Friend NotInheritable Class SymbolStackPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As ANA) As Button
            Return form.Button_CekSenet
        End Function

    End Class

End Namespace
