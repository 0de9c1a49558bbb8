Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class PackageContext

        Friend Shared Sub SplitMenu(ByVal stok As Cls_Stok, ByVal stokId As Long, ByVal formuAc As Boolean, ByVal gecisButonu As Boolean)
            stok.STOK_KART_BILGILERI_GOSTER(stokId, formuAc, gecisButonu)
        End Sub

    End Class

    Partial Friend NotInheritable Class PackageConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal grid As DataGridView, ByVal value As Color)
            grid.GridColor = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PackageManager

        Friend Shared Function SplitMenu(ByVal value As Object) As Integer
            Return CInt(value)
        End Function

    End Class

    Partial Friend NotInheritable Class PackageQueue

        Friend Shared Function SplitMenu(ByVal target As Object) As Boolean
            Return target.Visible
        End Function

    End Class

    Partial Friend NotInheritable Class PackageServiceConditionTable

        Friend Shared Sub SplitMenu(ByVal grid As DataGridView, ByVal value As DataGridViewSelectionMode)
            grid.SelectionMode = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PackageStack

        Friend Shared Sub SplitMenu(ByVal list As ListControl, ByVal value As String)
            list.ValueMember = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PackageTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_HAREKET_EKLE) As Label
            Return form.LABEL_FORMBILGI
        End Function

    End Class

End Namespace
