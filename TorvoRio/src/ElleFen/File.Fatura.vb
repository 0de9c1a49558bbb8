Namespace ElleFen

    Friend NotInheritable Class FileContextToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As DataGridViewTextBoxColumn
            Return form.C_CARI
        End Function

    End Class

    Friend NotInheritable Class FileConverterToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As TorvoRio.DC_TEXT
            Return form.Text_Unvani
        End Function

    End Class

    Friend NotInheritable Class FileSaveDialog

        Friend Shared Sub SplitMenu(ByVal list As ListControl, ByVal value As Object)
            list.SelectedValue = value
        End Sub

    End Class

    Friend NotInheritable Class FileSiteToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As DataGridViewTextBoxColumn
            Return form.C_FATURA_ID
        End Function

    End Class

    Friend NotInheritable Class FileType

        Friend Shared Function SplitMenu() As TorvoRio.Cls_CekSenet
            Return New TorvoRio.Cls_CekSenet()
        End Function

    End Class

End Namespace
