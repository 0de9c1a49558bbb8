Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DirectoryCollectionPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As ToolTip
            Return form.ToolTip1
        End Function

    End Class

    Friend NotInheritable Class DirectoryDictionary

        Friend Shared Function SplitMenu(ByVal table As DataTable) As DataColumnCollection
            Return table.Columns
        End Function

    End Class

    Friend NotInheritable Class DirectoryHelperToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Panel
            Return form.Panel3
        End Function

    End Class

    Friend NotInheritable Class DirectoryList

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As DC_COMBO
            Return form.Combo_AlisKdv
        End Function

    End Class

    Friend NotInheritable Class DirectoryListProjectScope

        Friend Shared Function SplitMenu(ByVal form As STOK_HAREKETLER) As Label
            Return form.LBL_GIRENMIKTAR
        End Function

    End Class

    Friend NotInheritable Class DirectoryManager

        Friend Shared Sub SplitMenu(ByVal row As DataRow, ByVal columnIndex As Integer, ByVal value As Object)
            row(columnIndex) = value
        End Sub

    End Class

    Friend NotInheritable Class DirectoryOptionsConditionTable

        Friend Shared Function SplitMenu() As GroupBox
            Return New GroupBox()
        End Function

    End Class

    Friend NotInheritable Class DirectoryPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As DataGridViewTextBoxColumn
            Return form.DataGridViewTextBoxColumn3
        End Function

    End Class

    Friend NotInheritable Class DirectoryScopeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As Button
            Return form.BTN_SORGULA
        End Function

    End Class

    Friend NotInheritable Class DirectorySitePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_CIKAN = value
        End Sub

    End Class

    Friend NotInheritable Class DirectoryStackPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As TabPage
            Return form.TabPage5
        End Function

    End Class

    Friend NotInheritable Class DirectoryTypeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Panel)
            form.Panel1 = value
        End Sub

    End Class

End Namespace
