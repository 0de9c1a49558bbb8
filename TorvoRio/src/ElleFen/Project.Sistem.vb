Imports FirebirdSql.Data.Services
Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ProjectCollection

        Friend Shared Function SplitMenu(ByVal form As AYARLAR) As DC_COMBO
            Return form.Combo_Yazici_Barkod
        End Function

    End Class

    Friend NotInheritable Class ProjectConverter

        Friend Shared Function SplitMenu(ByVal connectionString As String) As FbRestore
            Return New FbRestore(connectionString)
        End Function

    End Class

End Namespace
