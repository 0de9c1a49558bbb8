Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class RegistryToken

        Friend Shared Sub SplitMenu(ByVal lockObject As Object)
            System.Threading.Monitor.Exit(lockObject)
        End Sub

    End Class


    Friend NotInheritable Class Registry

        Friend Shared Sub SplitMenu(ByVal banka As Class_SQL_Banka, ByVal id As Long, ByVal column As String, ByVal amount As String, ByVal add As Boolean)
            banka.BANKA_KARTI_TOPLAM_YATIRILAN_GUNCELLE(id, column, amount, add)
        End Sub

    End Class

    Friend NotInheritable Class RegistryEventArgsConditionTable

        Friend Shared Sub SplitMenu(ByVal style As DataGridViewCellStyle, ByVal value As String)
            style.Format = value
        End Sub

    End Class

    Friend NotInheritable Class RegistryQueue

        Friend Shared Function SplitMenu(ByVal helper As Class1, ByVal text As String) As String
            Return helper.C_TEXT(text)
        End Function

    End Class

    Friend NotInheritable Class RegistryTable

        Friend Shared Function SplitMenu(ByVal rows As DataGridViewRowCollection, ByVal index As Integer) As DataGridViewRow
            Return rows(index)
        End Function

    End Class

    Friend NotInheritable Class RegistryType

        Friend Shared Sub SplitMenu(ByVal appearance As FlatButtonAppearance, ByVal value As Color)
            appearance.MouseOverBackColor = value
        End Sub

    End Class

End Namespace
