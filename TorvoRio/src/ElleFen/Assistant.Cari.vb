Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AssistantLoaderConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.İşlemTürüAlfabetikZAToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class AssistantProjectScope

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKET_EKLE) As CheckBox
            Return form.CheckBox_Yazdir
        End Function

    End Class

    Friend NotInheritable Class AssistantScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator4 = value
        End Sub

    End Class

End Namespace
