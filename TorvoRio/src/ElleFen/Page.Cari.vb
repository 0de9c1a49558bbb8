Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class PageConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Label
            Return form.LBL_TOPLAMALACAK
        End Function

    End Class

    Friend NotInheritable Class PageSerializerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator10 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PageServiceConditionTable

        Friend Shared Sub SplitMenu(ByVal helper As Class1, ByVal item As ToolStripItem, ByVal text As String)
            item.Text = text
        End Sub

    End Class

End Namespace
