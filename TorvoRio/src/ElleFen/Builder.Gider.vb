Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class BuilderInvoker

        Friend Shared Function SplitMenu() As System.ComponentModel.Component
            Return New System.ComponentModel.Component()
        End Function

    End Class

    Partial Friend NotInheritable Class BuilderScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView)
            dizayn.GIDER_HAREKETLER_LISTESI_DIZAYN_GUNCELLE(grid)
        End Sub

    End Class

End Namespace
