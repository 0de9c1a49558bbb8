Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class DeploymentInvoker

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKET_EKLE) As DateTimePicker
            Return form.DT_SAAT
        End Function

    End Class

    Partial Friend NotInheritable Class DeploymentStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.SonBirAydakiHareketlerToolStripMenuItem
        End Function

    End Class

    Partial Friend NotInheritable Class DeploymentTreeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_ISLEMBILGI = value
        End Sub

    End Class

End Namespace
