Namespace ElleFen

    Friend NotInheritable Class ToolbarCollectionToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As Button)
            form.Button_TahsilatOdeme = value
        End Sub

    End Class

    Friend NotInheritable Class ToolbarHelper

        Friend Shared Sub SplitMenu(ByVal e As KeyPressEventArgs, ByVal value As Char)
            e.KeyChar = value
        End Sub

    End Class

    Friend NotInheritable Class ToolbarInfoToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As DataGridView
            Return form.DGV_FATURA
        End Function

    End Class

    Friend NotInheritable Class ToolbarStackToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As Label)
            form.LABEL_FORMBILGI = value
        End Sub

    End Class

    Friend NotInheritable Class ToolbarStream

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As TorvoRio.DC_TEXT
            Return form.Text_GenelKdv
        End Function

    End Class

    Friend NotInheritable Class ToolbarToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.SonAltıAydakiFaturalarToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class ToolbarTreeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.FaturaTürüAlfabetikZAToolStripMenuItem
        End Function

    End Class

End Namespace
