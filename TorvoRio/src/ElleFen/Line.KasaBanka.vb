Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class LineCollectionConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_Sirala = value
        End Sub

    End Class

    Friend NotInheritable Class LineEditorConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Label)
            form.LABEL_FORMBILGI = value
        End Sub

    End Class

    Friend NotInheritable Class LineEventArgsConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ElleFen.ContextManager
            Return form.VSeperator4
        End Function

    End Class

    Friend NotInheritable Class LineOptionsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.Column1 = value
        End Sub

    End Class

    Friend NotInheritable Class LineStreamToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As BANKA_ANA) As Button
            Return form.BTN_YAZDIR
        End Function

    End Class

    Friend NotInheritable Class LineTypeConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.ÖnceEnEskiKaydedilenToolStripMenuItem
        End Function

    End Class

End Namespace
