Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ViewFactory

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As RadioButton
            Return form.Option_1SatisFiyati
        End Function

    End Class

    Friend NotInheritable Class ViewLayoutPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As GroupBox)
            form.GroupBox1 = value
        End Sub

    End Class

    Friend NotInheritable Class ViewListConditionTable

        Friend Shared Function SplitMenu() As RadioButton
            Return New RadioButton()
        End Function

    End Class

    Friend NotInheritable Class ViewManagerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Label
            Return form.Label20
        End Function

    End Class

    Friend NotInheritable Class ViewTokenPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As Button)
            form.BTN_RAPOR = value
        End Sub

    End Class

End Namespace
