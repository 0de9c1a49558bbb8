Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class TextFileAttributeProjectScope

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_STOK_ENVANTER, ByVal value As DC_COMBO)
            form.Combo_AltGrup = value
        End Sub

    End Class

    Friend NotInheritable Class TextFileCollectionConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.Label19 = value
        End Sub

    End Class

    Friend NotInheritable Class TextFileEventArgsConditionTable

        Friend Shared Sub SplitMenu(ByVal instance As Object, ByVal type As Type, ByVal memberName As String, ByVal arguments As Object(), ByVal argumentNames As String(), ByVal typeArguments As Type(), ByVal optimisticSet As Boolean, ByVal rValueBase As Boolean)
            Microsoft.VisualBasic.CompilerServices.NewLateBinding.LateSetComplex(instance, type, memberName, arguments, argumentNames, typeArguments, optimisticSet, rValueBase)
        End Sub

    End Class

    Friend NotInheritable Class TextFileEventArgsToolboxLayout

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView, ByVal sifirla As Boolean)
            dizayn.RAPOR_KASA_HAREKETLER_LISTESI_DIZAYN_OLUSTUR(grid, sifirla)
        End Sub

    End Class

    Friend NotInheritable Class TextFileFactoryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_ISLEMBILGI = value
        End Sub

    End Class

    Friend NotInheritable Class TextFileList

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon2_Ay_5
        End Function

    End Class

    Friend NotInheritable Class TextFileQueueConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As DC_COMBO)
            form.Combo_CariGrup = value
        End Sub

    End Class

    Friend NotInheritable Class TextFileServiceConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.Label22
        End Function

    End Class

    Friend NotInheritable Class TextFileSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.Label2 = value
        End Sub

    End Class

    Friend NotInheritable Class TextFileSiteConditionTable

        Friend Shared Function SplitMenu() As Color
            Return Color.LightGray
        End Function

    End Class

    Friend NotInheritable Class TextFileStreamProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As DC_COMBO
            Return form.Combo_AltGrup
        End Function

    End Class

End Namespace
