Namespace ElleFen

    Friend NotInheritable Class DockingPaneConverter

        Friend Shared Sub SplitMenu(ByVal button As ButtonBase, ByVal value As ContentAlignment)
            button.TextAlign = value
        End Sub

    End Class

    Friend NotInheritable Class DockingPaneFactoryConditionTable

        Friend Shared Function SplitMenu() As Color
            Return SystemColors.Control
        End Function

    End Class

    Friend NotInheritable Class DockingPaneInvoker

        Friend Shared Function SplitMenu(ByVal grid As DataGridView) As DataGridViewRowCollection
            Return grid.Rows
        End Function

    End Class

    Friend NotInheritable Class DockingPaneList

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_Kasa, ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, ByVal TUTAR As String, ByVal ARTI As Boolean)
            sql.KASA_KARTI_CIKAN_BAKIYE_GUNCELLE(SORGU_ID, SORGUKOLON, TUTAR, ARTI)
        End Sub

    End Class

    Friend NotInheritable Class DockingPaneLoaderConditionTable

        Friend Shared Sub SplitMenu(ByVal style As DataGridViewCellStyle, ByVal value As String)
            style.Format = value
        End Sub

    End Class

End Namespace
