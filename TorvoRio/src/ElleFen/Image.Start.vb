Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ImageManagerPartitionSettings

        Friend Shared Function SplitMenu(ByVal yetki As Class_KullaniciYetki) As Boolean
            Return yetki.IRSALIYE_EKRANI
        End Function

    End Class

    Friend NotInheritable Class ImageServiceToolboxLayout

        Friend Shared Function SplitMenu(ByVal e As DataGridViewCellMouseEventArgs) As Point
            Return e.Location
        End Function

    End Class

End Namespace
