Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class QueueConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.Label10 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class QueueDesignerProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As DC_COMBO
            Return form.Combo_Grup
        End Function

    End Class

    Partial Friend NotInheritable Class QueueEventArgs

        Friend Shared Sub SplitMenu(ByVal settings As FastReport.PrintSettings, ByVal printer As String)
            settings.Printer = printer
        End Sub

    End Class

    Partial Friend NotInheritable Class QueueHelperProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR) As Label
            Return form.LBL_ALINANCEK_TUTAR
        End Function

    End Class

    Partial Friend NotInheritable Class QueueInfoProjectScope

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Panel)
            form.Panel3 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class QueueLayout

        Friend Shared Function SplitMenu(ByVal cekSenet As Cls_CekSenet, ByVal islemId As Long) As Long
            Return cekSenet.CEK_SENET_ISLEM___CEK_SENET_ID_AL(islemId)
        End Function

    End Class

    Partial Friend NotInheritable Class QueueSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.Label15 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class QueueStack

        Friend Shared Function SplitMenu(ByVal form As RAPORLAR_ANA) As ElleFen.ContextManager
            Return form.VSeperator1
        End Function

    End Class

End Namespace
