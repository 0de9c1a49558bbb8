Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PathCollectionConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Button)
            form.BTN_SIL = value
        End Sub

    End Class

    Friend NotInheritable Class PathContext

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon3_Ay_7
        End Function

    End Class

    Friend NotInheritable Class PathConverter

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon3_Ay_9
        End Function

    End Class

    Friend NotInheritable Class PathDesigner

        Friend Shared Function SplitMenu(ByVal form As RAPOR_GUNSONU_ARA) As CheckBox
            Return form.CheckBox_NakitTediyeler
        End Function

    End Class

    Friend NotInheritable Class PathDesignerProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As Label
            Return form.LBL_IADEEDILENTUTAR
        End Function

    End Class

    Friend NotInheritable Class PathEditorConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Panel
            Return form.Panel3
        End Function

    End Class

    Friend NotInheritable Class PathEventArgs

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon8_Ay_11
        End Function

    End Class

    Friend NotInheritable Class PathHelperConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Button)
            form.Button_CariSec = value
        End Sub

    End Class

    Friend NotInheritable Class PathLayoutConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Button
            Return form.Button_CariSec
        End Function

    End Class

    Friend NotInheritable Class PathLoaderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Button)
            form.BTN_SIL = value
        End Sub

    End Class

    Friend NotInheritable Class PathManager

        Friend Shared Function SplitMenu(ByVal text As String, ByVal value As Integer, ByVal textCompare As Boolean) As Boolean
            Return Microsoft.VisualBasic.CompilerServices.Operators.CompareString(text, CStr(value), textCompare) = 0
        End Function

    End Class

    Friend NotInheritable Class PathProviderConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Button
            Return form.Button_KaydiAc
        End Function

    End Class

    Friend NotInheritable Class PathToken

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon4_Ay_2
        End Function

    End Class

End Namespace
