Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class EmulatorAttribute

        Friend Shared Function ClearContext(ByVal dizayn As Class_DataGrid_Dizayn) As DataSet
            Return dizayn.BANKA_KARTLAR_LISTESI_DIZAYN_OKU()
        End Function

    End Class

    Friend NotInheritable Class EmulatorLoaderPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As BASLA, ByVal value As Label)
            form.Label4 = value
        End Sub

    End Class

    Friend NotInheritable Class EmulatorQueuePartitionSettings

        Friend Shared Sub ClearContext(ByVal control As Control, ByVal value As Boolean)
            control.UseWaitCursor = value
        End Sub

        Friend Shared Sub SplitMenu(ByVal form As Form, ByVal value As Boolean)
            form.TopMost = value
        End Sub

    End Class

End Namespace
