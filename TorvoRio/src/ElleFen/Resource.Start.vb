Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ResourceEditorPartitionSettings

        Friend Shared Function SplitMenu(ByVal sunucu As Class_MSQL, ByVal firma As String) As Boolean
            Return sunucu.FIRMA_LOG_KONTROL(firma)
        End Function

    End Class

End Namespace
