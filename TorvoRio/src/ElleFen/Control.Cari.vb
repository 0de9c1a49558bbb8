Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ControlProviderConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Label
            Return form.Label7
        End Function

    End Class

    Partial Friend NotInheritable Class ControlTokenConditionTable

        Friend Shared Function SplitMenu(ByVal query As Class_Query, ByVal cariId As Long, ByVal ilkTarih As String, ByVal sonTarih As String, ByVal islemNo As String, ByVal islemTuru As String, ByVal aciklama As String) As DataSet
            Return query.CARI_HAREKETLER_LISTESI_QUERY(cariId, ilkTarih, sonTarih, islemNo, islemTuru, aciklama)
        End Function

    End Class

    Partial Friend NotInheritable Class ControlTreeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator2 = value
        End Sub

    End Class

End Namespace
