Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ImageConverterConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ContextMenuStrip
            Return form.ContextMenuStrip1
        End Function

    End Class

    Partial Friend NotInheritable Class ImageLayoutConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As DataGridViewTextBoxColumn
            Return form.C_Aciklama
        End Function

    End Class

    Partial Friend NotInheritable Class ImageProviderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_Aciklama = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ImageType

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_HAREKET_EKLE) As DateTimePicker
            Return form.DT_TARIH
        End Function

    End Class

    Partial Friend NotInheritable Class ImageTypeConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As Label
            Return form.LBL_HAREKET_TUTARI
        End Function

    End Class

End Namespace
