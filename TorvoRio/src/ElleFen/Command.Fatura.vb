Namespace ElleFen

    Friend NotInheritable Class CommandConverterToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As Button
            Return form.Button_FaturaEkle
        End Function

    End Class

    Friend NotInheritable Class CommandLayoutToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_CARI = value
        End Sub

    End Class

    Friend NotInheritable Class CommandService

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_HAREKET) As TorvoRio.DC_TEXT
            Return form.Text_Aciklama
        End Function

    End Class

    Friend NotInheritable Class CommandSettingsToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator12 = value
        End Sub

    End Class

End Namespace
