Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ViewLayout

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_HAREKET_EKLE) As DCF_TEXT
            Return form.Text_Tutar
        End Function

    End Class

    Partial Friend NotInheritable Class ViewLayoutConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As Button
            Return form.BTN_TANIMLAR
        End Function

    End Class

End Namespace
