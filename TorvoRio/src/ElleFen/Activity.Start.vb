Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ActivityDictionaryPartitionSettings

        Friend Shared Function SplitMenu(ByVal e As DataGridViewCellMouseEventArgs) As Integer
            Return e.RowIndex
        End Function

    End Class

    Friend NotInheritable Class ActivityResolverPartitionSettings

        Friend Shared Sub SplitMenu(ByVal bar As ProgressBar, ByVal value As Integer)
            bar.Maximum = value
        End Sub

    End Class

    Friend NotInheritable Class ActivitySettingsPartitionSettings

        Friend Shared Function SplitMenu(ByVal yetki As Class_KullaniciYetki) As Boolean
            Return yetki.RAPOR_GORME
        End Function

    End Class

End Namespace
