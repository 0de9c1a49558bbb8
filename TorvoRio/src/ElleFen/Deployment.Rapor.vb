Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class DeploymentConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.LBL_ALACAKSAYISI
        End Function

    End Class

    Partial Friend NotInheritable Class DeploymentDesigner

        Friend Shared Sub SplitMenu(ByVal report As FastReport.Report)
            report.Print()
        End Sub

    End Class

    Partial Friend NotInheritable Class DeploymentLoaderConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_TARIH
        End Function

    End Class

    Partial Friend NotInheritable Class DeploymentProviderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Panel)
            form.Panel4 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DeploymentResolver

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As DataGridView
            Return form.DGV_AY_8
        End Function

    End Class

    Partial Friend NotInheritable Class DeploymentScope

        Friend Shared Sub SplitMenu(ByVal cari As Class_SQL_Cari, ByVal id As Long, ByVal column As String, ByVal lastId As Long)
            cari.CARI_KARTI_SIL(id, column, lastId)
        End Sub

    End Class

    Partial Friend NotInheritable Class DeploymentSerializer

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon7_Ay_8
        End Function

    End Class

    Partial Friend NotInheritable Class DeploymentStreamConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_UNVANI = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DeploymentTokenProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KASA_HAREKETLER) As DC_TEXT
            Return form.Text_IslemNo
        End Function

    End Class

    Partial Friend NotInheritable Class DeploymentType

        Friend Shared Function SplitMenu(ByVal report As FastReport.Report) As FastReport.PrintSettings
            Return report.PrintSettings
        End Function

    End Class

    Partial Friend NotInheritable Class DeploymentTypeProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As Label
            Return form.LBL_GIRENMIKTAR
        End Function

    End Class

End Namespace
