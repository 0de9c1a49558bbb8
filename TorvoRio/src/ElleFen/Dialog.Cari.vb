Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DialogEventArgsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Button)
            form.BTN_SORGULA = value
        End Sub

    End Class

    Friend NotInheritable Class DialogListConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ElleFen.ContextManager
            Return form.VSeperator1
        End Function

    End Class

    Friend NotInheritable Class DialogOptionsConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Button
            Return form.Button_DetayliAra
        End Function

    End Class

    Friend NotInheritable Class DialogProviderConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.İşlemTürüAlfabetikAZToolStripMenuItem
        End Function

    End Class

End Namespace
