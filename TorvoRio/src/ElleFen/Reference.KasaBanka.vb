Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ReferenceConverterConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_DetayliAra
        End Function

    End Class

    Friend NotInheritable Class ReferenceInvokerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As Button)
            form.Button_Kaydet = value
        End Sub

    End Class

    Friend NotInheritable Class ReferenceSetConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As DateTimePicker)
            form.DT_SAAT = value
        End Sub

    End Class

    Friend NotInheritable Class ReferenceSettingsConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator15
        End Function

    End Class

End Namespace
