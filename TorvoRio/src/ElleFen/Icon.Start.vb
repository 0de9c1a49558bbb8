Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class IconAttributePartitionSettings

        Friend Shared Sub SplitMenu(ByVal bilgi As Class_AnaMenuBilgi, ByVal value As Integer)
            bilgi.KRITIKSTOKBACKCOLOR = value
        End Sub

    End Class

    Friend NotInheritable Class IconHelper

        Friend Shared Function SplitMenu() As Image
            Return My.Resources.arrow_top
        End Function

    End Class

    Friend NotInheritable Class IconHelperPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As ANA) As Panel
            Return form.Panel_Bilgi
        End Function

    End Class

    Friend NotInheritable Class IconOptions
        Friend Shared Function ClearContext(ByVal dizayn As Class_DataGrid_Dizayn) As DataSet
            Return dizayn.LISTE_DIZAYNI_OKU("CARI_HAREKETLER_LISTESI")
        End Function

    End Class

    Friend NotInheritable Class IconResolverPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As BASLA, ByVal value As PictureBox)
            form.PictureBox1 = value
        End Sub

    End Class

End Namespace
