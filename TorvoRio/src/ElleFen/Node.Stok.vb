Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class NodeContext

        Friend Shared Function SplitMenu(ByVal value As String, ByVal length As Integer) As String
            Return Microsoft.VisualBasic.Left(value, length)
        End Function

    End Class

    Friend NotInheritable Class NodeEventArgsPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As Button
            Return form.Button_Kaydet_Birim
        End Function

    End Class

    Friend NotInheritable Class NodeLoaderPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As Label)
            form.Label5 = value
        End Sub

    End Class

    Friend NotInheritable Class NodeQueueProjectScope

        Friend Shared Function SplitMenu(ByVal stok As Cls_Stok, ByVal id As Long) As Boolean
            Return stok.STOK_RESIM_DOSYASINI_SIL(id)
        End Function

    End Class

    Friend NotInheritable Class NodeResolverPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As Panel
            Return form.PANEL_TANIMLAR_BAR
        End Function

    End Class

    Friend NotInheritable Class NodeStackPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As Label
            Return form.Label3
        End Function

    End Class

    Friend NotInheritable Class NodeTable

        Friend Shared Function SplitMenu(ByVal value As String, ByVal find As String, ByVal replacement As String) As String
            Return Replace(value, find, replacement)
        End Function

    End Class

    Friend NotInheritable Class NodeTablePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DataGridView)
            form.DGV_TUR = value
        End Sub

    End Class

    Friend NotInheritable Class NodeTokenPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.EnDüşükMiktarToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class NodeTreePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As DataGridViewTextBoxColumn
            Return form.DataGridViewTextBoxColumn2
        End Function

    End Class

End Namespace
