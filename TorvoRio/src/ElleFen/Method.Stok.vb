Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class MethodConverter

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As DC_TEXT
            Return form.Text_Kdv
        End Function

    End Class

    Friend NotInheritable Class MethodEventArgsPartitionSettings

        Friend Shared Function SplitMenu(ByVal e As DataGridViewEditingControlShowingEventArgs) As DataGridViewCellStyle
            Return e.CellStyle
        End Function

    End Class

    Friend NotInheritable Class MethodInvokerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Button
            Return form.Button_Kaydet
        End Function

    End Class

    Friend NotInheritable Class MethodQueuePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As Button)
            form.Button_DetayliAra = value
        End Sub

    End Class

    Friend NotInheritable Class MethodSettingsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As DC_COMBO
            Return form.Combo_Birim2
        End Function

    End Class

End Namespace
