Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ConditionEditor

        Friend Shared Function SplitMenu(ByVal form As ANA) As Button
            Return form.BUTTON_GIDERLERBILGI
        End Function

    End Class

    Friend NotInheritable Class ConditionEventArgs

        Friend Shared Function ClearContext(ByVal dizayn As Class_DataGrid_Dizayn) As DataSet
            Return dizayn.STOK_KARTLAR_LISTESI_DIZAYN_OKU()
        End Function

    End Class

    Friend NotInheritable Class ConditionLoader
        Friend Shared Function ClearContext(ByVal dizayn As Class_DataGrid_Dizayn) As DataSet
            Return dizayn.LISTE_DIZAYNI_OKU("RAPOR_STOK_HAREKETLER_LISTESI")
        End Function

    End Class

    Friend NotInheritable Class ConditionOptionsPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As ANA) As Timer
            Return form.TMR_GUNCELLEMEDENETLE
        End Function

    End Class

    Friend NotInheritable Class ConditionProviderPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As ANA) As Timer
            Return form.TMR_BILGIBALONKONTROL
        End Function

    End Class

    Friend NotInheritable Class ConditionStackToolboxLayout

        Friend Shared Sub SplitMenu(ByVal picture As PictureBox, ByVal value As Integer)
            picture.TabIndex = value
        End Sub

    End Class

End Namespace
