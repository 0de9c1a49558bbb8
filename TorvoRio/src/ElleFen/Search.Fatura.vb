Namespace ElleFen

    Friend NotInheritable Class SearchPattern

        Friend Shared Function keywordsDisposed(ByVal form As TorvoRio.FATURA_ISLEM_EKLE) As TorvoRio.DC_COMBO
            Return form.Combo_Hesap
        End Function

    End Class

End Namespace
