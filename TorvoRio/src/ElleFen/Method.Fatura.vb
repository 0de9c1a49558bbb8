Namespace ElleFen

    Friend NotInheritable Class MethodConverterToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.SonİkiHaftadakiFaturalarToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class MethodType

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As TorvoRio.DC_COMBO
            Return form.Combo_Alt_Indirim
        End Function

    End Class

End Namespace
