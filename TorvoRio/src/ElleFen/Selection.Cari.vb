Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class SelectionConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Boolean)
            form.Visible = value
        End Sub

    End Class

    Friend NotInheritable Class SelectionDictionaryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ElleFen.ContextManager)
            form.VSeperator1 = value
        End Sub

    End Class

    Friend NotInheritable Class SelectionEditorConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Button
            Return form.BTN_GOSTER
        End Function

    End Class

    Friend NotInheritable Class SelectionLoaderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ContextMenuStrip)
            form.ContextMenuStrip2 = value
        End Sub

    End Class

    Friend NotInheritable Class SelectionSerializer

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKET_EKLE) As DateTimePicker
            Return form.DT_TARIH
        End Function

    End Class

    Friend NotInheritable Class SelectionServiceConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Panel
            Return form.Panel4
        End Function

    End Class

End Namespace
