Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PageScopeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FIRMA_BILGILERI) As TextBox
            Return form.TXT_FIRMA_ADRESI
        End Function

    End Class

    Friend NotInheritable Class PageStream

        Friend Shared Function ClearContext(ByVal dizayn As Class_DataGrid_Dizayn) As DataSet
            Return dizayn.STOK_SECIM_LISTESI_DIZAYN_OKU()
        End Function

    End Class

End Namespace
