Imports FirebirdSql.Data.Services
Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class MenuCollection

        Friend Shared Sub SplitMenu(ByVal restore As FbRestore, ByVal value As FbRestoreFlags)
            restore.Options = value
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuItemEditor

        Friend Shared Sub SplitMenu(ByVal stream As System.IO.Stream)
            stream.Close()
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuLoader

        Friend Shared Sub SplitMenu(ByVal path As String)
            System.IO.File.Delete(path)
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuProvider

        Friend Shared Sub SplitMenu(ByVal stream As System.IO.Stream)
            stream.Dispose()
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuService

        Friend Shared Function SplitMenu(ByVal form As AYARLAR) As DC_COMBO
            Return form.Combo_OdemeYapilacakKasa
        End Function

    End Class

End Namespace
