Namespace ElleFen

    Partial Friend NotInheritable Class OutlineCollection

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As CheckBox
            Return form.Check_Temizle
        End Function

    End Class

    Partial Friend NotInheritable Class OutlineDesignerPartitionSettings

        Friend Shared Function SplitMenu(ByVal grid As DataGridView) As DataGridViewRowCollection
            Return grid.Rows
        End Function

    End Class

    Partial Friend NotInheritable Class OutlineSettingsToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_DURUMU = value
        End Sub

    End Class

End Namespace
