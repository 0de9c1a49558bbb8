Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class IconLayout

        Friend Shared Function SplitMenu(ByVal first As String, ByVal second As String, ByVal third As String, ByVal fourth As String) As String
            Return String.Concat(first, second, third, fourth)
        End Function

    End Class

    Friend NotInheritable Class IconListPartitionSettings

        Friend Shared Sub SplitMenu(ByVal ayarlar As Class_Ayarlar)
            ayarlar.AYARLAR_KAYDET()
        End Sub

    End Class

End Namespace
