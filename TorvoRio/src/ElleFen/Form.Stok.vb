Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class FormContextToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As RadioButton)
            form.Option_1SatisFiyati = value
        End Sub

    End Class

    Friend NotInheritable Class FormDesignerPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.ÖnceEskiKaydedilenlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class FormEditor

        Friend Shared Function SplitMenu(ByVal table As DataTable) As EnumerableRowCollection(Of DataRow)
            Return table.AsEnumerable()
        End Function

    End Class

    Friend NotInheritable Class FormEventArgsPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_StokAlis = value
        End Sub

    End Class

    Friend NotInheritable Class FormLoader

        Friend Shared Function SplitMenu(ByVal count As Integer) As String
            Return Space(count)
        End Function

    End Class

    Friend NotInheritable Class FormResolverPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator3 = value
        End Sub

    End Class

    Friend NotInheritable Class FormSerializerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As TabPage)
            form.TabPage3 = value
        End Sub

    End Class

    Friend NotInheritable Class FormSettingsToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Label)
            form.Label24 = value
        End Sub

    End Class

    Friend NotInheritable Class FormSitePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As DataGridViewTextBoxColumn
            Return form.C_CIKAN
        End Function

    End Class

    Friend NotInheritable Class FormTable

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DataGridView
            Return form.DGV_ARA_GRUP
        End Function

    End Class

End Namespace
