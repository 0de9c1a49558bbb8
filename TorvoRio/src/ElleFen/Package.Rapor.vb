Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class Package

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As DataGridView
            Return form.DGV_AY_9
        End Function

    End Class

    Partial Friend NotInheritable Class PackageListConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.Label10 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PackageProviderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Button)
            form.Button_Yazdir = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PackageSet

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon3_Ay_6
        End Function

    End Class

    Partial Friend NotInheritable Class PackageStream

        Friend Shared Sub SplitMenu(ByVal form As FORM_REPORT)
            form.BringToFront()
        End Sub

    End Class

End Namespace
