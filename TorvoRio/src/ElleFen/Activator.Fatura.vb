Namespace ElleFen

    Friend NotInheritable Class ActivatorSerializer

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As Label
            Return form.LABEL_FORMBILGI
        End Function

    End Class

    Friend NotInheritable Class ActivatorServiceToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.FaturaDurumuAlfabetikZAToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class ActivatorSetPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_HAREKET) As Label
            Return form.LABEL_FORMBILGI
        End Function

    End Class

End Namespace
