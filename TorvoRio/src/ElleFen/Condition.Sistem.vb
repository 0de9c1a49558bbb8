Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ConditionCollection

        Friend Shared Function SplitMenu(ByVal form As ANA) As Panel
            Return form.Panel_Bilgi
        End Function

    End Class

End Namespace
