Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AspectProviderPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As ANA) As Label
            Return form.Label_AktifYilUyari
        End Function

    End Class

    Friend NotInheritable Class AspectStackPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As ANA) As Button
            Return form.Button_Fatura
        End Function

    End Class

End Namespace
