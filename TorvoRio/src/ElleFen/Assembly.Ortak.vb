Namespace ElleFen

    Friend NotInheritable Class AssemblyHelper

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_Kasa, ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, ByVal TARIH As String, ByVal ISLEMNO As String, ByVal ISLEM_TURU As String, ByVal ACIKLAMA As String, ByVal CIKAN As String, ByVal KASA_ID As Long, ByVal KASA_KODU As String, ByVal KASA_ADI As String)
            sql.KASA_HAREKET_CIKIS_GUNCELLE(SORGU_ID, SORGUKOLON, TARIH, ISLEMNO, ISLEM_TURU, ACIKLAMA, CIKAN, KASA_ID, KASA_KODU, KASA_ADI)
        End Sub

    End Class

    Friend NotInheritable Class AssemblyInfo

        Friend Shared Function SplitMenu(ByVal control As Control) As String
            Return control.Text
        End Function

    End Class

    Friend NotInheritable Class AssemblyOptionsConditionTable

        Friend Shared Sub SplitMenu(ByVal column As DataGridViewColumn, ByVal value As Boolean)
            column.ReadOnly = value
        End Sub

    End Class

    Friend NotInheritable Class AssemblyQueueConditionTable

        Friend Shared Sub SplitMenu(ByVal separator As ContextManager, ByVal value As Font)
            separator.Font = value
        End Sub

    End Class

    Friend NotInheritable Class AssemblyResolverConditionTable

        Friend Shared Function SplitMenu() As ToolStripMenuItem
            Return New ToolStripMenuItem()
        End Function

    End Class

    Friend NotInheritable Class AssemblySettings

        Friend Shared Sub SplitMenu(ByVal button As Button)
            button.PerformClick()
        End Sub

    End Class

    Friend NotInheritable Class AssemblyToolboxLayout

        Friend Shared Function SplitMenu() As ProgressBar
            Return New ProgressBar()
        End Function

    End Class

End Namespace
