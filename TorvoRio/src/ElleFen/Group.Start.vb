Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class GroupLayout

        Friend Shared Function SplitMenu(ByVal form As ANA) As Panel
            Return form.P_ANACEKSENETBILGI
        End Function

    End Class

End Namespace
