Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ActivityAttribute

        Friend Shared Function SplitMenu(ByVal points As System.Windows.Forms.DataVisualization.Charting.DataPointCollection, ByVal index As Integer) As System.Windows.Forms.DataVisualization.Charting.DataPoint
            Return points(index)
        End Function

    End Class

    Friend NotInheritable Class ActivityDictionary

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon7_Ay_6
        End Function

    End Class

    Friend NotInheritable Class ActivityLayoutToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As FORM_GRID_DIZAYN, ByVal value As Label)
            form.LABEL_ISLEMBILGI = value
        End Sub

    End Class

    Friend NotInheritable Class ActivityManagerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As FORM_GRID_DIZAYN, ByVal value As DataGridViewTextBoxColumn)
            form.Column2 = value
        End Sub

    End Class

    Friend NotInheritable Class ActivityProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As Label
            Return form.LBL_ALIS_KDV
        End Function

    End Class

    Friend NotInheritable Class ActivitySettings

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon4_Ay_5
        End Function

    End Class

    Friend NotInheritable Class ActivityType

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon10_Ay_7
        End Function

    End Class

End Namespace
