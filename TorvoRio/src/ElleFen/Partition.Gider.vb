Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class PartitionConverter

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_HAREKET_EKLE) As DC_COMBO
            Return form.Combo_Banka
        End Function

    End Class

    Partial Friend NotInheritable Class PartitionConverterConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As Button
            Return form.BTN_EKLE
        End Function

    End Class

End Namespace
