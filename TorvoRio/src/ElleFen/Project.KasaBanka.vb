Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ProjectConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView)
            dizayn.KASA_HAREKETLER_LISTESI_DIZAYN_GUNCELLE(grid)
        End Sub

    End Class

    Friend NotInheritable Class ProjectFactoryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As Label)
            form.LABEL_FORMBILGI = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ProjectTableConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator19
        End Function

    End Class

End Namespace
