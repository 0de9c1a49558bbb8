Imports FirebirdSql.Data.Services
Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ViewAttributePartitionSettings

        Friend Shared Function SplitMenu(ByVal yetki As Class_KullaniciYetki) As Boolean
            Return yetki.CARI_VARSAYILAN_YAPMA
        End Function

    End Class

    Friend NotInheritable Class ViewHelper

        Friend Shared Function SplitMenu(ByVal form As Object) As TextBoxBase
            Return form.TXT_FIRMA_UNVANI
        End Function

    End Class

    Friend NotInheritable Class ViewScope

        Friend Shared Sub SplitMenu(ByVal restore As FbRestore, ByVal value As Integer)
            restore.PageBuffers = value
        End Sub

    End Class

End Namespace
