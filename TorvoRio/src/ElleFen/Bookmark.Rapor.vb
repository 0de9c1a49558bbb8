Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class BookmarkAttributeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As DateTimePicker)
            form.DT_TARIH2 = value
        End Sub

    End Class

    Friend NotInheritable Class BookmarkContext

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon4_Ay_10
        End Function

    End Class

    Friend NotInheritable Class BookmarkInvoker

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon4_Ay_7
        End Function

    End Class

    Friend NotInheritable Class BookmarkListConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.Label4
        End Function

    End Class

    Friend NotInheritable Class BookmarkLoaderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.Label2 = value
        End Sub

    End Class

    Friend NotInheritable Class BookmarkSetConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.Label1 = value
        End Sub

    End Class

End Namespace
