Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ReferenceResolverToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CARI_ANA) As Button
            Return form.BTN_SIL
        End Function

    End Class

End Namespace
