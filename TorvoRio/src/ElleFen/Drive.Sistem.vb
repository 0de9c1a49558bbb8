Imports FirebirdSql.Data.Services
Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DriveQueue

        Friend Shared Sub SplitMenu(ByVal restore As FbRestore, ByVal value As Boolean)
            restore.Verbose = value
        End Sub

    End Class

    Friend NotInheritable Class DriveScope

        Friend Shared Function SplitMenu(ByVal source As Array, ByVal target As Array) As Array
            Return Microsoft.VisualBasic.CompilerServices.Utils.CopyArray(source, target)
        End Function

    End Class

    Friend NotInheritable Class DriveService

        Friend Shared Function SplitMenu(ByVal form As AYARLAR) As DC_COMBO
            Return form.Combo_Yazici_Islemler
        End Function

    End Class

End Namespace
