Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class BitmapDesignerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Label)
            form.Label3 = value
        End Sub

    End Class

    Friend NotInheritable Class BitmapLoader

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKET_EKLE) As DCF_TEXT
            Return form.Text_Tutar
        End Function

    End Class

    Friend NotInheritable Class BitmapSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Button)
            form.BTN_YAZDIR = value
        End Sub

    End Class

End Namespace
