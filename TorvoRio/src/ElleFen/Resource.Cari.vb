Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ResourceConverterConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_ISLEMTURU
        End Function

    End Class

    Friend NotInheritable Class ResourceSiteConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Label
            Return form.Label9
        End Function

    End Class

End Namespace
