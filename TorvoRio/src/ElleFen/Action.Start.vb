Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class Action

        Friend Shared Function SplitMenu() As String
            Return Application.ProductVersion
        End Function

    End Class

    Friend NotInheritable Class ActionCollection

        Friend Shared Sub SplitMenu()
            Application.DoEvents()
        End Sub

    End Class

    Friend NotInheritable Class ActionInfoToolboxLayout

        Friend Shared Sub SplitMenu(ByVal mesaj As Class_Mesaj)
            mesaj.YENI_MESAJ_VARMI()
        End Sub

    End Class

    Friend NotInheritable Class ActionLayout
        Friend Shared Function ClearContext(ByVal dizayn As Class_DataGrid_Dizayn) As DataSet
            Return dizayn.LISTE_DIZAYNI_OKU("RAPOR_CEK_SENET_LISTESI")
        End Function

    End Class

End Namespace
