Imports FirebirdSql.Data.Services
Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class PackageDesigner

        Friend Shared Sub SplitMenu(ByVal backup As FbBackup, ByVal value As Boolean)
            backup.Verbose = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PackageSite

        Friend Shared Function SplitMenu(ByVal form As AYARLAR) As DC_COMBO
            Return form.Combo_Yazici_Irsaliyeler
        End Function

    End Class

End Namespace
